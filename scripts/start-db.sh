#!/usr/bin/env bash
# Starts the local PostgreSQL that stands in for the program's SQL Server, on 127.0.0.1 only,
# with the role and database ralveza and the schema loaded. It can run twice safely.
set -euo pipefail
cd "$(dirname "$0")/.."

if ! ls /usr/lib/postgresql/*/bin/postgres >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y postgresql
fi
version=$(ls /usr/lib/postgresql | sort -n | tail -n 1)
pg_lsclusters -h | grep -q "^$version main " || pg_createcluster "$version" main
conf=/etc/postgresql/$version/main/conf.d/ralveza.conf
if [ ! -f "$conf" ]; then
    # A cluster that the install started listens on localhost until it starts again.
    echo "listen_addresses = '127.0.0.1'" > "$conf"
    pg_ctlcluster "$version" main stop 2>/dev/null || true
fi
pg_ctlcluster "$version" main status >/dev/null || pg_ctlcluster "$version" main start

as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -qtA "$@"; }
[ "$(as_postgres -c "SELECT 1 FROM pg_roles WHERE rolname = 'ralveza'")" = 1 ] ||
    as_postgres -c "CREATE ROLE ralveza LOGIN PASSWORD 'ralveza'"
[ "$(as_postgres -c "SELECT 1 FROM pg_database WHERE datname = 'ralveza'")" = 1 ] ||
    as_postgres -c "CREATE DATABASE ralveza OWNER ralveza"
PGPASSWORD=ralveza PGOPTIONS="-c client_min_messages=warning" psql -v ON_ERROR_STOP=1 -q -h 127.0.0.1 -U ralveza -d ralveza -f src/Database/RalveZa.sql
