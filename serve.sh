#!/usr/bin/env bash
# Builds and serves src/ on 127.0.0.1 (port: first argument, else $PORT, else 8080):
# fastcgi-mono-server4 behind nginx, both configured in a temporary folder. Ctrl+C stops both.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
port=${1:-${PORT:-8080}}
dotnet build "$here/src/App.vbproj" -nologo -v q
tmp=$(mktemp -d)
cat > "$tmp/nginx.conf" <<CONF
pid $tmp/nginx.pid;
error_log $tmp/error.log;
user root;
events {}
http {
  access_log off;
  client_body_temp_path $tmp/body;
  fastcgi_temp_path $tmp/fastcgi;
  server {
    listen 127.0.0.1:$port;
    root $here/src;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass unix:$tmp/fcgi.sock;
    }
  }
}
CONF
trap 'kill $(jobs -p) 2>/dev/null; wait; rm -rf "$tmp"' EXIT
trap 'exit 0' INT TERM
PATH="$here/stubs:$PATH" fastcgi-mono-server4 "/applications=/:$here/src/" "/socket=unix:$tmp/fcgi.sock" &
nginx -p "$tmp" -e "$tmp/error.log" -c "$tmp/nginx.conf" -g 'daemon off;' &
echo "serving http://127.0.0.1:$port/Billing/Billing.aspx"
wait -n
