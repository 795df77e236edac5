#!/usr/bin/python3
"""A local SMTP server for the e-mail test: STARTTLS with the given certificate and key, AUTH
LOGIN/PLAIN accepted for any user, on 127.0.0.1 at the given port. Each message received is
written to OUTDIR as <n>.eml, with the login it came with on its first line. Debian's
python3-aiosmtpd. Runs until killed."""
import asyncio, itertools, os, ssl, sys, warnings
from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

cert, key, port, outdir = sys.argv[1], sys.argv[2], int(sys.argv[3]), sys.argv[4]
warnings.simplefilter("ignore", DeprecationWarning)
count = itertools.count(1)


def authenticator(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=True, auth_data=auth_data)


class Handler:
    async def handle_DATA(self, server, session, envelope):
        login = session.auth_data
        user = login.login.decode() if login is not None else ""
        password = login.password.decode() if login is not None else ""
        with open(os.path.join(outdir, "%d.eml" % next(count)), "w") as f:
            f.write("login %s %s\n" % (user, password))
            f.write(envelope.content.decode("utf-8", "replace"))
        return "250 OK"


context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
context.load_cert_chain(cert, key)
# Mono 6.8's TLS client offers only signature algorithms that OpenSSL refuses above level 0.
context.set_ciphers("DEFAULT:@SECLEVEL=0")
controller = Controller(Handler(), hostname="127.0.0.1", port=port, tls_context=context,
                        require_starttls=True, authenticator=authenticator, auth_require_tls=True)
controller.start()
print("ready", flush=True)
asyncio.new_event_loop().run_forever()
