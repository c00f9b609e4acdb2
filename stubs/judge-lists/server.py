#!/usr/bin/env python3
"""Stand-in for the judge-list server http://judge-lists.example/krgd.php (KRGD's InternetUpdate).

Serves the given XML file (a judge list: root <krs>, children with the attributes name and
bereich) as the answer to every GET, whatever the path or query, on 127.0.0.1 port 80.
Point the host name at this machine first: "127.0.0.1 judge-lists.example" in /etc/hosts.
Python 3 standard library only; port 80 needs root.

Usage: python3 server.py LIST.xml
"""
import sys
from http.server import BaseHTTPRequestHandler, HTTPServer


class Handler(BaseHTTPRequestHandler):
    def do_GET(self):
        with open(sys.argv[1], "rb") as f:
            body = f.read()
        self.send_response(200)
        self.send_header("Content-Type", "text/xml; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


if __name__ == "__main__":
    HTTPServer(("127.0.0.1", 80), Handler).serve_forever()
