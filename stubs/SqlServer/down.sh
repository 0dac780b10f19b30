#!/usr/bin/env bash
# Stops the stand-in for Microsoft SQL Server started by up.sh, and its private PostgreSQL cluster
# (down.sh --keep-pg stops only the stand-in).
set -uo pipefail
HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
ROOT="$(cd "$HERE/../.." && pwd)"
RUN="$ROOT/.rundata"
if [ -f "$RUN/standin.pid" ]; then
    pid="$(cat "$RUN/standin.pid")"
    if kill -0 "$pid" 2>/dev/null; then
        kill "$pid"
        for _ in $(seq 1 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
        kill -0 "$pid" 2>/dev/null && kill -9 "$pid"
    fi
    rm -f "$RUN/standin.pid"
fi
[ "${1:-}" = "--keep-pg" ] && exit 0
PGROOT="$RUN/pg"
[ -f "$RUN/pgroot" ] && PGROOT="$(cat "$RUN/pgroot")"
PGDATA="$PGROOT/data"
if [ -f "$PGDATA/PG_VERSION" ]; then
    if [ "$(id -u)" = "0" ]; then cd / && runuser -u postgres -- /usr/lib/postgresql/15/bin/pg_ctl -D "$PGDATA" -m fast stop >/dev/null 2>&1
    else /usr/lib/postgresql/15/bin/pg_ctl -D "$PGDATA" -m fast stop >/dev/null 2>&1; fi
fi
exit 0
