#!/usr/bin/env bash
# Serves the site src/ (the development page SybeRelPrint.aspx) on 127.0.0.1:$PORT: nginx passes
# every request to Mono's FastCGI server on 127.0.0.1:$FASTCGI_PORT.
#   bash site.sh        builds, creates src/App_Data/Shopaid.db where it is missing, starts both servers
#   bash site.sh stop   stops them
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-$((PORT + 1))}
run=$PWD/.site

stop() {
    for pid in "$run"/*.pid; do
        if [ -e "$pid" ]; then kill "$(cat "$pid")" 2>/dev/null || true; rm -f "$pid"; fi
    done
}
if [ "${1:-}" = stop ]; then stop; exit 0; fi
stop

dotnet build src/FennorenPOTransaction.vbproj -nologo -v quiet
if [ ! -e src/App_Data/Shopaid.db ]; then
    cat stubs/Fennoren/Shopaid.sql src/App_Data/SybeRelPrint.sql | sqlite3 src/App_Data/Shopaid.db
fi

mkdir -p "$run/tmp"
cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx.log;
events {}
http {
    access_log off;
    client_body_temp_path $run/tmp;
    fastcgi_temp_path $run/tmp;
    server {
        listen 127.0.0.1:$PORT;
        root $PWD/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
        }
    }
}
CONF
nohup fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:"$FASTCGI_PORT" > "$run/fastcgi.log" 2>&1 &
echo $! > "$run/fastcgi.pid"
nginx -c "$run/nginx.conf" -p "$run"
for _ in $(seq 100); do
    (echo > "/dev/tcp/127.0.0.1/$FASTCGI_PORT") 2>/dev/null && break
    sleep 0.2
done
echo "http://127.0.0.1:$PORT/SybeRelPrint.aspx"
