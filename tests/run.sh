#!/bin/sh
# Installs what the build and the tests need, builds, seeds the registry values that the start-up
# reads, and runs the tests under Xvfb with a window manager (forms are activated only with one).
set -e
cd "$(dirname "$0")/.."
SUDO=; [ "$(id -u)" = 0 ] || SUDO=sudo
$SUDO apt-get update -q
DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -q mono-devel xvfb libgdiplus openbox
dotnet build stubs/Registry -v q
export MONO_REGISTRY_PATH="$PWD/stubs/Registry/bin/registry"
mono stubs/Registry/bin/Debug/net48/seed-registry.exe
dotnet build tests/rasst.Tests -v q
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# Mono itself has been seen, rarely, to crash in native code during a run (heap corruption in
# libgdiplus's Pango text code) and then to hang in its crash reporter, which SIGKILL ends; only
# such a run is run once more, and a failed test never is.
log="$(mktemp)"
for try in 1 2; do
  rc=0
  MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
    sh -c "openbox & sleep 1; timeout -s KILL 600 mono '$runner' tests/rasst.Tests/bin/Debug/net48/rasst.Tests.dll -verbose" >"$log" 2>&1 || rc=$?
  cat "$log"
  grep -q "Native Crash Reporting" "$log" || break
done
exit $rc
