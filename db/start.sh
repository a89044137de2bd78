#!/bin/bash
# Starts MariaDB on this machine (if it is not running) and loads the schema and the cities data.
set -e
cd "$(dirname "$0")"
if ! mysqladmin ping --silent 2>/dev/null; then
    mkdir -p /run/mysqld
    (mysqld_safe --user=root >/tmp/mysqld.log 2>&1 &)
    for i in $(seq 1 60); do mysqladmin ping --silent 2>/dev/null && break; sleep 1; done
fi
mysql < schema.sql
for f in *.sql; do [ "$f" = schema.sql ] || mysql < "$f"; done
exit 0
