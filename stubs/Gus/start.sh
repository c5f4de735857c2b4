#!/bin/bash
# Starts the GUS registry stand-in in the background on 127.0.0.1 (port $1, default 14380).
# Builds it first if needed; the pid goes to /tmp/velvezo-gus.pid, the log to /tmp/velvezo-gus.log.
set -e
DIR="$(cd "$(dirname "$0")" && pwd)"
PORT="${1:-14380}"
OUT="$DIR/bin/Release/net10.0"
answers() { (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; }
if [ -f /tmp/velvezo-gus.pid ] && kill -0 "$(cat /tmp/velvezo-gus.pid)" 2>/dev/null && answers; then
    echo "GUS stand-in already running (pid $(cat /tmp/velvezo-gus.pid))"
    exit 0
fi
if [ ! -f "$OUT/GusStandIn.dll" ] || [ "$DIR/Program.vb" -nt "$OUT/GusStandIn.dll" ]; then
    dotnet build "$DIR/Gus.vbproj" -c Release -nologo -v q >/dev/null
fi
nohup dotnet "$OUT/GusStandIn.dll" "$PORT" "$DIR/kontrahenci.xml" >/tmp/velvezo-gus.log 2>&1 &
echo $! >/tmp/velvezo-gus.pid
# wait until it answers
i=0
while [ $i -lt 50 ]; do
    if answers; then exit 0; fi
    sleep 0.2; i=$((i+1))
done
echo "GUS stand-in did not start (see /tmp/velvezo-gus.log)" >&2
exit 1
