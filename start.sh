#!/usr/bin/env bash
# Builds and starts the BTUH calculator under Mono, on $DISPLAY or, with none, on Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build src -c Release -nologo -v q
# The forms are laid out for Microsoft Sans Serif: fonts.conf gives it a font of the same width.
export FONTCONFIG_FILE=$PWD/fonts.conf
if [ -n "$DISPLAY" ]; then
    mono src/bin/Release/net48/BTUHCalculator.exe
else
    xvfb-run -a mono src/bin/Release/net48/BTUHCalculator.exe
fi
