#!/bin/bash
# Stops what start.sh started (the site, the database and the outside hosts).
cd "$(dirname "$0")"
RUN=$PWD/out/run
[ -f "$RUN/nginx.pid" ] && nginx -c "$RUN/nginx.conf" -p "$RUN" -s stop 2>/dev/null
for p in fastcgi mysqld samba smtp updates; do
    if [ -f "$RUN/$p.pid" ]; then
        pid=$(cat "$RUN/$p.pid")
        kill "$pid" 2>/dev/null
        for i in $(seq 30); do kill -0 "$pid" 2>/dev/null || break; sleep 0.5; done
        rm -f "$RUN/$p.pid"
    fi
done
pkill -f "fastcgi-mono-server4.exe /applications=/:$PWD/out/site/" 2>/dev/null
exit 0
