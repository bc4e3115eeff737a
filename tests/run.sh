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
# under XDG_CONFIG_HOME. LC_ALL=C gives Mono a system code page other than UTF-8, as Windows has.
cd "$work"
LC_ALL=C MONO_IOMAP=all http_proxy=http://127.0.0.1:8089 UVH_SITES=$work/sites XDG_CONFIG_HOME=$work/config \
  xvfb-run -a mono "$out/UVH.Tests.exe" -xml "$work/results.xml" || echo "UVH.Tests.exe exited with $?"
# The result is read from the report that the runner writes when the run ends: Mono now and then
# crashes while it shuts down after that (a System.Threading.Timer thread aborted inside a sort).
result=$(grep -o '<assembly [^>]*>' "$work/results.xml" 2>/dev/null) || { echo "no test report"; exit 1; }
count() { printf '%s' "$result" | grep -o " $1=\"[0-9]*\"" | tr -dc 0-9; }
echo "$(count passed) passed, $(( $(count failed) + $(count errors) )) failed"
[ "$(count failed)" = 0 ] && [ "$(count errors)" = 0 ] && [ "$(count passed)" -gt 0 ]
