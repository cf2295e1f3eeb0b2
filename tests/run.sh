#!/bin/bash
# The test command: builds and runs the tests under Xvfb, with the program's serial end of a
# socat pty pair at /dev/ttyUSB9 and the unit's end at UNIT_PORT (stubs/serial.sh). Needs root.
set -e
cd "$(dirname "$0")/.."
ROOT=$PWD
. stubs/serial.sh
WORK=$(mktemp -d)
write_mono_config $WORK/mono.config
start_pair $WORK/ttyUnit
trap 'kill $SOCAT_PID 2>/dev/null; rm -rf $WORK' EXIT
MONO_CONFIG=$WORK/mono.config FONTCONFIG_FILE=$ROOT/stubs/fonts.conf UNIT_PORT=$WORK/ttyUnit \
  xvfb-run -a -s "-screen 0 1920x1200x24" dotnet test tests "$@"
