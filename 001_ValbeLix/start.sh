#!/bin/sh
# Starts the built site on http://127.0.0.1:8080: fastcgi-mono-server4 runs src/, nginx passes requests to it.
cd "$(dirname "$0")" && mkdir -p .run
PATH="$PWD/../stubs:$PATH" fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 &
trap 'kill $! 2>/dev/null' EXIT INT TERM
nginx -p "$PWD/.run" -c "$PWD/nginx.conf" -g 'daemon off;'
