#!/bin/bash
# Starts ObvaBex here: builds it, plays the installer's part (the "My Dive Documents" folders the
# program writes into but never makes), starts the printer stand-in, puts the browser and mail
# stand-ins of stubs/bin first on PATH, and runs the program under Mono, inside Xvfb when no
# display is set. Closing the main window ends it.
set -e
cd "$(dirname "$0")"
root=$PWD
dotnet build src/ObvaBex.vbproj -v q -nologo -clp:ErrorsOnly
mkdir -p "$HOME/My Dive Documents/PDA Sync File"
bash stubs/printer.sh
export MONO_IOMAP=all PATH="$root/stubs/bin:$PATH"
export OBVABEX_LAUNCH_LOG=${OBVABEX_LAUNCH_LOG:-$HOME/obvabex-launches.log}
cd src/bin/Debug/net48
if [ -z "$DISPLAY" ]; then
    exec xvfb-run -a -s "-screen 0 1024x768x24" mono ObvaBex.exe
fi
exec mono ObvaBex.exe
