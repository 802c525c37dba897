#!/usr/bin/env bash
# bash run.sh test  : builds, starts a fresh MariaDB on 127.0.0.1:3306, runs the tests, stops MariaDB
# bash run.sh start : builds, starts MariaDB (data kept in ~/.elrorex-db) and the program
set -eu
cd "$(dirname "$0")"
export MONO_IOMAP=all
if [ "${1:-}" = test ]; then db=/tmp/elrorex-test-db; rm -rf "$db"; else db=$HOME/.elrorex-db; fi
mkdir -p "$db"

[ -d "$db/data" ] || mariadb-install-db --no-defaults --datadir="$db/data" --user=root >/dev/null
mariadbd --no-defaults --datadir="$db/data" --socket="$db/sock" --pid-file="$db/pid" --user=root \
  --bind-address=127.0.0.1 --port=3306 --skip-name-resolve >"$db/log" 2>&1 &
trap 'mariadb-admin --socket="$db/sock" shutdown' EXIT
for _ in $(seq 60); do mariadb-admin --socket="$db/sock" ping >/dev/null 2>&1 && break; sleep 0.5; done
mariadb --socket="$db/sock" < src/schema.sql

case "${1:-}" in
  test) xvfb-run -a dotnet test tests ;;
  start) dotnet build src && mono src/bin/Debug/net48/LorveRex.exe ;;
  *) echo "usage: bash run.sh test|start"; exit 2 ;;
esac
