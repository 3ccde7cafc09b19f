#!/usr/bin/env bash
# Builds the page and starts it under fastcgi-mono-server4 behind nginx, both on 127.0.0.1.
# PORT (default 8080) is nginx's port, FASTCGI_PORT (default PORT+1) the Mono server's.
# Prints the page's URL; stop.sh stops both by process id.
set -euo pipefail
cd "$(dirname "$0")"
ROOT="$PWD"
PORT="${PORT:-8080}"
FASTCGI_PORT="${FASTCGI_PORT:-$((PORT + 1))}"
WEBROOT="$ROOT/src"
RUN="$ROOT/.run/$PORT"
export MONO_IOMAP=all

dotnet build src/App.vbproj -nologo -v q >&2
if [ ! -d src/node_modules ]; then (cd src && npm ci --no-audit --no-fund >&2); fi

mkdir -p "$RUN"
sed -e "s|@PORT@|$PORT|g" -e "s|@FASTCGI_PORT@|$FASTCGI_PORT|g" -e "s|@RUN@|$RUN|g" -e "s|@WEBROOT@|$WEBROOT|g" \
    host/nginx.conf > "$RUN/nginx.conf"
fastcgi-mono-server4 /applications=/:"$WEBROOT/" /socket=tcp:127.0.0.1:"$FASTCGI_PORT" \
    > "$RUN/mono.log" 2>&1 < /dev/null &
MONO_PID=$!
# Started by root, nginx runs its workers as nobody, who may not enter an owner-only clone.
NGINX_USER=""; if [ "$(id -u)" = 0 ]; then NGINX_USER="user root root;"; fi
# When the port is taken (e.g. by an earlier start), the new server goes and the earlier one's pid file stays.
nginx -c "$RUN/nginx.conf" -p "$RUN" -e "$RUN/nginx-error.log" ${NGINX_USER:+-g "$NGINX_USER"} || { kill "$MONO_PID"; exit 1; }
echo "$MONO_PID" > "$RUN/mono.pid"

URL="http://127.0.0.1:$PORT/admin/systemsettings_default.aspx"
for _ in $(seq 1 120); do
    code=$(curl -s -o /dev/null -w '%{http_code}' "$URL" || true)
    if [ "$code" != "000" ] && [ "$code" != "502" ]; then break; fi
    sleep 0.5
done
echo "$URL"
