#!/bin/bash
# Sets up and starts the SMTP stand-in (SmtpStandIn, standing in for the shop's SMTP mail servers
# smtp.mailhost.example and smtp.gmail.com on port 587): a self-signed certificate for both names,
# trusted by the system store and by Mono, both names pointed at 127.0.0.1 in /etc/hosts, and the
# server running in the background. Safe to run again. Needs root.
# Usage: setup.sh CERT_FOLDER MAIL_FOLDER
set -e
here="$(cd "$(dirname "$0")" && pwd)"
certdir="$(mkdir -p "$1" && cd "$1" && pwd)"
maildir="$(mkdir -p "$2" && cd "$2" && pwd)"

if [ ! -f "$certdir/smtp.pfx" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=smtp.mailhost.example" \
        -addext "subjectAltName=DNS:smtp.mailhost.example,DNS:smtp.gmail.com" \
        -keyout "$certdir/smtp.key" -out "$certdir/smtp.crt"
    # Mono reads only the older PKCS#12 encryption (3DES, SHA-1 MAC).
    openssl pkcs12 -export -in "$certdir/smtp.crt" -inkey "$certdir/smtp.key" -passout pass: \
        -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1 -out "$certdir/smtp.pfx"
fi

if ! cmp -s "$certdir/smtp.crt" /usr/local/share/ca-certificates/smtp-standin.crt; then
    cp "$certdir/smtp.crt" /usr/local/share/ca-certificates/smtp-standin.crt
    update-ca-certificates
    cert-sync /etc/ssl/certs/ca-certificates.crt
fi

grep -q "smtp.mailhost.example" /etc/hosts || echo "127.0.0.1 smtp.mailhost.example smtp.gmail.com" >> /etc/hosts

if ! (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null; then
    exe="$here/bin/Debug/net48/SmtpStandIn.exe"
    [ -f "$exe" ] || dotnet build "$here/SmtpStandIn.vbproj"
    setsid nohup mono "$exe" "$certdir/smtp.pfx" "$maildir" 587 >> "$certdir/server.log" 2>&1 < /dev/null &
    for i in $(seq 50); do
        (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null && break
        sleep 0.2
    done
fi
