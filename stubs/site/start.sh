#!/usr/bin/env bash
# Stand-in for the club's download site https://www.clubroster.example: Debian's nginx serves
# stubs/site/www over HTTPS on this machine, with a certificate from a local authority that the
# system's (and so Mono's) trust store takes. Run as root; safe to run again.
set -e
here=$(cd "$(dirname "$0")" && pwd)
tls=$here/tls
mkdir -p "$tls"
if [ ! -f "$tls/ca.crt" ]; then
  # A new subject each time, since Mono's store keeps the first authority of a subject it saw.
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=Club roster stand-in CA $(date +%s)" \
    -keyout "$tls/ca.key" -out "$tls/ca.crt" 2>/dev/null
  openssl req -newkey rsa:2048 -nodes -subj "/CN=www.clubroster.example" \
    -keyout "$tls/site.key" -out "$tls/site.csr" 2>/dev/null
  printf 'subjectAltName=DNS:www.clubroster.example\nbasicConstraints=CA:FALSE\nextendedKeyUsage=serverAuth\n' > "$tls/ext.cnf"
  openssl x509 -req -in "$tls/site.csr" -CA "$tls/ca.crt" -CAkey "$tls/ca.key" -CAcreateserial \
    -days 825 -extfile "$tls/ext.cnf" -out "$tls/site.crt" 2>/dev/null
fi
if ! cmp -s "$tls/ca.crt" /usr/local/share/ca-certificates/clubroster-standin.crt; then
  cp "$tls/ca.crt" /usr/local/share/ca-certificates/clubroster-standin.crt
  update-ca-certificates --fresh >/dev/null 2>&1
fi
grep -q "www.clubroster.example" /etc/hosts || echo "127.0.0.1 www.clubroster.example" >> /etc/hosts
(cd "$here" && rm -f www/download/tenmaster.csv.zip && zip -qj www/download/tenmaster.csv.zip tenmaster.csv)
cat > "$tls/nginx.conf" <<CONF
pid $tls/nginx.pid;
error_log $tls/error.log;
events {}
http {
  access_log off;
  types { application/zip zip; application/pdf pdf; }
  default_type text/plain;
  server {
    listen 127.0.0.1:443 ssl;
    server_name www.clubroster.example;
    ssl_certificate $tls/site.crt;
    ssl_certificate_key $tls/site.key;
    root $here/www;
  }
}
CONF
if [ -f "$tls/nginx.pid" ] && kill -0 "$(cat "$tls/nginx.pid")" 2>/dev/null; then
  nginx -c "$tls/nginx.conf" -s reload
else
  nginx -c "$tls/nginx.conf"
fi
