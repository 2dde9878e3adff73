#!/usr/bin/env bash
# Sourced by test.sh and run.sh: installs what this Debian machine lacks, builds every project,
# and prepares what the programs need to run here (a display, the stand-ins' host names).
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
need=""
for p in mono-devel xvfb xauth gss-ntlmssp; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
dotnet build "$ROOT/Backend.slnx" -nologo -v q || exit 1
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
    export DISPLAY=:99
    sleep 1
fi
