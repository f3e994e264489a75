-- Tables of the database the program works on; setup-database.sh loads this file.
-- Records are numbered 1 to N. Columns 3, 15 and 18 of SELECT * are the court date, the date
-- invoiced and the date served, which the pending-papers report reformats by position.

CREATE TABLE records (
  documentnumber INT NOT NULL PRIMARY KEY,
  processentrycourtname VARCHAR(255) NOT NULL DEFAULT '',
  processentrycourtcasenumber VARCHAR(255) NOT NULL DEFAULT '',
  processentrycourtdate VARCHAR(255) NOT NULL DEFAULT '',
  processentryinrea VARCHAR(255) NOT NULL DEFAULT '',
  processentryinreaname VARCHAR(255) NOT NULL DEFAULT '',
  processentryinreb VARCHAR(255) NOT NULL DEFAULT '',
  processentryinrebname VARCHAR(255) NOT NULL DEFAULT '',
  returnentrydocument VARCHAR(255) NOT NULL DEFAULT '',
  processentryclientname VARCHAR(255) NOT NULL DEFAULT '',
  processentryclientcharge VARCHAR(255) NOT NULL DEFAULT '',
  processentrypaymentreceived VARCHAR(255) NOT NULL DEFAULT '',
  processentrypaymentdate VARCHAR(255) NOT NULL DEFAULT '',
  processentrydatereceived VARCHAR(255) NOT NULL DEFAULT '',
  processentryservetolocation VARCHAR(255) NOT NULL DEFAULT '',
  processentrydateinvoiced VARCHAR(255) NOT NULL DEFAULT '',
  processentryservetoindividual VARCHAR(255) NOT NULL DEFAULT '',
  returnentryservername VARCHAR(255) NOT NULL DEFAULT '',
  returnentrydateserved VARCHAR(255) NOT NULL DEFAULT '',
  returnentryserverpay VARCHAR(255) NOT NULL DEFAULT '',
  returnentryserverfee VARCHAR(255) NOT NULL DEFAULT '',
  returnentryserverpaydate VARCHAR(255) NOT NULL DEFAULT '',
  processentrypriority VARCHAR(255) NOT NULL DEFAULT '',
  processentryprioritycharge VARCHAR(255) NOT NULL DEFAULT '',
  processentrysubpoena VARCHAR(255) NOT NULL DEFAULT '',
  processentrysubpoenacharge VARCHAR(255) NOT NULL DEFAULT '',
  processentrycustomadditionalservice VARCHAR(255) NOT NULL DEFAULT '',
  processentrycustomadditionalservicecharge VARCHAR(255) NOT NULL DEFAULT '',
  processentryinstructions TEXT NOT NULL DEFAULT '',
  returnentrycomments TEXT NOT NULL DEFAULT '',
  returnentrydescription TEXT NOT NULL DEFAULT '',
  returnentrycapacity VARCHAR(255) NOT NULL DEFAULT '',
  returnentrypersonserved VARCHAR(255) NOT NULL DEFAULT '',
  returnentrylocationserved VARCHAR(255) NOT NULL DEFAULT '',
  returnentryservicemethod VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE clients (
  clientname VARCHAR(255) NOT NULL DEFAULT '',
  clientfein VARCHAR(255) NOT NULL DEFAULT '',
  clientstreet1 VARCHAR(255) NOT NULL DEFAULT '',
  clientcity VARCHAR(255) NOT NULL DEFAULT '',
  clientstate VARCHAR(255) NOT NULL DEFAULT '',
  clientzip VARCHAR(255) NOT NULL DEFAULT '',
  clientphone VARCHAR(255) NOT NULL DEFAULT '',
  clientcellphone VARCHAR(255) NOT NULL DEFAULT '',
  clientfax VARCHAR(255) NOT NULL DEFAULT '',
  clientemail VARCHAR(255) NOT NULL DEFAULT '',
  clientwebsite VARCHAR(255) NOT NULL DEFAULT '',
  username VARCHAR(255) NOT NULL DEFAULT '',
  password VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE servers (
  servername VARCHAR(255) NOT NULL DEFAULT '',
  servercompany VARCHAR(255) NOT NULL DEFAULT '',
  serverfein VARCHAR(255) NOT NULL DEFAULT '',
  serverstreet1 VARCHAR(255) NOT NULL DEFAULT '',
  servercity VARCHAR(255) NOT NULL DEFAULT '',
  serverstate VARCHAR(255) NOT NULL DEFAULT '',
  serverzip VARCHAR(255) NOT NULL DEFAULT '',
  serverphone VARCHAR(255) NOT NULL DEFAULT '',
  servercellphone VARCHAR(255) NOT NULL DEFAULT '',
  serverfax VARCHAR(255) NOT NULL DEFAULT '',
  serveremail VARCHAR(255) NOT NULL DEFAULT '',
  servercountiesserved VARCHAR(255) NOT NULL DEFAULT '',
  username VARCHAR(255) NOT NULL DEFAULT '',
  password VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE aliases (
  aliasname VARCHAR(255) NOT NULL DEFAULT '',
  aliasfein VARCHAR(255) NOT NULL DEFAULT '',
  aliasstreet1 VARCHAR(255) NOT NULL DEFAULT '',
  aliascity VARCHAR(255) NOT NULL DEFAULT '',
  aliasstate VARCHAR(255) NOT NULL DEFAULT '',
  aliaszip VARCHAR(255) NOT NULL DEFAULT '',
  aliasphone VARCHAR(255) NOT NULL DEFAULT '',
  aliasfax VARCHAR(255) NOT NULL DEFAULT ''
);
