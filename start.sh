#!/usr/bin/env bash
# Starts GALVOTOR under Mono. The working folder (GALVOTOR_HOME, default ~/.galvotor) gets the
# install data at the first start, under the exact names the program opens
# ("C:\ROPO-CHECK100\Lizenz.ini" is one file name there); it is kept afterwards, so settings
# and the licence state last.
set -e
repo=$(cd "$(dirname "$0")" && pwd)
. "$repo/setup.sh"
dotnet build "$repo/src/GALVOTOR.vbproj" -nologo -v q -o "$repo/build" >&2
work=${GALVOTOR_HOME:-$HOME/.galvotor}
mkdir -p "$work"
for f in "$repo"/src/ROPO-CHECK100/*; do
  target="$work/C:\\ROPO-CHECK100\\$(basename "$f")"
  [ -e "$target" ] || cp "$f" "$target"
done
cd "$work"
exec mono "$repo/build/GALVOTOR.exe" "$@"
