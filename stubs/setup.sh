#!/usr/bin/env bash
# Gets this machine ready to build, test and run the plug-in: installs Debian's Mono (the plug-in
# targets net48 and runs under Mono) and PostgreSQL when they are missing, starts PostgreSQL,
# creates the role and database of the default FENNOREN_SHOP_DB and loads stubs/db/schema.sql
# into it (which empties the tables), then the sample order stubs/db/sample-order.sql. Safe to
# run again.
set -euo pipefail
cd "$(dirname "$0")/.."
SUDO=""; AS_PG="runuser -u postgres --"
[ "$(id -u)" -eq 0 ] || { SUDO=sudo; AS_PG="sudo -u postgres"; }
if ! dpkg -s mono-complete libgdiplus postgresql >/dev/null 2>&1; then
    $SUDO apt-get update -q
    DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -q mono-complete libgdiplus postgresql
fi
PGVER=$(ls /usr/lib/postgresql | sort -V | tail -1)
pg_lsclusters -h | grep -q "^$PGVER main" || $SUDO pg_createcluster "$PGVER" main
if ! pg_lsclusters -h | grep -q "^$PGVER main .* online"; then
    # With the cluster down, a socket lock left by a server that did not stop cleanly is stale;
    # the server refuses to start while another process happens to have the pid written in it.
    CLUSTER_PORT=$(pg_lsclusters -h | awk -v v="$PGVER" '$1 == v && $2 == "main" { print $3 }')
    $SUDO rm -f "/var/run/postgresql/.s.PGSQL.$CLUSTER_PORT.lock"
    $SUDO pg_ctlcluster "$PGVER" main start
fi
$AS_PG psql -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'fennoren'" | grep -q 1 ||
    $AS_PG psql -qc "CREATE ROLE fennoren LOGIN PASSWORD 'fennoren'"
$AS_PG psql -tAc "SELECT 1 FROM pg_database WHERE datname = 'fennoren_shop'" | grep -q 1 ||
    $AS_PG psql -qc "CREATE DATABASE fennoren_shop OWNER fennoren"
PGPASSWORD=fennoren PGOPTIONS="-c client_min_messages=warning" psql -h localhost -U fennoren -d fennoren_shop -q -v ON_ERROR_STOP=1 \
    -f stubs/db/schema.sql -f stubs/db/sample-order.sql
