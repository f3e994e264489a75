-- Tables of the database the program works on; setup-database.sh loads this file.
-- Records are numbered 1 to N. Columns 3, 15 and 18 of SELECT * are the court date, the date
-- invoiced and the date served, which the pending-papers report reformats by position. The charges,
-- the payment received and the server's pay and fee are numbers, which the reports compare.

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
  processentryclientcharge DOUBLE NOT NULL DEFAULT 0,
  processentrypaymentreceived DOUBLE NOT NULL DEFAULT 0,
  processentrypaymentdate VARCHAR(255) NOT NULL DEFAULT '',
  processentrydatereceived VARCHAR(255) NOT NULL DEFAULT '',
  processentryservetolocation VARCHAR(255) NOT NULL DEFAULT '',
  processentrydateinvoiced VARCHAR(255) NOT NULL DEFAULT '',
  processentryservetoindividual VARCHAR(255) NOT NULL DEFAULT '',
  returnentryservername VARCHAR(255) NOT NULL DEFAULT '',
  returnentrydateserved VARCHAR(255) NOT NULL DEFAULT '',
  returnentryserverpay DOUBLE NOT NULL DEFAULT 0,
  returnentryserverfee DOUBLE NOT NULL DEFAULT 0,
  returnentryserverpaydate VARCHAR(255) NOT NULL DEFAULT '',
  processentrypriority VARCHAR(255) NOT NULL DEFAULT '',
  processentryprioritycharge DOUBLE NOT NULL DEFAULT 0,
  processentrysubpoena VARCHAR(255) NOT NULL DEFAULT '',
  processentrysubpoenacharge DOUBLE NOT NULL DEFAULT 0,
  processentrycustomadditionalservice VARCHAR(255) NOT NULL DEFAULT '',
  processentrycustomadditionalservicecharge DOUBLE NOT NULL DEFAULT 0,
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
