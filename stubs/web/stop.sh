#!/bin/sh
# Stops the vendor web stand-in that start.sh started on $WEB_STUB_PORT (default 8765).
PORT=${WEB_STUB_PORT:-8765}
PIDFILE=${WEB_STUB_PIDFILE:-${TMPDIR:-/tmp}/svtool-web-$PORT.pid}
if [ -f "$PIDFILE" ]; then
    kill "$(cat "$PIDFILE")" 2>/dev/null
    rm -f "$PIDFILE"
fi
exit 0
