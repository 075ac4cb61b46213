#!/usr/bin/env bash
# Starts the site at http://127.0.0.1:${PORT:-8080}/ and stays in the foreground until stopped:
# the SQL Server stand-in (stubs/SqlServer, once built), mono-fastcgi-server4 and nginx, all on 127.0.0.1.
# Build first (build.sh). RUN_DIR holds the run's logs, sockets and temp files.
set -eu
root=$(cd "$(dirname "$0")" && pwd)
web="$root/006_www/src"
port=${PORT:-8080}
fcgi=${FCGI_PORT:-9000}
run=${RUN_DIR:-/tmp/www-site}
mkdir -p "$run"
export MONO_IOMAP=all
pids=()
stop() { kill "${pids[@]}" 2>/dev/null || true; wait 2>/dev/null || true; }
trap stop EXIT
trap 'exit 0' INT TERM

stand_in="$root/stubs/SqlServer/bin/SqlServer.exe"
if [ -f "$stand_in" ]; then
  mono "$stand_in" 127.0.0.1 14330 "$web/App_Data/GARREBEX.sql" "${DB_FILE:-$web/App_Data/GARREBEX.db}" >"$run/sqlserver.log" 2>&1 &
  pids+=($!)
  for _ in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.1; done
fi

fastcgi-mono-server4 /applications=/:"$web" /socket=tcp:127.0.0.1:$fcgi >"$run/fastcgi.log" 2>&1 &
pids+=($!)

cat >"$run/nginx.conf" <<CONF
worker_processes 1;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events { worker_connections 64; }
http {
  access_log off;
  client_max_body_size 20m;
  client_body_temp_path $run/body;
  fastcgi_temp_path $run/fastcgi-temp;
  proxy_temp_path $run/proxy;
  uwsgi_temp_path $run/uwsgi;
  scgi_temp_path $run/scgi;
  server {
    listen 127.0.0.1:$port;
    root $web;
    location = / { return 302 /CPanel/Default.aspx; }
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:$fcgi;
    }
  }
}
CONF
nginx -c "$run/nginx.conf" -g 'daemon off;' &
pids+=($!)
echo "site: http://127.0.0.1:$port/"
wait -n "${pids[@]}"
