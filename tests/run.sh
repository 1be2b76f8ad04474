#!/usr/bin/env bash
# Builds everything and runs all tests under Mono (with Xvfb where there is no display).
set -euo pipefail
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/ptyfix.so stubs/ptyfix.c -ldl
dotnet build FormMain.slnx -nologo -v q
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:97
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  trap 'kill $! 2>/dev/null' EXIT
  sleep 1
fi
export MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/ptyfix.so"
set +e
mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe bin/Tests.dll -noshadow -parallel none | tee /tmp/xunit.out
rc=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' /tmp/xunit.out | tail -1 |
  while read -r total errors failed; do echo "$((total - failed - errors)) passed, $((failed + errors)) failed"; done
exit "$rc"
