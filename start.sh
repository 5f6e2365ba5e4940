#!/usr/bin/env bash
# Builds the site and serves it at http://127.0.0.1:8092/ with Mono's fastcgi-mono-server4 behind nginx,
# until stopped.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/src/App.vbproj" -nologo -v q
run=$(mktemp -d) && chmod 755 "$run"
cat > "$run/nginx.conf" <<CONF
daemon off;
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
    access_log off;
    client_body_temp_path $run/body;
    fastcgi_temp_path $run/fastcgi;
    proxy_temp_path $run/proxy;
    uwsgi_temp_path $run/uwsgi;
    scgi_temp_path $run/scgi;
    server {
        listen 127.0.0.1:8092;
        root $here/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass 127.0.0.1:9092;
        }
    }
}
CONF
fastcgi-mono-server4 /applications=/:"$here/src/" /socket=tcp:127.0.0.1:9092 &
exec nginx -c "$run/nginx.conf"
