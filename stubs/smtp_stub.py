#!/usr/bin/python3
"""Stand-in for the mail server that forgotpassword sends through (smtp.gmail.com can't be had here).

It takes STARTTLS and AUTH, accepts only the accounts it is started with, and stores each message it
accepts in a Maildir (its folder new/ holds one file a message). The SMTP work is done by aiosmtpd
(Debian's python3-aiosmtpd).

    smtp_stub.py --cert CERT --key KEY --maildir DIR [--host localhost] [--port 587] LOGIN:PASSWORD...
"""
import argparse
import os
import ssl
import time

from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult, LoginPassword


def main():
    parser = argparse.ArgumentParser()
    parser.add_argument("--cert", required=True)
    parser.add_argument("--key", required=True)
    parser.add_argument("--maildir", required=True)
    parser.add_argument("--host", default="localhost")
    parser.add_argument("--port", type=int, default=587)
    parser.add_argument("accounts", nargs="+", help="LOGIN:PASSWORD")
    args = parser.parse_args()
    accounts = dict(account.split(":", 1) for account in args.accounts)
    for folder in ("new", "cur", "tmp"):
        os.makedirs(os.path.join(args.maildir, folder), exist_ok=True)

    def authenticator(server, session, envelope, mechanism, auth_data):
        valid = (isinstance(auth_data, LoginPassword)
                 and accounts.get(auth_data.login.decode()) == auth_data.password.decode())
        return AuthResult(success=valid, handled=False)

    # Mono's TLS client needs the lowest security level of OpenSSL 3.
    context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
    context.set_ciphers("DEFAULT:@SECLEVEL=0")
    context.load_cert_chain(args.cert, args.key)
    controller = Controller(Mailbox(args.maildir), hostname=args.host, port=args.port,
                            tls_context=context, require_starttls=True, auth_required=True,
                            authenticator=authenticator)
    controller.start()
    while True:
        time.sleep(3600)


if __name__ == "__main__":
    main()
