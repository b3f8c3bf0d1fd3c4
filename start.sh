#!/usr/bin/env bash
# Builds the site and serves it at http://127.0.0.1:$PORT/ (PORT defaults to 8080) in Debian's
# fastcgi-mono-server4 behind nginx, both in the background. Stop them with `bash start.sh stop`,
# given the same PORT. SITE may name a built copy of src/ to serve instead; it is not rebuilt.
set -e
top=$(cd "$(dirname "$0")" && pwd)
port=${PORT:-8080}
run=${TMPDIR:-/tmp}/screenoptions-$port

if [ "$1" = stop ]; then
  kill $(cat "$run"/nginx.pid "$run"/mono.pid 2>/dev/null) 2>/dev/null || true
  rm -rf "$run"
  exit 0
fi

[ -n "$SITE" ] || dotnet build "$top/src/App.vbproj" -nologo -v q
site=$(cd "${SITE:-$top/src}" && pwd)
mkdir -p "$run"
rm -f "$run/fastcgi.sock"
fastcgi-mono-server4 --applications=/:"$site" --socket=unix --filename="$run/fastcgi.sock" > "$run/mono.log" 2>&1 &
echo $! > "$run/mono.pid"

cat > "$run/nginx.conf" <<EOF
pid $run/nginx.pid;
error_log $run/error.log;
$([ "$(id -u)" = 0 ] && echo "user root;")
events {}
http {
  include /etc/nginx/mime.types;
  access_log off;
  client_body_temp_path $run/body;
  fastcgi_temp_path $run/fastcgi;
  server {
    listen 127.0.0.1:$port;
    root $site;
    index index.html;
    location ~ ^/(bin|obj|App_Data)/|\.(config|vb|vbproj)$ { deny all; }
    location = /Telerik.Web.UI/RadWindow.js { alias $top/stubs/Telerik.Web.UI/RadWindow.js; }
    location ~ \.(aspx|axd)$ {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass unix:$run/fastcgi.sock;
    }
  }
}
EOF
for _ in $(seq 100); do [ -S "$run/fastcgi.sock" ] && break; sleep 0.2; done
[ -S "$run/fastcgi.sock" ] || { cat "$run/mono.log" >&2; exit 1; }
nginx -c "$run/nginx.conf"
echo "Serving http://127.0.0.1:$port/ - stop with: PORT=$port bash start.sh stop"
