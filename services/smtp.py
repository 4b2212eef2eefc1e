"""Mail server on this machine: takes every message over SMTP and keeps it as a file in the
given folder (<n>.eml: the envelope as X-Mail-From / X-Rcpt-To lines, then the message as sent).
Usage: /usr/bin/python3 smtp.py FOLDER PORT [HOST]"""
import os, sys, time
from aiosmtpd.controller import Controller

folder, port = sys.argv[1], int(sys.argv[2])
host = sys.argv[3] if len(sys.argv) > 3 else "127.0.0.1"
os.makedirs(folder, exist_ok=True)


class Keep:
    async def handle_DATA(self, server, session, envelope):
        name = os.path.join(folder, "%d.eml" % time.time_ns())
        with open(name + ".tmp", "wb") as f:
            f.write(b"X-Mail-From: %s\r\n" % envelope.mail_from.encode())
            for r in envelope.rcpt_tos:
                f.write(b"X-Rcpt-To: %s\r\n" % r.encode())
            f.write(envelope.original_content)
        os.rename(name + ".tmp", name)
        return "250 Message accepted for delivery"


Controller(Keep(), hostname=host, port=port).start()
while True:
    time.sleep(3600)
