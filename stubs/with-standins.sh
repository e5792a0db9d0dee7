#!/usr/bin/env bash
# Runs a command (the tests, or the program) beside the stand-ins of stubs/ (see README):
# builds them, starts them on this machine, runs the command, and stops them again.
# Without a DISPLAY it starts an Xvfb of its own.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
export MONO_IOMAP=all
pids=""
trap 'kill $pids 2>/dev/null || true' EXIT
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:97
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  pids="$!"
fi
for standin in SqlServer Registry; do
  dotnet build -v q -nologo "$here/$standin/$standin.vbproj" >/dev/null
  mono "$here/$standin/bin/Debug/net48/$standin.exe" &
  pids="$pids $!"
done
for port in 1433 8734; do
  for i in $(seq 1 100); do (echo > /dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
done
"$@"
