#!/usr/bin/env bash
# Builds the site and serves src/ at http://127.0.0.1:PORT/ (PORT is the first argument,
# 8080 if none): fastcgi-mono-server4 on PORT+1 behind nginx, both on 127.0.0.1.
# Ctrl+C stops both.
set -e
cd "$(dirname "$0")"
port=${1:-8080}
dotnet build src/App.vbproj
run=$(mktemp -d)
sed "s/@PORT@/$port/; s/@FASTCGI_PORT@/$((port + 1))/; s|@ROOT@|$PWD/src|" nginx.conf > "$run/nginx.conf"
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:$((port + 1)) &
fastcgi=$!
nginx -p "$run" -c "$run/nginx.conf" -g 'daemon off;' &
web=$!
trap 'kill $fastcgi $web 2>/dev/null; wait; rm -rf "$run"' EXIT
trap 'exit' INT TERM
echo "Serving http://127.0.0.1:$port/Default.aspx (Ctrl+C stops it)"
wait
