#!/usr/bin/env bash
# Stand-in for the update server at https://scripttools.example, which can't be had here.
# Serves version.txt with the content given as $1, over HTTPS on this machine, for the host name
# the program asks for. Needs root: it points scripttools.example at 127.0.0.1 in /etc/hosts, makes
# a self-signed certificate for that name and trusts it (update-ca-certificates also fills Mono's
# store), and serves with `openssl s_server -WWW` on port 443. Run it again to serve another version.
set -euo pipefail
version=${1:?usage: update-server.sh VERSION}
www=${TMPDIR:-/tmp}/scripttools-update
crt=/usr/local/share/ca-certificates/scripttools-example.crt
key=/etc/ssl/private/scripttools-example.key
mkdir -p "$www"
printf '%s' "$version" > "$www/version.txt"
grep -q ' scripttools.example$' /etc/hosts || echo '127.0.0.1 scripttools.example' >> /etc/hosts
if [ ! -f "$crt" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=scripttools.example \
    -addext subjectAltName=DNS:scripttools.example -keyout "$key" -out "$crt" 2>/dev/null
  update-ca-certificates >/dev/null 2>&1
fi
if ! pgrep -f "s_server .*scripttools-example" >/dev/null; then
  cd "$www"
  nohup openssl s_server -quiet -WWW -accept 443 -cert "$crt" -key "$key" >/dev/null 2>&1 &
  sleep 1
fi
