#!/usr/bin/env bash
# Builds and starts the program with its stand-ins: the site on port 8642 as the HTTP proxy, and the browser engine.
set -eu
cd "$(dirname "$0")"
dotnet build stubs/site -v q -nologo >/dev/null
dotnet build stubs/mono-webkit -v q -nologo >/dev/null
dotnet build src -v q -nologo >/dev/null
mono stubs/site/bin/Debug/net48/site.exe stubs/site/site.txt 8642 &
trap 'kill $!' EXIT
sleep 1
MONO_BROWSER_ENGINE=webkit http_proxy=http://127.0.0.1:8642 MONO_IOMAP=all mono src/bin/Debug/net48/ObveDor.exe
