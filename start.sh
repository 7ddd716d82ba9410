#!/bin/sh
# Builds and starts the program under Mono. It needs a display; without one: xvfb-run -a ./start.sh
# First it makes the data folder's Data\ and Invoice Reports\ subfolders, installs the report
# definitions, puts the built database there if there is none yet, and starts the licence
# service stand-in on 127.0.0.1.
set -e
cd "$(dirname "$0")"
dotnet build ElmeZanet/src/ElmeZanet.vbproj -nologo -v q
dotnet build stubs/LicenceService/LicenceService.csproj -nologo -v q
BIN=ElmeZanet/src/bin/Debug/net48
DATA=/usr/share/EvraTix    # %ProgramData%\EvraTix under Mono
mkdir -p "$DATA/Data" "$DATA/Invoice Reports"
cp "$BIN/Invoice Reports/"*.xml "$DATA/Invoice Reports/"
[ -f "$DATA/PCInvXE.vdb3" ] || cp "$BIN/Data/PCInvXE.vdb3" "$DATA/"
export MONO_IOMAP=all
# The program is written for US English (dates, "$" amounts); a bare C locale would show "¤".
case "${LANG:-C}" in C|C.*|POSIX) export LANG=en_US.UTF-8 ;; esac
mono stubs/LicenceService/bin/Debug/net48/LicenceService.exe &
LICENCE=$!
trap 'kill $LICENCE 2>/dev/null' EXIT
mono "$BIN/ElmeZanet.exe"
