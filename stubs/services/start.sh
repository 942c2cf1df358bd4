#!/bin/bash
# Starts the stand-in web services (stubs/services) in the background, after setup.sh (run as
# root) and a build when needed. Returns once they answer; does nothing if they already run with
# the same data folder. Settings (environment):
#   LANTAVAN_STUB_DATA  data files to serve      (default: stubs/services/data)
#   LANTAVAN_STUB_OUT   mail.log, requests.log, service.log, service.pid (default: /tmp/lantavan-services)
#   LANTAVAN_STUB_BUILD build folder             (default: /tmp/lantavan-services-build)
# Stop with stubs/services/stop.sh.
set -euo pipefail
HERE=$(cd "$(dirname "$0")" && pwd)
export LANTAVAN_STUB_DATA=$(cd "${LANTAVAN_STUB_DATA:-$HERE/data}" && pwd)
export LANTAVAN_STUB_OUT=${LANTAVAN_STUB_OUT:-/tmp/lantavan-services}
BUILD=${LANTAVAN_STUB_BUILD:-/tmp/lantavan-services-build}
mkdir -p "$LANTAVAN_STUB_OUT"
PIDFILE=$LANTAVAN_STUB_OUT/service.pid

answers() { curl -s -o /dev/null -m 3 https://updates.example/download/TBMupdate.xml; }

if [ -s "$PIDFILE" ] && kill -0 "$(cat "$PIDFILE")" 2>/dev/null; then
  if [ "$(cat "$LANTAVAN_STUB_OUT/service.data" 2>/dev/null)" = "$LANTAVAN_STUB_DATA" ] && answers; then
    echo "start.sh: services already running (pid $(cat "$PIDFILE"))"; exit 0
  fi
  "$HERE/stop.sh"
fi

bash "$HERE/setup.sh"
dll=$BUILD/bin/LANTAVAN.Services/debug/LANTAVAN.Services.dll
if [ ! -f "$dll" ] || [ -n "$(find "$HERE" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer "$dll")" ]; then
  dotnet build "$HERE/LANTAVAN.Services.vbproj" --artifacts-path "$BUILD" -nologo -v q >"$LANTAVAN_STUB_OUT/build.log" 2>&1 \
    || { cat "$LANTAVAN_STUB_OUT/build.log" >&2; exit 1; }
fi
echo "$LANTAVAN_STUB_DATA" > "$LANTAVAN_STUB_OUT/service.data"
nohup dotnet "$dll" >>"$LANTAVAN_STUB_OUT/service.log" 2>&1 </dev/null &
echo $! > "$PIDFILE"
for i in $(seq 1 60); do
  if answers; then echo "start.sh: services running (pid $(cat "$PIDFILE")), data $LANTAVAN_STUB_DATA, out $LANTAVAN_STUB_OUT"; exit 0; fi
  kill -0 "$(cat "$PIDFILE")" 2>/dev/null || break
  sleep 0.5
done
echo "start.sh: services did not start; see $LANTAVAN_STUB_OUT/service.log" >&2
tail -20 "$LANTAVAN_STUB_OUT/service.log" >&2
exit 1
