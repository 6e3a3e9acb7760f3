# Stand-in for TelteRix's update server (www.telterix.example, www.telterix.com.ar): stubs/start points the
# program's web requests here through http_proxy; each file of stubs/telterix/ is served by its name, whatever the host.
import http.server, os, sys, urllib.parse

class Servidor(http.server.SimpleHTTPRequestHandler):
    def translate_path(self, path):
        return super().translate_path(urllib.parse.urlsplit(path).path)

os.chdir(os.path.join(os.path.dirname(os.path.abspath(__file__)), "telterix"))
http.server.ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1])), Servidor).serve_forever()
