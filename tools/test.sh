#!/usr/bin/env bash
# Builds everything, starts Xvfb and the stand-in servers the tests need, runs every test
# project with xunit's console runner under mono, stops what it started.
set -u
. "$(dirname "$0")/common.sh"
build_all || exit 1
xvfb_pid=
start_xvfb
"$root/stubs/sftp/sftp.sh" start || exit 1
# The print tests hand pages to the PDF printer (they print nothing).
start_cups
cleanup() {
    "$root/stubs/sftp/sftp.sh" stop
    [ -n "$xvfb_pid" ] && kill "$xvfb_pid" 2>/dev/null
    [ -n "$cups_pid" ] && kill "$cups_pid" 2>/dev/null
}
trap cleanup EXIT
runner=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3" -name xunit.console.exe -path '*/net48/*' | head -n 1)
status=0 passed=0 failed=0
for dll in "$root"/tests/*/bin/Debug/net48/*.Tests.dll; do
    out=$(mono "$runner" "$dll" -noshadow -noappdomain -parallel none 2>&1)
    rc=$?
    echo "$out"
    [ $rc -eq 0 ] || status=1
    line=$(echo "$out" | grep -Eo 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+' | tail -n 1)
    if [ -n "$line" ]; then
        set -- $(echo "$line" | grep -Eo '[0-9]+')
        passed=$((passed + $1 - $2 - $3)); failed=$((failed + $2 + $3))
    else
        status=1
    fi
done
echo "$passed passed, $failed failed"
exit $status
