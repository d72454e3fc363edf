#!/usr/bin/python3
"""Stand-in for the SMTP server that BSUNAT's e-mail alerts go to.

Listens on localhost (port 2525 unless given), offers STARTTLS with the certificate that setup.sh
made, takes any login once the connection is encrypted, and prints each mail it receives.
"""
import ssl
import warnings
import sys
import time

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

CERTIFICATES = "/usr/local/share/bsunat-smtp"


class PrintMail:
    async def handle_DATA(self, server, session, envelope):
        print("MAIL FROM:", envelope.mail_from, "TO:", ", ".join(envelope.rcpt_tos))
        print(envelope.content.decode("utf-8", "replace"))
        print("END OF MAIL", flush=True)
        return "250 OK"


def accept_login(server, session, envelope, mechanism, auth_data):
    print("LOGIN:", mechanism, getattr(auth_data, "login", b"").decode("utf-8", "replace"), flush=True)
    return AuthResult(success=True)


def main():
    warnings.simplefilter("ignore", DeprecationWarning)
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 2525
    context = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
    # Mono's SmtpClient speaks only the older TLS versions and ciphers.
    context.minimum_version = ssl.TLSVersion.TLSv1
    context.set_ciphers("DEFAULT@SECLEVEL=0")
    context.load_cert_chain(CERTIFICATES + "/server.crt", CERTIFICATES + "/server.key")
    controller = Controller(PrintMail(), hostname="localhost", port=port, tls_context=context,
                            authenticator=accept_login, auth_require_tls=True)
    controller.start()
    print("SMTP stand-in listening on localhost:%d" % port, flush=True)
    while True:
        time.sleep(3600)


if __name__ == "__main__":
    main()
