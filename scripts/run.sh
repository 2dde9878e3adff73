#!/usr/bin/env bash
# Starts one program with what it needs from stubs/:  bash scripts/run.sh controller|loadtest
set -u
SQL_DATA=${SQL_DATA:-$(cd "$(dirname "$0")/.." && pwd)/.data}
. "$(dirname "$0")/setup.sh"
case "${1:-}" in
    controller) cd "$ROOT/App/bin/Debug" && exec mono App.exe ;;
    loadtest) exec mono "$ROOT/LoadTestingController/bin/Debug/LoadTestingController.exe" ;;
    *) echo "usage: bash scripts/run.sh controller|loadtest" >&2; exit 2 ;;
esac
