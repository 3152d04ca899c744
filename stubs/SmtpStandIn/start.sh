#!/bin/bash
# Starts the SMTP stand-in (SmtpStandIn.exe, in place of the mail server ActivationForm's Order
# button sends to) on 127.0.0.1:587 in the background, and points the built program at it.
# Usage: stubs/SmtpStandIn/start.sh [mail folder] [program .exe.config]
#   mail folder    where each received message is written as a .eml (default: stubs/SmtpStandIn/run/mail)
#   .exe.config    whose applicationSettings SmtpHost becomes localhost (default: src/bin/Debug/net48/FastQuizEN.exe.config)
# The certificate is trusted for Mono in the Mono store of the current $HOME (cert-sync --user), so
# run the program with the same HOME. Port 587 needs root (or CAP_NET_BIND_SERVICE for mono).
# Stop it with: kill $(cat stubs/SmtpStandIn/run/standin.pid)
set -e
here=$(cd "$(dirname "$0")" && pwd)
run=$here/run
mail=$(mkdir -p "${1:-$run/mail}" && cd "${1:-$run/mail}" && pwd)
config=${2:-$here/../../src/bin/Debug/net48/FastQuizEN.exe.config}
exe=$here/bin/Debug/net48/SmtpStandIn.exe
mkdir -p "$run"

[ -f "$exe" ] || dotnet build -nologo -v q "$here/SmtpStandIn.vbproj"

# A self-signed certificate for localhost, kept in run/ and made once; Mono's SslStream loads the
# .pfx (3DES/SHA1, which Mono's PKCS#12 reader understands) and its SmtpClient checks cert.pem.
# The O= part makes each certificate's subject unique: cert-sync's BTLS store names files by the
# subject's hash, and another CN=localhost certificate in the same HOME would overwrite this one.
if [ ! -f "$run/cert.pfx" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/O=SmtpStandIn $(date +%s%N)/CN=localhost" \
        -addext "subjectAltName=DNS:localhost,IP:127.0.0.1" \
        -keyout "$run/key.pem" -out "$run/cert.pem" 2>/dev/null
    openssl pkcs12 -export -in "$run/cert.pem" -inkey "$run/key.pem" -out "$run/cert.pfx" \
        -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
fi
cert-sync --quiet --user "$run/cert.pem"

# One stand-in at a time: stop the one this script started before.
if [ -f "$run/standin.pid" ] && kill -0 "$(cat "$run/standin.pid")" 2>/dev/null; then
    kill "$(cat "$run/standin.pid")"; sleep 1
fi
nohup mono "$exe" "$run/cert.pfx" "$mail" > "$run/standin.log" 2>&1 &
echo $! > "$run/standin.pid"
for i in $(seq 50); do
    grep -q "^Listening" "$run/standin.log" && break
    kill -0 "$(cat "$run/standin.pid")" 2>/dev/null || { cat "$run/standin.log"; exit 1; }
    sleep 0.2
done
grep -q "^Listening" "$run/standin.log" || { cat "$run/standin.log"; exit 1; }

if [ -f "$config" ]; then
    sed -i '/<setting name="SmtpHost"/,/<\/setting>/ s|<value>.*</value>|<value>localhost</value>|' "$config"
    echo "SmtpHost is localhost in $config"
else
    echo "No $config yet (build src first, then run this again)" >&2
fi
echo "SMTP stand-in on 127.0.0.1:587 (pid $(cat "$run/standin.pid")), messages go to $mail"
