#!/bin/bash
# Starts the outside hosts the program talks to (see README, "Outside hosts"): mail and proxy on $HOST,
# Active Directory on 127.0.0.1 (services/ad.sh; AD=0 leaves it out), a mail server keeping what it receives in
# out/mail/, and the web proxy that answers the update check from out/updates/NewBuildInfo.xml.
# Called by start.sh; stop.sh stops them (pids in out/run/).
set -e
cd "$(dirname "$0")/.."
OUT=$PWD/out
RUN=$OUT/run
mkdir -p "$RUN" "$OUT/mail" "$OUT/updates"

[ "${AD:-1}" = 0 ] || services/ad.sh

if ! /usr/bin/python3 -c "import aiosmtpd" 2>/dev/null; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq python3-aiosmtpd >/dev/null
fi
/usr/bin/python3 services/smtp.py "$OUT/mail" "${SMTP_PORT:-2525}" "${HOST:-127.0.0.1}" > "$RUN/smtp.log" 2>&1 &
echo $! > "$RUN/smtp.pid"

# a newer release than the program's own (5.6, build 5606 in SystemSettings)
cat > "$OUT/updates/NewBuildInfo.xml" <<XML
<?xml version="1.0" encoding="utf-8"?>
<NewBuildInfo>
  <VersionNo>5.7</VersionNo>
  <BuildNo>5700</BuildNo>
</NewBuildInfo>
XML
/usr/bin/python3 services/updates.py "$OUT/updates/NewBuildInfo.xml" "${PROXY_PORT:-3128}" "${HOST:-127.0.0.1}" > "$RUN/updates.log" 2>&1 &
echo $! > "$RUN/updates.pid"

for port in "${SMTP_PORT:-2525}" "${PROXY_PORT:-3128}"; do
    for i in $(seq 40); do (exec 3<>/dev/tcp/${HOST:-127.0.0.1}/$port) 2>/dev/null && break; sleep 0.25; done
done
