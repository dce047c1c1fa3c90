#!/usr/bin/env bash
# Starts Prometeo with the stand-ins of stubs/: the web server stand-in in the background,
# then the program under Mono (under Xvfb where there is no display). Arguments go to the program.
set -e
cd "$(dirname "$0")"
dotnet build stubs/servidorWeb -nologo -v q
PUERTO=${PUERTO:-8631}
(cd stubs/servidorWeb/bin/Debug/net48 && mono servidorWeb.exe "$PUERTO") &
servidor=$!
trap 'kill $servidor' EXIT
sleep 2
export MONO_IOMAP=all http_proxy=http://127.0.0.1:$PUERTO/
cd src/bin/Debug/net48
if [ -n "$DISPLAY" ]; then mono Prometeo.exe "$@"; else xvfb-run -a mono Prometeo.exe "$@"; fi
