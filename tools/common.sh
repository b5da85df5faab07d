# Sourced by test.sh and start.sh: paths, the native stand-in and the build.
root=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
bin=$root/bin
export MONO_IOMAP=all

build_all() {
    dotnet build "$root/Programs.slnx" -nologo -v q || return 1
    gcc -shared -fPIC -O2 -Wno-deprecated-declarations -o "$bin/lib_blowfish.so" "$root/stubs/blowfish/blowfish.c" -lcrypto || return 1
    for d in "$root"/tests/*/bin/Debug/net48; do [ -d "$d" ] && cp "$bin/lib_blowfish.so" "$d/"; done
    return 0
}

start_xvfb() {
    if [ -z "${DISPLAY:-}" ]; then
        # A display number of Xvfb's own choosing, so that no other X server is met.
        local fd_file
        fd_file=$(mktemp)
        Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$fd_file" >/dev/null 2>&1 &
        xvfb_pid=$!
        for _ in $(seq 100); do [ -s "$fd_file" ] && break; sleep 0.1; done
        export DISPLAY=:$(cat "$fd_file")
        rm -f "$fd_file"
    fi
}

# CUPS with its PDF printer, which stands in for a printer (printed pages land as PDF files in ~/PDF).
# cups_pid is the cupsd started here, if one was.
start_cups() {
    cups_pid=
    if ! lpstat -r 2>/dev/null | grep -q "is running"; then
        cupsd -f & cups_pid=$!
        for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
    fi
    lpstat -p PDF >/dev/null 2>&1 || { lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd && lpadmin -d PDF; }
}
