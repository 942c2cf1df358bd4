# Sourced by run-tests.sh and start.sh: what the program needs around it under Mono on Linux.
# Paths built with backslashes stay as they are.
export MONO_IOMAP=all
# The code converts times with the Windows zone id "GMT Standard Time": a zone folder that also knows that name.
export TZDIR=/tmp/lantavan-zoneinfo
if [ ! -e "$TZDIR/GMT Standard Time" ]; then
  mkdir -p "$TZDIR" && cp -rs /usr/share/zoneinfo/. "$TZDIR/" 2>/dev/null
  ln -sf /usr/share/zoneinfo/Europe/London "$TZDIR/GMT Standard Time"
fi
# A display from Xvfb when there is none.
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:77
  Xvfb :77 -screen 0 1600x1000x24 >/dev/null 2>&1 &
  trap "kill $! 2>/dev/null || true" EXIT
  sleep 2
fi
