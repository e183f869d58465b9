#!/usr/bin/env bash
# bash run.sh test   installs what is missing, builds the program, the driver stand-in and the tests,
#                    and runs the tests under Mono.
# bash run.sh start  installs what is missing, builds the program and the driver stand-in, and starts
#                    the program on $DISPLAY, or under Xvfb where there is none.
set -euo pipefail
cd "$(dirname "$0")"
mode=${1:-}
[ "$mode" = test ] || [ "$mode" = start ] || { echo "usage: bash run.sh test|start" >&2; exit 2; }

missing=()
for pkg in mono-complete xvfb fonts-ipafont-gothic gcc; do
  dpkg -s "$pkg" >/dev/null 2>&1 || missing+=("$pkg")
done
if [ ${#missing[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${missing[@]}" >/dev/null
fi

app=src/bin/Release/net48
tests=tests/UnitS03CNE1BZ.Tests
if [ "$mode" = test ]; then
  dotnet build "$tests" -c Release -nologo -v q
else
  dotnet build src -c Release -nologo -v q
fi
# The driver stand-in goes beside the program, where Mono looks for Lib "TUSBCNE1.DLL".
gcc -shared -fPIC -O2 -o "$app/TUSBCNE1.DLL" stubs/TUSBCNE1.c

# The forms ask for "ＭＳ Ｐゴシック": fonts.conf draws it with IPAPGothic.
export FONTCONFIG_FILE="$PWD/fonts.conf"
if [ -z "${DISPLAY:-}" ]; then
  n=90
  while [ -e "/tmp/.X11-unix/X$n" ] || [ -e "/tmp/.X$n-lock" ]; do n=$((n + 1)); done
  Xvfb ":$n" -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb' EXIT
  export DISPLAY=":$n"
  for _ in $(seq 50); do [ -e "/tmp/.X11-unix/X$n" ] && break; sleep 0.1; done
fi

if [ "$mode" = start ]; then
  mono "$app/UnitS03CNE1BZ.exe"
  exit
fi

cp "$app/TUSBCNE1.DLL" "$tests/bin/Release/net48/"
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
# The tests clear and save settings: they get a registry of their own under a temporary HOME,
# so that the settings a user saved under $HOME/.mono/registry stay as they are.
home=$(mktemp -d)
set +e
HOME="$home" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  "$tests/bin/Release/net48/UnitS03CNE1BZ.Tests.dll" -parallel none -noshadow | tee /tmp/unit-tests.$$
rc=${PIPESTATUS[0]}
# The plain closing line: N passed, N failed.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/unit-tests.$$ |
  awk '{ print "tests: " $1 - $2 - $3 - $4 " passed, " $2 + $3 " failed" }'
rm -rf /tmp/unit-tests.$$ "$home"
exit "$rc"
