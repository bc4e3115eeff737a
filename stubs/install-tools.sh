#!/usr/bin/env bash
# Builds the stand-in tool (tool/) and puts a copy at every path that ModTools.vb starts: under
# the program's output folder (the argument, src/bin/Debug/net48 by default) for the paths
# beside the program, and in /Program Files/... for the fixed install path (C:\Program Files\...
# with MONO_IOMAP=all). The paths are read from ModTools.vb as it names them.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
out=${1:-$here/../src/bin/Debug/net48}
dotnet build "$here/tool/Tool.vbproj" -c Release -o "$here/tool/bin/out" >/dev/null
grep -o '"\\apps\\[^"]*\.exe"' "$here/../src/ModTools.vb" | tr -d '"' | tr '\\' / | sed "s|^|$out|" >"$here/tool/bin/paths"
grep -o '"C:\\Program Files\\[^"]*\.exe"' "$here/../src/ModTools.vb" | tr -d '"' | sed 's/^C://' | tr '\\' / >>"$here/tool/bin/paths"
sort -u "$here/tool/bin/paths" | while IFS= read -r p; do
  mkdir -p "$(dirname "$p")"
  cp "$here/tool/bin/out/Tool.exe" "$p"
done
