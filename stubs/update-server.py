#!/usr/bin/env python3
# Stand-in for the update server, which is not here. The program reaches it as its HTTP proxy
# (http_proxy), so it answers a GET for any host with the file of the same name from stubs/update/,
# or 404 where there is none. Usage: update-server.py [port], default 8765, on 127.0.0.1.
import http.server, os, sys, urllib.parse

FOLDER = os.path.join(os.path.dirname(os.path.abspath(__file__)), "update")


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        name = os.path.basename(urllib.parse.urlsplit(self.path).path)
        path = os.path.join(FOLDER, name)
        if not name or not os.path.isfile(path):
            self.send_error(404)
            return
        with open(path, "rb") as f:
            body = f.read()
        self.send_response(200)
        self.send_header("Content-Type", "text/plain")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


port = int(sys.argv[1]) if len(sys.argv) > 1 else 8765
http.server.ThreadingHTTPServer(("127.0.0.1", port), Handler).serve_forever()
