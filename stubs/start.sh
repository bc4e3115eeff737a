#!/usr/bin/env bash
# Builds UVH, puts the stand-in tools in place (install-tools.sh), starts the download sites'
# stand-in (sites.sh) serving stubs/www/sites, and runs UVH.exe with MONO_IOMAP=all and
# http_proxy pointing at the stand-in. The stand-in is stopped when the program closes.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
out=$here/../src/bin/Debug/net48
dotnet build "$here/../src/UVH.vbproj" -v quiet -nologo
bash "$here/install-tools.sh" "$out"
bash "$here/sites.sh" "$here/www" & sites=$!
trap 'kill $sites' EXIT
echo "Download sites' stand-in: a file for http://HOST/PATH is served from $here/www/sites/HOST/PATH"
cd "$out"
MONO_IOMAP=all http_proxy=http://127.0.0.1:8089 mono UVH.exe
