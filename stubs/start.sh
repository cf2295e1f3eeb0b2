#!/bin/bash
# The start command: builds what is missing, joins the program to the unit's stand-in
# (stubs/Unit) over a socat pty pair, and runs the program on the current display.
# Needs root (the program's end of the pair is /dev/ttyUSB9). Ends the stand-in and socat
# when the program exits.
set -e
cd "$(dirname "$0")/.."
ROOT=$PWD
APP=src/bin/Debug/net48/WindowsApplication1.exe
UNIT=stubs/Unit/bin/Debug/net48/Unit.exe
[ -f $APP ] || dotnet build src
[ -f $UNIT ] || dotnet build stubs/Unit
. stubs/serial.sh
WORK=$(mktemp -d)
write_mono_config $WORK/mono.config
export MONO_CONFIG=$WORK/mono.config
start_pair $WORK/ttyUnit
mono $UNIT $WORK/ttyUnit &
UNIT_PID=$!
trap 'kill $UNIT_PID $SOCAT_PID 2>/dev/null; rm -rf $WORK' EXIT
FONTCONFIG_FILE=$ROOT/stubs/fonts.conf mono $APP
