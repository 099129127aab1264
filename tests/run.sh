#!/bin/sh
# Installs what this machine lacks, builds the program, the stand-ins and the tests, and runs the
# tests under Xvfb with the stand-ins of stubs/ on PATH. Usage: sh tests/run.sh
set -e
cd "$(dirname "$0")/.."
need=
for p in mono-complete xvfb xauth gcc fonts-droid-fallback; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
dotnet build tests/tests.vbproj -v q -nologo
gcc -shared -fPIC -o stubs/libshell32.so stubs/shell32.c
out=tests/bin/Debug/net48
# A HOME of their own keeps the tests' settings, phones and files and Mono's dialog state apart.
export PATH="$PWD/stubs:$PATH" LD_LIBRARY_PATH="$PWD/stubs" HOME="$(mktemp -d)"
export TMPDIR="$HOME"
# A display number of its own, so that a run does not meet the previous run's Xvfb while it goes away.
xvfb-run -a -n $((100 + $$ % 900)) mono "$out/xunit.console.exe" "$out/tests.exe" -parallel none | tee "$HOME/result"
# End in the program ends the whole runner quietly: a run without its summary has failed.
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$HOME/result") || { echo "the test run ended early"; exit 1; }
set -- $(echo "$summary" | tr -dc '0-9 ')
echo "$(($1 - $2 - $3 - $4)) passed, $(($2 + $3)) failed, $4 skipped"
[ $(($2 + $3)) -eq 0 ]
