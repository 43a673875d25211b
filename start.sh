#!/usr/bin/env bash
# Serves the site on 127.0.0.1 until it is stopped: fastcgi-mono-server4 behind nginx.
# Usage: bash start.sh [PORT] [WEBROOT]   (PORT: $PORT or 8080; WEBROOT: src/)
# Builds the site when src/bin/App.dll is missing or older than a .vb file, and makes
# WEBROOT/App_Data's database from its schema when the database is missing.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
port=${1:-${PORT:-8080}}
root=$(cd "${2:-$here/src}" && pwd)
if [ ! -f "$here/src/bin/App.dll" ] || [ -n "$(find "$here/src" "$here/stubs" -name '*.vb' -newer "$here/src/bin/App.dll")" ]; then
  dotnet build "$here/src/App.vbproj"
fi
[ -f "$root/App_Data/PasswordResetPortal.db" ] || sqlite3 "$root/App_Data/PasswordResetPortal.db" < "$root/App_Data/schema.sql"
run=$(mktemp -d)
cat > "$run/nginx.conf" <<CONF
user $(id -un);
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
  access_log off;
  client_body_temp_path $run/body;
  fastcgi_temp_path $run/fastcgi;
  server {
    listen 127.0.0.1:$port;
    root $root;
    location ~* ^/(App_Data|bin|obj)/ { return 404; }
    location / {
      include /etc/nginx/fastcgi.conf;
      fastcgi_param PATH_INFO "";
      fastcgi_pass unix:$run/mono.sock;
    }
  }
}
CONF
fastcgi-mono-server4 /applications=/:"$root" /socket=unix /filename="$run/mono.sock" &
mono=$!
nginx -c "$run/nginx.conf" -g "daemon off;" &
web=$!
trap 'kill $web $mono 2>/dev/null; wait; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM
echo "Serving http://127.0.0.1:$port/admin/passwordresetportal/securitygroups/editadsg.aspx"
wait -n
