#!/usr/bin/env bash
# Runs a command with the Documents paths mapped for Mono, under Xvfb where no display is set.
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" "$@"
fi
exec "$@"
