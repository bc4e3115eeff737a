#!/usr/bin/env bash
# Runs the download sites' stand-in (sites.conf) in the foreground on 127.0.0.1:8089, serving the
# folder DIR/sites (DIR is the argument): a file for http://HOST/PATH goes at DIR/sites/HOST/PATH.
# Start it in the background and stop it by its pid; the program reaches it with
# http_proxy=http://127.0.0.1:8089.
set -eu
dir=$(mkdir -p "$1/sites" "$1/logs" "$1/tmp" && cd "$1" && pwd)
exec /usr/sbin/nginx -p "$dir/" -c "$(cd "$(dirname "$0")" && pwd)/sites.conf" -e "$dir/logs/error.log"
