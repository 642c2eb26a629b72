#!/bin/sh
# Starts the stand-in site on a loopback port, then the program with that site as its HTTP proxy
# and stubs/bin first on PATH; stops the site when the program ends. Build first (see README.md).
stubs=$(cd "$(dirname "$0")" && pwd)
port=${SITE_PORT:-8765}
python3 "$stubs/site.py" "$port" &
site=$!
trap 'kill $site' EXIT
sleep 1
cd "$stubs/../3bag/src/bin/Debug/net48" &&
  http_proxy=http://127.0.0.1:$port PATH="$stubs/bin:$PATH" MONO_IOMAP=all mono 3bag.exe "$@"
