#!/bin/bash
# Starts the stand-in for SQL Server (TDS on 127.0.0.1:14330), which hands every statement on to
# PostgreSQL on 127.0.0.1:5432. Builds it first when needed. pid: /tmp/velvezo-sqlserver.pid,
# log: /tmp/velvezo-sqlserver.log. Usage: start.sh [port] [postgres host] [postgres port]
set -e
DIR="$(cd "$(dirname "$0")" && pwd)"
PORT="${1:-14330}"
PGHOST="${2:-127.0.0.1}"
PGPORT="${3:-5432}"
PIDFILE=/tmp/velvezo-sqlserver.pid
LOG=/tmp/velvezo-sqlserver.log
DLL="$DIR/bin/Release/net10.0/SqlServerStandIn.dll"

answers() { (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; }

if [ -f "$PIDFILE" ] && kill -0 "$(cat "$PIDFILE")" 2>/dev/null && answers; then
    echo "SQL Server stand-in already running (pid $(cat "$PIDFILE"))"
    exit 0
fi
if [ ! -f "$DLL" ] || [ -n "$(find "$DIR" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer "$DLL")" ]; then
    dotnet build "$DIR/SqlServerStandIn.vbproj" -c Release -nologo -v quiet >"$LOG" 2>&1 || { cat "$LOG"; exit 1; }
fi
nohup dotnet "$DLL" "$PORT" "$PGHOST" "$PGPORT" >>"$LOG" 2>&1 &
echo $! >"$PIDFILE"
i=0
until answers; do
    i=$((i + 1))
    if [ $i -gt 100 ] || ! kill -0 "$(cat "$PIDFILE")" 2>/dev/null; then
        echo "SQL Server stand-in did not start; see $LOG" >&2
        exit 1
    fi
    sleep 0.2
done
echo "SQL Server stand-in listening on 127.0.0.1:$PORT (pid $(cat "$PIDFILE"))"
