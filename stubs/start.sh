#!/usr/bin/env bash
# Starts the converter as an installed copy would run: builds it, runs the installer stand-in,
# puts the desktop stand-ins first on PATH, starts the feedback site stand-in, then runs the exe
# under Mono (on the current display, or under xvfb-run when there is none).
# Usage: stubs/start.sh [-f FILE | -d FOLDER]      (INSTALL_LANGUAGE=de sets the installer's language)
set -e
stubs="$(cd "$(dirname "$0")" && pwd)"
dotnet build "$stubs/../src" -v q -nologo >&2
app="$stubs/../src/bin/Debug/net48"
"$stubs/installer.sh" "$app" "${INSTALL_LANGUAGE:-en}"
app="$(cd "$app" && pwd)"

export MONO_IOMAP=all
export UNO_PATH="$app/Lib/Gooffice/program"
export PATH="$stubs:$PATH"
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a -s "-screen 0 1280x900x24" mono "$app/BullsHitConverter.exe" "$@"
fi
exec mono "$app/BullsHitConverter.exe" "$@"
