#!/usr/bin/env bash
# Starts a local MariaDB server on 127.0.0.1:3306 for PeldeNo, creates app_db and the user that
# src/App.config names, and loads src/schema.sql. Its data folder lies outside the repository
# (PELDENO_DB_DIR, by default /tmp/peldeno-mariadb). Installs mariadb-server where it is missing.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
data=${PELDENO_DB_DIR:-/tmp/peldeno-mariadb}
sock="$data/mysqld.sock"

if ! command -v mariadbd >/dev/null; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mariadb-server >/dev/null
fi
if ! mariadb-admin --socket="$sock" ping >/dev/null 2>&1; then
    if [ ! -d "$data/mysql" ]; then
        mkdir -p "$data"
        mariadb-install-db --user="$(id -un)" --datadir="$data" >/dev/null
    fi
    mariadbd --user="$(id -un)" --datadir="$data" --socket="$sock" --bind-address=127.0.0.1 --port=3306 \
        --pid-file="$data/mysqld.pid" --log-error="$data/error.log" </dev/null >/dev/null 2>&1 &
    for _ in $(seq 60); do
        mariadb-admin --socket="$sock" ping >/dev/null 2>&1 && break
        sleep 1
    done
fi
mariadb --socket="$sock" -u root <<'SQL'
CREATE DATABASE IF NOT EXISTS app_db;
CREATE USER IF NOT EXISTS 'db_user'@'localhost' IDENTIFIED BY 'peldeno';
GRANT ALL PRIVILEGES ON app_db.* TO 'db_user'@'localhost';
SQL
mariadb --socket="$sock" -u root app_db < "$root/src/schema.sql"
echo "MariaDB ready on 127.0.0.1:3306 (data in $data)"
