#!/usr/bin/env bash
# Builds everything and runs all tests under Mono (in a private Xvfb).
set -euo pipefail
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/ptyfix.so stubs/ptyfix.c -ldl
dotnet build FormMain.slnx -nologo -v q
# A private Xvfb on the first free display, used once it says it is ready (DISPLAY may be set and dead).
ready=$(mktemp)
Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$ready" >/dev/null 2>&1 &
xvfb=$!
trap 'kill $xvfb 2>/dev/null' EXIT
for _ in $(seq 300); do [ -s "$ready" ] && break; sleep 0.1; done
[ -s "$ready" ] || { echo "Xvfb did not start" >&2; exit 1; }
export DISPLAY=":$(cat "$ready")"
# Fresh settings each run: a run that failed must not leave its saved settings to the next one.
export XDG_DATA_HOME="$(mktemp -d)"
export MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/ptyfix.so"
set +e
mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe bin/Tests.dll -noshadow -parallel none | tee /tmp/xunit.out
rc=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' /tmp/xunit.out | tail -1 |
  while read -r total errors failed; do echo "$((total - failed - errors)) passed, $((failed + errors)) failed"; done
exit "$rc"
