#!/bin/sh
# Makes the SMS gateway stand-in's certificate, for the gateway's host name, as DIR/gateway.pfx, and has Mono
# trust it for the programs that run with XDG_CONFIG_HOME=DIR, and for no others.
# Usage: certificate.sh DIR
set -e
openssl req -x509 -newkey rsa:2048 -nodes -subj /CN=www.bulksms.co.uk -addext subjectAltName=DNS:www.bulksms.co.uk \
    -days 30 -keyout "$1/gateway.key" -out "$1/gateway.pem" 2>/dev/null
openssl pkcs12 -export -legacy -passout pass: -inkey "$1/gateway.key" -in "$1/gateway.pem" -out "$1/gateway.pfx"
XDG_CONFIG_HOME="$1" cert-sync --user --quiet "$1/gateway.pem"
