#!/usr/bin/env bash
# Builds everything and runs all the tests, each test assembly with a new temporary HOME (the
# user's Documents under Mono), and the licence server stand-in on 127.0.0.1:14330.
set -uo pipefail
cd "$(dirname "$0")"
if [ "${1:-}" != --built ]; then
  ./setup.sh || exit 1
  # One display for all the test runs.
  [ -n "${DISPLAY:-}" ] || exec ./with-display.sh "$0" --built
fi
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472"
status=0 passed=0 failed=0
python3 stubs/licence-server/licence_server.py 14330 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
for tests in MortgageReduction2012/tests/bin/Debug/net48/MortgageReduction2012.Tests.dll \
             MortgageReduction/tests/bin/Debug/net48/MortgageReduction.Tests.dll; do
  log=$(mktemp) bin=$(dirname "$tests")
  # The runner runs from beside the tests with their config, so the programs read their settings.
  cp "$runner"/* "$bin"/ && cp "$tests.config" "$bin/xunit.console.exe.config"
  HOME=$(mktemp -d) timeout 900 ./with-display.sh mono "$bin/xunit.console.exe" "$tests" -noshadow -noappdomain 2>&1 | tee "$log" || status=1
  total=$(sed -n 's/.*Total: \([0-9]*\),.*/\1/p' "$log" | tail -1)
  bad=$(sed -n 's/.*Errors: \([0-9]*\), Failed: \([0-9]*\),.*/\1 \2/p' "$log" | tail -1)
  [ -n "$total" ] || { status=1; continue; }
  set -- $bad
  failed=$((failed + $1 + $2)) passed=$((passed + total - $1 - $2))
done
echo "tests: $passed passed, $failed failed"
[ "$failed" -eq 0 ] || status=1
exit $status
