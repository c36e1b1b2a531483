# Stand-in for the vendor's mail server (mail.vendor.example): Debian's python3-aiosmtpd on port 25.
# As the program sends its login, STARTTLS comes first (with the given certificate and key); every
# login is taken and each mail is printed.
# Usage: python3 mailserver.py CERTFILE KEYFILE
import ssl
import sys
import threading

from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Debugging
from aiosmtpd.smtp import AuthResult

tls = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
tls.load_cert_chain(sys.argv[1], sys.argv[2])
# Mono's SmtpClient speaks TLS 1.0 only, which OpenSSL 3 refuses at its default security level.
tls.set_ciphers("DEFAULT:@SECLEVEL=0")
Controller(Debugging(), hostname="127.0.0.1", port=25, tls_context=tls, require_starttls=True,
           authenticator=lambda server, session, envelope, mechanism, data: AuthResult(success=True)).start()
threading.Event().wait()
