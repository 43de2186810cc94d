#!/usr/bin/env bash
# Installs what the site needs, builds it, starts PostgreSQL with the schema (loaded once into a new
# database) and serves src/ on http://localhost:8080 through nginx and Mono's FastCGI server.
set -euo pipefail
cd "$(dirname "$0")"
root=$PWD
run=/tmp/fennoren-site

missing=$(for p in mono-complete mono-fastcgi-server4 nginx-light postgresql curl; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi

dotnet build -nologo -v q src/FennorenTITransaction.vbproj

service postgresql start
for i in $(seq 30); do su postgres -c "pg_isready -q" && break; sleep 1; done
if [ "$(su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'fennoren'\"")" != 1 ]; then
  su postgres -c "psql -q -c \"CREATE ROLE fennoren LOGIN PASSWORD 'fennoren'\"" 2>/dev/null || true
  su postgres -c "createdb -O fennoren fennoren"
  PGPASSWORD=fennoren psql -q -h localhost -U fennoren -d fennoren -v ON_ERROR_STOP=1 -f src/App_Data/Schema.sql
fi

[ -f $run/fastcgi.pid ] && kill "$(cat $run/fastcgi.pid)" 2>/dev/null || true
[ -f $run/nginx.pid ] && kill "$(cat $run/nginx.pid)" 2>/dev/null || true
sleep 1
mkdir -p $run
cat > $run/nginx.conf <<CONF
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:8080;
        location / {
            root $root/src;
            fastcgi_pass 127.0.0.1:9000;
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
        }
    }
}
CONF
nohup fastcgi-mono-server4 /applications=/:$root/src/ /socket=tcp:127.0.0.1:9000 > $run/fastcgi.log 2>&1 &
echo $! > $run/fastcgi.pid
nginx -c $run/nginx.conf
for i in $(seq 60); do
  curl -sf "http://localhost:8080/SignIn.axd?UserName=start" >/dev/null && { echo "Serving on http://localhost:8080"; exit 0; }
  sleep 2
done
echo "The site did not answer; see $run/fastcgi.log" >&2
exit 1
