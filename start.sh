#!/usr/bin/env bash
# Serves the built site in src/ (or in SITE): Mono's FastCGI server behind nginx, both on 127.0.0.1.
# PORT (8080) is nginx's port, FASTCGI_PORT (PORT + 1) the FastCGI server's. Ctrl-C stops both.
set -eu
site=$(cd "${SITE:-$(dirname "$0")/src}" && pwd)
port=${PORT:-8080}
fastcgi_port=${FASTCGI_PORT:-$((port + 1))}
run=$(mktemp -d)
chmod 755 "$run"

[ -f "$site/App_Data/hosts.db" ] || sqlite3 "$site/App_Data/hosts.db" < "$site/App_Data/hosts.sql"

cat > "$run/nginx.conf" <<CONF
daemon off;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events { worker_connections 64; }
http {
    access_log off;
    client_body_temp_path $run/client_body;
    fastcgi_temp_path $run/fastcgi;
    proxy_temp_path $run/proxy;
    uwsgi_temp_path $run/uwsgi;
    scgi_temp_path $run/scgi;
    server {
        listen 127.0.0.1:$port;
        root $site;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$fastcgi_port;
        }
    }
}
CONF

fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:$fastcgi_port > "$run/fastcgi.log" 2>&1 &
fastcgi=$!
nginx -c "$run/nginx.conf" -e "$run/nginx-error.log" &
web=$!
trap 'kill $fastcgi $web 2> /dev/null; wait; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM

echo "Add Host page: http://127.0.0.1:$port/hosts/hosts/add.aspx"
wait
