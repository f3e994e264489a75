#!/usr/bin/env bash
# Creates the database, its tables (schema.sql) and the master login, as MariaDB's root, and sets
# the server's sql_mode to one that is not strict: the entry screen saves an emptied charge as '',
# which a strict server refuses for a number column and a lenient one stores as 0. The master login
# creates, renames and drops the logins of clients and servers, and reads mysql.user to see whether
# one exists.
# Usage: setup-database.sh [database] [master username] [master password]
set -euo pipefail
db=${1:-ss}
user=${2:-office}
pass=${3:-office}
cd "$(dirname "$0")"
printf '[mysqld]\nsql_mode=NO_ENGINE_SUBSTITUTION\n' > /etc/mysql/mariadb.conf.d/90-ss-sql-mode.cnf
mysql -uroot <<SQL
SET GLOBAL sql_mode='NO_ENGINE_SUBSTITUTION';
DROP DATABASE IF EXISTS \`$db\`;
CREATE DATABASE \`$db\`;
USE \`$db\`;
SOURCE schema.sql;
GRANT ALL PRIVILEGES ON \`$db\`.* TO '$user'@'%' IDENTIFIED BY '$pass' WITH GRANT OPTION;
GRANT CREATE USER ON *.* TO '$user'@'%';
GRANT SELECT ON mysql.user TO '$user'@'%';
SQL
