#!/usr/bin/env bash
# Starts or stops the local stand-ins of the outside services the program calls, all on 127.0.0.1:
#   e-mail  SMTP with STARTTLS on 587 and 25 (stubs/Smtp)      -> STATEDIR/mail/*.eml, index.log
#   SMS     HTTP gateway on 8090 (stubs/SmsGateway)            -> STATEDIR/sms/messages.jsonl
#   shop    cloud shop API on 8091 (stubs/ShopApi)             -> STATEDIR/shop/shop.json
#   top-up  Recharge Grid WebSocket on 8092 (stubs/RechargeGrid) -> STATEDIR/rechargegrid/log.txt
#   backup  FTP on 2121, Debian's pure-ftpd (stubs/Ftp)        -> STATEDIR/ftp/root/
#   update  the same FTP, the update check's user              <- STATEDIR/ftp/update/
#   images  image recognition on SMS_PORT+4 (stubs/ImageRecognition) -> STATEDIR/images/
# Usage: stubs/services.sh start|stop STATEDIR
# Sign-ins come from the environment: SHOP_EMAIL SHOP_PASSWORD SHOP_COMPANY, RG_USER RG_KEY, FTP_USER
# FTP_PASSWORD, and SMTP_USER SMTP_PASSWORD (unset: the SMTP stand-in takes any sign-in). Ports: SMTP_PORTS
# SMS_PORT SHOP_PORT RG_PORT FTP_PORT IMAGE_PORT. Run as root (ports 25 and 587, pure-ftpd). Start builds the servers into
# STATEDIR/build, installs pure-ftpd if missing and trusts the stand-ins' own CA in Mono's store (the program's
# SmtpClient checks the certificate); stop removes that trust again.
set -euo pipefail
cmd=${1:-}
state=${2:-}
if [ -z "$cmd" ] || [ -z "$state" ]; then echo "usage: $0 start|stop STATEDIR" >&2; exit 2; fi
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$state"
state=$(cd "$state" && pwd)
SMTP_PORTS=${SMTP_PORTS:-587,25} SMS_PORT=${SMS_PORT:-8090} SHOP_PORT=${SHOP_PORT:-8091}
RG_PORT=${RG_PORT:-8092} FTP_PORT=${FTP_PORT:-2121} IMAGE_PORT=${IMAGE_PORT:-$((SMS_PORT + 4))}
SHOP_EMAIL=${SHOP_EMAIL:-counter@shop.test} SHOP_PASSWORD=${SHOP_PASSWORD:-counter1} SHOP_COMPANY=${SHOP_COMPANY:-My Shop}
RG_USER=${RG_USER:-rguser} RG_KEY=${RG_KEY:-rgkey}
FTP_USER=${FTP_USER:-backup} FTP_PASSWORD=${FTP_PASSWORD:-backup1}
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

running() { [ -f "$state/$1.pid" ] && kill -0 "$(cat "$state/$1.pid")" 2>/dev/null; }

