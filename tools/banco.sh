#!/usr/bin/env bash
# Starts MariaDB on 127.0.0.1:3306 with its data in $BANCO_DIR (default /tmp/movedb-banco) unless
# it already runs there, loads src/movedb.sql and creates the user that the program's settings
# name by default (balanca / balanca).
set -e
DIR=${BANCO_DIR:-/tmp/movedb-banco}
RAIZ=$(cd "$(dirname "$0")/.." && pwd)
SOCK="$DIR/mysqld.sock"
if ! mariadb-admin --socket="$SOCK" ping >/dev/null 2>&1; then
  mkdir -p "$DIR"
  [ -d "$DIR/mysql" ] || mariadb-install-db --datadir="$DIR" --user=root --auth-root-authentication-method=normal >"$DIR/install.log"
  mariadbd --no-defaults --datadir="$DIR" --socket="$SOCK" --port=3306 --bind-address=127.0.0.1 \
    --user=root --pid-file="$DIR/mysqld.pid" </dev/null >"$DIR/mysqld.log" 2>&1 &
  for _ in $(seq 120); do mariadb-admin --socket="$SOCK" ping >/dev/null 2>&1 && break; sleep 0.5; done
fi
mariadb --socket="$SOCK" -uroot < "$RAIZ/src/movedb.sql"
for HOST in % localhost; do
  mariadb --socket="$SOCK" -uroot -e "CREATE USER IF NOT EXISTS 'balanca'@'$HOST' IDENTIFIED BY 'balanca';
    GRANT ALL ON movedb.* TO 'balanca'@'$HOST';"
done
