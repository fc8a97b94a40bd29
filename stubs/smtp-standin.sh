#!/bin/bash
# Stand-in for Gmail's mail server, which Office Details' test-mail button sends to: sets up this
# machine and starts smtp-standin.py (Debian's python3-aiosmtpd) on 127.0.0.1:587 in the background.
# Once only: a local CA that may sign for smtp.gmail.com alone, and a server certificate signed by it
# (the CA's key is then deleted); the CA trusted system-wide (update-ca-certificates runs Mono's
# cert-sync); "127.0.0.1 smtp.gmail.com" in /etc/hosts. Run as root (port 587, /etc/hosts).
# Messages land in /tmp/smtp-standin/Maildir/new, one file each; the server logs to server.log there.
set -euo pipefail
dir=/tmp/smtp-standin
mkdir -p -m 700 "$dir"
if [ ! -f "$dir/server.crt" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=SMTP stand-in CA" \
        -addext "nameConstraints=critical,permitted;DNS:smtp.gmail.com" \
        -keyout "$dir/ca.key" -out "$dir/ca.crt" 2>/dev/null
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=smtp.gmail.com" \
        -addext "subjectAltName=DNS:smtp.gmail.com" -addext "basicConstraints=critical,CA:FALSE" \
        -CA "$dir/ca.crt" -CAkey "$dir/ca.key" -keyout "$dir/server.key" -out "$dir/server.crt" 2>/dev/null
    rm "$dir/ca.key"
fi
if ! cmp -s "$dir/ca.crt" /usr/local/share/ca-certificates/smtp-standin-ca.crt; then
    cp "$dir/ca.crt" /usr/local/share/ca-certificates/smtp-standin-ca.crt
    update-ca-certificates >/dev/null 2>&1
fi
grep -qx "127.0.0.1 smtp.gmail.com" /etc/hosts || echo "127.0.0.1 smtp.gmail.com" >>/etc/hosts
listening() { (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null; }
if ! listening; then
    setsid /usr/bin/python3 "$(dirname "$0")/smtp-standin.py" "$dir" </dev/null >"$dir/server.log" 2>&1 &
    for _ in $(seq 50); do listening && break; sleep 0.2; done
fi
listening && echo "SMTP stand-in listening on 127.0.0.1:587; mail in $dir/Maildir/new"
