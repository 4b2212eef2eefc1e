#!/bin/bash
# Starts the program: MariaDB (SQL Server's stand-in), Mono FastCGI with the site, and nginx on 127.0.0.1.
# Usage: ./start.sh            build, assemble out/site and start everything (keeps the database and setup state)
#        FRESH=1 ./start.sh    start from a clean database, a site that has not been set up, a new AD domain, no mail
set -e
cd "$(dirname "$0")"
ROOT=$PWD
OUT=$ROOT/out
RUN=$OUT/run
# HOST: the loopback address everything binds to (another 127.x address lets several copies run side by side)
HOST=${HOST:-127.0.0.1}
PORT=${PORT:-8080}
FCGI_PORT=${FCGI_PORT:-9000}
# the account the setup wizard's database page signs in with (the database server's administrator)
DB_ADMIN=${DB_ADMIN:-sa}
DB_ADMIN_PASSWORD=${DB_ADMIN_PASSWORD:-SetupAdmin1}

need=""
for p in mono-complete:mono mono-fastcgi-server4:fastcgi-mono-server4 nginx-light:nginx mariadb-server:mariadbd; do
    command -v "${p#*:}" >/dev/null || need="$need ${p%%:*}"
done
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi

./stop.sh >/dev/null 2>&1 || true
if [ "${FRESH:-0}" = 1 ]; then rm -rf "$OUT/db" "$OUT/site" "$OUT/ad" "$OUT/mail"; fi
./build.sh
mkdir -p "$RUN"

# MariaDB in SQL Server mode, on its default port, bound to this machine only (the setup wizard's server name: $HOST)
if [ ! -d "$OUT/db/mysql" ]; then
    mkdir -p "$OUT/db"
    mariadb-install-db --datadir="$OUT/db" --user=root >/dev/null
    first=1
fi
mariadbd --datadir="$OUT/db" --socket="$RUN/mysqld.sock" --pid-file="$RUN/mysqld.pid" --port=3306 \
    --bind-address=$HOST --sql-mode=MSSQL --lower-case-table-names=1 --user=root \
    --log-error="$RUN/mysqld.log" &
for i in $(seq 60); do [ -S "$RUN/mysqld.sock" ] && break; sleep 0.5; done
if [ -n "$first" ]; then
    mariadb -S "$RUN/mysqld.sock" -u root <<SQL
CREATE DATABASE IF NOT EXISTS master;
DROP USER IF EXISTS ''@'localhost';
DROP USER IF EXISTS ''@'$(hostname)';
CREATE USER IF NOT EXISTS '$DB_ADMIN'@'%' IDENTIFIED BY '$DB_ADMIN_PASSWORD';
GRANT ALL ON *.* TO '$DB_ADMIN'@'%' WITH GRANT OPTION;
SQL
fi

# the outside hosts: Active Directory (AD=0 leaves it out), mail, the update check's proxy
HOST=$HOST services/start.sh

# Mono FastCGI serving the site; stubs/ on PATH gives it vbnc for VB markup
MONO_IOMAP=all PATH="$ROOT/stubs:$PATH" nohup fastcgi-mono-server4 /applications=/:"$OUT/site/" \
    /socket=tcp:$HOST:$FCGI_PORT /printlog=False > "$RUN/fastcgi.log" 2>&1 &
echo $! > "$RUN/fastcgi.pid"

cat > "$RUN/nginx.conf" <<NGINX
pid $RUN/nginx.pid;
error_log $RUN/nginx-error.log;
events {}
http {
    access_log $RUN/nginx-access.log;
    client_max_body_size 50m;
    client_body_temp_path $RUN/nginx-body;
    fastcgi_temp_path $RUN/nginx-fastcgi;
    server {
        # ASP.NET answers in UTF-8 and says so, as IIS sends it
        charset utf-8;
        listen $HOST:$PORT;
        root $OUT/site;
        location / {
            include /etc/nginx/fastcgi_params;
            # the Host header as the browser sent it, port included (Debian's fastcgi_params passes \$host, without the port)
            fastcgi_param HTTP_HOST \$http_host;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass $HOST:$FCGI_PORT;
            fastcgi_read_timeout 600;
            fastcgi_buffer_size 64k;
            fastcgi_buffers 16 64k;
        }
    }
}
NGINX
nginx -c "$RUN/nginx.conf" -p "$RUN"

for i in $(seq 120); do
    code=$(curl -s -o /dev/null -w '%{http_code}' "http://$HOST:$PORT/" || true)
    [ "$code" != 000 ] && [ "$code" != 502 ] && break
    sleep 1
done
echo "The program is running at http://$HOST:$PORT/  (stop it with ./stop.sh)"
echo "Outside hosts: LDAP 127.0.0.1:389 (domain EXAMPLE), SMTP $HOST:${SMTP_PORT:-2525} (mail in out/mail), proxy $HOST:${PROXY_PORT:-3128}"
