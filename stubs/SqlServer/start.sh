#!/usr/bin/env bash
# Starts the SQL Server stand-in (stubs/SqlServer) in the background on 127.0.0.1:1433 (or $SQL_PORT),
# building it first if needed; does nothing if something already answers on that port.
# Usage: start.sh [DATA_DIR]   (databases are kept there; default: a fresh temp folder, i.e. empty)
# Databases are built from <repo>/db/<Initial Catalog>.sql (or $SQL_SCRIPTS/...) on first use.
HERE=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
PORT=${SQL_PORT:-1433}
SCRIPTS=${SQL_SCRIPTS:-$HERE/../../db}
listening() { (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; }
if listening; then echo "SQL Server stand-in: something already answers on port $PORT"; exit 0; fi
DLL="$HERE/bin/Debug/net10.0/SqlServer.dll"
if [ ! -f "$DLL" ] || [ -n "$(find "$HERE" -maxdepth 1 \( -name '*.cs' -o -name '*.csproj' \) -newer "$DLL")" ]; then
    dotnet build "$HERE/SqlServer.csproj" -nologo -v q >/dev/null || { echo "SQL Server stand-in: build failed"; exit 1; }
fi
DATA=${1:-}
[ -n "$DATA" ] || DATA=$(mktemp -d /tmp/sqlserver-standin.XXXXXX)
mkdir -p "$DATA"
LOG="$DATA/standin.log"
nohup dotnet "$DLL" --port "$PORT" --data "$DATA" --scripts "$SCRIPTS" >"$LOG" 2>&1 </dev/null &
PID=$!
for _ in $(seq 1 150); do
    if listening; then echo "SQL Server stand-in on 127.0.0.1:$PORT (pid $PID, data $DATA, log $LOG)"; exit 0; fi
    kill -0 "$PID" 2>/dev/null || break
    sleep 0.2
done
echo "SQL Server stand-in did not start:"; cat "$LOG"; exit 1
