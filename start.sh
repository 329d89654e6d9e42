#!/usr/bin/env bash
# Starts the program under Mono from run/, a folder that holds its install file and data.
set -e
here=$(cd "$(dirname "$0")" && pwd)
run="$here/run"
mkdir -p "$run"
[ -d "$run/data" ] || cp -r "$here/data" "$run/data"
voorkeur="$run/c:\\Program Files\\Petanque\\voorkeur.txt"
[ -f "$voorkeur" ] || printf '%s\n%s\n%s\n%s\n' "$run/data" "$run/wedstrijden" "(c) Petanqueclub" "True" > "$voorkeur"
cd "$run"
# Under Xvfb, Mono's X input method crashes the program at the first key typed.
export MONO_WINFORMS_XIM_STYLE=disabled
exec mono "$here/src/bin/Debug/net48/WindowsApplication1.exe" "$@"
