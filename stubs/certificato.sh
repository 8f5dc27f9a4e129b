#!/bin/bash
# Makes, once a machine, the self-signed localhost certificate of the mail server stand-in
# (stubs/smtp_server.py) and trusts it system-wide; ca-certificates-mono passes it on to Mono.
# Its subject is new each time, so Mono never takes an older one for it. Run as root.
set -e
Cartella=/usr/local/share/test-risposta-multipla
[ -f $Cartella/localhost.crt ] && [ -f $Cartella/localhost.key ] && exit 0
mkdir -p $Cartella
openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=localhost/O=Test risposta multipla $(date +%s)" \
    -addext subjectAltName=DNS:localhost -keyout $Cartella/localhost.key -out $Cartella/localhost.crt 2>/dev/null
cp $Cartella/localhost.crt /usr/local/share/ca-certificates/test-risposta-multipla-localhost.crt
update-ca-certificates >/dev/null 2>&1
