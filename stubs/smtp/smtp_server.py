"""Stand-in for the company's mail server (smtp.office365.com) and its sign-in.

Listens on 127.0.0.1 port 587, offers STARTTLS with a certificate for localhost made at its first
start and trusted by Mono (cert-sync --user), requires AUTH LOGIN or PLAIN with the one password it
is given, and writes each accepted message, after its envelope sender and recipients, as a file in
a folder.

    /usr/bin/python3 stubs/smtp/smtp_server.py PASSWORD FOLDER
"""
import os
import ssl
import subprocess
import sys
import threading
import time

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult, LoginPassword


class Folder:
    def __init__(self, folder):
        self.folder = folder

    async def handle_DATA(self, server, session, envelope):
        name = os.path.join(self.folder, "%d.eml" % time.time_ns())
        with open(name + ".part", "wb") as out:
            out.write(("X-Envelope-From: %s\r\nX-Envelope-To: %s\r\n" % (
                envelope.mail_from, ", ".join(envelope.rcpt_tos))).encode())
            out.write(envelope.original_content)
        os.replace(name + ".part", name)
        return "250 Message accepted"


def authenticator(password):
    def check(server, session, envelope, mechanism, auth_data):
        # handled=False lets the server answer a refusal with 535.
        accepted = isinstance(auth_data, LoginPassword) and auth_data.password == password.encode()
        return AuthResult(success=accepted, handled=False)
    return check


def tls_context():
    # Made at the first start and kept, so Mono's trust store holds one certificate; its name is
    # new to that store, which keeps a certificate it already trusts under the same name.
    keys = os.path.expanduser("~/.local/share/hrnotifier-smtp-stand-in")
    cert, key = os.path.join(keys, "localhost.pem"), os.path.join(keys, "localhost.key")
    if not os.path.exists(cert):
        os.makedirs(keys, exist_ok=True)
        subprocess.run(["openssl", "req", "-x509", "-newkey", "rsa:2048", "-nodes", "-days", "3650",
                        "-subj", "/CN=localhost/O=SMTP stand-in %d" % time.time_ns(),
                        "-addext", "subjectAltName=DNS:localhost",
                        "-keyout", key, "-out", cert], check=True, capture_output=True)
    subprocess.run(["cert-sync", "--user", cert], check=True, capture_output=True)
    context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
    context.set_ciphers("DEFAULT:@SECLEVEL=0")
    context.load_cert_chain(cert, key)
    return context


def main(password, folder):
    os.makedirs(folder, exist_ok=True)
    controller = Controller(Folder(folder), hostname="127.0.0.1", port=587,
                            tls_context=tls_context(), require_starttls=True,
                            auth_required=True, authenticator=authenticator(password))
    controller.start()
    print("SMTP stand-in listening on 127.0.0.1:587, messages in", folder, flush=True)
    threading.Event().wait()


if __name__ == "__main__":
    main(sys.argv[1], sys.argv[2])
