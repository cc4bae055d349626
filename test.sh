#!/usr/bin/env bash
# Builds the program, its stand-ins and tests, and runs all tests under Xvfb with the stand-ins.
set -eu
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || [ ! -e /usr/lib/mono/4.5/Mono.WebBrowser.dll ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel libmono-system-windows-forms4.0-cil libmono-webbrowser4.0-cil xvfb xauth >/dev/null
fi
# The restore goes to NuGet directly; only the test run uses the site stand-in as its proxy.
dotnet build tests/ObveDor.Tests
MONO_BROWSER_ENGINE=webkit http_proxy=http://127.0.0.1:8642 MONO_IOMAP=all xvfb-run -a dotnet test --no-build tests/ObveDor.Tests
