#!/usr/bin/env bash
# Creates the database, its tables (schema.sql) and the master login, as MariaDB's root.
# Usage: setup-database.sh [database] [master username] [master password]
set -euo pipefail
db=${1:-ss}
user=${2:-office}
pass=${3:-office}
cd "$(dirname "$0")"
mysql -uroot <<SQL
DROP DATABASE IF EXISTS \`$db\`;
CREATE DATABASE \`$db\`;
USE \`$db\`;
SOURCE schema.sql;
GRANT ALL PRIVILEGES ON \`$db\`.* TO '$user'@'%' IDENTIFIED BY '$pass' WITH GRANT OPTION;
GRANT CREATE USER ON *.* TO '$user'@'%';
GRANT SELECT, DELETE ON mysql.user TO '$user'@'%';
SQL
