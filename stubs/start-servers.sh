#!/bin/sh
# Starts the replacement web services in the background on 127.0.0.1:8080 and waits until they answer:
#   /SWS   -> stubs/web/SWS   (SiteUpdateService replacement, built from stubs/src/SWS)
#   /sfPMS -> stubs/web/sfPMS (if that folder exists)
# Does nothing when a server already answers there. Debian's xsp4 does not start under Mono 6.8
# (mono/mono#18500), so stubs/src/WebHost stands in for it, taking the same options.
# Stop it with: kill $(cat "${TMPDIR:-/tmp}/backend-stubs.pid")
set -e
cd "$(dirname "$0")/.."
ROOT=$(pwd)
ADDRESS=127.0.0.1
PORT=${STUBS_PORT:-8080}
LOG="${TMPDIR:-/tmp}/backend-stubs.log"
PIDFILE="${TMPDIR:-/tmp}/backend-stubs.pid"

answers() { curl -s -o /dev/null --max-time 5 "http://$ADDRESS:$PORT/"; }
if answers; then echo "stubs: already running on $ADDRESS:$PORT"; exit 0; fi

dotnet build -v q -nologo stubs/src/WebHost/WebHost.vbproj >/dev/null
dotnet build -v q -nologo stubs/src/SWS/SWSStub.vbproj >/dev/null
dotnet build -v q -nologo stubs/src/sfPMS/sfPMS.vbproj >/dev/null
APPS="/SWS:$ROOT/stubs/web/SWS"
[ -d stubs/web/sfPMS ] && APPS="$APPS,/sfPMS:$ROOT/stubs/web/sfPMS"
for app in $(echo "$APPS" | tr ',' ' '); do
  dir=${app#*:}
  mkdir -p "$dir/bin" "$dir/App_Data"
  cp stubs/src/WebHost/bin/Debug/WebHost.exe "$dir/bin/"
done

nohup mono stubs/src/WebHost/bin/Debug/WebHost.exe --address $ADDRESS --port $PORT --applications "$APPS" >"$LOG" 2>&1 &
echo $! >"$PIDFILE"
for i in $(seq 1 60); do
  if answers; then
    # The first request to each service starts its application: make it here, not in a test.
    for asmx in stubs/web/*/*.asmx; do
      app=$(basename "$(dirname "$asmx")")
      curl -s -o /dev/null --max-time 120 "http://$ADDRESS:$PORT/$app/$(basename "$asmx")" || true
    done
    echo "stubs: serving $APPS on $ADDRESS:$PORT (log $LOG)"; exit 0
  fi
  sleep 1
done
echo "stubs: server did not answer within 60s; see $LOG" >&2
exit 1
