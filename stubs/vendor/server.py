"""Stand-in for the vendor's web server (vendor.example), reached through http_proxy.

Serves the files beside it by the path of the requested URL, whatever host it names,
and refuses every key sent to activate.php, as a licence server stand-in must.
Prints the port it listens on (127.0.0.1; argument 1, or any free port) and its process id, then serves.
"""
import os
import sys
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import urlsplit

HERE = os.path.dirname(os.path.abspath(__file__))


class Vendor(BaseHTTPRequestHandler):
    def do_GET(self):
        name = urlsplit(self.path).path.lstrip("/")
        if name == "activate.php":
            self.answer(200, b"Demo")
        elif name.endswith(".txt") and "/" not in name and os.path.isfile(os.path.join(HERE, name)):
            with open(os.path.join(HERE, name), "rb") as f:
                self.answer(200, f.read())
        else:
            self.answer(404, b"Not Found")

    def answer(self, status, body):
        self.send_response(status)
        self.send_header("Content-Type", "text/plain")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


if __name__ == "__main__":
    server = ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1]) if len(sys.argv) > 1 else 0), Vendor)
    print(server.server_address[1], os.getpid(), flush=True)
    server.serve_forever()
