#!/usr/bin/env bash
# build.sh build | test | start
#   build  builds Ixvorio.sln (net48, run under Mono)
#   test   builds, starts the SQL Server stand-in, runs tests/ under xvfb-run + Mono, prints "N passed, N failed"
#   start  builds, starts the SQL Server stand-in with its seed data and opens Ixvorio.exe
# test and start run the program with the Japanese culture (ja-JP), as on the machines it was made for.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
cmd=${1:-build}
PORT=${SHZ_DB_PORT:-14330}
OUT=bin/Debug/net48

build() {
  dotnet build Ixvorio.sln -nologo -v q -clp:ErrorsOnly "$@" || exit 1
  # the configs name 127.0.0.1,14330; another SHZ_DB_PORT is written into the built copies
  [ "$PORT" = 14330 ] || sed -i "s/127.0.0.1,14330/127.0.0.1,$PORT/" tests/Shz.Tests/$OUT/Shz.Tests.dll.config Start/$OUT/Ixvorio.exe.config
}

# Mono takes the culture from LANG; glibc needs the ja_JP.UTF-8 locale for it (without it the charset falls back
# to ASCII), so where the system has none it is compiled into obj/locale.
japanese() {
  if ! locale -a 2>/dev/null | grep -qix 'ja_JP.utf-\?8'; then
    export LOCPATH=$PWD/obj/locale
    [ -d "$LOCPATH/ja_JP.UTF-8" ] || { mkdir -p "$LOCPATH" && localedef -i ja_JP -f UTF-8 "$LOCPATH/ja_JP.UTF-8"; }
  fi
  export LANG=ja_JP.UTF-8
  unset LC_ALL
}

start_db() {
  local exe=stubs/SqlServer/$OUT/SqlServerStandIn.exe
  [ -f "$exe" ] || return 0
  if (echo > /dev/tcp/127.0.0.1/$PORT) 2>/dev/null; then echo "port $PORT is already taken (an old stand-in?)" >&2; exit 1; fi
  mono "$exe" "$PORT" "$@" > /tmp/shz-sqlserver.log 2>&1 &
  DB_PID=$!
  trap 'kill $DB_PID 2>/dev/null' EXIT
  for _ in $(seq 1 50); do
    kill -0 $DB_PID 2>/dev/null || break
    (echo > /dev/tcp/127.0.0.1/$PORT) 2>/dev/null && return 0
    sleep 0.2
  done
  echo "SQL Server stand-in did not start" >&2; cat /tmp/shz-sqlserver.log >&2; exit 1
}

case "$cmd" in
  build) build ;;
  test)
    build
    start_db --seed
    japanese
    runner=$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
    rm -f /tmp/shz-tests.xml
    xvfb-run -a mono "$runner" tests/Shz.Tests/$OUT/Shz.Tests.dll -noshadow -xml /tmp/shz-tests.xml
    rc=$?
    if [ -f /tmp/shz-tests.xml ]; then
      passed=$(grep -o 'passed="[0-9]*"' /tmp/shz-tests.xml | head -1 | tr -dc 0-9)
      failed=$(grep -o 'failed="[0-9]*"' /tmp/shz-tests.xml | head -1 | tr -dc 0-9)
      errors=$(grep -o 'errors="[0-9]*"' /tmp/shz-tests.xml | head -1 | tr -dc 0-9)
      echo "${passed:-0} passed, $(( ${failed:-0} + ${errors:-0} )) failed"
    else
      echo "0 passed, 1 failed"; rc=1
    fi
    exit $rc ;;
  start)
    build
    db=${SHZ_DB:-$HOME/.shz/Pap05DB.sqlite}; mkdir -p "$(dirname "$db")"
    if [ -f "$db" ]; then start_db --db "$db"; else start_db --db "$db" --seed; fi
    japanese
    shift
    if [ -n "${DISPLAY:-}" ]; then mono Start/$OUT/Ixvorio.exe "$@"; else xvfb-run -a mono Start/$OUT/Ixvorio.exe "$@"; fi ;;
  *) echo "usage: $0 build|test|start" >&2; exit 2 ;;
esac
