#!/bin/bash
# Builds the program, the stand-ins and the tests, then runs the tests under Xvfb with Mono.
# The tests run in a scratch folder with a harmless `shutdown` first on the PATH and their own
# user settings folder, so no try or test reaches the real machine's shutdown or settings.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/PELNELIA.Tests.vbproj -v q -nologo
safe=$(mktemp -d)
printf '#!/bin/sh\necho "shutdown $*" >> "%s/shutdown.log"\n' "$safe" > "$safe/shutdown"
chmod +x "$safe/shutdown"
runner=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3" -name xunit.console.exe -path '*net472*' | head -1)
# Under load, libgdiplus sometimes frees a GDI+ region twice and Mono dies natively (its crash
# report then hangs). Such a run, one that ends without the runner's summary, is started again,
# up to three times; a run that reaches its summary passes or fails on it.
for attempt in 1 2 3; do
  rm -rf "$safe/config" "$safe/data" "$safe/shutdown.log"
  SHUTDOWN_LOG="$safe/shutdown.log" PATH="$safe:$PATH" XDG_CONFIG_HOME="$safe/config" XDG_DATA_HOME="$safe/data" \
    xvfb-run -a timeout -k 10 900 mono "$runner" tests/bin/Debug/net48/PELNELIA.Tests.dll -noshadow -noappdomain -parallel none "$@" \
    | tee "$safe/out" || true
  grep -q "TEST EXECUTION SUMMARY" "$safe/out" && break
  echo "The test run ended without its summary (Mono died natively); running it again." >&2
done
grep -q "Errors: 0, Failed: 0" "$safe/out"
