#!/usr/bin/env bash
# Starts PIA as a user runs it: builds it (incrementally), then runs PIA10.exe under Mono from the
# program folder (the build output, where its data files lie), in the Italian culture, on the
# current X display or, where there is none, on a virtual one (Xvfb) with a window manager.
set -euo pipefail
root="$(cd "$(dirname "$0")" && pwd)"
dir="$root/src/bin/Debug/net48"
dotnet build "$root/src/LORLANO.vbproj" -nologo -v q
cd "$dir"
# The word processor and the text editor the program starts: stand-ins from stubs/ until the
# user picks real ones in PERSONALIZZAZIONE > INTERFACCIAMENTO.
[ -f INTERFACCIA.PER ] || printf '"%s","%s"\r\n' "$root/stubs/wordprocessor.sh" "$root/stubs/editor.sh" > INTERFACCIA.PER
export LANG=it_IT.UTF-8 MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:${PIA_DISPLAY:-77}
  Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 &
  sleep 1
  # Without a window manager Mono never activates the main window, whose Activated enables the menus.
  openbox >/dev/null 2>&1 &
  sleep 1
fi
exec mono PIA10.exe "$@"
