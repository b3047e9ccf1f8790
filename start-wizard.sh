#!/usr/bin/env bash
# Starts the wizard (001) the way a user starts it, after setup.sh, with the licence server
# stand-in (stubs/licence-server) on 127.0.0.1:14330.
set -euo pipefail
cd "$(dirname "$0")"
./setup.sh
python3 stubs/licence-server/licence_server.py 14330 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
./with-display.sh mono MortgageReduction/src/bin/Debug/net48/MortgageReduction.exe
