#!/usr/bin/env bash
# Runs a command (the tests, or the program) beside the stand-ins of stubs/ (see README):
# builds them, starts them on this machine, runs the command, and stops them again.
# Without a DISPLAY it starts an Xvfb of its own.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:97
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  pids="$!"
fi
trap 'kill ${pids:-} 2>/dev/null || true' EXIT
"$@"
