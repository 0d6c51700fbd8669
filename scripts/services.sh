#!/usr/bin/env bash
# Starts/stops the project's database: MariaDB (own data folder .data/mariadb, 127.0.0.1:33306) and the
# SQL Server stand-in (stubs/SqlServer, 127.0.0.1:14330). On first use it loads db/schema.sql and db/seed.sql
# through the stand-in. Usage: scripts/services.sh start|stop
set -u
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
D="$ROOT/.data/mariadb"
SS="$ROOT/.data/sqlserver"
SOCK="$D/mysqld.sock"
MPORT=33306
SPORT=14330
DB=db_ITooth_Prod
LOGIN=renvatro

up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
alive() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }
wait_for() { for _ in $(seq 1 "$2"); do up "$1" && return 0; sleep 0.5; done; echo "port $1 did not open" >&2; return 1; }
sql() { mariadb --no-defaults -S "$SOCK" -u "$(id -un)" "$@"; }

start() {
  mkdir -p "$D" "$SS"
  if ! alive "$D/mysqld.pid"; then
    if [ ! -d "$D/data/mysql" ]; then
      mariadb-install-db --no-defaults --datadir="$D/data" --user="$(id -un)" --lower-case-table-names=1 \
        --skip-test-db >"$D/install.log" 2>&1 || { cat "$D/install.log" >&2; return 1; }
    fi
    local asroot=(); [ "$(id -u)" = 0 ] && asroot=(--user=root)
    mariadbd --no-defaults "${asroot[@]}" --datadir="$D/data" --socket="$SOCK" --pid-file="$D/mysqld.pid" \
      --port=$MPORT --bind-address=127.0.0.1 --skip-name-resolve --log-error="$D/mysqld.err" \
      --lower-case-table-names=1 --sql-mode=MSSQL --character-set-server=utf8mb4 \
      --collation-server=utf8mb4_general_ci --transaction-isolation=READ-COMMITTED \
      --innodb-buffer-pool-size=128M --innodb-flush-log-at-trx-commit=2 >/dev/null 2>&1 &
    wait_for $MPORT 120 || { tail -20 "$D/mysqld.err" >&2; return 1; }
    sql -e "CREATE USER IF NOT EXISTS '$LOGIN'@'127.0.0.1' IDENTIFIED BY '$LOGIN';
            CREATE USER IF NOT EXISTS '$LOGIN'@'localhost' IDENTIFIED BY '$LOGIN';
            GRANT ALL ON *.* TO '$LOGIN'@'127.0.0.1' WITH GRANT OPTION;
            GRANT ALL ON *.* TO '$LOGIN'@'localhost' WITH GRANT OPTION;
            CREATE DATABASE IF NOT EXISTS $DB;" || return 1
  fi
  local dll="$SS/SqlServer.dll"
  if [ ! -f "$dll" ] || [ -n "$(find "$ROOT/stubs/SqlServer" \( -name '*.vb' -o -name '*.vbproj' \) -newer "$dll" -not -path '*/obj/*')" ]; then
    alive "$SS/server.pid" && kill "$(cat "$SS/server.pid")" && sleep 1
    dotnet build "$ROOT/stubs/SqlServer/SqlServer.vbproj" -nologo -v q -c Release -o "$SS" >"$SS/build.log" 2>&1 \
      || { tail -30 "$SS/build.log" >&2; return 1; }
    touch "$dll"
  fi
  if ! alive "$SS/server.pid"; then
    nohup dotnet "$dll" --port $SPORT --mysql "Server=127.0.0.1;Port=$MPORT" >"$SS/server.log" 2>&1 &
    echo $! >"$SS/server.pid"
  fi
  wait_for $SPORT 60 || { tail -20 "$SS/server.log" >&2; return 1; }
  if [ "$(sql -N -e "SELECT COUNT(*) FROM information_schema.TABLES WHERE TABLE_SCHEMA = LOWER('$DB')")" = 0 ]; then
    local files=()
    for f in "$ROOT/db/schema.sql" "$ROOT/db/seed.sql"; do [ -f "$f" ] && files+=(--load "$f"); done
    if [ ${#files[@]} -gt 0 ]; then
      dotnet "$dll" --mysql "Server=127.0.0.1;Port=$MPORT" "${files[@]}" >"$SS/load.log" 2>&1
      local rc=$?
      grep -E '^(loaded|skipped|[0-9]+ batches)' "$SS/load.log"
      [ $rc = 0 ] || { echo "loading db/ failed; see $SS/load.log" >&2; return 3; }
    fi
  fi
  echo "MariaDB on 127.0.0.1:$MPORT, SQL Server stand-in on 127.0.0.1:$SPORT"
}

stop() {
  if alive "$SS/server.pid"; then kill "$(cat "$SS/server.pid")"; fi
  rm -f "$SS/server.pid"
  if alive "$D/mysqld.pid"; then
    local pid; pid="$(cat "$D/mysqld.pid")"; kill "$pid"
    for _ in $(seq 1 60); do kill -0 "$pid" 2>/dev/null || break; sleep 0.5; done
  fi
  echo "stopped"
}

case "${1:-}" in
  start) start ;;
  stop) stop ;;
  *) echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
