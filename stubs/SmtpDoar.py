"""Stand-in for smtp.gmail.com, for frmEmail's send (a test and development aid, not the program).

Listens on 127.0.0.1:587, offers STARTTLS with a self-signed certificate for smtp.gmail.com (made
here if missing) and AUTH taking any name and password, and writes each message it receives,
whole, as a .eml file into /tmp/VaadBaitSmtp/doar. Run it with Debian's /usr/bin/python3
(python3-aiosmtpd); stubs/SmtpDoar.sh starts it and makes the name and the certificate work.
"""
import os
import ssl
import subprocess
import threading
import time

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

TIKIA = "/tmp/VaadBaitSmtp"
DOAR = os.path.join(TIKIA, "doar")
CERT = os.path.join(TIKIA, "smtp.gmail.com.pem")
MAFTEACH = os.path.join(TIKIA, "smtp.gmail.com.key")


class Shomer:
    """Writes each message to DOAR: to a temporary name first, so a reader never sees half of it."""

    def __init__(self):
        self.mone = 0

    async def handle_DATA(self, server, session, envelope):
        self.mone += 1
        shem = os.path.join(DOAR, "%s-%04d" % (time.strftime("%Y%m%d-%H%M%S"), self.mone))
        with open(shem + ".tmp", "wb") as f:
            f.write(envelope.original_content)
        os.replace(shem + ".tmp", shem + ".eml")
        return "250 OK"


def kol_sisma(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=True)


def main():
    os.makedirs(DOAR, exist_ok=True)
    if not os.path.exists(CERT):
        subprocess.run(["openssl", "req", "-x509", "-newkey", "rsa:2048", "-nodes", "-days", "3650",
                        "-subj", "/CN=smtp.gmail.com", "-addext", "subjectAltName=DNS:smtp.gmail.com",
                        "-keyout", MAFTEACH, "-out", CERT], check=True, capture_output=True)
    ctx = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
    ctx.load_cert_chain(CERT, MAFTEACH)
    # Mono 6.8's client fails OpenSSL's defaults (NO_SUITABLE_SIGNATURE_ALGORITHM).
    ctx.set_ciphers("DEFAULT:@SECLEVEL=0")
    ctx.minimum_version = ssl.TLSVersion.TLSv1
    controller = Controller(Shomer(), hostname="127.0.0.1", port=587, tls_context=ctx,
                            authenticator=kol_sisma, auth_require_tls=True)
    controller.start()
    print("listening on 127.0.0.1:587, mail into", DOAR, flush=True)
    threading.Event().wait()


if __name__ == "__main__":
    main()
