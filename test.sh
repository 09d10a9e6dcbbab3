#!/usr/bin/env bash
# Builds H2182MT and runs its tests under Mono in Xvfb (installing what is missing first).
set -euo pipefail
cd "$(dirname "$0")"
bash setup.sh
dotnet build tests/Tests.vbproj -nologo -v q
out=tests/bin/Debug/net48
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/* "$out/"
cd "$out"
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono xunit.console.exe Tests.dll -parallel none -noshadow -appdomains denied
