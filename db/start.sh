#!/bin/sh
# Starts MariaDB on 127.0.0.1:3306 with a private data folder (db/data), unless it already answers there, and
# loads db/schema.sql into the databases sytavan (with the demo rows of db/demo.sql) and sytavan_test.
# Safe to run twice.
set -e
DB="$(cd "$(dirname "$0")" && pwd)"
DATA="$DB/data"
SOCK="$DATA/mysqld.sock"
SQL="mariadb -h127.0.0.1 -P3306 -usytavan -psytavan"
if ! mariadb-admin -h127.0.0.1 -P3306 -usytavan -psytavan ping >/dev/null 2>&1; then
  if [ ! -d "$DATA/mysql" ]; then
    mkdir -p "$DATA"
    chown mysql:mysql "$DATA"
    mariadb-install-db --user=mysql --datadir="$DATA" --auth-root-authentication-method=socket >/dev/null
  fi
  chown -R mysql:mysql "$DATA"
  mariadbd --user=mysql --datadir="$DATA" --socket="$SOCK" --pid-file="$DATA/mysqld.pid" \
    --bind-address=127.0.0.1 --port=3306 --lower_case_table_names=1 --skip-log-bin \
    --log-error="$DATA/error.log" >/dev/null 2>&1 &
  i=0
  until mariadb-admin --socket="$SOCK" -uroot ping >/dev/null 2>&1; do
    i=$((i + 1)); [ $i -gt 60 ] && { cat "$DATA/error.log"; exit 1; }
    sleep 1
  done
  mariadb --socket="$SOCK" -uroot -e "CREATE DATABASE IF NOT EXISTS sytavan; CREATE DATABASE IF NOT EXISTS sytavan_test;
    CREATE USER IF NOT EXISTS 'sytavan'@'127.0.0.1' IDENTIFIED BY 'sytavan';
    GRANT ALL ON sytavan.* TO 'sytavan'@'127.0.0.1'; GRANT ALL ON sytavan_test.* TO 'sytavan'@'127.0.0.1';"
fi
$SQL sytavan < "$DB/schema.sql"
$SQL sytavan_test < "$DB/schema.sql"
$SQL sytavan < "$DB/demo.sql"
