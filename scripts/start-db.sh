#!/bin/sh
# Starts a local PostgreSQL server on localhost:5432 (data in $PGDATA, /tmp/administracion-pg by default),
# creates the login and database "administracion" (password "administracion", as My.Settings names them)
# and loads src/schema.sql into it. Run as root it runs the server as the postgres user; run again,
# it only starts what is stopped and creates what is missing.
set -e
SCHEMA="$(cd "$(dirname "$0")/.." && pwd)/src/schema.sql"
DATA="${PGDATA:-/tmp/administracion-pg}"
BIN="$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)"
AS=
[ "$(id -u)" = 0 ] && AS="runuser -u postgres --"
PSQL="$AS $BIN/psql -h /tmp -U postgres -v ON_ERROR_STOP=1 -q"

if [ ! -s "$DATA/PG_VERSION" ]; then
    mkdir -p "$DATA"
    [ -n "$AS" ] && chown postgres "$DATA"
    $AS "$BIN/initdb" -D "$DATA" -U postgres --auth-local=trust --auth-host=scram-sha-256 >/dev/null
fi
$AS "$BIN/pg_ctl" status -D "$DATA" >/dev/null ||
    $AS "$BIN/pg_ctl" start -w -D "$DATA" -l "$DATA/server.log" -o "-k /tmp -c listen_addresses=localhost"

$PSQL -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'administracion'" | grep -q 1 ||
    $PSQL -c "CREATE ROLE administracion LOGIN PASSWORD 'administracion'"
if ! $PSQL -tAc "SELECT 1 FROM pg_database WHERE datname = 'administracion'" | grep -q 1; then
    $PSQL -c "CREATE DATABASE administracion OWNER administracion"
    $AS "$BIN/psql" -h /tmp -U administracion -d administracion -v ON_ERROR_STOP=1 -q < "$SCHEMA"
fi
