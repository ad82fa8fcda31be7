#!/bin/bash
# Stand-in for the clinical system's SQL Server reporting database: stops the private
# PostgreSQL cluster that start.sh started (SVTOOL_DB_DIR, default /tmp/svtool-pg).
DIR=${SVTOOL_DB_DIR:-/tmp/svtool-pg}
BIN=/usr/lib/postgresql/15/bin
[ -f "$DIR/PG_VERSION" ] || exit 0
if [ "$(id -u)" = 0 ]; then
    runuser -u postgres -- "$BIN/pg_ctl" -D "$DIR" -m fast -w stop >/dev/null 2>&1 || true
else
    "$BIN/pg_ctl" -D "$DIR" -m fast -w stop >/dev/null 2>&1 || true
fi
