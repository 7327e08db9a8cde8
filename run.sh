#!/usr/bin/env bash
# ./run.sh test                      builds the program and runs all the tests
# ./run.sh start [CORPUS [PORT...]]  starts the search stand-in (stubs/) and the program through it
set -e
cd "$(dirname "$0")"
sudo=$([ "$(id -u)" = 0 ] || echo sudo)
dpkg -s mono-complete xvfb libgdiplus >/dev/null 2>&1 ||
  { $sudo apt-get update && $sudo env DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb libgdiplus; }
if [ -z "$DISPLAY" ]; then
  [ -e /tmp/.X99-lock ] || { Xvfb :99 >/dev/null 2>&1 & sleep 1; }
  export DISPLAY=:99
fi
case "$1" in
  test) dotnet test tests ;;
  start)
    dotnet build stubs && dotnet build src
    corpus=${2:-stubs/corpus}
    ports=("${@:3}"); [ ${#ports[@]} -gt 0 ] || ports=(8118)
    mono stubs/bin/Debug/net48/SearchStandIn.exe "$corpus" "${ports[@]}" & stub=$!
    trap 'kill $stub' EXIT
    http_proxy=http://127.0.0.1:${ports[0]%%:*} mono src/bin/Debug/net48/PlagiumBot.exe ;;
  *) sed -n 2,3p "$0"; exit 2 ;;
esac
