#!/bin/bash
# Builds and starts the site, runs the tests against it, stops the site and exits with the tests' code.
cd "$(dirname "$0")"
./start.sh &
site=$!
for try in $(seq 120); do
    curl -sf -o /dev/null http://127.0.0.1:8080/Img/ProductLogo.png && break
    kill -0 $site 2>/dev/null || exit 1
    sleep 1
done
dotnet test tests
code=$?
kill $site
wait $site
exit $code
