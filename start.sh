#!/bin/bash
# Starts the program: builds it when needed, creates the databases from the stand-ins' seed when
# they are missing, sets up the PDF printer, and runs the program with Mono (under Xvfb when
# there is no display).
cd "$(dirname "$0")" || exit 1
dotnet build src/PRJTsutiSakusei.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
BIN="$PWD/src/bin/Debug/net48"
export TSUTI_DATA_DIR="${TSUTI_DATA_DIR:-$BIN/Data}"
bash stubs/db/create.sh "$TSUTI_DATA_DIR"
bash stubs/printer.sh
# Mono's file dialogs start in the desktop folder and stop with a message when it is missing.
mkdir -p "$HOME/Desktop"
export FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
if [ -z "$DISPLAY" ]; then
    exec xvfb-run -a -s "-screen 0 1600x1000x24" mono "$BIN/PRJTsutiSakusei.exe" "$@"
fi
exec mono "$BIN/PRJTsutiSakusei.exe" "$@"
