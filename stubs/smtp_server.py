"""Stand-in for the school's mail server, which is not here.

An SMTP server on 127.0.0.1 that requires STARTTLS, accepts a login only with the password it was
started with, and stores every message it receives in a Maildir. Mono's SmtpClient speaks only old
TLS, so the TLS context lowers OpenSSL's security level. Run it with Debian's python3-aiosmtpd:

    /usr/bin/python3 stubs/smtp_server.py PORTA PASSWORD MAILDIR

The certificate and its key are the ones that stubs/certificato.sh makes and trusts. It prints
"pronto" once it listens, and runs until it is stopped.
"""
import os
import signal
import ssl
import sys

from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult, LoginPassword


def main():
    porta, password, maildir = int(sys.argv[1]), sys.argv[2].encode(), sys.argv[3]
    cartella = "/usr/local/share/test-risposta-multipla"
    contesto = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
    contesto.set_ciphers("DEFAULT:@SECLEVEL=0")
    contesto.minimum_version = ssl.TLSVersion.TLSv1
    contesto.load_cert_chain(os.path.join(cartella, "localhost.crt"), os.path.join(cartella, "localhost.key"))

    def autentica(server, session, envelope, mechanism, auth_data):
        return AuthResult(success=isinstance(auth_data, LoginPassword) and auth_data.password == password,
                          handled=False)

    server = Controller(Mailbox(maildir), hostname="127.0.0.1", port=porta, tls_context=contesto,
                        require_starttls=True, authenticator=autentica)
    server.start()
    print("pronto", flush=True)
    signal.signal(signal.SIGTERM, lambda *_: sys.exit(0))
    try:
        signal.pause()
    finally:
        server.stop()


if __name__ == "__main__":
    main()
