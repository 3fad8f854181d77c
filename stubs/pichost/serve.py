# Stand-in for the picture hosts the program loads pictures from (assets host, game-data host, ...)
# and for the update host F_maker reads update/update.xml and the update file from, which can't be had
# here. Serves the folder files/ beside this script over HTTP on 127.0.0.1; files/ holds blank
# placeholder pictures and the update files in the paths the program requests. Point the My.Settings
# host addresses (assetsHost, gamedataHost, mapserverHost, picHost, updateHost) at http://127.0.0.1:<port>/.
# Usage: python3 serve.py [port]   (default 8765)
import functools
import http.server
import os
import sys

port = int(sys.argv[1]) if len(sys.argv) > 1 else 8765
folder = os.path.join(os.path.dirname(os.path.abspath(__file__)), "files")
handler = functools.partial(http.server.SimpleHTTPRequestHandler, directory=folder)
http.server.ThreadingHTTPServer(("127.0.0.1", port), handler).serve_forever()
