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
# Mono's test host now and then hangs in its own runtime, at no fixed test. Without a filter of the
# caller's each test class runs in a process of its own, and a class that ended without a failed
# test but without finishing runs once more.
filters=("")
if [ $# -eq 0 ]; then
    filters=($(sed -n 's/^Public Class \([A-Za-z]*Tests\)$/FullyQualifiedName~ObvaBex.Tests.\1./p' tests/ObvaBex.Tests/*.vb))
fi
run_part() {
    HOME=$home TMPDIR=$scratch DOTNET_CLI_HOME=${DOTNET_CLI_HOME:-$HOME} NUGET_PACKAGES=${NUGET_PACKAGES:-$HOME/.nuget/packages} \
        MONO_IOMAP=all PATH="$root/stubs/bin:$PATH" \
        xvfb-run -a -s "-screen 0 1024x768x24" \
        dotnet test tests/ObvaBex.Tests --no-build --blame-hang-timeout 120s --blame-hang-dump-type none \
            --logger "trx;LogFileName=results$1.trx" --results-directory "$results" "${@:2}"
}
rc=0
for i in "${!filters[@]}"; do
    args=("$@")
    [ -z "${filters[i]}" ] || args=(--filter "${filters[i]}")
    set +e
    run_part "$i" "${args[@]}"
    part=$?
    if [ $part -ne 0 ] && grep -q 'failed="0"' "$results/results$i.trx"; then
        echo "The test host ended without finishing this part and no test failed: the part runs once more."
        rm -f "$results/results$i.trx"
        run_part "$i" "${args[@]}"
        part=$?
    fi
    [ $part -eq 0 ] || rc=1
    set -e
done
python3 - "$results"/results*.trx <<'PY'
import sys, xml.etree.ElementTree as E
c = [E.parse(f).getroot().find('.//{*}Counters') for f in sys.argv[1:]]
n = lambda k: sum(int(x.get(k)) for x in c)
print(f"{n('passed')} passed, {n('failed')} failed, {n('total') - n('executed')} skipped")
PY
exit $rc
