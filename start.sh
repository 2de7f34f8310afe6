#!/bin/bash
# Builds the site, starts PostgreSQL with the schema and serves the site on
# http://127.0.0.1:8080/ShowDraveTro.aspx (fastcgi-mono-server4 behind nginx). Run as root.
set -e
root=$(cd "$(dirname "$0")" && pwd)
site=$root/src
run=/tmp/fennoren-site

dotnet build "$site/FennorenTOTransaction.vbproj"

version=$(pg_lsclusters -h | awk 'NR==1 {print $1}')
pg_ctlcluster "$version" main start 2>/dev/null || true
if ! su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'shopaid'\"" | grep -q 1; then
    su postgres -c "psql -c \"CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'\"" 2>/dev/null || true
    su postgres -c "createdb -O shopaid shopaid"
    PGPASSWORD=shopaid psql -q -h 127.0.0.1 -U shopaid -d shopaid -v ON_ERROR_STOP=1 -f "$site/App_Data/schema.sql"
fi

mkdir -p "$run"
[ -f "$run/fastcgi.pid" ] && kill "$(cat "$run/fastcgi.pid")" 2>/dev/null || true
[ -f "$run/nginx.pid" ] && nginx -p "$run" -c "$run/nginx.conf" -s stop 2>/dev/null || true
sleep 1
nohup fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:9000 >"$run/fastcgi.log" 2>&1 &
echo $! >"$run/fastcgi.pid"
cat >"$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:8080;
        root $site;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass 127.0.0.1:9000;
        }
    }
}
CONF
nginx -p "$run" -c "$run/nginx.conf"

for i in $(seq 60); do
    curl -sf -o /dev/null http://127.0.0.1:8080/ShowDraveTro.aspx && { echo "Serving http://127.0.0.1:8080/ShowDraveTro.aspx"; exit 0; }
    sleep 2
done
echo "The site did not answer; see $run/fastcgi.log" >&2
exit 1
