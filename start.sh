#!/usr/bin/env bash
# Starts the site on http://127.0.0.1:$PORT (default 8080): builds it, makes the database from the
# schema when there is none, and runs fastcgi-mono-server4 behind nginx. ROOT names another copy of
# the web root to serve (default src/); FCGI_PORT the port between them (default PORT + 1000).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
port=${PORT:-8080}
fcgi=${FCGI_PORT:-$((port + 1000))}
root=${ROOT:-$here/src}
run=/tmp/zaldalin-$port
[ -n "${ROOT:-}" ] || dotnet build "$here/src/ZaldaLin.vbproj" -nologo -v q
[ -f "$root/App_Data/ZaldaLin.db" ] || sqlite3 "$root/App_Data/ZaldaLin.db" < "$root/App_Data/schema.sql"
mkdir -p "$run"
sed -e "s#@RUN@#$run#g; s#@PORT@#$port#g; s#@FCGI@#$fcgi#g; s#@ROOT@#$root#g" "$here/nginx.conf" > "$run/nginx.conf"
MONO_IOMAP=all MONO_URI_DOTNETRELATIVEORABSOLUTE=true nohup fastcgi-mono-server4 /applications=/:"$root" /socket=tcp:127.0.0.1:$fcgi > "$run/fastcgi.log" 2>&1 &
echo $! > "$run/fastcgi.pid"
nginx -c "$run/nginx.conf"
echo "ZaldaLin: http://127.0.0.1:$port/ (stop: bash $here/stop.sh)"
