#!/usr/bin/env bash
# Runs a command on a display of two screens side by side (tests/dual-screen.conf), as xvfb-run does
# on one: starts Xorg with its dummy driver, waits for it, runs the command and stops the server.
# Needs the packages xserver-xorg-core and xserver-xorg-video-dummy; runs as root.
set -u
number=97
Xorg :$number -config "$(cd "$(dirname "$0")" && pwd)/dual-screen.conf" -noreset -nolisten tcp -logfile /tmp/Xorg.$number.log >/dev/null 2>&1 &
server=$!
for try in $(seq 50); do [ -S /tmp/.X11-unix/X$number ] && break; sleep 0.2; done
DISPLAY=:$number "$@"
status=$?
kill $server
wait $server
exit $status
