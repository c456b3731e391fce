#!/usr/bin/env bash
# Starts the stand-in for the health insurance fund's (RFZO) web service (stubs/RfzoStub):
# points webapp.rfzo.rs at this machine, makes the HTTPS certificate for Mono's HttpListener,
# builds and starts the stand-in, and waits until it answers.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
line="127.0.0.1 webapp.rfzo.rs webapp-test.rfzo.rs"
grep -qxF "$line" /etc/hosts || echo "$line" >> /etc/hosts
certs=~/.config/.mono/httplistener
if [ ! -f "$certs/443.cer" ]; then
  mkdir -p "$certs"
  (cd "$certs" && makecert -r -n "CN=webapp.rfzo.rs" -sv 443.pvk 443.cer > /dev/null)
fi
out="$here/RfzoStub/bin/out"
dotnet build "$here/RfzoStub/RfzoStub.vbproj" -c Release -o "$out" -nologo -v q
status() { curl -ks -o /dev/null -w '%{http_code}' https://webapp.rfzo.rs/RFZOService/api/Ping || true; }
if [ "$(status)" = 000 ]; then
  setsid nohup mono "$out/RfzoStub.exe" "$here/RfzoStub/rfzo-data.json" > "$out/stub.log" 2>&1 < /dev/null &
  for _ in $(seq 60); do [ "$(status)" = 000 ] || break; sleep 0.5; done
fi
[ "$(status)" = 401 ] || { echo "the stand-in does not answer"; cat "$out/stub.log"; exit 1; }
echo "stand-in for the RFZO web service answers at https://webapp.rfzo.rs"
