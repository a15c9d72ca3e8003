#!/usr/bin/env bash
# Builds everything, starts the site and its stand-ins (start.sh), then runs the tests against the running site.
set -euo pipefail
cd "$(dirname "$0")"
bash start.sh
rm -rf run/test-results
status=0
dotnet test tests/App.Tests/App.Tests.vbproj -nologo -v q --logger "trx;LogFileName=results.trx" --results-directory run/test-results || status=$?
counters=$(grep -o '<Counters [^>]*' run/test-results/results.trx || true)
passed=$(echo "$counters" | grep -o ' passed="[0-9]*"' | grep -o '[0-9]*' || echo 0)
failed=$(echo "$counters" | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*' || echo 0)
echo "$passed passed, $failed failed"
exit $status
