#!/usr/bin/env bash
# Builds the page and serves it on 127.0.0.1 with nginx in front of fastcgi-mono-server4.
# Usage: host/start.sh [PORT]   PORT: argument, else $PORT, else 8080.
# Settings from the environment: SITE_ROOT (the folder served, default src/), FASTCGI_PORT
# (default PORT + 1), RUN_DIR (nginx's and Mono's files and logs, default run/PORT),
# NO_BUILD=1 (serve what is built). Ctrl+C stops both servers.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
port=${1:-${PORT:-8080}}
fastcgi_port=${FASTCGI_PORT:-$((port + 1))}
site=$(cd "${SITE_ROOT:-$top/src}" && pwd)
run=${RUN_DIR:-$top/run/$port}
"$top/host/install.sh"
if [ -z "${NO_BUILD:-}" ]; then
  dotnet build "$top/src/App.vbproj" -nologo -v q
fi
mkdir -p "$run"
sed -e "s|@PORT@|$port|g" -e "s|@FASTCGI_PORT@|$fastcgi_port|g" -e "s|@RUN@|$run|g" -e "s|@SITE@|$site|g" \
  "$top/host/nginx.conf" > "$run/nginx.conf"
MONO_IOMAP=all fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:"$fastcgi_port" \
  > "$run/fastcgi.log" 2>&1 &
fastcgi=$!
nginx -p "$run" -c "$run/nginx.conf" &
web=$!
trap 'kill $fastcgi $web 2>/dev/null; wait' INT TERM EXIT
echo "http://127.0.0.1:$port/passwords/shared/viewpasswords.aspx"
wait -n
