#!/usr/bin/env bash
# Builds the page and serves it on 127.0.0.1 with Mono's ASP.NET (fastcgi-mono-server4) behind nginx,
# in the foreground; Ctrl-C stops both. PORT (default 8080) and SITE (default src/) may be set, and
# HOST_TIME starts the host's clock at a given time (a faketime -f value, as the tests do).
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
SITE=${SITE:-$PWD/src}
dotnet build src/App.vbproj -nologo -v:q
mkdir -p run/$PORT
sed -e "s/HTTP_PORT/$PORT/g" -e "s/FASTCGI_PORT/$((PORT + 1))/g" nginx.conf > run/$PORT/nginx.conf
trap 'kill $(jobs -p) 2>/dev/null; wait' EXIT
trap 'exit 1' INT TERM
${HOST_TIME:+faketime -f "$HOST_TIME"} fastcgi-mono-server4 --applications=/:"$SITE" --socket=tcp:127.0.0.1:$((PORT + 1)) &
nginx -p "$PWD" -c run/$PORT/nginx.conf &
echo "Serving http://127.0.0.1:$PORT/passwords/discovery/addaccountjob.aspx?JobType=Linux"
wait -n
