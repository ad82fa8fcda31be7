#!/bin/bash
# Sourced by run-tests.sh and run-program.sh: starts the stand-ins that the program and the tests
# need, each from its own folder here, and points the environment at them.
#   a display     Xvfb on $DISPLAY (default :99) when none is set
#   db/           the reporting database (PostgreSQL on 127.0.0.1:5433, re-created fresh)
#   smtp/         the SMTP sink on 127.0.0.1:2525
#   web/          the vendor's web addresses, reached through http_proxy
STUBS=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
export LANG=en_GB.UTF-8 MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
    export DISPLAY=:99
fi
if ! [ -e "/tmp/.X11-unix/X${DISPLAY#:}" ]; then
    Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 &
    sleep 2
fi
bash "$STUBS/db/start.sh"
for standin in smtp web; do
    if [ -f "$STUBS/$standin/start.sh" ]; then
        bash "$STUBS/$standin/start.sh"
    fi
done
export http_proxy=http://127.0.0.1:${WEB_STUB_PORT:-8765}
