#!/usr/bin/env bash
# Runs a command with the data service's stand-in serving on 127.0.0.1:$NCOV_SERVICE_PORT (8765 by
# default) and http_proxy pointing at it, so that NCov's requests to api.tianapi.com reach it; stops
# the stand-in when the command ends.
here=$(cd "$(dirname "$0")" && pwd)
port=${NCOV_SERVICE_PORT:-8765}
mono "$here/bin/Debug/DataService.exe" "$port" > /dev/null &
service=$!
trap 'kill $service 2>/dev/null' EXIT
for _ in $(seq 100); do (echo > "/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.1; done
export http_proxy=http://127.0.0.1:$port MONO_IOMAP=all
"$@"
