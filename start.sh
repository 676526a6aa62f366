#!/usr/bin/env bash
# Builds and starts the site with what it needs, all on 127.0.0.1: the SMTP server, the SQL Server
# stand-in, fastcgi-mono-server4 for src/ and nginx in front of it. "./start.sh stop" stops them.
# The SQL and SMTP ports are read from src/Web.config; SITE_PORT and FCGI_PORT may be set.
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$PWD RUN=$PWD/run
SITE_PORT=${SITE_PORT:-8080} FCGI_PORT=${FCGI_PORT:-9000}
SQL_PORT=$(grep -o 'Data Source=127.0.0.1,[0-9]*' src/Web.config | head -1 | cut -d, -f2)
SMTP_PORT=$(grep -o 'port="[0-9]*"' src/Web.config | head -1 | tr -dc 0-9)
export MONO_IOMAP=all

stop() {
  for f in "$RUN"/*.pid; do
    [ -f "$f" ] || continue
    kill "$(cat "$f")" 2>/dev/null || true
    rm -f "$f"
  done
}
if [ "${1:-}" = stop ]; then stop; exit 0; fi
stop
wait_port() { for _ in $(seq 1 120); do (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0; sleep 0.5; done; echo "port $1 did not open" >&2; return 1; }

mkdir -p "$RUN/mail/new" "$RUN/mail/cur" "$RUN/mail/tmp" "$RUN/data" "$RUN/nginx"
dotnet build src/CustomerServiceLog.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q -o "$RUN/sqlserver"

/usr/bin/python3 -m aiosmtpd -n -l "127.0.0.1:$SMTP_PORT" -c aiosmtpd.handlers.Mailbox "$RUN/mail" > "$RUN/smtp.log" 2>&1 &
echo $! > "$RUN/smtp.pid"
dotnet "$RUN/sqlserver/SqlServer.dll" "$SQL_PORT" "$RUN/data" "$ROOT/src/App_Data" > "$RUN/sqlserver.log" 2>&1 &
echo $! > "$RUN/sqlserver.pid"
PATH="$ROOT/stubs:$PATH" fastcgi-mono-server4 /applications=/:"$ROOT/src" /socket=tcp:127.0.0.1:"$FCGI_PORT" > "$RUN/fastcgi.log" 2>&1 &
echo $! > "$RUN/fastcgi.pid"

cat > "$RUN/nginx/nginx.conf" <<CONF
pid $RUN/nginx.pid;
error_log $RUN/nginx/error.log;
events {}
http {
  access_log off;
  client_body_temp_path $RUN/nginx/body;
  fastcgi_temp_path $RUN/nginx/fastcgi;
  proxy_temp_path $RUN/nginx/proxy;
  uwsgi_temp_path $RUN/nginx/uwsgi;
  scgi_temp_path $RUN/nginx/scgi;
  server {
    listen 127.0.0.1:$SITE_PORT;
    root $ROOT/src;
    location = / { index Default.aspx; }
    location / {
      fastcgi_pass 127.0.0.1:$FCGI_PORT;
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
    }
  }
}
CONF
nginx -c "$RUN/nginx/nginx.conf" -p "$RUN/nginx"

wait_port "$SMTP_PORT"; wait_port "$SQL_PORT"; wait_port "$FCGI_PORT"; wait_port "$SITE_PORT"
# The first request compiles the markup; make it here so the site answers at once afterwards.
curl -s -o /dev/null --max-time 300 "http://127.0.0.1:$SITE_PORT/Account/Login.aspx" || true
echo "Site: http://127.0.0.1:$SITE_PORT/ (mail in $RUN/mail, databases in $RUN/data)"
