#!/usr/bin/env bash
# For runs and tests with the stand-ins: makes a user certificate with its key and a gateway
# certificate, puts the user's (with key) and the gateway's public one into the current user's
# certificate store My (Mono's certmgr), and leaves gateway.pfx for the gateway stand-in.
# Usage: stubs/make-certificates.sh [folder=stubs/certificates]
set -euo pipefail
dir=${1:-$(dirname "$0")/certificates}
mkdir -p "$dir"
cd "$dir"
make() {  # name, subject
  if [ ! -f "$1.pfx" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -utf8 -subj "$2" -days 3650 -keyout "$1.key" -out "$1.crt" 2>/dev/null
    # Mono reads a .pfx only in the older format.
    openssl pkcs12 -export -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 \
      -in "$1.crt" -inkey "$1.key" -out "$1.pfx" -passout pass:
  fi
}
# Mono's store leaves the key off some certificates it imports; such a user certificate is made
# again, so that the store holds it with its key.
for attempt in 1 2 3 4 5; do
  make user "/CN=Jan Novák/O=Strojírny Brno a.s."
  certmgr -add -c -p "" My user.pfx >/dev/null
  serial=$(openssl x509 -in user.crt -noout -serial | cut -d= -f2)
  csharp -e "var s = new System.Security.Cryptography.X509Certificates.X509Store(\"My\"); s.Open(0); foreach (var c in s.Certificates) if (c.SerialNumber == \"$serial\" && c.HasPrivateKey) print(\"key\");" | grep -q key && break
  rm -f user.key user.crt user.pfx
done
make gateway "/CN=ČSSZ podatelna/O=Česká správa sociálního zabezpečení"
certmgr -add -c My gateway.crt >/dev/null
echo "Certificates in $(pwd); user and gateway are in the store My."
