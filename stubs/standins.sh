#!/bin/bash
# Sourced by run-tests.sh and run-program.sh: starts the stand-ins that the program and the tests
# need, each from its own folder here, and points the environment at them.
#   a display     Xvfb on a free display when none is set or its server has stopped
#   db/           the reporting database (PostgreSQL on 127.0.0.1:5433, re-created fresh)
#   smtp/         the SMTP sink on 127.0.0.1:2525
#   web/          the vendor's web addresses, reached through http_proxy
#   explorer/     Windows Explorer opening a web page, first on PATH
STUBS=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
export LANG=en_GB.UTF-8 MONO_IOMAP=all
# Windows-like font metrics (fonts.conf): Mono draws a fixed-height label only when its line fits.
export FONTCONFIG_FILE="$STUBS/fonts.conf"
# A local display counts only while its X server answers: a stopped one leaves its socket behind.
xscreen=${DISPLAY#:}
if [ -z "$DISPLAY" ] || { [ "${DISPLAY#:}" != "$DISPLAY" ] &&
    ! python3 -c "import socket,sys; socket.socket(socket.AF_UNIX).connect(sys.argv[1])" "/tmp/.X11-unix/X${xscreen%.*}" 2>/dev/null; }; then
    displayfile=$(mktemp)
    Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$displayfile" >/dev/null 2>&1 &
    for i in $(seq 100); do [ -s "$displayfile" ] && break; sleep 0.1; done
    export DISPLAY=:$(tr -d '\n' < "$displayfile")
fi
bash "$STUBS/db/start.sh"
export SMTP_SINK_LOG=${SMTP_SINK_LOG:-${TMPDIR:-/tmp}/smtp-sink.log}
for standin in smtp web; do
    if [ -f "$STUBS/$standin/start.sh" ]; then
        bash "$STUBS/$standin/start.sh"
    fi
done
export http_proxy=http://127.0.0.1:${WEB_STUB_PORT:-8765}
export PATH="$STUBS/explorer:$PATH"
