#!/bin/bash
# Builds the Feature Access page, lays out the site and serves it with Mono's FastCGI server behind nginx
# on 127.0.0.1:PORT (first argument, else $PORT, else 8080), App_Data and bin kept from view. "./start.sh stop" stops both.
set -e
cd "$(dirname "$0")"
RUN=$PWD/.run
stop() {
    for pid in "$RUN"/*.pid; do [ -f "$pid" ] && kill "$(cat "$pid")" 2>/dev/null; rm -f "$pid"; done
    return 0
}
stop
[ "$1" = stop ] && exit 0
PORT=${1:-${PORT:-8080}}
FCGI_PORT=$((PORT + 1))
dotnet build src/App.vbproj -c Release -o site/bin -nologo -v q
mkdir -p "$RUN/tmp" site/App_Data
nohup fastcgi-mono-server4 /applications=/:"$PWD/site" /socket=tcp:127.0.0.1:$FCGI_PORT >"$RUN/fastcgi.log" 2>&1 &
echo $! >"$RUN/fastcgi.pid"
cat >"$RUN/nginx.conf" <<CONF
pid $RUN/nginx.pid;
error_log $RUN/nginx.log;
events {}
http {
    access_log off;
    client_body_temp_path $RUN/tmp; fastcgi_temp_path $RUN/tmp; proxy_temp_path $RUN/tmp; uwsgi_temp_path $RUN/tmp; scgi_temp_path $RUN/tmp;
    server {
        listen 127.0.0.1:$PORT;
        root $PWD/site;
        location ~* ^/(App_Data|bin)/ { return 404; }
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$FCGI_PORT;
        }
    }
}
CONF
nginx -c "$RUN/nginx.conf"
URL=http://127.0.0.1:$PORT/admin/featureaccess/default.aspx
for i in $(seq 120); do curl -sf -o /dev/null "$URL" && break; sleep 1; done
curl -sf -o /dev/null "$URL" || { echo "The site did not start; see $RUN/fastcgi.log" >&2; exit 1; }
echo "Feature Access page: $URL"
