"""Web proxy on this machine for the program's update check: answers a proxied GET for any host's
/NewBuildInfo.xml with the given file, and 404 for everything else (nothing is fetched from outside).
Usage: python3 updates.py FILE PORT [HOST]"""
import sys
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import urlsplit

file, port = sys.argv[1], int(sys.argv[2])
host = sys.argv[3] if len(sys.argv) > 3 else "127.0.0.1"


class Proxy(BaseHTTPRequestHandler):
    def do_GET(self):
        if urlsplit(self.path).path != "/NewBuildInfo.xml":
            return self.send_error(404)
        with open(file, "rb") as f:
            body = f.read()
        self.send_response(200)
        self.send_header("Content-Type", "text/xml")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


ThreadingHTTPServer((host, port), Proxy).serve_forever()
