#!/usr/bin/env bash
# Usage: tools/start.sh OnlineBackup|Midenia
# Builds if needed, starts the stand-ins the program needs and starts it on $DISPLAY.
set -u
. "$(dirname "$0")/common.sh"
prog=${1:-}
[ -f "$bin/$prog.exe" ] && [ -f "$bin/lib_blowfish.so" ] && [ -f "$bin/Registration.exe" ] || build_all || exit 1
case "$prog" in
OnlineBackup)
    "$root/stubs/sftp/sftp.sh" start || exit 1
    # Point the status-page setting at the stand-in page.
    sed -i "s#<value>[^<]*iplist.htm</value>#<value>file://$root/stubs/status/iplist.htm</value>#" "$bin/OnlineBackup.exe.config"
    ;;
Midenia)
    # The data folder that Midenia uses (MideniaSetting.xml, else DATA beside bin/), with the database
    # created from the schema where none exists.
    data=$(sed -n 's#.*<DataFileDir>\(.*\)</DataFileDir>.*#\1#p' "$bin/MideniaSetting.xml" 2>/dev/null)
    data=${data:-$root/DATA}
    mkdir -p "$data"
    [ -f "$data/Midenia.mdb" ] || sqlite3 "$data/Midenia.mdb" < "$root/002_Midenia/src/Midenia.sql" || exit 1
    # The registration service stand-in, and the setting pointed at it.
    (exec 3<>/dev/tcp/127.0.0.1/8710) 2>/dev/null || \
        mono "$bin/Registration.exe" 8710 "$bin/registrations.txt" >/dev/null 2>&1 &
    sed -i "s#<value>[^<]*/midenia/register</value>#<value>http://127.0.0.1:8710/midenia/register</value>#" "$bin/Midenia.exe.config"
    start_cups
    ;;
*)
    echo "usage: tools/start.sh OnlineBackup|Midenia" >&2; exit 2 ;;
esac
xvfb_pid=
start_xvfb
cd "$bin" && exec mono "$bin/$prog.exe"
