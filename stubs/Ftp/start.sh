#!/usr/bin/env bash
# Stand-in for the outside FTP server Frm_FtpBackup uploads to: Debian's pure-ftpd on 127.0.0.1, one virtual
# user whose uploads land in FTPDIR/root, and the update server the update check reads (FTPDIR/update).
# Installs pure-ftpd if missing. Needs root.
# Usage: stubs/Ftp/start.sh FTPDIR PORT USER PASSWORD PIDFILE
set -euo pipefail
ftp=$1 port=$2 user=$3 password=$4 pidfile=$5
if ! command -v pure-ftpd >/dev/null; then
  # No service start during the install: pure-ftpd is run here, on 127.0.0.1 only.
  policy=/usr/sbin/policy-rc.d made=
  if [ ! -e "$policy" ]; then printf '#!/bin/sh\nexit 101\n' >"$policy"; chmod +x "$policy"; made=1; fi
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq pure-ftpd >/dev/null
  [ -z "$made" ] || rm -f "$policy"
fi
mkdir -p "$ftp/root"
chown 65534:65534 "$ftp/root"
rm -f "$ftp/passwd" "$ftp/pureftpd.pdb"
printf '%s\n%s\n' "$password" "$password" | pure-pw useradd "$user" -u 65534 -g 65534 -d "$ftp/root" -f "$ftp/passwd" >/dev/null
# The update check (Acount, RibbonClass) signs in with the program's own update user and reads FTPDIR/update.
mkdir -p "$ftp/update" && chown 65534:65534 "$ftp/update"
printf '%s\n%s\n' '<FTP_PASSWORD>' '<FTP_PASSWORD>' | pure-pw useradd '<FTP_USER>' -u 65534 -g 65534 -d "$ftp/update" -f "$ftp/passwd" >/dev/null
pure-pw mkdb "$ftp/pureftpd.pdb" -f "$ftp/passwd"
# -E no anonymous, -A chroot, -H no name lookups; passive data ports 30000-30049 on 127.0.0.1.
pure-ftpd -S "127.0.0.1,$port" -4 -l "puredb:$ftp/pureftpd.pdb" -E -A -H -p 30000:30049 -P 127.0.0.1 \
  -O "clf:$ftp/transfer.log" -g "$pidfile" -B
for _ in $(seq 1 25); do [ -s "$pidfile" ] && exit 0; sleep 0.2; done
echo "pure-ftpd wrote no pid file" >&2
exit 1
