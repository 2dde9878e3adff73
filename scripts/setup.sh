#!/usr/bin/env bash
# Sourced by test.sh and run.sh: installs what this Debian machine lacks, builds every project,
# and prepares what the programs need to run here: a display, the SQL Server stand-in on port 1433
# with its identity file, and the database host name that the load-test console names.
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
need=""
for p in mono-devel xvfb xauth gss-ntlmssp curl; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
dotnet build "$ROOT/Backend.slnx" -nologo -v q || exit 1
export MONO_IOMAP=all
export NTLM_USER_FILE="$ROOT/stubs/SqlServer/ntlm-users"
grep -q "dbhost.example" /etc/hosts || echo "127.0.0.1 dbhost.example" >> /etc/hosts
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
    export DISPLAY=:99
    sleep 1
fi
bash "$ROOT/stubs/SqlServer/start.sh" "${SQL_DATA:-}" || exit 1
bash "$ROOT/stubs/ProjectServer/start.sh" 8088 || exit 1
