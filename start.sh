#!/bin/bash
# Builds the site and serves it at http://127.0.0.1:8080/ until it is stopped.
cd "$(dirname "$0")"
dotnet build src/App.vbproj && dotnet build stubs/Stubs.vbproj || exit 1
fastcgi-mono-server4 --applications=/:src --socket=tcp:127.0.0.1:9000 &
nginx -p "$PWD" -c nginx.conf &
trap 'kill $(jobs -p) 2>/dev/null' EXIT
wait
