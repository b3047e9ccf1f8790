#!/usr/bin/env bash
# Runs a command with the Documents paths mapped for Mono and a US locale, under Xvfb where no
# display is set.
export MONO_IOMAP=all
# The amounts are US dollars: a locale-less environment would format them without "$".
case "${LANG:-C}" in C|C.*|POSIX) export LANG=en_US.UTF-8 ;; esac
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" "$@"
fi
exec "$@"
