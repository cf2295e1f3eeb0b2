# Serial helpers for the start command and the tests (see HOST-NOTES): sourced, not run.

# write_mono_config FILE: a copy of Mono's config in which each function of MonoPosixHelper is
# listed one by one (once one is, all must be) and set_signal goes to isatty, so that
# SerialPort.Open works on a pty.
write_mono_config() {
  local lib=/usr/lib/libMonoPosixHelper.so entries="" f
  for f in $(nm -D --defined-only $lib | awk '$2 == "T" && $3 != "set_signal" {print $3}'); do
    entries="$entries<dllentry dll=\"$lib\" name=\"$f\" target=\"$f\"/>"
  done
  entries="$entries<dllentry dll=\"libc.so.6\" name=\"set_signal\" target=\"isatty\"/>"
  sed "s|<dllmap dll=\"MonoPosixHelper\"[^>]*/>|<dllmap dll=\"MonoPosixHelper\" os=\"!windows\">$entries</dllmap>|" \
    /etc/mono/config > "$1"
}

# start_pair UNITLINK: a linked pty pair, the program's end at /dev/ttyUSB9 (so that
# SerialPort.GetPortNames lists it) and the unit's end at UNITLINK; sets SOCAT_PID.
start_pair() {
  socat pty,raw,echo=0,link=/dev/ttyUSB9 pty,raw,echo=0,link="$1" &
  SOCAT_PID=$!
  local i
  for i in $(seq 50); do
    [ -e /dev/ttyUSB9 ] && [ -e "$1" ] && return 0
    sleep 0.1
  done
  echo "socat made no pty pair" >&2
  return 1
}
