#!/usr/bin/env bash
# Installs with apt-get what the build, the tests and the programs need.
set -eu
export DEBIAN_FRONTEND=noninteractive
apt-get update
apt-get install -y --no-install-recommends \
    mono-devel libmono-sqlite4.0-cil libmono-i18n4.0-all xvfb xauth libgdiplus fonts-noto-cjk fonts-ipafont-gothic \
    openssh-server gcc libc6-dev libssl-dev xdg-utils sqlite3 cups printer-driver-cups-pdf
# The Japanese Windows fonts the forms name are drawn with IPA Gothic, whose line height fits their boxes.
install -m 644 "$(dirname "$0")/fonts.conf" /etc/fonts/conf.d/50-msfonts.conf
fc-cache -f >/dev/null
