#!/usr/bin/python3
"""Stand-in for the outside services 002_PA calls, on loopback (see README.md):
the online bookings site (export/import pages, fed through an FTP upload folder), the SMS gateway, the postcode
service and the vendor's licence server (which always refuses), plus an SMTP sink that keeps each mail.

A tester queues what a pet owner books on the site with a POST of lines (as online.vb's pr_get_bookings,
pr_get_newinfo and pr_online_get_checkin read them) to /online/export.php, /online/export_newinfo.php or
/checkin/export_checkin.php; the program fetches them with GET.
Everything sent to the services is kept under --root."""
import argparse, csv, json, os, threading, zipfile
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import urlparse, parse_qs
from xml.sax.saxutils import escape

HERE = os.path.dirname(os.path.abspath(__file__))
# The queued lines of each export page, and which field of a line is its key in the matching confirms file.
QUEUES = {"/online/export.php": ("online.zip", "confirms.txt", 0),
          "/online/export_newinfo.php": ("online.zip", "newinfoconfirms.txt", 0),
          "/checkin/export_checkin.php": ("checkin.zip", "checkinconfirms.txt", 1)}
IMPORTS = {"/online/import.php": "online.zip", "/checkin/import_checkin.php": "checkin.zip"}


class Site:
    def __init__(self, root, balance):
        self.root, self.lock = root, threading.Lock()
        for sub in ("ftp", "site", "queue", "mail"):
            os.makedirs(os.path.join(root, sub), exist_ok=True)
        self.state_file = os.path.join(root, "state.json")
        self.state = json.load(open(self.state_file)) if os.path.exists(self.state_file) else {"balance": balance, "sms": []}

    def save(self):
        json.dump(self.state, open(self.state_file, "w"), indent=1)

    def queue_file(self, path):
        return os.path.join(self.root, "queue", path.strip("/").replace("/", "_") + ".txt")

    def queued(self, path):
        f = self.queue_file(path)
        return [l for l in open(f, encoding="utf-8").read().splitlines() if l] if os.path.exists(f) else []

    def post(self, path, text):
        with self.lock, open(self.queue_file(path), "a", encoding="utf-8") as f:
            f.writelines(l + "\n" for l in text.splitlines() if l.strip())

    def import_zip(self, name):
        """Reads the uploaded zip: keeps each file the site shows, and drops the queued lines it confirms."""
        path = os.path.join(self.root, "ftp", name)
        if not os.path.exists(path):
            return "no upload"
        with self.lock, zipfile.ZipFile(path) as z:
            kept = []
            for entry in z.namelist():
                data = z.read(entry)
                open(os.path.join(self.root, "site", entry), "wb").write(data)
                kept.append(f"{entry}:{len(data.decode('utf-8', 'replace').splitlines())}")
                for page, (zname, confirms, field) in QUEUES.items():
                    if zname == name and confirms == entry:
                        keys = set(data.decode("utf-8", "replace").split())
                        rest = [l for l in self.queued(page) if l.split("|")[field] not in keys]
                        open(self.queue_file(page), "w", encoding="utf-8").writelines(l + "\n" for l in rest)
            return "imported " + " ".join(kept)

    def sms(self, q):
        with self.lock:
            if self.state["balance"] <= 0:
                return "Failed: no credit left"
            self.state["balance"] -= 1
            self.state["sms"].append({k: q.get(k, [""])[0] for k in ("sms_to", "sms_from", "sms_msg", "sms_sandbox")})
            self.save()
            return f"Success: message sent, your balance is {self.state['balance']}<br>"

    def postcode(self, q):
        wanted = q.get("postcode", [""])[0].replace(" ", "").upper()
        rows = [r for r in csv.DictReader(open(os.path.join(HERE, "addresses.csv"), encoding="utf-8"))
                if r["postcode"].replace(" ", "").upper() == wanted]
        if not rows:
            return "<CraftyResponse><error_code>0001</error_code><error_msg>No data was found for the requested postcode.</error_msg></CraftyResponse>"
        lines = "".join(f"<delivery_point><line_1>{escape(r['line_1'])}</line_1><line_2>{escape(r['line_2'])}</line_2></delivery_point>" for r in rows)
        first = rows[0]
        return (f"<CraftyResponse><address_data_formatted>{lines}<town>{escape(first['town'])}</town>"
                f"<postal_county>{escape(first['postal_county'])}</postal_county><postcode>{escape(first['postcode'])}</postcode>"
                f"</address_data_formatted></CraftyResponse>")


