#!/usr/bin/env bash
# Builds and starts the BTUH calculator under Mono, on $DISPLAY or, with none, on Xvfb, with the
# stand-in recommended-units service of stubs/ on 127.0.0.1:8765 and the setting pointed at it.
set -e
cd "$(dirname "$0")"
dotnet build src -c Release -nologo -v q
dotnet build stubs/RecommendedUnits -c Release -nologo -v q
mono stubs/RecommendedUnits/bin/Release/net48/RecommendedUnits.exe http://127.0.0.1:8765/ &
stub=$!
trap 'kill $stub' EXIT
sed -i 's#<value>http://www.coolvent.example</value>#<value>http://127.0.0.1:8765</value>#' src/bin/Release/net48/BTUHCalculator.exe.config
# The forms are laid out for Microsoft Sans Serif: fonts.conf gives it a font of the same width.
export FONTCONFIG_FILE=$PWD/fonts.conf
if [ -n "$DISPLAY" ]; then
    mono src/bin/Release/net48/BTUHCalculator.exe
else
    xvfb-run -a mono src/bin/Release/net48/BTUHCalculator.exe
fi
