#!/usr/bin/env bash
# Builds both parts, the stand-ins and the tests, then runs every test with xunit's console
# runner under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
tests=(001_MetroSuiteExtension/tests/MetroSuiteExtension.Tests.vbproj 002_FarmingStudio21/tests/FarmingStudio21.Tests.vbproj)
dotnet build -nologo -v q 001_MetroSuiteExtension/example/MetroSuiteExtension.Example.vbproj
for p in "${tests[@]}"; do dotnet build -nologo -v q "$p"; done
# The windowscodecs.dll stand-in goes beside FarmingStudio21.exe, in the program's and its tests' folders.
gcc -shared -fPIC -O2 -o 002_FarmingStudio21/src/bin/Debug/net48/windowscodecs.dll stubs/windowscodecs/windowscodecs.c $(pkg-config --cflags --libs MagickWand)
cp 002_FarmingStudio21/src/bin/Debug/net48/windowscodecs.dll 002_FarmingStudio21/tests/bin/Debug/net48/
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
dlls=()
for p in "${tests[@]}"; do dlls+=("$(dirname "$p")/bin/Debug/net48/$(basename "$p" .vbproj).dll"); done
xvfb-run -a mono "$runner" "${dlls[@]}" -parallel none -noshadow
