#!/bin/sh
# ./run.sh test: builds, then runs the tests.  ./run.sh: builds, then starts the program.
# Both run with the order server stand-in (stubs/OrderServer) on the address in src/ip.txt,
# in a network namespace of their own with only loopback, where the host name resolves to
# 127.0.0.1 (the program listens on its host name's address); needs root.
set -e
cd "$(dirname "$0")"
if [ -z "$IN_NAMESPACE" ]; then
    dotnet build tests -nologo -v q
    dotnet build stubs/OrderServer -nologo -v q
    [ -n "$DISPLAY" ] || X="xvfb-run -a"
    exec env IN_NAMESPACE=1 $X unshare --net --uts "$0" "$@"
fi
ip link set lo up
# The display's cookie is kept for any host name, since the namespace's name changes.
export XAUTHORITY="$(xauth nlist "$DISPLAY" 2>/dev/null | sed 's/^..../ffff/' | (f=$(mktemp); xauth -q -f "$f" nmerge - 2>/dev/null; echo "$f"))"
hostname localhost
# The tests take a fresh copy of the server's data; the program keeps its own between starts.
if [ "$1" = test ]; then
    export ORDER_DATA="$(mktemp -d)"
else
    ORDER_DATA=stubs/OrderServer/bin/data
    mkdir -p "$ORDER_DATA"
fi
[ -f "$ORDER_DATA/users.tsv" ] || cp -r stubs/data/. "$ORDER_DATA"
mono stubs/OrderServer/bin/Debug/net48/OrderServer.exe src/ip.txt "$ORDER_DATA" &
server=$!
trap 'kill $server' EXIT
until ss -ltn | grep -q ':1024 '; do sleep 0.1; done
if [ "$1" = test ]; then
    mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
        tests/bin/Debug/net48/CALVILIA.Tests.dll -parallel none -noshadow
else
    mono src/bin/Debug/net48/CALVILIA.exe
fi
