#!/bin/bash
# Builds the program and its tests, then runs the tests under Xvfb in a home of their own
# (the program keeps its data under ~/My Dive Documents and its settings under ~/.local/share),
# with the printer queue and the browser/mail stand-ins of stubs/ in place.
set -e
cd "$(dirname "$0")/.."
root=$PWD
dotnet build tests/ObvaBex.Tests -v q -clp:ErrorsOnly -nologo
bash stubs/printer.sh
home=$(mktemp -d)
results=$(mktemp -d)
scratch=$(mktemp -d)
# Mono's file dialog slows down on a crowded /tmp until the tests outlast the hang timeout, so the
# run leaves nothing there (the tests' files and the printer's PPD links go to the scratch folder).
trap 'rm -rf "$home" "$results" "$scratch"' EXIT
set +e
HOME=$home TMPDIR=$scratch DOTNET_CLI_HOME=${DOTNET_CLI_HOME:-$HOME} NUGET_PACKAGES=${NUGET_PACKAGES:-$HOME/.nuget/packages} \
    MONO_IOMAP=all PATH="$root/stubs/bin:$PATH" \
    xvfb-run -a -s "-screen 0 1024x768x24" \
    dotnet test tests/ObvaBex.Tests --no-build --blame-hang-timeout 120s --blame-hang-dump-type none \
        --logger "trx;LogFileName=results.trx" --results-directory "$results" "$@"
rc=$?
set -e
python3 - "$results/results.trx" <<'PY'
import sys, xml.etree.ElementTree as E
c = E.parse(sys.argv[1]).getroot().find('.//{*}Counters')
print(f"{c.get('passed')} passed, {c.get('failed')} failed, {int(c.get('total')) - int(c.get('executed'))} skipped")
PY
exit $rc
