# Stand-in for the update server www.dialer-help.example: serves the folder update/ beside this file on 127.0.0.1,
# taking requests as a proxy gets them, so that http://www.dialer-help.example/downloads/powerseller/pdver.txt
# asked for through http_proxy answers with update/downloads/powerseller/pdver.txt.
import functools
import http.server
import os
import sys
import urllib.parse


class Handler(http.server.SimpleHTTPRequestHandler):
    def translate_path(self, path):
        return super().translate_path(urllib.parse.urlsplit(path).path)


folder = os.path.join(os.path.dirname(os.path.abspath(__file__)), 'update')
http.server.ThreadingHTTPServer(('127.0.0.1', int(sys.argv[1])), functools.partial(Handler, directory=folder)).serve_forever()
