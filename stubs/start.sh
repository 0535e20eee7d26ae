#!/usr/bin/env bash
# Starts the converter as an installed copy would run: builds it, runs the installer stand-in,
# puts the desktop stand-ins first on PATH, starts the feedback site stand-in, then runs the exe
# under Mono (on the current display, or under xvfb-run when there is none).
# Usage: stubs/start.sh [-f FILE | -d FOLDER]      (INSTALL_LANGUAGE=de sets the installer's language)
set -e
stubs="$(cd "$(dirname "$0")" && pwd)"
dotnet build "$stubs/../src" -v q -nologo >&2
dotnet build "$stubs/FeedbackServer" -v q -nologo >&2
app="$(cd "$stubs/../src/bin/Debug/net48" && pwd)"
"$stubs/installer.sh" "$app/" "${INSTALL_LANGUAGE:-en}"

export MONO_IOMAP=all
export UNO_PATH="$app/Lib/Gooffice/program"
export PATH="$stubs:$PATH"
export MONO_HELP_VIEWER="$stubs/help-viewer"
# The feedback site stand-in on 127.0.0.1:8089, reached through http_proxy; it keeps what it gets
# in feedback.txt beside the exe.
(exec 3<>/dev/tcp/127.0.0.1/8089) 2>/dev/null ||
  (mono "$stubs/FeedbackServer/bin/Debug/net48/FeedbackServer.exe" 8089 "$app/feedback.txt" >/dev/null 2>&1 &)
export http_proxy=http://127.0.0.1:8089
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a -s "-screen 0 1280x900x24" mono "$app/BullsHitConverter.exe" "$@"
fi
exec mono "$app/BullsHitConverter.exe" "$@"
