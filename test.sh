#!/usr/bin/env bash
# Installs what is missing (Debian packages; NuGet packages come with the build), starts MariaDB,
# builds everything and runs all tests under Mono and Xvfb. Last line: "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"

need=""
for p in mono-complete xvfb xauth mariadb-server odbc-mariadb unixodbc; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $need || exit 1
fi

export LANG=C.UTF-8 MONO_IOMAP=all
bash 002_HRManagement/db/db.sh || exit 1

for p in 001_SQLButton/example 001_SQLButton/tests 002_HRManagement/tests; do
    dotnet build "$p" -nologo -v q || exit 1
done

runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
passed=0; failed=0
for dll in 001_SQLButton/tests/bin/Debug/net48/SQLButtonTests.dll 002_HRManagement/tests/bin/Debug/net48/HRManagement.Tests.dll; do
    out="$(mktemp)"
    xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$dll" 2>&1 | tee "$out"
    sum="$(grep -E 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$out" | tail -1)"
    if [ -z "$sum" ]; then
        echo "no test summary for $dll"; failed=$((failed + 1)); continue
    fi
    t=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$sum"); e=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$sum")
    f=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$sum"); s=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$sum")
    passed=$((passed + t - f - s)); failed=$((failed + f + e))
    rm -f "$out"
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
