#!/bin/bash
# Stand-in for the clinical system's SQL Server reporting database: starts a private
# PostgreSQL 15 cluster on 127.0.0.1 and loads a fresh reporting database into it
# (schema.sql, then sample.sql). Run it again to get the database back as shipped.
#   SVTOOL_DB_PORT  port to listen on           (default 5433)
#   SVTOOL_DB_DIR   folder of the cluster        (default /tmp/svtool-pg)
#   SVTOOL_DB_NAME  reporting database's name    (default svreports)
# The program reaches it with Settings > Server name "localhost,5433" (the port set here)
# and reports database "svreports".
set -e
PORT=${SVTOOL_DB_PORT:-5433}
DIR=${SVTOOL_DB_DIR:-/tmp/svtool-pg}
DB=${SVTOOL_DB_NAME:-svreports}
BIN=/usr/lib/postgresql/15/bin
HERE=$(cd "$(dirname "$0")" && pwd)

# initdb refuses to run as root, so the cluster belongs to the postgres user then.
as_owner() {
    if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi
}

if [ ! -f "$DIR/PG_VERSION" ]; then
    mkdir -p "$DIR"
    if [ "$(id -u)" = 0 ]; then chown postgres "$DIR"; fi
    as_owner "$BIN/initdb" -D "$DIR" -A trust -U postgres --no-locale -E UTF8 >/dev/null
fi
# Asked by port, not by pid file: a server stopped with the machine leaves its pid behind.
if ! "$BIN/pg_isready" -q -h 127.0.0.1 -p "$PORT"; then
    rm -f "$DIR/postmaster.pid"
    as_owner "$BIN/pg_ctl" -D "$DIR" -o "-p $PORT -c listen_addresses=127.0.0.1 -k $DIR" \
        -l "$DIR/server.log" -w start >/dev/null
fi

export PGOPTIONS="-c client_min_messages=warning"
PSQL=("$BIN/psql" -h 127.0.0.1 -p "$PORT" -U postgres -v ON_ERROR_STOP=1 -q)
"${PSQL[@]}" -d postgres -c "DROP DATABASE IF EXISTS \"$DB\" WITH (FORCE)" -c "CREATE DATABASE \"$DB\""
"${PSQL[@]}" -d "$DB" -f "$HERE/schema.sql" -f "$HERE/sample.sql"
echo "reporting database $DB ready on 127.0.0.1:$PORT"
