#!/bin/bash
# Builds BJ and its tests, runs them under Mono (on the X display in DISPLAY) and ends with a line
# 'N passed, N failed'.
set -o pipefail
cd "$(dirname "$0")"
dotnet build BJ.Tests.vbproj -nologo -v q || exit 1
out=bin/Debug/net48
cp "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/* $out/
MONO_IOMAP=all mono $out/xunit.console.exe $out/BJ.Tests.dll -parallel none -noappdomain | tee $out/results.txt
status=$?
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' $out/results.txt | tail -1)
total=$(echo "$summary" | sed 's/Total: \([0-9]*\).*/\1/')
failed=$(echo "$summary" | sed 's/.*Errors: \([0-9]*\), Failed: \([0-9]*\)/\1 + \2/')
failed=$((${failed:-1}))
echo "$((${total:-0} - failed)) passed, $failed failed"
exit $status
