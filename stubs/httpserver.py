#!/usr/bin/python3
# Stand-in for the banner and bookmaker-link server (setting ServeurBanniere)
# and for the shop and account server (setting ServeurBoutique), for local
# runs and tests only. Python standard library only.
#   GET /ws/getbmklinks.php        bookmaker links (XML read by clsConst.getBmkLinks),
#                                  from stubs/data/bmklinks.txt
#   GET /ws/getbanniere.php?last_id=N
#                                  a tiny banner page holding "<br>Id:<N+1><"
#                                  (read by clsBanniere.GetBanniereId)
#   POST /getuser.aspx             the sign-in (ServeurBoutique; clsUser.Connect posts
#                                  login and the SHA-1 of the password): a user of
#                                  stubs/data/users.txt gets an id and no product
#                                  (unpaid), anything else an empty id (refused)
#   anything else                  404
# More handlers go in as functions marked with @route("GET"/"POST", "/path").
#
# Start:  python3 stubs/httpserver.py [PORT] [-v]   (PORT defaults to 8080)
# Stop:   send SIGTERM or SIGINT to the process (kill PID).
# Settings pointing at it: ServeurBanniere = http://127.0.0.1:PORT
#                          ServeurBoutique = http://127.0.0.1:PORT/

import argparse
import os
import signal
import sys
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, urlsplit
from xml.sax.saxutils import escape

HERE = os.path.dirname(os.path.abspath(__file__))
BMKLINKS_FILE = os.path.join(HERE, "data", "bmklinks.txt")
USERS_FILE = os.path.join(HERE, "data", "users.txt")

# (method, path) -> function(request, query, form) returning
# (status, content type, body as str or bytes)
ROUTES = {}


def route(method, path):
    def register(fn):
        ROUTES[(method.upper(), path)] = fn
        return fn
    return register


def first(values, name, default=""):
    """First value of a field in a parsed query or form, or default."""
    v = values.get(name)
    return v[0] if v else default


# ---------------------------------------------------------------- handlers

def read_bmklinks():
    links = []
    with open(BMKLINKS_FILE, encoding="utf-8") as f:
        for line in f:
            line = line.strip()
            if not line or line.startswith("#") or "|" not in line:
                continue
            code, address = line.split("|", 1)
            links.append((code.strip().upper(), address.strip()))
    return links


@route("GET", "/ws/getbmklinks.php")
def get_bmklinks(request, query, form):
    # clsConst.getBmkLinks reads, for each child of the root element, child 0
    # as the bookmaker code and child 1 as a text holding the address between
    # double quotes. No whitespace between elements, so that ChildNodes holds
    # elements only.
    parts = ['<?xml version="1.0" encoding="utf-8"?><bookmakers>']
    for code, address in read_bmklinks():
        anchor = '<a href="%s" target="_blank">%s</a>' % (address, code)
        parts.append("<bookmaker><code>%s</code><link>%s</link></bookmaker>"
                     % (escape(code), escape(anchor)))
    parts.append("</bookmakers>")
    return 200, "text/xml; charset=utf-8", "".join(parts)


@route("GET", "/ws/getbanniere.php")
def get_banniere(request, query, form):
    try:
        last_id = int(first(query, "last_id", "0"))
    except ValueError:
        last_id = 0
    next_id = last_id + 1
    html = ("<html><head><title>Banner stand-in</title></head>"
            "<body><div>Banner stand-in %d</div><br>Id:%d</body></html>"
            % (next_id, next_id))
    return 200, "text/html; charset=utf-8", html


@route("POST", "/getuser.aspx")
def post_getuser(request, query, form):
    # clsUser.Connect reads child 0 of the root element as the user id (empty:
    # refused) and the children of child 1 as the subscribed products (code,
    # expiration date). This stand-in never gives a product.
    user_id = ""
    with open(USERS_FILE, encoding="utf-8") as f:
        users = [line.strip().split("|", 1) for line in f
                 if line.strip() and not line.startswith("#") and "|" in line]
    for rank, (login, sha1) in enumerate(users, 1):
        if login.strip() == first(form, "login") and sha1.strip().lower() == first(form, "password"):
            user_id = str(rank)
    xml = ('<?xml version="1.0" encoding="utf-8"?><user><id>%s</id><products></products></user>'
           % user_id)
    return 200, "text/xml; charset=utf-8", xml

# ---------------------------------------------------------------- server

class Handler(BaseHTTPRequestHandler):
    server_version = "StandIn/1.0"
    verbose = False

    def _dispatch(self, method, send_body=True):
        url = urlsplit(self.path)
        query = parse_qs(url.query, keep_blank_values=True)
        form = {}
        length = int(self.headers.get("Content-Length") or 0)
        body = self.rfile.read(length) if length > 0 else b""
        if body and "urlencoded" in (self.headers.get("Content-Type") or ""):
            form = parse_qs(body.decode("utf-8", "replace"), keep_blank_values=True)
        fn = ROUTES.get((method, url.path))
        if fn is None:
            status, ctype, content = 404, "text/plain; charset=utf-8", "Not found\n"
        else:
            self.body = body
            status, ctype, content = fn(self, query, form)
        if isinstance(content, str):
            content = content.encode("utf-8")
        self.send_response(status)
        self.send_header("Content-Type", ctype)
        self.send_header("Content-Length", str(len(content)))
        self.send_header("Cache-Control", "no-cache")
        self.end_headers()
        if send_body:
            self.wfile.write(content)

    def do_GET(self):
        self._dispatch("GET")

    def do_POST(self):
        self._dispatch("POST")

    def do_HEAD(self):
        self._dispatch("GET", send_body=False)

    def log_message(self, fmt, *args):
        if self.verbose:
            sys.stderr.write("[http-stand-in] %s %s\n" % (self.address_string(), fmt % args))


def main():
    ap = argparse.ArgumentParser(description="HTTP stand-in (local runs and tests only)")
    ap.add_argument("port", nargs="?", type=int, default=8080)
    ap.add_argument("-v", "--verbose", action="store_true", help="log each request to stderr")
    args = ap.parse_args()

    Handler.verbose = args.verbose
    server = ThreadingHTTPServer(("127.0.0.1", args.port), Handler)
    server.daemon_threads = True

    def stop(signum, frame):
        raise KeyboardInterrupt
    signal.signal(signal.SIGTERM, stop)

    print("HTTP stand-in on 127.0.0.1:%d" % server.server_address[1], flush=True)
    try:
        server.serve_forever()
    except KeyboardInterrupt:
        pass
    finally:
        server.server_close()


if __name__ == "__main__":
    main()
