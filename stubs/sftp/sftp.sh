#!/bin/bash
# Stand-in for the backup service's SFTP server: Debian's OpenSSH sshd with its own config,
# on 127.0.0.1:22, internal-sftp only, password log-in, a host key of its own.
#   sftp.sh start   creates the account (if missing) with its backup folders, sets its password, starts sshd
#   sftp.sh stop    stops that sshd by its pid file
# The account is $SFTP_USER with home /home/$SFTP_USER and the fixed password $SFTP_PASSWORD below
# (the password the program derives from a licence key can't be had; tests set the form's fields to these).
# Run as root (sshd, useradd, chpasswd).
set -e

SFTP_USER=s1b00001
SFTP_PASSWORD=s1obk-stand-in-pw
RUN=/tmp/s1obk-sftp

start() {
  if [ -f "$RUN/sshd.pid" ] && kill -0 "$(cat "$RUN/sshd.pid")" 2>/dev/null; then
    echo "sshd already running (pid $(cat "$RUN/sshd.pid"))"; return 0
  fi
  mkdir -p "$RUN" /run/sshd
  chmod 700 "$RUN"

  id "$SFTP_USER" >/dev/null 2>&1 || useradd -m -d "/home/$SFTP_USER" -s /usr/sbin/nologin "$SFTP_USER"
  echo "$SFTP_USER:$SFTP_PASSWORD" | chpasswd
  # the service's own files: days left and size limit (GB), as the program reads them
  for d in "" /info /list /file; do install -d -o "$SFTP_USER" -g "$SFTP_USER" "/home/$SFTP_USER/s1obackup$d"; done
  for f in "expiration 365" "sizelimit 100"; do
    set -- $f
    [ -e "/home/$SFTP_USER/s1obackup/$1" ] || { echo "$2" > "/home/$SFTP_USER/s1obackup/$1"; chown "$SFTP_USER:$SFTP_USER" "/home/$SFTP_USER/s1obackup/$1"; }
  done

  [ -f "$RUN/ssh_host_ed25519_key" ] || ssh-keygen -q -t ed25519 -N '' -f "$RUN/ssh_host_ed25519_key"
  cat > "$RUN/sshd_config" <<EOF
ListenAddress 127.0.0.1
Port 22
HostKey $RUN/ssh_host_ed25519_key
PidFile $RUN/sshd.pid
UsePAM no
PasswordAuthentication yes
KbdInteractiveAuthentication no
PubkeyAuthentication no
AuthorizedKeysFile none
PermitRootLogin no
AllowUsers $SFTP_USER
PermitTTY no
X11Forwarding no
AllowTcpForwarding no
Subsystem sftp internal-sftp
ForceCommand internal-sftp
EOF
  rm -f "$RUN/sshd.pid"
  /usr/sbin/sshd -f "$RUN/sshd_config" -E "$RUN/sshd.log"
  for _ in $(seq 50); do [ -s "$RUN/sshd.pid" ] && break; sleep 0.1; done
  [ -s "$RUN/sshd.pid" ] || { echo "sshd did not start; see $RUN/sshd.log" >&2; exit 1; }
  echo "sshd started on 127.0.0.1:22 (pid $(cat "$RUN/sshd.pid")); account $SFTP_USER, password $SFTP_PASSWORD"
}

stop() {
  if [ -f "$RUN/sshd.pid" ]; then
    pid=$(cat "$RUN/sshd.pid")
    kill "$pid" 2>/dev/null || true
    for _ in $(seq 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
    rm -f "$RUN/sshd.pid"
    echo "sshd stopped"
  fi
}

case "$1" in
  start) start ;;
  stop) stop ;;
  *) echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
