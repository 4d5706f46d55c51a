#!/usr/bin/env bash
# Serves the site: fastcgi-mono-server4 on loopback, nginx in front of it on 127.0.0.1:$PORT.
# Usage: [PORT=8080] [FCGI_PORT=PORT+1] start.sh [site root, default src/ beside this script]
# Creates App_Data/SydeFen.db from App_Data/schema.sql when it is missing; stops both on exit.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
site=$(cd "${1:-$here/src}" && pwd)
port=${PORT:-8080}
fcgi=${FCGI_PORT:-$((port + 1))}
[ -f "$site/App_Data/SydeFen.db" ] || sqlite3 "$site/App_Data/SydeFen.db" < "$site/App_Data/schema.sql"
run=$(mktemp -d)
chmod 755 "$run"
sed -e "s|@PORT@|$port|; s|@FCGI@|$fcgi|; s|@SITE@|$site|" "$here/nginx.conf" > "$run/nginx.conf"
trap 'kill $(jobs -p) 2>/dev/null; wait; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:"$fcgi" &
nginx -e stderr -p "$run" -c "$run/nginx.conf" &
echo "Serving $site on http://127.0.0.1:$port/Web/Default.aspx"
wait -n
