#!/usr/bin/env python3
"""Stand-in for the chat's FTP server, which can't be reached from here.

Serves FOLDER on 127.0.0.1:PORT, writable, to the placeholder user names and passwords that
the program sends, with the folders that the program writes into already made and the chat
not muted (sustur.txt says 2). Needs Debian's python3-pyftpdlib:

    /usr/bin/python3 stubs/ftpsunucu.py FOLDER PORT
"""
import os
import sys

from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer

SOHBET = 'htdocs/chat/safelychat/guvenlichat'
KULLANICILAR = {
    'YOUR_FTP_USER': 'YOUR_FTP_PASSWORD',
    'FTP_USERNAME': 'FTP_PASSWORD',
    'FTP_USER_PLACEHOLDER': 'FTP_PASSWORD_PLACEHOLDER',
}

kok, port = sys.argv[1], int(sys.argv[2])
os.makedirs(os.path.join(kok, SOHBET, 'kullanici', 'isim'), exist_ok=True)
sustur = os.path.join(kok, SOHBET, 'sustur.txt')
if not os.path.exists(sustur):
    with open(sustur, 'w', newline='') as f:
        f.write('2\r\n')

yetki = DummyAuthorizer()
for ad, sifre in KULLANICILAR.items():
    yetki.add_user(ad, sifre, kok, perm='elradfmwMT')
FTPHandler.authorizer = yetki
FTPServer(('127.0.0.1', port), FTPHandler).serve_forever()
