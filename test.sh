#!/bin/sh
# Builds every part and runs every test under Mono (under Xvfb, since the forms need a display).
# Results also go to TestResults/*.xml.
set -e
cd "$(dirname "$0")"
dotnet build ElmeZanet.slnx -nologo -v q
PACKAGES="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')"
RUNNER="$PACKAGES/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
export MONO_IOMAP=all
mkdir -p TestResults
status=0
for dll in tests/*/bin/Debug/net48/*Tests.dll; do
    name=$(basename "$dll" .dll)
    # A form left waiting on a dialog must not hold the run: each test project gets 15 minutes.
    timeout 900 xvfb-run -a mono "$RUNNER" "$dll" -noshadow -parallel none -xml "TestResults/$name.xml" || status=1
done
exit $status
