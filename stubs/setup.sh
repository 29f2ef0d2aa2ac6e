#!/usr/bin/env bash
# Readies this machine for the stand-ins: the names that the program's code uses for its servers
# point at this machine, so nothing goes out of it.
set -e
for name in sqlserver.example smtp.example; do
  grep -qE "^127\.0\.0\.1[[:space:]]+$name\$" /etc/hosts || echo "127.0.0.1 $name" >> /etc/hosts
done

# The certificate that the SQL server stand-in shows for sqlserver.example, trusted by Mono.
cd "$(dirname "$0")"
if [ ! -f sqlserver.example.pfx ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -keyout sqlserver.example.key -out sqlserver.example.crt \
    -subj /CN=sqlserver.example -addext subjectAltName=DNS:sqlserver.example 2>/dev/null
  openssl pkcs12 -export -legacy -in sqlserver.example.crt -inkey sqlserver.example.key -out sqlserver.example.pfx -passout pass:
fi
# Mono's store keeps one file for each subject, and cert-sync would drop the new certificate along
# with an older one for the same name: that one goes first.
rm -f ~/.config/.mono/new-certs/Trust/"$(openssl x509 -hash -noout -in sqlserver.example.crt)".0
cert-sync --quiet --user sqlserver.example.crt
