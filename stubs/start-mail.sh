#!/bin/bash
# Starts the stand-in for the mail provider's SMTP server (stubs/MailServer) on 127.0.0.1:587 with STARTTLS.
# Safe to run twice. Settings: MAIL_PORT (587), MAIL_CERT (certificate folder), MAIL_DIR (where each message lands as .eml).
set -euo pipefail
export MAIL_PORT=${MAIL_PORT:-587} MAIL_CERT=${MAIL_CERT:-/etc/egrh-mail} MAIL_DIR=${MAIL_DIR:-/var/lib/egrh-mail}
here=$(cd "$(dirname "$0")" && pwd)
log=/var/log/egrh-mail.log
mkdir -p "$MAIL_CERT" "$MAIL_DIR"
answers() { timeout 2 bash -c "exec 3<>/dev/tcp/127.0.0.1/$MAIL_PORT && head -c 3 <&3" 2>/dev/null | grep -q 220; }

# Mono matches a host given as an address against the DNS names only, hence DNS:127.0.0.1 too.
if [ ! -s "$MAIL_CERT/cert.pem" ] || [ ! -s "$MAIL_CERT/key.pem" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=localhost \
    -addext "subjectAltName=DNS:localhost,IP:127.0.0.1,DNS:127.0.0.1" \
    -keyout "$MAIL_CERT/key.pem" -out "$MAIL_CERT/cert.pem" 2>/dev/null
fi
# Mono's SmtpClient trusts the server only through Mono's own certificate store. cert-sync makes the store hold
# exactly this certificate; replacing one of the same subject empties it once, so the second run puts it back.
cert-sync --user "$MAIL_CERT/cert.pem" >/dev/null
cert-sync --user "$MAIL_CERT/cert.pem" >/dev/null
# Mono's TLS needs protocols and ciphers that OpenSSL 3 refuses by default (used by the server's process only).
cat > "$MAIL_CERT/openssl.cnf" <<'CNF'
openssl_conf = default_conf
[default_conf]
ssl_conf = ssl_sect
[ssl_sect]
system_default = system_default_sect
[system_default_sect]
MinProtocol = TLSv1
CipherString = DEFAULT:@SECLEVEL=0
CNF

if ! answers; then
  if ! out=$(dotnet build "$here/MailServer" -nologo -v q 2>&1); then echo "$out" >&2; exit 1; fi
  OPENSSL_CONF="$MAIL_CERT/openssl.cnf" setsid nohup dotnet "$here/MailServer/bin/Debug/net10.0/MailServer.dll" >>"$log" 2>&1 </dev/null &
  for _ in $(seq 60); do answers && break; sleep 1; done
  answers || { echo "mail server did not answer on port $MAIL_PORT; see $log" >&2; exit 1; }
fi
echo "$MAIL_DIR"
