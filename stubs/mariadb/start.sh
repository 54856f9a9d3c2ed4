#!/usr/bin/env bash
# Stand-in for the game server's database host: Debian's MariaDB on 127.0.0.1:3306, holding the
# database l2jdb (schema.sql beside this file) for the user l2j with the password l2jpass.
# Starts the server unless it is running already; the data lives in $L2J_DB_DIR (/tmp/l2jdb).
set -eu
here=$(cd "$(dirname "$0")" && pwd)
data=${L2J_DB_DIR:-/tmp/l2jdb}
sock="$data/mysqld.sock"
if ! mariadb-admin --socket="$sock" ping >/dev/null 2>&1; then
  [ -d "$data/mysql" ] || mariadb-install-db --user=root --datadir="$data" >"$data.install.log" 2>&1
  nohup mariadbd --user=root --datadir="$data" --socket="$sock" --bind-address=127.0.0.1 --port=3306 \
    --pid-file="$data/mysqld.pid" --log-error="$data/error.log" >/dev/null 2>&1 &
  for _ in $(seq 60); do
    mariadb-admin --socket="$sock" ping >/dev/null 2>&1 && break
    sleep 0.5
  done
fi
mariadb --socket="$sock" <<'SQL'
CREATE DATABASE IF NOT EXISTS l2jdb;
CREATE USER IF NOT EXISTS 'l2j'@'127.0.0.1' IDENTIFIED BY 'l2jpass';
CREATE USER IF NOT EXISTS 'l2j'@'localhost' IDENTIFIED BY 'l2jpass';
GRANT ALL ON l2jdb.* TO 'l2j'@'127.0.0.1';
GRANT ALL ON l2jdb.* TO 'l2j'@'localhost';
SQL
mariadb --socket="$sock" l2jdb <"$here/schema.sql"
echo "MariaDB on 127.0.0.1:3306: database l2jdb, user l2j, password l2jpass"
