#!/bin/bash
# Stops the stand-in web services started by start.sh (the pid in $LANTAVAN_STUB_OUT/service.pid).
PIDFILE=${LANTAVAN_STUB_OUT:-/tmp/lantavan-services}/service.pid
if [ -s "$PIDFILE" ]; then
  pid=$(cat "$PIDFILE")
  if kill "$pid" 2>/dev/null; then
    for i in $(seq 1 20); do kill -0 "$pid" 2>/dev/null || break; sleep 0.25; done
    echo "stop.sh: stopped (pid $pid)"
  fi
  rm -f "$PIDFILE"
fi
