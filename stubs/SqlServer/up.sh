#!/usr/bin/env bash
# Starts the stand-in for Microsoft SQL Server: a private PostgreSQL 15 cluster on 127.0.0.1 (data under
# <repo>/.rundata/pg, run as the postgres user when started by root), then the TDS stand-in (stubs/SqlServer) on
# 127.0.0.1; creates and loads every database/<DBNAME>/*.sql (name order, batches split at GO) into DBNAME.
#   up.sh            start what is not running; load the databases that are missing or whose scripts changed
#   up.sh --reload   drop and load again every database of database/
set -euo pipefail
HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
ROOT="$(cd "$HERE/../.." && pwd)"
RUN="$ROOT/.rundata"
RELOAD=""
[ "${1:-}" = "--reload" ] && RELOAD="--reload"

_env_standin_port="${STANDIN_PORT:-}"; _env_pg_port="${PG_PORT:-}"
# shellcheck disable=SC1091
. "$HERE/standin.settings"
STANDIN_PORT="${_env_standin_port:-$STANDIN_PORT}"; PG_PORT="${_env_pg_port:-$PG_PORT}"
export STANDIN_PORT PG_PORT

PGBIN=/usr/lib/postgresql/15/bin
mkdir -p "$RUN"
as_pg() {   # run a command as the postgres user when we are root, else as ourselves
    if [ "$(id -u)" = "0" ]; then (cd / && runuser -u postgres -- "$@"); else "$@"; fi
}
# The cluster lives in <repo>/.rundata/pg; when the postgres user cannot reach the repository (a clone under /root),
# it lives in /var/tmp instead. down.sh reads the choice from .rundata/pgroot.
PGROOT="$RUN/pg"
if [ "$(id -u)" = "0" ] && ! runuser -u postgres -- test -x "$RUN"; then
    PGROOT="/var/tmp/standin-pg-$(printf %s "$ROOT" | md5sum | cut -c1-8)"
fi
echo "$PGROOT" >"$RUN/pgroot"
PGDATA="$PGROOT/data"
mkdir -p "$PGROOT"
if [ "$(id -u)" = "0" ]; then chown -R postgres:postgres "$PGROOT"; fi

if [ ! -f "$PGDATA/PG_VERSION" ]; then
    echo "stand-in: initdb $PGDATA"
    as_pg "$PGBIN/initdb" -D "$PGDATA" -U postgres -A trust -E UTF8 --no-locale >"$PGROOT/initdb.log" 2>&1 \
        || { cat "$PGROOT/initdb.log"; exit 1; }
fi
if ! as_pg "$PGBIN/pg_ctl" -D "$PGDATA" status >/dev/null 2>&1; then
    echo "stand-in: starting PostgreSQL on 127.0.0.1:$PG_PORT"
    as_pg "$PGBIN/pg_ctl" -D "$PGDATA" -l "$PGROOT/server.log" -w -t 60 \
        -o "-p $PG_PORT -c listen_addresses=127.0.0.1 -c unix_socket_directories='' -c fsync=off -c max_connections=200" start >/dev/null \
        || { tail -20 "$PGROOT/server.log"; exit 1; }
fi

# Build the stand-in when its output is missing or older than its sources.
OUT="$RUN/standin"
DLL="$OUT/SqlServerStandIn.dll"
running() { [ -f "$RUN/standin.pid" ] && kill -0 "$(cat "$RUN/standin.pid")" 2>/dev/null; }

if [ ! -f "$DLL" ] || [ -n "$(find "$HERE" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' -o -name '*.sql' \) -newer "$DLL" | head -1)" ]; then
    echo "stand-in: building"
    running && "$HERE/down.sh" --keep-pg
    BUILD=(dotnet build "$HERE/SqlServerStandIn.vbproj" -c Release -o "$OUT" -nologo -v q)
    if command -v flock >/dev/null; then flock /tmp/build.lock "${BUILD[@]}" >"$RUN/standin-build.log" 2>&1 || { cat "$RUN/standin-build.log"; exit 1; }
    else "${BUILD[@]}" >"$RUN/standin-build.log" 2>&1 || { cat "$RUN/standin-build.log"; exit 1; }; fi
fi

# Load the databases (straight into PostgreSQL, through the stand-in's own T-SQL engine) before serving: a database
# is (re)loaded when it is missing, when its scripts changed since it was loaded, or with --reload.
# STANDIN_DB_DIR may point at another folder laid out as database/.
DBDIR="${STANDIN_DB_DIR:-$ROOT/database}"
todo=()
if [ -d "$DBDIR" ]; then
    for dir in "$DBDIR"/*/; do
        [ -d "$dir" ] || continue
        db="$(basename "$dir")"
        sig="$(find "$dir" -maxdepth 1 -name '*.sql' | LC_ALL=C sort | xargs -r cat | md5sum | cut -c1-32)"
        stamp="$RUN/loaded-$db"
        if [ -n "$RELOAD" ] || [ ! -f "$stamp" ] || [ "$(cat "$stamp")" != "$sig" ]; then todo+=("$dir"); fi
    done
fi
if [ ${#todo[@]} -gt 0 ]; then
    running && "$HERE/down.sh" --keep-pg
    for dir in "${todo[@]}"; do
        db="$(basename "$dir")"
        files=()
        while IFS= read -r f; do files+=("$f"); done < <(find "$dir" -maxdepth 1 -name '*.sql' | LC_ALL=C sort)
        rm -f "$RUN/loaded-$db"
        if dotnet "$DLL" --load "$db" --reload "${files[@]}"; then :; else echo "stand-in: WARNING: errors while loading $db (see above)"; fi
        find "$dir" -maxdepth 1 -name '*.sql' | LC_ALL=C sort | xargs -r cat | md5sum | cut -c1-32 >"$RUN/loaded-$db"
    done
fi

if ! running; then
    echo "stand-in: starting on 127.0.0.1:$STANDIN_PORT"
    nohup dotnet "$DLL" >"$RUN/standin.log" 2>&1 &
    echo $! >"$RUN/standin.pid"
fi
for _ in $(seq 1 150); do
    running || { echo "stand-in: failed to start"; tail -30 "$RUN/standin.log"; exit 1; }
    if grep -q "listening on" "$RUN/standin.log" 2>/dev/null && (exec 3<>"/dev/tcp/127.0.0.1/$STANDIN_PORT") 2>/dev/null; then
        echo "stand-in: ready on 127.0.0.1:$STANDIN_PORT"; exit 0
    fi
    sleep 0.2
done
echo "stand-in: not answering on 127.0.0.1:$STANDIN_PORT"; tail -30 "$RUN/standin.log"; exit 1
