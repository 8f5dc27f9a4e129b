#!/bin/bash
# Makes the self-signed localhost certificate of the mail server stand-in (stubs/smtp_server.py)
# and trusts it system-wide; ca-certificates-mono passes it on to Mono. Run as root.
set -e
cd "$(dirname "$0")"
openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=localhost \
    -addext subjectAltName=DNS:localhost -keyout localhost.key -out localhost.crt 2>/dev/null
cp localhost.crt /usr/local/share/ca-certificates/test-risposta-multipla-localhost.crt
update-ca-certificates >/dev/null 2>&1
