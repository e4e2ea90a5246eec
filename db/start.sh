#!/usr/bin/env bash
# Starts a throwaway MariaDB server for the library's tests and example: 127.0.0.1 port 3307,
# its own data folder, database, user and password "citrus", and the client table loaded.
# A server that already answers on that port is left alone.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
data=/tmp/citrus-mariadb
socket=$data/mariadb.sock
export PATH=$PATH:/usr/sbin

if ! command -v mariadbd >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mariadb-server
fi

if ! mariadb-admin --no-defaults -h 127.0.0.1 -P 3307 -u root ping >/dev/null 2>&1; then
  if [ ! -d "$data/mysql" ]; then
    mkdir -p "$data"
    mariadb-install-db --no-defaults --user=root --datadir="$data" >"$data/install.log"
  fi
  setsid mariadbd --no-defaults --user=root --datadir="$data" --socket="$socket" \
    --pid-file="$data/mariadb.pid" --log-error="$data/error.log" \
    --bind-address=127.0.0.1 --port=3307 --skip-name-resolve </dev/null >/dev/null 2>&1 &
  for _ in $(seq 60); do
    mariadb-admin --no-defaults --socket="$socket" -u root ping >/dev/null 2>&1 && break
    sleep 1
  done
fi

mariadb --no-defaults --socket="$socket" -u root <<'SQL'
CREATE DATABASE IF NOT EXISTS citrus CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'citrus'@'127.0.0.1' IDENTIFIED BY 'citrus';
GRANT ALL ON citrus.* TO 'citrus'@'127.0.0.1';
SQL
mariadb --no-defaults --socket="$socket" -u root citrus <"$here/client.sql"
