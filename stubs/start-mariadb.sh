#!/usr/bin/env bash
# Stand-in's database server: starts this machine's MariaDB without systemd (as root), if it is
# not up yet, and loads schema.sql if the SCOTT schema is not there. To get the EMP rows back as
# they were: mariadb < stubs/schema.sql
set -e
here=$(cd "$(dirname "$0")" && pwd)
if ! mariadb-admin ping --silent >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  mariadbd-safe --user=mysql --bind-address=127.0.0.1 --port=3306 --log-error=/tmp/mariadb.log >/dev/null 2>&1 &
  for i in $(seq 60); do mariadb-admin ping --silent >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb -e "USE SCOTT" 2>/dev/null || mariadb < "$here/schema.sql"
