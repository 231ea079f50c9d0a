#!/bin/bash
# Builds and serves the API at http://127.0.0.1:<port>/api.asmx, with its stand-ins (stubs/):
# the waybill SOAP service at /waybills/WayBills.asmx, and SQL Server in front of a private
# MariaDB loaded with stubs/SqlServer/demo.sql. The HTTP and SQL Server ports are the ones that
# src/Web.config names. Pid, log, data and temp files go to run/.
#   ./start.sh           serves until stopped (Ctrl-C)
#   ./start.sh CMD ARGS  runs CMD while it serves (with API_URL set), then stops
set -e
cd "$(dirname "$0")"
ROOT=$PWD RUN=$PWD/run
FCGI_PORT=9085 DB_PORT=13306
HTTP_PORT=$(grep -o 'http://127.0.0.1:[0-9]*' src/Web.config | cut -d: -f3)
SQL_PORT=$(grep -o 'Data Source=127.0.0.1,[0-9]*' src/Web.config | cut -d, -f2)
export API_URL=http://127.0.0.1:$HTTP_PORT/api.asmx

for project in src stubs/WayBills stubs/SqlServer; do
    dotnet build "$project" -nologo -v q
done

mkdir -p "$RUN/nginx"
trap 'kill $(jobs -p) 2>/dev/null; wait' EXIT
trap exit INT TERM

# MariaDB, loopback only, with the demo database loaded anew.
[ -d "$RUN/db" ] || mariadb-install-db --no-defaults --user=root --datadir="$RUN/db" \
    --auth-root-authentication-method=normal > "$RUN/db-install.log"
mariadbd --no-defaults --user=root --datadir="$RUN/db" --socket="$RUN/db.sock" --port=$DB_PORT \
    --bind-address=127.0.0.1 --pid-file="$RUN/db.pid" --log-error="$RUN/db.log" --skip-log-bin 2> /dev/null &
until mariadb --socket="$RUN/db.sock" -u root -e '' 2>/dev/null; do sleep 0.5; done
mariadb --socket="$RUN/db.sock" -u root < stubs/SqlServer/demo.sql

mono stubs/SqlServer/bin/SqlServer.exe $SQL_PORT \
    "Server=127.0.0.1;Port=$DB_PORT;User ID=root;Database=lantadex;AllowUserVariables=True;SslMode=None;CharacterSet=utf8mb4" \
    > "$RUN/sqlserver.log" 2>&1 &

fastcgi-mono-server4 /applications=/:"$ROOT/src/",/waybills/:"$ROOT/stubs/WayBills/" \
    /socket=tcp:127.0.0.1:$FCGI_PORT > "$RUN/fastcgi.log" 2>&1 &

cat > "$RUN/nginx.conf" <<CONF
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/nginx/error.log;
events {}
http {
    access_log $RUN/nginx/access.log;
    client_body_temp_path $RUN/nginx/body;
    fastcgi_temp_path $RUN/nginx/fastcgi;
    proxy_temp_path $RUN/nginx/proxy;
    server {
        listen 127.0.0.1:$HTTP_PORT;
        root $ROOT/src;
        location / {
            fastcgi_pass 127.0.0.1:$FCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
nginx -c "$RUN/nginx.conf" &

# The first request waits for the host to load the site.
until curl -sf "$API_URL?p=0" > /dev/null; do sleep 1; done
echo "Serving $API_URL"
if [ $# -gt 0 ]; then "$@"; else wait; fi
