#!/usr/bin/env bash
# Serves src/ at http://127.0.0.1:PORT/ (PORT is the first argument, 8080 if none): Mono's FastCGI
# server runs the ASP.NET site, behind nginx. Both stop with this script (Ctrl-C or SIGTERM).
set -euo pipefail
src=$(cd "$(dirname "$0")/src" && pwd)
port=${1:-8080}
fastcgi=$((port + 1000))
conf=$(mktemp -d)
trap 'kill $(jobs -p) 2> /dev/null; rm -rf "$conf"' EXIT
trap 'exit 143' TERM INT
cat > "$conf/nginx.conf" <<CONF
pid $conf/nginx.pid;
error_log stderr;
events {}
http {
    access_log off;
    client_body_temp_path $conf/body;
    fastcgi_temp_path $conf/fastcgi;
    server {
        listen 127.0.0.1:$port;
        root $src;
        location / {
            fastcgi_pass 127.0.0.1:$fastcgi;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
fastcgi-mono-server4 --applications=/:"$src" --socket=tcp:127.0.0.1:$fastcgi &
nginx -c "$conf/nginx.conf" -g 'daemon off;' &
echo "Serving http://127.0.0.1:$port/rptISBrideRia.aspx"
wait -n
