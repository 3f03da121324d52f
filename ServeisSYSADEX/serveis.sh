#!/usr/bin/env bash
# serveis.sh start|stop: serves srvLlibres.asmx, srvPersones.asmx and srvPrestecs.asmx (src/) with
# fastcgi-mono-server4 behind nginx at 127.0.0.1, on the port set in nginx.conf.
# start builds the web application into src/bin, makes the database from the schema when it is absent,
# starts both in the background and waits until they answer; stop stops them. Runtime files go to run/.
set -euo pipefail
dir="$(cd "$(dirname "$0")" && pwd)"
app="$dir/src"
run="$dir/run"
port="$(sed -n 's/^ *listen 127\.0\.0\.1:\([0-9]*\);.*/\1/p' "$dir/nginx.conf")"
ngx=(-p "$dir/" -c nginx.conf -e run/nginx-error.log)
# as root nginx's workers would be "nobody"; they run as the caller instead
[ "$(id -u)" != 0 ] || ngx+=(-g "user root;")
case "${1:-}" in
start)
  "$0" stop
  dotnet build "$app/ServeisSYSADEX.vbproj" -nologo -v q -clp:ErrorsOnly
  mkdir -p "$run/tmp" "$app/App_Data"
  [ -f "$app/App_Data/SYSADEX.db" ] || sqlite3 "$app/App_Data/SYSADEX.db" < "$dir/../SYSADEXModel/src/EsquemaSYSADEX.sql"
  cd "$dir"
  rm -f run/fastcgi.sock
  TMPDIR="$run/tmp" nohup fastcgi-mono-server4 /applications=/:"$app" /socket=unix:run/fastcgi.sock \
    > run/fastcgi.log 2>&1 &
  echo $! > run/fastcgi.pid
  nginx "${ngx[@]}"
  for i in $(seq 120); do
    curl -sf -o /dev/null "http://127.0.0.1:$port/srvPersones.asmx?wsdl" &&
      { echo "services at http://127.0.0.1:$port/"; exit 0; }
    sleep 1
  done
  echo "the services do not answer; see $run/*.log" >&2; exit 1 ;;
stop)
  cd "$dir"
  [ ! -f run/nginx.pid ] || nginx "${ngx[@]}" -s stop || true
  [ ! -f run/fastcgi.pid ] || kill "$(cat run/fastcgi.pid)" 2>/dev/null || true
  rm -f run/fastcgi.pid run/fastcgi.sock ;;
*) echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
