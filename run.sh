#!/bin/bash
# Builds the site and serves src/ with fastcgi-mono-server4 behind nginx on 127.0.0.1:$PORT (8080 by default).
set -e
cd "$(dirname "$0")"
PORT=${PORT:-8080}
RUN=$(mktemp -d)
dotnet build src/Bridge.vbproj -nologo -v q
[ -f src/App_Data/Bridge.db ] || sqlite3 src/App_Data/Bridge.db < src/App_Data/Bridge.sql
cat > "$RUN/nginx.conf" <<CONF
user root;
pid $RUN/nginx.pid;
error_log $RUN/error.log;
daemon off;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:$PORT;
        root $PWD/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass unix:$RUN/fastcgi.sock;
        }
    }
}
CONF
trap 'kill $(jobs -p) 2>/dev/null; rm -rf "$RUN"' EXIT
trap exit INT TERM
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=unix:"$RUN/fastcgi.sock" &
nginx -e "$RUN/error.log" -c "$RUN/nginx.conf" &
echo "http://127.0.0.1:$PORT/ape_leer.aspx?id=N"
wait
