#!/usr/bin/env bash
# Stops the SMTP stand-in that start.sh started (same SMTP_SINK_LOG), by the pid it kept.
LOG="${SMTP_SINK_LOG:-${TMPDIR:-/tmp}/smtp-sink.log}"
PIDFILE="$LOG.pid"
if [ -f "$PIDFILE" ]; then
    kill "$(cat "$PIDFILE")" 2>/dev/null || true
    rm -f "$PIDFILE"
fi
