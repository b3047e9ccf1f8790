#!/usr/bin/env bash
# Starts the wizard (001) the way a user starts it, after setup.sh.
set -euo pipefail
cd "$(dirname "$0")"
./setup.sh
exec ./with-display.sh mono 001_MortgageReduction/src/bin/Debug/net48/MortgageReduction.exe
