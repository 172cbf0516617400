#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono from a temporary copy of the
# output: Application.StartupPath is the folder of the started xunit.console.exe, so the data
# folders are made there and never in the source tree. Needs a display (xvfb-run, or DISPLAY).
cd "$(dirname "$0")" || exit 1
dotnet build Pritavio.Tests.vbproj -c Release -nologo -v q || exit 1
dir=$(mktemp -d)
cp -r bin/Release/net48/. "$dir"
cd "$dir" || exit 1
# An xdg-open first on PATH that writes down the page it is asked for instead of opening a browser.
mkdir bin && printf '#!/bin/sh\necho "$1" >> "%s/xdg-open.txt"\n' "$dir" > bin/xdg-open && chmod +x bin/xdg-open
PATH="$dir/bin:$PATH" MONO_IOMAP=all timeout 900 mono xunit.console.exe Pritavio.Tests.dll -noappdomain -parallel none -xml resultado.xml
rc=$?
totals=$(grep -o '<assembly [^>]*>' resultado.xml 2>/dev/null)
passed=$(echo "$totals" | grep -o ' passed="[0-9]*"' | grep -o '[0-9]*')
failed=$(echo "$totals" | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*')
cd / && rm -rf "$dir"
echo "${passed:-0} passed, ${failed:-0} failed"
[ "$rc" = 0 ] && [ -n "$passed" ] && [ "${failed:-1}" = 0 ]
