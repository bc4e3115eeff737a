#!/usr/bin/env bash
# Builds UVH and its tests into src/bin/Debug/net48, puts the stand-in tools in place, starts the
# download sites' stand-in and runs every test under Xvfb; exits non-zero when a test fails.
set -eu
top=$(cd "$(dirname "$0")/.." && pwd)
out=$top/src/bin/Debug/net48
dotnet build "$top/tests/UVH.Tests/UVH.Tests.vbproj" -v quiet -nologo
bash "$top/stubs/install-tools.sh" "$out"
work=$(mktemp -d)
bash "$top/stubs/sites.sh" "$work" & sites=$!
trap 'kill $sites; rm -rf "$work"' EXIT
until [ -f "$work/logs/nginx.pid" ]; do sleep 0.1; done
# started.log of the stand-in tools lands in the working folder; Modding Tools keeps its list
# under XDG_CONFIG_HOME.
cd "$work"
MONO_IOMAP=all http_proxy=http://127.0.0.1:8089 UVH_SITES=$work/sites XDG_CONFIG_HOME=$work/config \
  xvfb-run -a mono "$out/UVH.Tests.exe"
