#!/bin/bash
# Serves the site on http://127.0.0.1:$PORT/ (default 8080): fastcgi-mono-server4 behind nginx,
# and the Management Server stand-in with the sample data on 127.0.0.1:$MS_PORT (default PORT+1).
# Build first (see README). Stops all three, by their pids, on Ctrl-C or TERM.
here=$(cd "$(dirname "$0")" && pwd)
port=${PORT:-8080}
fcgi=${FCGI_PORT:-$((port + 1000))}
ms=${MS_PORT:-$((port + 1))}
data=${MS_DATA:-$here/stubs/ManagementServer/sample.xml}
run=$(mktemp -d)
export MONO_IOMAP=all

cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/error.log;
daemon off;
events {}
http {
    access_log off;
    client_body_temp_path $run; fastcgi_temp_path $run; proxy_temp_path $run; uwsgi_temp_path $run; scgi_temp_path $run;
    server {
        listen 127.0.0.1:$port;
        root $here/site;
        location / { include /etc/nginx/fastcgi.conf; fastcgi_pass 127.0.0.1:$fcgi; }
    }
}
CONF

mono "$here/stubs/ManagementServer/bin/ManagementServer.exe" "$ms" "$data" & pids="$!"
fastcgi-mono-server4 /applications=/:"$here/site" /socket=tcp:127.0.0.1:$fcgi > "$run/fastcgi.log" 2>&1 & pids="$pids $!"
nginx -c "$run/nginx.conf" -p "$run" & pids="$pids $!"
trap 'kill $pids 2>/dev/null; wait; rm -rf "$run"; exit 0' INT TERM
echo "Serving http://127.0.0.1:$port/reports/ServerSystemReport.aspx?reportAddress=127.0.0.1:$ms&un=admin&up=admin&cid=1"
wait
