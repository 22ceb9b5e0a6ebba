"""Stand-in for the registration mailbox's SMTP server, which no machine here can reach.

Listens on 127.0.0.1 port 587, requires STARTTLS, accepts AUTH with any login after it, and writes
each message it receives, as sent, into a file of its own in the given folder. The SMTP work is done
by aiosmtpd (Debian's python3-aiosmtpd); run it with Debian's /usr/bin/python3.

Usage: smtp_server.py FOLDER CERTFILE KEYFILE
"""
import os
import signal
import ssl
import sys
import uuid
import warnings

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult


class Mailbox:
    def __init__(self, folder):
        self.folder = folder

    async def handle_DATA(self, server, session, envelope):
        path = os.path.join(self.folder, uuid.uuid4().hex + ".eml")
        with open(path + ".part", "wb") as message:
            message.write(envelope.original_content)
        os.rename(path + ".part", path)
        return "250 Message accepted for delivery"


def accept_login(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=True)


def main():
    warnings.simplefilter("ignore", DeprecationWarning)  # aiosmtpd's own, on each AUTH
    folder, certfile, keyfile = sys.argv[1:4]
    os.makedirs(folder, exist_ok=True)
    context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
    context.load_cert_chain(certfile, keyfile)
    # Mono's TLS client finds no signature algorithm it shares with the default security level.
    context.set_ciphers("DEFAULT:@SECLEVEL=0")
    controller = Controller(Mailbox(folder), hostname="127.0.0.1", port=587, tls_context=context,
                            require_starttls=True, authenticator=accept_login, auth_require_tls=True)
    controller.start()
    print("SMTP stand-in on 127.0.0.1:587, writing to " + folder, flush=True)
    signal.sigwait({signal.SIGINT, signal.SIGTERM})
    controller.stop()


if __name__ == "__main__":
    signal.pthread_sigmask(signal.SIG_BLOCK, {signal.SIGINT, signal.SIGTERM})
    main()
