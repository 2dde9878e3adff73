#!/usr/bin/env bash
# Starts the project server stand-in (a SOAP 1.1 stand-in for the project server's web services,
# see Program.cs) in the background on 127.0.0.1, building it first if needed, and waits until it
# answers. Usage: bash stubs/ProjectServer/start.sh [port]   (default 8088)
set -eu
DIR="$(cd "$(dirname "$0")" && pwd)"
PORT="${1:-8088}"
if curl -s -o /dev/null "http://127.0.0.1:$PORT/"; then
    echo "project server stand-in already answers on port $PORT"
    exit 0
fi
DLL="$DIR/bin/Debug/net10.0/ProjectServer.dll"
if [ ! -f "$DLL" ] || [ "$DIR/Program.cs" -nt "$DLL" ]; then
    dotnet build "$DIR/ProjectServer.csproj" -nologo -v q
fi
nohup dotnet "$DLL" "$PORT" > "$DIR/bin/server.log" 2>&1 &
echo $! > "$DIR/bin/server.pid"
for i in $(seq 1 100); do
    if curl -s -o /dev/null "http://127.0.0.1:$PORT/"; then
        echo "project server stand-in answers on port $PORT (pid $(cat "$DIR/bin/server.pid"))"
        exit 0
    fi
    sleep 0.2
done
echo "project server stand-in did not start; see $DIR/bin/server.log" >&2
exit 1
