#!/bin/bash
# Builds the site, starts PostgreSQL with the page's database, and serves the page on 127.0.0.1:$PORT
# through fastcgi-mono-server4 (on $FCGI_PORT) behind nginx.
set -e
PORT=${PORT:-8080}
FCGI_PORT=${FCGI_PORT:-9000}
root=$(cd "$(dirname "$0")" && pwd)
run=/tmp/eyeexamination
mkdir -p $run
dotnet build "$root/src/App.vbproj" -nologo -v q
pg=$(ls /etc/postgresql | sort -n | tail -1)
pg_ctlcluster $pg main start 2>/dev/null || pg_ctlcluster $pg main status >/dev/null
until pg_isready -q -h 127.0.0.1; do sleep 1; done
su postgres -c "psql -qtc \"SELECT 1 FROM pg_roles WHERE rolname = 'emr'\"" | grep -q 1 ||
  su postgres -c "psql -qc \"CREATE USER emr PASSWORD 'emr'\""
su postgres -c "psql -qtc \"SELECT 1 FROM pg_database WHERE datname = 'emr'\"" | grep -q 1 ||
  su postgres -c "createdb -O emr emr"
PGPASSWORD=emr psql -q -h 127.0.0.1 -U emr emr -f "$root/src/EyeExamination.sql"
[ -f $run/fcgi.pid ] && kill $(cat $run/fcgi.pid) 2>/dev/null && sleep 1
export MONO_IOMAP=all
nohup fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:$FCGI_PORT >$run/fcgi.log 2>&1 &
echo $! >$run/fcgi.pid
cat >$run/nginx.conf <<CONF
pid $run/nginx.pid;
error_log $run/nginx.log;
events {}
http {
  access_log off;
  server {
    listen 127.0.0.1:$PORT;
    root $root/src;
    location / {
      fastcgi_pass 127.0.0.1:$FCGI_PORT;
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
    }
  }
}
CONF
[ -f $run/nginx.pid ] && nginx -c $run/nginx.conf -s stop 2>/dev/null && sleep 1
nginx -c $run/nginx.conf </dev/null >>$run/nginx.log 2>&1
url="http://127.0.0.1:$PORT/EMR/EyeExamination.aspx?OPIP=OP&RegNo=R1&VisitNo=V1"
for i in $(seq 60); do curl -sf -o /dev/null "$url" && break; [ $i -lt 60 ] || { echo "no answer from $url: see $run" >&2; exit 1; }; sleep 2; done
echo "$url"
