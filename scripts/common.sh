# Shared by ./test and ./start: installs what is missing, starts a private MariaDB on 127.0.0.1:3399
# (the port the program's settings name) with the schema and sample loaded, builds the stand-ins of the payer's groupers.
set -euo pipefail
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
export MONO_IOMAP=all
DBPORT=3399

install_missing() {
  local need=()
  command -v mono >/dev/null || need+=(mono-devel)
  [ -e /usr/lib/libgdiplus.so ] || [ -e /usr/lib/x86_64-linux-gnu/libgdiplus.so.0 ] || [ -e /usr/lib/libgdiplus.so.0 ] || need+=(libgdiplus)
  command -v Xvfb >/dev/null || need+=(xvfb xauth)
  command -v mariadbd >/dev/null || need+=(mariadb-server mariadb-client)
  command -v gcc >/dev/null || need+=(gcc)
  [ -n "$(fc-list 2>/dev/null | grep -i nanum)" ] || need+=(fonts-nanum)
  if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
  fi
}

db_start() {  # $1: data folder
  DBDIR=$1; DBSOCK=$DBDIR/sock
  if [ ! -d "$DBDIR/data" ]; then
    mkdir -p "$DBDIR"
    mariadb-install-db --user=root --datadir="$DBDIR/data" --auth-root-authentication-method=socket >/dev/null 2>&1
    FRESH=1
  else
    FRESH=0
  fi
  mariadbd --user=root --datadir="$DBDIR/data" --socket="$DBSOCK" --port=$DBPORT --bind-address=127.0.0.1 \
    --pid-file="$DBDIR/pid" --log-error="$DBDIR/err.log" --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci 2>/dev/null &
  for _ in $(seq 60); do mariadb -S "$DBSOCK" -e 'select 1' >/dev/null 2>&1 && break; sleep 1; done
  if [ "$FRESH" = 1 ]; then
    mariadb -S "$DBSOCK" -e "CREATE USER 'ltc'@'%' IDENTIFIED BY 'ltc'; CREATE USER 'ltc'@'localhost' IDENTIFIED BY 'ltc'; GRANT ALL ON *.* TO 'ltc'@'%'; GRANT ALL ON *.* TO 'ltc'@'localhost';"
    mariadb -S "$DBSOCK" --default-character-set=utf8mb4 < "$ROOT/src/db/schema.sql"
    mariadb -S "$DBSOCK" --default-character-set=utf8mb4 < "$ROOT/stubs/db/sample.sql"
  fi
}

db_stop() {
  [ -f "$DBDIR/pid" ] && kill "$(cat "$DBDIR/pid")" 2>/dev/null || true
  for _ in $(seq 30); do [ -f "$DBDIR/pid" ] || break; sleep 1; done
}

outside_build() {  # $1: output folder. The payer's groupers' stand-ins: the native LTC grouper and kdrg33.exe
  mkdir -p "$1/KDRG"
  gcc -shared -fPIC -O2 -o "$1/libjf_patgrouper.so" "$ROOT/stubs/native/jf_patgrouper.c"
  dotnet build "$ROOT/stubs/kdrg33/kdrg33.vbproj" -v q -nologo -clp:ErrorsOnly -o "$1/KDRG" >/dev/null
  chmod +x "$1/KDRG/kdrg33.exe"
}
