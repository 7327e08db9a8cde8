#!/usr/bin/env bash
# ./run.sh test                      builds the program and runs all the tests
# ./run.sh start [CORPUS [PORT...]]  starts the search stand-in (stubs/) and the program through it
set -e
cd "$(dirname "$0")"
sudo=$([ "$(id -u)" = 0 ] || echo sudo)
dpkg -s mono-complete xvfb libgdiplus >/dev/null 2>&1 ||
  { $sudo apt-get update && $sudo env DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb libgdiplus; }
pids=()
trap 'kill "${pids[@]}" 2>/dev/null' EXIT
if [ "$1" = test ] || [ -z "$DISPLAY" ]; then
  # Xvfb takes a free display and writes its number once it is ready
  exec 3< <(Xvfb -displayfd 1 -nolisten tcp 2>/dev/null); pids+=($!)
  read -r n <&3; export DISPLAY=:$n
fi
case "$1" in
  test) dotnet test tests ;;
  start)
    dotnet build stubs && dotnet build src
    corpus=${2:-stubs/corpus}
    ports=("${@:3}"); [ ${#ports[@]} -gt 0 ] || ports=(8118)
    mono stubs/bin/Debug/net48/SearchStandIn.exe "$corpus" "${ports[@]}" & pids+=($!)
    http_proxy=http://127.0.0.1:${ports[0]%%:*} mono src/bin/Debug/net48/PlagiumBot.exe ;;
  *) sed -n 2,3p "$0"; exit 2 ;;
esac
