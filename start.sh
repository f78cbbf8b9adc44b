#!/bin/sh
# Starts the printer stand-in, builds SpeedPractice and runs it with Mono, its problem fonts
# mapped by stubs/fonts.conf. Without a desktop it runs under xvfb-run.
cd "$(dirname "$0")" || exit 1
stubs/printer || echo "The printer stand-in did not start: printing will find no printer." >&2
dotnet build src -nologo -v q || exit 1
export FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
if [ -n "$DISPLAY" ]; then
  exec mono src/bin/Debug/net48/SpeedPractice.exe
fi
exec xvfb-run -a -s "-screen 0 1400x950x24" mono src/bin/Debug/net48/SpeedPractice.exe
