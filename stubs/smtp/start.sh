#!/usr/bin/env bash
# A plain stand-in for an SMTP server: starts Python's smtpd DebuggingServer in the background,
# which accepts every message and prints it to a log file. Running it again while it is up does
# nothing. SMTP_SINK_HOST (127.0.0.1), SMTP_SINK_PORT (2525) and SMTP_SINK_LOG
# (${TMPDIR:-/tmp}/smtp-sink.log) override the defaults; the pid is kept in $SMTP_SINK_LOG.pid.
set -e
HOST="${SMTP_SINK_HOST:-127.0.0.1}"
PORT="${SMTP_SINK_PORT:-2525}"
LOG="${SMTP_SINK_LOG:-${TMPDIR:-/tmp}/smtp-sink.log}"
PIDFILE="$LOG.pid"
if python3 -c "import socket; socket.create_connection(('$HOST', $PORT), 1).close()" 2>/dev/null; then
    echo "SMTP sink already running on $HOST:$PORT, log $LOG"
    exit 0
fi
mkdir -p "$(dirname "$LOG")"
: >> "$LOG"
# -u: unbuffered, so each message is in the log as soon as it has been received
nohup python3 -u -W ignore::DeprecationWarning -m smtpd -n -c DebuggingServer "$HOST:$PORT" >> "$LOG" 2>&1 < /dev/null &
echo $! > "$PIDFILE"
# wait until the port answers
for i in $(seq 1 50); do
    if python3 -c "import socket,sys; socket.create_connection(('$HOST', $PORT), 1).close()" 2>/dev/null; then
        echo "SMTP sink running (pid $(cat "$PIDFILE")) on $HOST:$PORT, log $LOG"
        exit 0
    fi
    sleep 0.1
done
echo "SMTP sink did not start, see $LOG" >&2
exit 1
