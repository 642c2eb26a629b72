#!/usr/bin/env python3
"""Stand-in for the site www.recitations.example, which cannot be reached from here.

Serves, for any host name (the program reaches it as its HTTP proxy), the files under a folder
(default: site/ beside this file) by their URL path, and builds the pages audioplay.php and
getvid.php from their query. An unknown path answers 404 with an HTML body.
Usage: python3 site.py PORT [FOLDER]
"""
import html
import os
import sys
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, urlsplit

ROOT = os.path.abspath(sys.argv[2] if len(sys.argv) > 2 else os.path.join(os.path.dirname(__file__), 'site'))
PAGES = {
    '/3bag/audioplay.php': ('Now playing', 'Reciter {shaikndx}, record {recordnme}'),
    '/3bag/getvid.php': ('Video', 'Video type {vidtpye}, id {vidid}'),
}


class Site(BaseHTTPRequestHandler):
    def do_GET(self):
        url = urlsplit(self.path)
        path = os.path.normpath(os.path.join(ROOT, url.path.lstrip('/')))
        if url.path in PAGES:
            query = {k: html.escape(v[0]) for k, v in parse_qs(url.query).items()}
            title, line = PAGES[url.path]
            fields = {k: query.get(k, '') for k in ('shaikndx', 'recordnme', 'vidtpye', 'vidid')}
            self.answer(200, '<HTML><BODY><H3>%s</H3><P>%s</P></BODY></HTML>' % (title, line.format(**fields)))
        elif path.startswith(ROOT + os.sep) and os.path.isfile(path):
            with open(path, encoding='utf-8', newline='') as f:
                self.answer(200, f.read())
        else:
            self.answer(404, '<HTML><BODY>404 Not Found: %s</BODY></HTML>' % html.escape(url.path))

    def answer(self, status, text):
        body = text.encode('utf-8')
        self.send_response(status)
        self.send_header('Content-Type', 'text/html; charset=utf-8')
        self.send_header('Content-Length', str(len(body)))
        self.end_headers()
        self.wfile.write(body)


if __name__ == '__main__':
    ThreadingHTTPServer(('127.0.0.1', int(sys.argv[1])), Site).serve_forever()
