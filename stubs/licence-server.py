#!/usr/bin/env python3
"""Stand-in for the licence server at www.mimetro.example: it always refuses.

It listens on 127.0.0.1 (port from the first argument, 8765 by default) and answers every
request with the error number 1000. The program reaches it through http_proxy, so it keeps
its own address. Nothing here ever answers "OK".
"""
import sys
from http.server import BaseHTTPRequestHandler, HTTPServer


class Refuse(BaseHTTPRequestHandler):
    def do_GET(self):
        body = b"1000"
        self.send_response(200)
        self.send_header("Content-Type", "text/plain")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    do_POST = do_GET

    def log_message(self, fmt, *args):
        sys.stderr.write("licence stand-in: %s\n" % (fmt % args))


HTTPServer(("127.0.0.1", int(sys.argv[1]) if len(sys.argv) > 1 else 8765), Refuse).serve_forever()
