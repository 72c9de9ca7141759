#!/usr/bin/env bash
# Starts GW2Calc from a copy of its build (in run/) with the stand-ins in stubs/ for the hosts this
# machine lacks: the wiki and update servers (web.js) and the mail server (mail.js).
# The stand-ins stop when the program ends.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
run="$root/run"
dotnet build "$root/src" -nologo -v q
npm install --prefix "$root/stubs" --no-audit --no-fund --silent
mkdir -p "$run"
cp -r "$root/src/bin/Debug/net48/." "$run/"
if ! openssl x509 -in "$run/cert.pem" -noout -ext subjectAltName 2> /dev/null | grep -q updates.example; then
  # cert-sync files a certificate under its subject, so each checkout's gets an O= of its own.
  # It serves the mail stand-in and the update server's HTTPS.
  openssl req -x509 -newkey rsa:2048 -nodes -days 365 -subj "/O=GW2Calc try $(openssl rand -hex 8)/CN=localhost" \
    -addext subjectAltName=DNS:localhost,DNS:updates.example -keyout "$run/key.pem" -out "$run/cert.pem" 2> /dev/null
  cert-sync --user "$run/cert.pem" > /dev/null
fi
sed -i 's/host="[^"]*" port="[^"]*"/host="localhost" port="2525"/' "$run/GW2Calc.exe.config"
node "$root/stubs/web.js" 8080 "$run/key.pem" "$run/cert.pem" &
node "$root/stubs/mail.js" 2525 "$run/key.pem" "$run/cert.pem" "$run/mail" &
trap 'kill $(jobs -p) 2> /dev/null' EXIT
cd "$run"
http_proxy=http://127.0.0.1:8080 MONO_IOMAP=all mono GW2Calc.exe
