#!/usr/bin/env bash
# Starts the stand-ins for the game's mail server (smtp.mail.example, port 5125) and address service
# (automation.whatismyip.com, port 80) on this machine, as root: makes and trusts a certificate for the mail
# server, points both host names at 127.0.0.1, builds the stand-ins (StandIns/) and starts them in the
# background under Mono, then waits until they listen. Received mail is saved in /tmp/trivia-mail.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
run=$here/run
mkdir -p "$run"
if [ ! -f "$run/cert.pem" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=smtp.mail.example" \
    -addext "subjectAltName=DNS:smtp.mail.example" -keyout "$run/key.pem" -out "$run/cert.pem" 2> /dev/null
  # a PKCS#12 that Mono can read
  openssl pkcs12 -export -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 -passout pass: \
    -inkey "$run/key.pem" -in "$run/cert.pem" -out "$run/cert.p12"
fi
trusted=/usr/local/share/ca-certificates/smtp.mail.example.crt
fresh=
if ! cmp -s "$run/cert.pem" "$trusted"; then
  fresh=1
  cp "$run/cert.pem" "$trusted"
  update-ca-certificates > /dev/null 2>&1
  # its Mono hook drops a replaced certificate of the same name; a second sync adds the new one
  cert-sync /etc/ssl/certs/ca-certificates.crt > /dev/null
fi
grep -q " smtp.mail.example automation.whatismyip.com" /etc/hosts ||
  echo "127.0.0.1 smtp.mail.example automation.whatismyip.com" >> /etc/hosts
listening() { (exec 3<> "/dev/tcp/127.0.0.1/$1") 2> /dev/null; }
if [ -n "$fresh" ] || ! listening 5125 || ! listening 80; then
  # stand-ins still running from another checkout serve another certificate
  pkill -f StandIns.exe || true
  for _ in $(seq 50); do listening 5125 || listening 80 || break; sleep 0.2; done
  dotnet build "$here/StandIns" -v q -nologo > "$run/build.log"
  setsid nohup mono "$here/StandIns/bin/Debug/net48/StandIns.exe" /tmp/trivia-mail "$run/cert.p12" \
    < /dev/null > "$run/standins.log" 2>&1 &
  for _ in $(seq 150); do listening 5125 && listening 80 && break; sleep 0.2; done
fi
listening 5125 && listening 80
