#!/usr/bin/env bash
# Builds, starts the service stand-in, runs the program with the employee's fields as given, and
# stops the stand-in when the program ends. Run ./test.sh once first on a new machine.
set -e
cd "$(dirname "$0")"
dotnet build stubs/ServiceStub -nologo -v q
log=$(mktemp)
mono stubs/ServiceStub/bin/Debug/net48/ServiceStub.exe > "$log" &
stub=$!
trap 'kill $stub; cat "$log"; rm -f "$log"' EXIT
until grep -q listening "$log"; do kill -0 $stub; sleep 0.2; done
LANG=he_IL.UTF-8 mono src/bin/Debug/net48/WindowsApplication1.exe "$@"
