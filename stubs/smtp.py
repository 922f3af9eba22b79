#!/usr/bin/python3
# Stand-in for the mail server that the new-article dialog sends to (appSettings SmtpHost):
# an SMTP server on localhost:587 with STARTTLS and a stand-in sign-in that accepts any login.
# Each message it receives is written, headers and decoded body, to stdout and appended to the
# file named as its argument (default /tmp/myaccess-mail.txt).
# Its certificate is made once for localhost in /tmp/myaccess-smtp and handed to Mono's trust
# store with cert-sync --user, so that the program's SmtpClient accepts it.
import email, os, ssl, subprocess, sys, threading
from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

OUT = sys.argv[1] if len(sys.argv) > 1 else '/tmp/myaccess-mail.txt'
CERTS = '/tmp/myaccess-smtp'
cert, key = os.path.join(CERTS, 'cert.pem'), os.path.join(CERTS, 'key.pem')


class Handler:
    async def handle_DATA(self, server, session, envelope):
        message = email.message_from_bytes(envelope.content)
        body = message.get_payload(decode=True).decode(message.get_content_charset() or 'ascii')
        text = ''.join(f'{name}: {value}\n' for name, value in message.items()) + '\n' + body + '\n\n'
        with open(OUT, 'a', encoding='utf-8') as f:
            f.write(text)
        print(text, flush=True)
        return '250 OK'


def accept(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=True)


if not os.path.exists(cert):
    os.makedirs(CERTS, exist_ok=True)
    subprocess.run(['openssl', 'req', '-x509', '-newkey', 'rsa:2048', '-nodes', '-days', '3650',
                    '-subj', '/CN=localhost', '-addext', 'subjectAltName=DNS:localhost',
                    '-keyout', key, '-out', cert], check=True, capture_output=True)
    subprocess.run(['cert-sync', '--user', cert], check=True, capture_output=True)
context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
context.set_ciphers('ALL:@SECLEVEL=0')  # Mono's TLS client fails the handshake on the defaults
context.load_cert_chain(cert, key)
Controller(Handler(), hostname='localhost', port=587, tls_context=context,
           authenticator=accept, auth_require_tls=True).start()
print('SMTP stand-in on localhost:587, writing to', OUT, flush=True)
threading.Event().wait()
