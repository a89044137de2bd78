#!/bin/bash
# Starts MariaDB on this machine (if it is not running) and loads the schema and the cities data.
# The program writes table names in either case (INTERNO, interno), so the server compares them
# case-insensitively (lower_case_table_names = 1).
set -e
cd "$(dirname "$0")"
mkdir -p /etc/mysql/mariadb.conf.d /run/mysqld
printf '[mysqld]\nlower_case_table_names = 1\n' > /etc/mysql/mariadb.conf.d/99-garbeto.cnf
if mysqladmin ping --silent 2>/dev/null && [ "$(mysql -N -e 'SELECT @@lower_case_table_names')" != "1" ]; then
    mysqladmin shutdown
    for i in $(seq 1 30); do mysqladmin ping --silent 2>/dev/null || break; sleep 1; done
fi
if ! mysqladmin ping --silent 2>/dev/null; then
    (mysqld_safe --user=root >/tmp/mysqld.log 2>&1 &)
    for i in $(seq 1 60); do mysqladmin ping --silent 2>/dev/null && break; sleep 1; done
fi
mysql < schema.sql
for f in *.sql; do [ "$f" = schema.sql ] || mysql < "$f"; done
exit 0
