#!/usr/bin/env bash
# Builds the System Settings page and starts, on this machine, everything it needs: PostgreSQL with the schema and
# seed, the SMTP stand-in, the self-destruct site stand-in, fastcgi-mono-server4 and nginx. The database is laid
# anew from the seed at every start. Prints the page's address and the two sign-ins.
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$(pwd)
RUN=$ROOT/run
WEB_PORT=8080 FASTCGI_PORT=9001 SMTP_PORT=2525 SELFDESTRUCT_PORT=8091
mkdir -p "$RUN/nginx"

# Stop what an earlier start left running.
for pidfile in "$RUN"/*.pid; do
  [ -e "$pidfile" ] && { kill "$(cat "$pidfile")" 2>/dev/null || true; rm -f "$pidfile"; }
done
[ -e "$RUN/nginx/nginx.pid" ] && { kill "$(cat "$RUN/nginx/nginx.pid")" 2>/dev/null || true; sleep 1; }

# Build the page, the Telerik stand-in and the self-destruct stand-in; lay out the site.
dotnet build src/App.vbproj -c Release -nologo -v q
dotnet build stubs/SelfDestructSite/SelfDestructSite.vbproj -c Release -nologo -v q
cp src/bin/Release/net48/*.dll site/bin/
npm install --no-audit --no-fund --silent >/dev/null
NPM=$ROOT/node_modules
cp "$NPM/jquery/dist/jquery.min.js" site/App_JScript/jquery-1.12.4.min.js
cp "$NPM/ace-builds/src-min-noconflict/ace.js" "$NPM/ace-builds/src-min-noconflict/mode-powershell.js" site/App_JScript/

# PostgreSQL: the Debian cluster, a database laid anew from the schema and seed.
PGVER=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_ctlcluster "$PGVER" main start 2>/dev/null || true
until pg_isready -q -h 127.0.0.1; do sleep 1; done
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
SET client_min_messages = warning;
DROP DATABASE IF EXISTS systemsettings WITH (FORCE);
DROP ROLE IF EXISTS systemsettings;
CREATE ROLE systemsettings LOGIN PASSWORD 'systemsettings';
CREATE DATABASE systemsettings OWNER systemsettings;
SQL
PGPASSWORD=systemsettings psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U systemsettings -d systemsettings \
  -f src/Database/schema.sql -f src/Database/seed.sql >/dev/null

# The stand-ins: the SMTP server prints each message it receives; the self-destruct site stores what it receives.
PYTHONUNBUFFERED=1 nohup /usr/bin/python3 -m aiosmtpd -n -l "127.0.0.1:$SMTP_PORT" >"$RUN/smtp.log" 2>&1 &
echo $! >"$RUN/smtp.pid"
nohup mono stubs/SelfDestructSite/bin/Release/net48/SelfDestructSite.exe "http://127.0.0.1:$SELFDESTRUCT_PORT/selfdestruct/" \
  "$RUN/selfdestruct-received.json" >"$RUN/selfdestruct.log" 2>&1 &
echo $! >"$RUN/selfdestruct.pid"

# The page under fastcgi-mono-server4, behind nginx with the sign-in stand-in (auth_basic gives REMOTE_USER).
nohup fastcgi-mono-server4 "/applications=/:$ROOT/site" "/socket=tcp:127.0.0.1:$FASTCGI_PORT" >"$RUN/fastcgi.log" 2>&1 &
echo $! >"$RUN/fastcgi.pid"
cat >"$RUN/nginx/nginx.conf" <<CONF
worker_processes 1;
pid $RUN/nginx/nginx.pid;
error_log $RUN/nginx/error.log;
events { }
http {
  include /etc/nginx/mime.types;
  access_log $RUN/nginx/access.log;
  client_body_temp_path $RUN/nginx/body;
  fastcgi_temp_path $RUN/nginx/fastcgi;
  proxy_temp_path $RUN/nginx/proxy;
  uwsgi_temp_path $RUN/nginx/uwsgi;
  scgi_temp_path $RUN/nginx/scgi;
  client_max_body_size 20m;
  server {
    listen 127.0.0.1:$WEB_PORT;
    root $ROOT/site;
    auth_basic "System Settings";
    auth_basic_user_file $ROOT/stubs/htpasswd;
    location ~ \.(aspx|axd)\$ {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
    }
  }
}
CONF
nginx -c "$RUN/nginx/nginx.conf" -p "$RUN/nginx"

# Wait until the page answers (the first request compiles nothing, but Mono starts slowly).
URL="http://127.0.0.1:$WEB_PORT/admin/systemsettings/default.aspx"
for i in $(seq 1 60); do
  code=$(curl -s -o /dev/null -w '%{http_code}' -u user:user123 "$URL" || true)
  [ "$code" = "302" ] && break
  sleep 1
done
echo "System Settings page: $URL"
echo "Sign in as admin / admin123 (security administrator) or user / user123 (no System Settings role)."
