# Local SMTP server for the rating mail: STARTTLS required, AUTH only for the given user and
# password, each mail stored in a maildir.
# usage: /usr/bin/python3 smtp_tls.py HOST PORT MAILDIR CERT KEY USER PASSWORD
import signal, ssl, sys
from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult

host, port, maildir, cert, key, user, password = sys.argv[1:8]
tls = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
tls.load_cert_chain(cert, key)
tls.set_ciphers("DEFAULT:@SECLEVEL=0")  # Mono's TLS offers only SHA-1 signatures


def authenticator(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=(auth_data.login, auth_data.password) == (user.encode(), password.encode()))


Controller(Mailbox(maildir), hostname=host, port=int(port), tls_context=tls, require_starttls=True,
           authenticator=authenticator, auth_require_tls=True).start()
signal.pause()
