#!/bin/bash
# Starts MariaDB on this machine (127.0.0.1:3306) if it is not running, and creates the
# program's database "traiva" with its user and the tables of db/schema.sql.
set -euo pipefail
cd "$(dirname "$0")"
if ! mysqladmin ping --silent 2>/dev/null; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe --user=mysql --bind-address=127.0.0.1 >/dev/null 2>&1 &)
  for i in $(seq 1 60); do mysqladmin ping --silent 2>/dev/null && break; sleep 1; done
fi
mysql -e "CREATE DATABASE IF NOT EXISTS traiva;
  CREATE USER IF NOT EXISTS 'traiva'@'127.0.0.1' IDENTIFIED BY 'traiva';
  CREATE USER IF NOT EXISTS 'traiva'@'localhost' IDENTIFIED BY 'traiva';
  GRANT ALL ON traiva.* TO 'traiva'@'127.0.0.1'; GRANT ALL ON traiva.* TO 'traiva'@'localhost';"
mysql traiva < schema.sql
