#!/usr/bin/env python3
"""Stand-in for the vendor's web servers (updates and add-ons list, news page, mail settings,
end-of-year module). The program reaches it as its HTTP proxy (http_proxy=http://127.0.0.1:PORT),
so every request arrives as GET http://host/path and is answered with the file http:/host/path
under this folder. EndOfYear.aspx answers, for the tool named by ?SVTool=, with the EOY-* headers
built from eoy.ini; the module is offered while its file is in this folder."""
import configparser
import os
import sys
import urllib.parse
from functools import partial
from http.server import SimpleHTTPRequestHandler, ThreadingHTTPServer

HERE = os.path.dirname(os.path.abspath(__file__))


class VendorHandler(SimpleHTTPRequestHandler):

    def do_GET(self):
        url = urllib.parse.urlsplit(self.path)
        if url.path.lower().endswith('/endofyear.aspx'):
            self.end_of_year(urllib.parse.parse_qs(url.query).get('SVTool', [''])[0])
        else:
            super().do_GET()

    def end_of_year(self, tool):
        modules = configparser.ConfigParser(interpolation=None)
        modules.optionxform = str
        modules.read(os.path.join(HERE, 'eoy.ini'))
        self.send_response(200)
        if tool in modules:
            module = modules[tool]
            offered = os.path.isfile(self.translate_path(module['url'] + module['filename']))
            self.send_header('EOY-Availability', str(offered))
            if offered:
                # The program URL-decodes each of these values.
                for header, key in (('EOY-URL', 'url'), ('EOY-Version', 'version'), ('EOY-filename', 'filename')):
                    self.send_header(header, urllib.parse.quote(module[key], safe=''))
        else:
            self.send_header('EOY-Availability', 'False')
        self.send_header('Content-Length', '0')
        self.end_headers()


if __name__ == '__main__':
    port = int(sys.argv[1]) if len(sys.argv) > 1 else int(os.environ.get('WEB_STUB_PORT', '8765'))
    ThreadingHTTPServer(('127.0.0.1', port), partial(VendorHandler, directory=HERE)).serve_forever()
