#!/bin/bash
# Setup for the stand-in web services (stubs/services): run as root; safe to run again.
# - points every host name the program calls at 127.0.0.1 in /etc/hosts (a marked block);
# - makes a local certificate authority and a certificate for those names in
#   /etc/lantavan-stubs (kept; the server certificate is remade when the name list changes);
# - installs the authority for the system (update-ca-certificates) and for Mono (cert-sync).
set -euo pipefail

HOSTS=(
  www.licensing.example licensing.example www.mailrelay.example www.tipsterservice.example
  www.presetserver.example www.settings-templates.example www.racecards.example
  www.racedata.example updates.example www.fastresults.example
  www.google.com www.bing.com
)
DIR=/etc/lantavan-stubs
CA_NAME=lantavan-stubs-ca

if [ "$(id -u)" != 0 ]; then echo "setup.sh: run as root" >&2; exit 1; fi
need=""
for p in openssl ca-certificates ca-certificates-mono curl; do dpkg -s $p >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null; fi

# /etc/hosts: replace the marked block in place (the file may be a mount that cannot be renamed).
begin="# BEGIN LANTAVAN stand-in services"; end="# END LANTAVAN stand-in services"
rest=$(sed "/^$begin\$/,/^$end\$/d" /etc/hosts)
{ printf '%s\n' "$rest"; echo "$begin"; for h in "${HOSTS[@]}"; do echo "127.0.0.1 $h"; done; echo "$end"; } > /tmp/lantavan-hosts.$$
cat /tmp/lantavan-hosts.$$ > /etc/hosts; rm -f /tmp/lantavan-hosts.$$

mkdir -p $DIR; chmod 755 $DIR
if [ ! -s $DIR/ca.key ] || [ ! -s $DIR/ca.crt ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -sha256 -days 3650 -subj "/CN=LANTAVAN stand-in services CA" \
    -addext "basicConstraints=critical,CA:TRUE" -addext "keyUsage=critical,keyCertSign,cRLSign" \
    -keyout $DIR/ca.key -out $DIR/ca.crt 2>/dev/null
  rm -f $DIR/server.crt
fi
if [ ! -s $DIR/server.crt ] || [ "$(cat $DIR/hosts.txt 2>/dev/null)" != "${HOSTS[*]}" ]; then
  san=$(printf 'DNS:%s,' "${HOSTS[@]}"); san=${san%,}
  openssl req -newkey rsa:2048 -nodes -sha256 -subj "/CN=LANTAVAN stand-in services" \
    -keyout $DIR/server.key -out $DIR/server.csr 2>/dev/null
  printf 'subjectAltName=%s\nbasicConstraints=CA:FALSE\nkeyUsage=digitalSignature,keyEncipherment\nextendedKeyUsage=serverAuth\n' "$san" > $DIR/server.ext
  openssl x509 -req -in $DIR/server.csr -CA $DIR/ca.crt -CAkey $DIR/ca.key -CAcreateserial -days 825 -sha256 \
    -extfile $DIR/server.ext -out $DIR/server.crt 2>/dev/null
  echo "${HOSTS[*]}" > $DIR/hosts.txt
fi
chmod 600 $DIR/ca.key $DIR/server.key

if ! cmp -s $DIR/ca.crt /usr/local/share/ca-certificates/$CA_NAME.crt; then
  cp $DIR/ca.crt /usr/local/share/ca-certificates/$CA_NAME.crt
  update-ca-certificates >/dev/null 2>&1
  rm -f $DIR/mono-synced
fi
if ! cmp -s $DIR/ca.crt $DIR/mono-synced; then
  cert-sync /etc/ssl/certs/ca-certificates.crt >/dev/null 2>&1
  cp $DIR/ca.crt $DIR/mono-synced
fi
echo "setup.sh: hosts, certificate and trust in place ($DIR)"
