#!/usr/bin/env bash
# Installs what the build, the tests and the start need (Debian): Mono with WinForms, libgdiplus, Xvfb, and
# Liberation Sans in place of Windows' UI fonts (scripts/fonts.conf), which Mono measures as Windows does.
set -euo pipefail
need=()
for p in mono-complete libgdiplus xvfb xauth fonts-liberation; do
  dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
install -m 644 "$(dirname "$0")/fonts.conf" /etc/fonts/conf.d/35-jaltenix-fonts.conf
command -v dotnet >/dev/null || { echo "the .NET SDK (dotnet) is needed" >&2; exit 1; }
