#!/bin/sh
# Starts the vendor web stand-in (server.py) in the background on 127.0.0.1:$WEB_STUB_PORT
# (default 8765), logging to $WEB_STUB_LOG; does nothing when it is already running.
# The program and the tests reach it with http_proxy=http://127.0.0.1:$WEB_STUB_PORT.
cd "$(dirname "$0")" || exit 1
PORT=${WEB_STUB_PORT:-8765}
PIDFILE=${WEB_STUB_PIDFILE:-${TMPDIR:-/tmp}/svtool-web-$PORT.pid}
LOG=${WEB_STUB_LOG:-${TMPDIR:-/tmp}/svtool-web-$PORT.log}
if python3 -c "import socket,sys; socket.create_connection(('127.0.0.1', int(sys.argv[1])), 1)" "$PORT" 2>/dev/null; then
    exit 0
fi
python3 server.py "$PORT" >>"$LOG" 2>&1 &
echo $! >"$PIDFILE"
for i in $(seq 50); do
    if python3 -c "import socket,sys; socket.create_connection(('127.0.0.1', int(sys.argv[1])), 1)" "$PORT" 2>/dev/null; then
        echo "vendor web stand-in on 127.0.0.1:$PORT (log $LOG)"
        exit 0
    fi
    sleep 0.1
done
echo "vendor web stand-in did not start, see $LOG" >&2
exit 1
