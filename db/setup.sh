#!/usr/bin/env bash
# Starts the local MariaDB server if it is not running, creates the program's user and each
# database named on the command line (default: caragavotersdb), and loads the schema into it.
set -e
cd "$(dirname "$0")"
if ! mariadb-admin ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe >/dev/null 2>&1 &)
  for i in $(seq 60); do mariadb-admin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb -e "CREATE USER IF NOT EXISTS 'dorbedex'@'%' IDENTIFIED BY 'dorbedex'; CREATE USER IF NOT EXISTS 'dorbedex'@'localhost' IDENTIFIED BY 'dorbedex'"
for db in "${@:-caragavotersdb}"; do
  mariadb -e "CREATE DATABASE IF NOT EXISTS \`$db\`; GRANT ALL ON \`$db\`.* TO 'dorbedex'@'%'; GRANT ALL ON \`$db\`.* TO 'dorbedex'@'localhost'"
  mariadb "$db" < caragavotersdb.sql
done
