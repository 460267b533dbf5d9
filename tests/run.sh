#!/usr/bin/env bash
# The test command: installs what this machine lacks, starts the printer stand-in, builds the tests
# and runs them under Mono and Xvfb. Arguments go to the xUnit console runner (-class, -method).
set -e
cd "$(dirname "$0")/.."
need=""
for p in mono-devel libgdiplus xvfb xauth poppler-utils; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
bash stubs/printer.sh
dotnet build tests/AlphaLabels.Tests -v q -nologo
out=tests/AlphaLabels.Tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono "$out/xunit.console.exe" "$out/AlphaLabels.Tests.dll" -noappdomain "$@"
