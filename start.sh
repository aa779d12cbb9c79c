#!/usr/bin/env bash
# Serves the site on http://127.0.0.1:PORT/ (PORT 8080 unless given) with nginx in front of
# fastcgi-mono-server4, until Ctrl-C or TERM, which stop both.
# Usage: ./start.sh [PORT] [SITE FOLDER, src/ unless given]
set -eu
PORT=${1:-8080}
SITE=$(cd "${2:-$(dirname "$0")/src}" && pwd)
RUN=$(mktemp -d)
FCGI=$((PORT + 1))
while (exec 3<>"/dev/tcp/127.0.0.1/$FCGI") 2>/dev/null; do FCGI=$((FCGI + 1)); done
cat > "$RUN/nginx.conf" <<CONF
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/error.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:$PORT;
        root $SITE;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$FCGI;
        }
    }
}
CONF
fastcgi-mono-server4 /applications=/:"$SITE" /socket=tcp:127.0.0.1:$FCGI &
MONO=$!
nginx -p "$RUN" -c "$RUN/nginx.conf" &
NGINX=$!
trap 'kill $MONO $NGINX 2>/dev/null; rm -rf "$RUN"' EXIT
trap 'exit 0' INT TERM
echo "Account Details: http://127.0.0.1:$PORT/AccountDetails.aspx"
wait