wait_port() { # PORT NAME
  for _ in $(seq 1 60); do
    if (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; then return 0; fi
    running "$2" || break
    sleep 0.5
  done
  echo "$2 did not start on 127.0.0.1:$1; see $state/logs/$2.log" >&2
  tail -n 20 "$state/logs/$2.log" >&2 || true
  return 1
}

start_dotnet() { # NAME FIRSTPORT ARGS...
  local name=$1 port=$2
  shift 2
  if running "$name"; then return 0; fi
  dotnet build "$here/$name/$name.vbproj" -c Release --artifacts-path "$state/build" -nologo -v q -clp:ErrorsOnly >"$state/logs/$name-build.log" 2>&1 ||
    { cat "$state/logs/$name-build.log" >&2; return 1; }
  setsid nohup dotnet "$state/build/bin/$name/release/$name.dll" "$@" >"$state/logs/$name.log" 2>&1 </dev/null &
  echo $! >"$state/$name.pid"
  wait_port "$port" "$name"
}

# The SMTP stand-in's certificate, from a CA made here once per STATEDIR. Mono's TLS (btls) reads trusted CAs
# from new-certs/Trust/<subject hash>.0: the machine store when run as root, else the user's.
make_tls() {
  local tls=$state/tls
  mkdir -p "$tls"
  command -v openssl >/dev/null || { apt-get update -qq; DEBIAN_FRONTEND=noninteractive apt-get install -y -qq openssl >/dev/null; }
  if [ ! -f "$tls/smtp.pem" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -keyout "$tls/ca.key" -out "$tls/ca.pem" -days 3650 \
      -subj "/CN=JalteNix stand-in CA $(uname -n) ${state//\//_}" 2>/dev/null
    openssl req -newkey rsa:2048 -nodes -keyout "$tls/smtp.key" -out "$tls/smtp.csr" -subj "/CN=127.0.0.1" 2>/dev/null
    printf 'subjectAltName=IP:127.0.0.1,DNS:127.0.0.1,DNS:localhost\nextendedKeyUsage=serverAuth\n' >"$tls/ext"
    openssl x509 -req -in "$tls/smtp.csr" -CA "$tls/ca.pem" -CAkey "$tls/ca.key" -CAcreateserial \
      -out "$tls/smtp.pem" -days 3650 -extfile "$tls/ext" 2>/dev/null
  fi
  # Mono's SmtpClient asks for TLS 1.0 after STARTTLS; this OpenSSL setting lets the stand-in alone offer it.
  printf '%s\n' 'openssl_conf = default_conf' '[default_conf]' 'ssl_conf = ssl_sect' '[ssl_sect]' \
    'system_default = system_default_sect' '[system_default_sect]' 'MinProtocol = TLSv1' \
    'CipherString = DEFAULT@SECLEVEL=0' >"$tls/openssl.cnf"
  local store=/usr/share/.mono/new-certs/Trust
  [ "$(id -u)" = 0 ] || store=$HOME/.config/.mono/new-certs/Trust
  mkdir -p "$store"
  local trusted
  trusted="$store/$(openssl x509 -in "$tls/ca.pem" -noout -hash).0"
  cp "$tls/ca.pem" "$trusted"
  echo "$trusted" >"$tls/trusted"
}

start_ftp() {
  running ftp && return 0
  bash "$here/Ftp/start.sh" "$state/ftp" "$FTP_PORT" "$FTP_USER" "$FTP_PASSWORD" "$state/ftp.pid" >"$state/logs/ftp.log" 2>&1 ||
    { cat "$state/logs/ftp.log" >&2; return 1; }
  wait_port "$FTP_PORT" ftp
}

case $cmd in
  start)
    mkdir -p "$state/logs"
    make_tls
    smtp_auth=()
    [ -z "${SMTP_USER:-}" ] || smtp_auth=("$SMTP_USER" "${SMTP_PASSWORD:-}")
    OPENSSL_CONF=$state/tls/openssl.cnf start_dotnet Smtp "${SMTP_PORTS%%,*}" "$state/mail" "$state/tls/smtp.pem" \
      "$state/tls/smtp.key" "$SMTP_PORTS" "${smtp_auth[@]}"
    start_dotnet SmsGateway "$SMS_PORT" "$SMS_PORT" "$state/sms/messages.jsonl"
    start_dotnet ShopApi "$SHOP_PORT" "$SHOP_PORT" "$state/shop/shop.json" "$SHOP_EMAIL" "$SHOP_PASSWORD" "$SHOP_COMPANY"
    start_dotnet RechargeGrid "$RG_PORT" "$RG_PORT" "$state/rechargegrid/log.txt" "$RG_USER" "$RG_KEY"
    start_dotnet ImageRecognition "$IMAGE_PORT" "$IMAGE_PORT" "$state/images"
    start_ftp
    echo "stand-ins running: SMTP 127.0.0.1:$SMTP_PORTS, SMS :$SMS_PORT, shop API :$SHOP_PORT, Recharge Grid :$RG_PORT, FTP :$FTP_PORT, images :$IMAGE_PORT"
    ;;
  stop)
    for name in Smtp SmsGateway ShopApi RechargeGrid ImageRecognition ftp; do
      if running "$name"; then
        pid=$(cat "$state/$name.pid")
        kill "$pid"
        for _ in $(seq 1 20); do kill -0 "$pid" 2>/dev/null || break; sleep 0.2; done
      fi
      rm -f "$state/$name.pid"
    done
    if [ -f "$state/tls/trusted" ]; then rm -f "$(cat "$state/tls/trusted")" "$state/tls/trusted"; fi
    ;;
  *) echo "usage: $0 start|stop STATEDIR" >&2; exit 2 ;;
esac
