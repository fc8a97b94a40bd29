# Stand-in for Gmail's mail server (smtp.gmail.com, port 587, STARTTLS, AUTH LOGIN), which Office
# Details' test-mail button writes to. It accepts any sign-in and keeps each message it receives as a
# file in a Maildir (FOLDER/Maildir/new), where a person reads it. Started by smtp-standin.sh, which
# makes FOLDER/server.crt and server.key. Usage: python3 smtp-standin.py FOLDER
import ssl, sys, threading
from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult

folder = sys.argv[1]
context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
context.set_ciphers("DEFAULT:@SECLEVEL=0")  # Mono's SmtpClient offers only TLS 1.0
context.load_cert_chain(folder + "/server.crt", folder + "/server.key")
Controller(Mailbox(folder + "/Maildir"), hostname="127.0.0.1", port=587, tls_context=context,
           require_starttls=True, authenticator=lambda *args: AuthResult(success=True)).start()
threading.Event().wait()
