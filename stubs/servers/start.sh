#!/bin/sh
# Starts the stand-in servers (servers.js). The first time, makes a key and certificate for
# localhost and, when run as root, has the system and Mono trust it (Mono's SmtpClient checks it).
set -e
cd "$(dirname "$0")"
if [ ! -f tls/localhost.crt ]; then
  mkdir -p tls
  # A subject of its own each time: Mono's BTLS store names a trusted certificate by its subject,
  # and would keep an earlier stand-in certificate in place of this one.
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=localhost/O=VelleZa stand-in $(date +%s)" \
    -addext "subjectAltName=DNS:localhost,IP:127.0.0.1" -keyout tls/localhost.key -out tls/localhost.crt 2>/dev/null
  if [ "$(id -u)" = 0 ]; then
    cp tls/localhost.crt /usr/local/share/ca-certificates/velleza-stand-in.crt
    update-ca-certificates --fresh >/dev/null 2>&1
  fi
fi
exec node servers.js
