#!/usr/bin/env bash
# Stops what start.sh started on PORT (default 8080), by process id.
cd "$(dirname "$0")"
RUN="$PWD/.run/${PORT:-8080}"
[ -f "$RUN/nginx.pid" ] && kill "$(cat "$RUN/nginx.pid")" 2>/dev/null
[ -f "$RUN/mono.pid" ] && kill "$(cat "$RUN/mono.pid")" 2>/dev/null
rm -f "$RUN/nginx.pid" "$RUN/mono.pid"
exit 0
