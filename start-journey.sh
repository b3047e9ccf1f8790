#!/usr/bin/env bash
# Starts the journey system (002) the way a user starts it, after setup.sh.
set -euo pipefail
cd "$(dirname "$0")"
./setup.sh
mkdir -p "$HOME/Mortgage Reduction Files/JourneyComplete"
exec ./with-display.sh mono MortgageReduction2012/src/bin/Debug/net48/MortgageReduction2012.exe
