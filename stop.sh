#!/usr/bin/env bash
# Stops the site that start.sh started on $PORT (default 8080).
port=${PORT:-8080}
run=/tmp/zaldalin-$port
[ -f "$run/nginx.pid" ] && nginx -c "$run/nginx.conf" -s stop
[ -f "$run/fastcgi.pid" ] && kill "$(cat "$run/fastcgi.pid")" 2>/dev/null
rm -f "$run/fastcgi.pid"
