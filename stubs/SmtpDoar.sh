#!/usr/bin/env bash
# Starts the stand-in for smtp.gmail.com (stubs/SmtpDoar.py) in the background, unless it already
# listens: points smtp.gmail.com at this machine in /etc/hosts, waits until port 587 listens and
# lets Mono trust the stand-in's certificate. Received mail: /tmp/VaadBaitSmtp/doar/*.eml.
set -euo pipefail
tikia=/tmp/VaadBaitSmtp
grep -qE '^127\.0\.0\.1[[:space:]].*smtp\.gmail\.com' /etc/hosts || echo "127.0.0.1 smtp.gmail.com" >> /etc/hosts

maazin() { /usr/bin/python3 -c 'import socket; socket.create_connection(("127.0.0.1", 587), 1).close()' 2>/dev/null; }
if ! maazin; then
    mkdir -p "$tikia"
    nohup /usr/bin/python3 "$(dirname "$0")/SmtpDoar.py" >"$tikia/log" 2>&1 </dev/null &
    echo $! >"$tikia/pid"
    for _ in $(seq 100); do maazin && break; sleep 0.2; done
    maazin || { cat "$tikia/log"; exit 1; }
fi
cert-sync --user "$tikia/smtp.gmail.com.pem" >/dev/null
echo "SMTP stand-in listening on 127.0.0.1:587; mail into $tikia/doar"