def handler(site):
    class Handler(BaseHTTPRequestHandler):
        def answer(self, text, ctype="text/plain; charset=utf-8"):
            body = text.encode("utf-8")
            self.send_response(200)
            self.send_header("Content-Type", ctype)
            self.send_header("Content-Length", str(len(body)))
            self.end_headers()
            self.wfile.write(body)

        def do_POST(self):
            path = urlparse(self.path).path
            if path not in QUEUES:
                return self.send_error(404)
            site.post(path, self.rfile.read(int(self.headers.get("Content-Length", 0))).decode("utf-8"))
            self.answer("queued")

        def do_GET(self):
            url = urlparse(self.path)
            q = parse_qs(url.query)
            if url.path in QUEUES:
                self.answer("".join(l + "\n" for l in site.queued(url.path)))
            elif url.path in IMPORTS:
                self.answer(site.import_zip(IMPORTS[url.path]))
            elif url.path == "/email.php":
                self.answer(site.sms(q))
            elif url.path in ("/xml/basicaddress", "/xml/rapidaddress"):
                self.answer(site.postcode(q), "text/xml; charset=utf-8")
            elif url.path == "/validserial6.asp":
                self.answer("0")  # the licence server refuses every serial
            elif url.path in ("/serial.asp", "/customers6.asp", "/activate6.asp"):
                self.answer("")  # lists no serial, so nothing is unlocked or revoked
            else:
                self.send_error(404)

        def log_message(self, fmt, *args):
            pass
    return Handler


def start_ftp(root, port, user, password):
    from pyftpdlib.authorizers import DummyAuthorizer
    from pyftpdlib.handlers import FTPHandler
    from pyftpdlib.servers import FTPServer
    auth = DummyAuthorizer()
    auth.add_user(user, password, os.path.join(root, "ftp"), perm="elradfmw")
    FTPHandler.authorizer = auth
    FTPHandler.passive_ports = range(30000, 30100)
    server = FTPServer(("127.0.0.1", port), FTPHandler)
    threading.Thread(target=server.serve_forever, daemon=True).start()


def start_smtp(root, port):
    from aiosmtpd.controller import Controller

    class Keep:
        async def handle_DATA(self, server, session, envelope):
            folder = os.path.join(root, "mail")
            name = os.path.join(folder, f"{len(os.listdir(folder)) + 1:05d}.eml")
            open(name, "wb").write(envelope.original_content or envelope.content)
            return "250 Message accepted"
    controller = Controller(Keep(), hostname="127.0.0.1", port=port)
    controller.start()
    return controller


def main():
    p = argparse.ArgumentParser(description=__doc__.splitlines()[0])
    p.add_argument("--root", default=os.path.join(HERE, "var"))
    p.add_argument("--http-port", type=int, default=8080)
    p.add_argument("--ftp-port", type=int, default=2121)
    p.add_argument("--smtp-port", type=int, default=2525)
    p.add_argument("--ftp-user", default="lanrelix")
    p.add_argument("--ftp-password", default="lanrelix")
    p.add_argument("--sms-balance", type=int, default=100)
    a = p.parse_args()
    site = Site(a.root, a.sms_balance)
    start_ftp(a.root, a.ftp_port, a.ftp_user, a.ftp_password)
    start_smtp(a.root, a.smtp_port)
    print(f"services on 127.0.0.1: http {a.http_port}, ftp {a.ftp_port}, smtp {a.smtp_port}; kept under {a.root}", flush=True)
    ThreadingHTTPServer(("127.0.0.1", a.http_port), handler(site)).serve_forever()


if __name__ == "__main__":
    main()
