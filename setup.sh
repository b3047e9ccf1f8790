#!/usr/bin/env bash
# Installs what the programs and their tests need on this machine (Mono, Xvfb, the browser
# hand-off for web pages, pdftotext for the tests), restores the NuGet packages and builds everything.
set -euo pipefail
cd "$(dirname "$0")"
packages=(mono-complete libgdiplus xvfb xauth xdg-utils poppler-utils)
if ! dpkg -s "${packages[@]}" >/dev/null 2>&1; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends "${packages[@]}"
fi
dotnet build -nologo -v q MortgageReduction/tests/MortgageReduction.Tests.vbproj
