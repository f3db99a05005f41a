#!/bin/sh
# Builds Tournament A if needed and starts it under Mono. Its data folder C:\darts is
# ./C:/darts inside the working folder (MONO_IOMAP=all); the shipped files in src/darts are
# copied in only where the folder lacks them. Working folder: $TOURNAMENT_HOME, else ~/TournamentA.
set -e
root=$(cd "$(dirname "$0")" && pwd)
home=${TOURNAMENT_HOME:-$HOME/TournamentA}
dotnet build -nologo -v q "$root/src/TournamentA.vbproj"
mkdir -p "$home/C:/darts"
cp -n "$root"/src/darts/* "$home/C:/darts/"
[ -e "$home/c:" ] || ln -s C: "$home/c:"
cd "$home"
MONO_IOMAP=all exec mono "$root/src/bin/Debug/net48/TournamentA.exe" "$@"
