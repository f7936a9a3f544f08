#!/usr/bin/env python3
"""Stand-in for the calculator's connection server (http://www.calcserver.example/conexion/).

Serves the files of this script's own folder on 127.0.0.1, by the path part of each request: the
program reaches it as an HTTP proxy (http_proxy=http://127.0.0.1:PORT), so a request carries the
full address. Usage: server.py [PORT]  (default 8642)
"""
import functools, os, sys
from http.server import HTTPServer, SimpleHTTPRequestHandler
from urllib.parse import urlsplit


class Handler(SimpleHTTPRequestHandler):
    def translate_path(self, path):
        return super().translate_path(urlsplit(path).path)


port = int(sys.argv[1]) if len(sys.argv) > 1 else 8642
folder = os.path.dirname(os.path.abspath(__file__))
HTTPServer(("127.0.0.1", port), functools.partial(Handler, directory=folder)).serve_forever()
