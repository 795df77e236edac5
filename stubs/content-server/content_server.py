#!/usr/bin/env python3
"""Stand-in for the program's content server (the placeholder hosts files.example,
downloads.example, content.example, links.example, lists.example, ... that cannot be had).

It is an HTTP proxy on 127.0.0.1 that answers every request itself from a folder:
    ROOT/<host>/<path>      e.g. ROOT/files.example/NewsPelnelia/CatNews.txt
Plain http requests come as absolute URLs; https requests come as CONNECT host:443, and the
proxy ends the TLS itself with a certificate for that host, signed by its own local CA
(made with the `openssl` command in CADIR on first use). The program keeps its URLs: Mono's
HttpWebRequest/WebClient send both http and https through the proxy named in `http_proxy`,
and trust the CA once `cert-sync --user CADIR/ca.crt` has put it in the run's user store.

    content_server.py ROOT CADIR [PORT] [--stdin]
prints "PORT <n>" when it listens (PORT 0 or none: a free port); with --stdin it stops when its
standard input closes (so it ends with the test process that started it).
Python standard library and the openssl command only.
"""
import http.server
import mimetypes
import os
import socketserver
import ssl
import subprocess
import sys
import threading
import urllib.parse

ROOT, CADIR = sys.argv[1], sys.argv[2]
PORT = int(sys.argv[3]) if len(sys.argv) > 3 else 0
WATCH_STDIN = "--stdin" in sys.argv[4:]
_lock = threading.Lock()
_contexts = {}


def _openssl(*args):
    subprocess.run(("openssl",) + args, check=True, stdout=subprocess.DEVNULL, stderr=subprocess.DEVNULL)


def make_ca():
    os.makedirs(CADIR, exist_ok=True)
    ca_crt, ca_key = os.path.join(CADIR, "ca.crt"), os.path.join(CADIR, "ca.key")
    if not os.path.exists(ca_crt):
        _openssl("req", "-x509", "-newkey", "rsa:2048", "-nodes", "-keyout", ca_key, "-out", ca_crt,
                 "-days", "3650", "-subj", "/CN=PELNELIA content stand-in CA",
                 "-addext", "basicConstraints=critical,CA:TRUE",
                 "-addext", "keyUsage=critical,keyCertSign,cRLSign")
    leaf_key = os.path.join(CADIR, "host.key")
    if not os.path.exists(leaf_key):
        _openssl("genrsa", "-out", leaf_key, "2048")
    return ca_crt, ca_key, leaf_key


def context_for(host):
    """A TLS server context with a certificate for host, made and kept on first use."""
    with _lock:
        if host not in _contexts:
            ca_crt, ca_key, leaf_key = make_ca()
            crt = os.path.join(CADIR, "host-%s.crt" % host)
            if not os.path.exists(crt):
                _openssl("req", "-new", "-x509", "-key", leaf_key, "-out", crt, "-days", "825",
                         "-subj", "/CN=" + host, "-CA", ca_crt, "-CAkey", ca_key,
                         "-addext", "subjectAltName=DNS:" + host,
                         "-addext", "basicConstraints=CA:FALSE",
                         "-addext", "extendedKeyUsage=serverAuth")
            ctx = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
            ctx.load_cert_chain(crt, leaf_key)
            _contexts[host] = ctx
        return _contexts[host]


class Handler(http.server.BaseHTTPRequestHandler):
    protocol_version = "HTTP/1.1"
    tls_host = None

    def log_message(self, fmt, *args):
        sys.stderr.write("content-server: %s\n" % (fmt % args))

    def do_CONNECT(self):
        host = self.path.rsplit(":", 1)[0]
        self.send_response(200, "Connection established")
        self.end_headers()
        self.close_connection = True
        try:
            tls = context_for(host).wrap_socket(self.connection, server_side=True)
        except (ssl.SSLError, OSError) as ex:
            self.log_message("TLS for %s failed: %s", host, ex)
            return
        inner = type("TlsHandler", (Handler,), {"tls_host": host})
        try:
            inner(tls, self.client_address, self.server)
        finally:
            try:
                tls.close()
            except OSError:
                pass

    def _file(self):
        url = urllib.parse.urlsplit(self.path)
        host = url.hostname or self.tls_host or (self.headers.get("Host") or "").split(":")[0]
        rel = urllib.parse.unquote(url.path).lstrip("/")
        path = os.path.normpath(os.path.join(ROOT, host.lower(), rel))
        if not path.startswith(os.path.normpath(ROOT) + os.sep) or not os.path.isfile(path):
            return None
        return path

    def do_GET(self, body=True):
        path = self._file()
        if path is None:
            self.send_error(404)
            return
        with open(path, "rb") as f:
            data = f.read()
        self.send_response(200)
        self.send_header("Content-Type", mimetypes.guess_type(path)[0] or "application/octet-stream")
        # An empty file goes as one empty chunk: Mono 6.8 keeps the connection of an empty
        # Content-Length body busy until the response is closed, which the program never does.
        if data:
            self.send_header("Content-Length", str(len(data)))
        else:
            self.send_header("Transfer-Encoding", "chunked")
        self.end_headers()
        if body and not data:
            self.wfile.write(b"0\r\n\r\n")
        elif body:
            # The body goes in pieces of about one network packet, as a server across a network
            # is read: each read of the response returns what has come so far.
            for i in range(0, len(data), 1400):
                self.wfile.write(data[i:i + 1400])

    def do_HEAD(self):
        self.do_GET(body=False)


class Server(socketserver.ThreadingMixIn, http.server.HTTPServer):
    daemon_threads = True


if __name__ == "__main__":
    make_ca()
    server = Server(("127.0.0.1", PORT), Handler)
    print("PORT %d" % server.server_address[1], flush=True)
    if WATCH_STDIN:
        threading.Thread(target=lambda: (sys.stdin.read(), os._exit(0)), daemon=True).start()
    server.serve_forever()
