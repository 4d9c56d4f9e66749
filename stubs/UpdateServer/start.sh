#!/usr/bin/env bash
# Stand-in for the program's update and image web server (see nginx.conf): makes a small local
# certificate authority and a certificate for both host names, has the system and Mono trust it,
# maps the names to 127.0.0.1 in /etc/hosts, seeds the served folder and starts nginx, each
# unless already done.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
names="updates.example raw.githubusercontent.com"
conf=/etc/stockmarket-updates
site=/srv/stockmarket-updates
mkdir -p "$conf" "$site/Images"
if [ ! -f "$conf/server.crt" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=StockMarket local CA" \
        -keyout "$conf/ca.key" -out "$conf/ca.crt" 2>/dev/null
    openssl req -newkey rsa:2048 -nodes -subj "/CN=updates.example" \
        -keyout "$conf/server.key" -out "$conf/server.csr" 2>/dev/null
    printf 'subjectAltName=%s\n' "$(printf 'DNS:%s,' $names | sed 's/,$//')" > "$conf/san.ext"
    openssl x509 -req -in "$conf/server.csr" -CA "$conf/ca.crt" -CAkey "$conf/ca.key" -CAcreateserial \
        -days 3650 -extfile "$conf/san.ext" -out "$conf/server.crt" 2>/dev/null
    cp "$conf/ca.crt" /usr/local/share/ca-certificates/stockmarket-local-ca.crt
    update-ca-certificates >/dev/null 2>&1
    cert-sync /etc/ssl/certs/ca-certificates.crt >/dev/null 2>&1
fi
grep -q "updates.example" /etc/hosts || echo "127.0.0.1 $names" >> /etc/hosts
[ -f "$site/Version" ] || printf '1.0.0.0' > "$site/Version"
if ! [ -f /run/stockmarket-updates.pid ] || ! kill -0 "$(cat /run/stockmarket-updates.pid)" 2>/dev/null; then
    nginx -c "$here/nginx.conf"
fi
