#!/usr/bin/env bash
# Builds and starts the site with serve.sh on a free loopback port, runs the tests against it, then stops the site.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
for port in $(shuf -i 20000-60000 -n 50); do
  (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null || break
done
log=$(mktemp)
"$here/serve.sh" "$port" > "$log" 2>&1 &
server=$!
trap 'rc=$?; kill $server 2>/dev/null; wait $server; exit $rc' EXIT
for _ in $(seq 120); do
  [ "$(curl -s -o /dev/null -w '%{http_code}' "http://127.0.0.1:$port/Billing/Billing.aspx")" = 200 ] && break
  kill -0 $server 2>/dev/null || { cat "$log"; exit 1; }
  sleep 1
done
BILLING_URL="http://127.0.0.1:$port/" dotnet test "$here/tests/BillingTests"
