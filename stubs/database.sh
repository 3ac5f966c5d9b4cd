#!/usr/bin/env bash
# Makes the local PostgreSQL ready for the reports, in place of the program's SQL Server:
# installs Debian's postgresql if it is missing, starts the cluster, creates the login role and
# the database named in src/app.config, and loads src/schema.sql. It can run again harmlessly.
set -e
cd "$(dirname "$0")/.."
if ! ls /usr/lib/postgresql/*/bin/postgres >/dev/null 2>&1; then
    apt-get update </dev/null
    DEBIAN_FRONTEND=noninteractive apt-get install -y -o Dpkg::Options::=--force-confdef \
        -o Dpkg::Options::=--force-confold postgresql </dev/null
fi
version=$(ls /usr/lib/postgresql | sort -V | tail -n 1)
pg_lsclusters -h | grep -q "^$version main" || pg_createcluster "$version" main
# A server killed without shutting down leaves its lock files behind, naming a process that may
# linger a moment as a zombie: until it is gone, the status reads running and a start fails. Retry.
for i in $(seq 60); do
    pg_isready -h localhost -q && break
    pg_ctlcluster "$version" main status >/dev/null 2>&1 || pg_ctlcluster "$version" main start || true
    sleep 1
done
pg_isready -h localhost -q || { pg_lsclusters; tail -n 20 /var/log/postgresql/*.log; exit 1; }
as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -qtAc "$1"; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'ralveza'")" = 1 ] ||
    as_postgres "CREATE ROLE ralveza LOGIN PASSWORD 'ralveza'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'ralveza'")" = 1 ] ||
    as_postgres "CREATE DATABASE ralveza OWNER ralveza"
PGPASSWORD=ralveza PGOPTIONS="-c client_min_messages=warning" psql -h localhost -U ralveza -d ralveza -v ON_ERROR_STOP=1 -q -f src/schema.sql
