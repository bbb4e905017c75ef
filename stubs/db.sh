#!/bin/sh
# Starts the contacts' database stand-in (MariaDB, see contacts.sql) where it is not running, sets
# sql_mode=MSSQL, makes the user of the connection string "Contacts" and loads contacts.sql.
set -e
cd "$(dirname "$0")"
mariadb-admin ping --silent >/dev/null 2>&1 || service mariadb start >/dev/null
mariadb -e "SET GLOBAL sql_mode = 'MSSQL';
  CREATE USER IF NOT EXISTS eid@localhost IDENTIFIED BY 'eid'; GRANT ALL ON dbo.* TO eid@localhost;"
mariadb < contacts.sql
