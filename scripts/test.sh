#!/usr/bin/env bash
# The one command: installs what is missing, builds everything, starts the stand-ins on a fresh
# database folder and runs every test.
set -u
. "$(dirname "$0")/setup.sh"
cd "$ROOT"
mono ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe --noresult \
    tests/CSharpTests/bin/Debug/CSharpTests.dll tests/VBTests/bin/Debug/VBTests.dll
