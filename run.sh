#!/bin/sh
# ./run.sh test: builds, then runs the tests.  ./run.sh: builds, then starts the program.
# Both run in a network namespace of their own with only loopback, where the host name
# resolves to 127.0.0.1 (the program listens on its host name's address); needs root.
set -e
cd "$(dirname "$0")"
if [ -z "$IN_NAMESPACE" ]; then
    dotnet build tests -nologo -v q
    [ -n "$DISPLAY" ] || X="xvfb-run -a"
    exec env IN_NAMESPACE=1 $X unshare --net --uts "$0" "$@"
fi
ip link set lo up
# The display's cookie is kept for any host name, since the namespace's name changes.
export XAUTHORITY="$(xauth nlist "$DISPLAY" 2>/dev/null | sed 's/^..../ffff/' | (f=$(mktemp); xauth -q -f "$f" nmerge - 2>/dev/null; echo "$f"))"
hostname localhost
if [ "$1" = test ]; then
    exec mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
        tests/bin/Debug/net48/CALVILIA.Tests.dll -parallel none -noshadow
fi
exec mono src/bin/Debug/net48/CALVILIA.exe
