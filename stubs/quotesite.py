#!/usr/bin/env python3
"""Stand-in for the quote site that the program reads, which can't be reached here.

A small HTTP server on 127.0.0.1 that the program reaches as its proxy (http_proxy=http://127.0.0.1:PORT),
so that the program's own URLs stay as they are. It answers a detail page for a code and the top page
with the site's clock, from a data file that it reads again at each request:

    code,name,price             one a line, the price a plain number (1234.5); pages show it as 1,234.5
    time,2026/12/15 10:05:00    optional: the site's clock; without it, this machine's time

Usage: python3 stubs/quotesite.py PORT [DATAFILE]    (DATAFILE defaults to quotes.txt beside this script)
"""
import datetime
import decimal
import os
import sys
import urllib.parse
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer

DATA = sys.argv[2] if len(sys.argv) > 2 else os.path.join(os.path.dirname(os.path.abspath(__file__)), "quotes.txt")


def read():
    quotes, clock = {}, datetime.datetime.now().strftime("%Y/%m/%d %H:%M:%S")
    with open(DATA, encoding="utf-8") as data:
        for line in data:
            fields = [field.strip() for field in line.split(",")]
            if fields[0] == "time" and len(fields) == 2:
                clock = fields[1]
            elif len(fields) == 3 and not fields[0].startswith("#"):
                quotes[fields[0]] = (fields[1], decimal.Decimal(fields[2]))
    return quotes, clock


class QuoteSite(BaseHTTPRequestHandler):
    def do_GET(self):
        url = urllib.parse.urlsplit(self.path)
        quotes, clock = read()
        page = "<p>現在の日時：<strong>%s</strong></p>" % clock
        if url.path == "/stocks/detail/":
            code = urllib.parse.parse_qs(url.query).get("code", [""])[0].removesuffix(".T")
            if code in quotes:
                name, price = quotes[code]
                page = '<th class="symbol"><h1>%s</h1></th><td class="stoksPrice">%s</td>' % (name, format(price, ",")) + page
            else:
                page = '<p>一致する銘柄は見つかりませんでした</p>' + page
        elif url.path != "/":
            self.send_error(404)
            return
        body = ("<html><body>%s</body></html>" % page).encode("utf-8")
        self.send_response(200)
        self.send_header("Content-Type", "text/html; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def log_message(self, format, *args):
        pass


if __name__ == "__main__":
    ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1])), QuoteSite).serve_forever()
