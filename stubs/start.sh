#!/usr/bin/env bash
# Starts SolreRel's stand-ins and loads the seed:
#   1. PostgreSQL (Debian cluster 15/main, started with pg_ctlcluster when it is down),
#   2. the SQL Server stand-in (stubs/sqlserver) on 127.0.0.1,$SOLREREL_SQL_PORT (default 1433),
#   3. the web stand-in (stubs/web) on 127.0.0.1:$SOLREREL_WEB_PORT (default 8089),
#   4. the ERP databases SolreRelPpal, Sucursal1 and Sucursal2, dropped and loaded anew from
#      stubs/sqlserver/sql/*.sql through the SQL Server stand-in.
# Reruns restart both stand-ins and reset the data. Logs and pid files: $SOLREREL_RUN_DIR
# (default /tmp/solrerel-<sql port>).
#
#   bash stubs/start.sh                    everything above
#   bash stubs/start.sh --after-migration  only the rows that need SolreRel's own tables
#                                          (sql/9*.sql), once its migration has run
#
# A step that fails is reported; the script fails (exit 1) only when PostgreSQL cannot be
# started, or with SOLREREL_START_STRICT=1 on any failure.
set -uo pipefail
cd "$(dirname "$0")/.."

export SOLREREL_SQL_PORT="${SOLREREL_SQL_PORT:-1433}"
export SOLREREL_WEB_PORT="${SOLREREL_WEB_PORT:-8089}"
PG_PASSWORD="SolreRel.2024"
export SOLREREL_PG="${SOLREREL_PG:-Host=127.0.0.1;Port=5432;Username=postgres;Password=$PG_PASSWORD}"
RUN="${SOLREREL_RUN_DIR:-/tmp/solrerel-$SOLREREL_SQL_PORT}"
SQLDIR=stubs/sqlserver/sql
PROJ=stubs/sqlserver/SqlServerStandIn.vbproj
DLL=stubs/sqlserver/bin/Debug/net10.0/SqlServerStandIn.dll
DBS="SolreRelPpal Sucursal1 Sucursal2"
mkdir -p "$RUN"
failed=0

say() { echo "start.sh: $*"; }
warn() { echo "start.sh: WARNING: $*" >&2; failed=1; }

# Runs a command as the postgres user (CI runs as root).
as_postgres() {
    if [ "$(id -u)" = 0 ]; then su postgres -c "$*"; else PGPASSWORD=$PG_PASSWORD PGHOST=127.0.0.1 PGUSER=postgres bash -c "$*"; fi
}

# Waits until something listens on 127.0.0.1:$1, at most $2 seconds.
wait_port() {
    local i
    for ((i = 0; i < $2 * 4; i++)); do
        (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0
        sleep 0.25
    done
    return 1
}

# Stops the process whose pid file we wrote on an earlier run (and only that one).
stop_pidfile() {
    local f="$RUN/$1.pid" pid
    [ -f "$f" ] || return 0
    pid=$(cat "$f")
    if [ -n "$pid" ] && kill -0 "$pid" 2>/dev/null; then
        kill "$pid" 2>/dev/null
        for _ in $(seq 40); do kill -0 "$pid" 2>/dev/null || break; sleep 0.25; done
    fi
    rm -f "$f"
}

# Runs one T-SQL file through the SQL Server stand-in in database $1.
load() {
    local db=$1 file=$2
    if dotnet "$DLL" --run "$file" --db "$db" >>"$RUN/seed.log" 2>&1; then
        say "loaded $(basename "$file") into $db"
    else
        warn "$(basename "$file") into $db failed (see $RUN/seed.log)"
        tail -n 5 "$RUN/seed.log" >&2
        return 1
    fi
}

after_migration() {
    load SolreRelPpal "$SQLDIR/90_after_migration.sql"
    load Sucursal1 "$SQLDIR/91_after_migration_sucursal1.sql"
}

if [ "${1:-}" = "--after-migration" ]; then
    : >"$RUN/seed.log"
    after_migration
    exit $failed
fi

# 1. PostgreSQL -------------------------------------------------------------------------------
if ! command -v pg_ctlcluster >/dev/null; then
    echo "start.sh: PostgreSQL is not installed (apt-get install postgresql)" >&2
    exit 1
fi
if ! pg_lsclusters -h 2>/dev/null | awk '$1 == "15" && $2 == "main" && $4 == "online" {found = 1} END {exit !found}'; then
    say "starting PostgreSQL 15/main"
    pg_ctlcluster 15 main start || { echo "start.sh: PostgreSQL 15/main does not start" >&2; exit 1; }
fi
for _ in $(seq 60); do pg_isready -q -h 127.0.0.1 -p 5432 && break; sleep 0.5; done
pg_isready -q -h 127.0.0.1 -p 5432 || { echo "start.sh: PostgreSQL does not answer on 127.0.0.1:5432" >&2; exit 1; }
# The stand-in logs in over TCP as postgres with this password.
as_postgres "psql -qX -c \"ALTER USER postgres PASSWORD '$PG_PASSWORD'\"" >/dev/null || warn "could not set the postgres password"

# 2. SQL Server stand-in ----------------------------------------------------------------------
stop_pidfile sqlserver
sql_up=0
if [ ! -f "$PROJ" ]; then
    warn "no $PROJ yet: the SQL Server stand-in is not started"
elif ! dotnet build "$PROJ" -nologo -v q >"$RUN/sqlserver-build.log" 2>&1; then
    warn "the SQL Server stand-in does not build (see $RUN/sqlserver-build.log)"
    grep -E "error" "$RUN/sqlserver-build.log" | head -n 5 >&2
elif (exec 3<>"/dev/tcp/127.0.0.1/$SOLREREL_SQL_PORT") 2>/dev/null; then
    warn "port $SOLREREL_SQL_PORT is taken by a process this script did not start; using it as the stand-in"
    sql_up=1
else
    nohup dotnet "$DLL" --port "$SOLREREL_SQL_PORT" >"$RUN/sqlserver.log" 2>&1 </dev/null &
    echo $! >"$RUN/sqlserver.pid"
    if wait_port "$SOLREREL_SQL_PORT" 60; then
        say "SQL Server stand-in on 127.0.0.1,$SOLREREL_SQL_PORT (log $RUN/sqlserver.log)"
        sql_up=1
    else
        warn "the SQL Server stand-in does not listen on $SOLREREL_SQL_PORT (see $RUN/sqlserver.log)"
        tail -n 5 "$RUN/sqlserver.log" >&2
    fi
fi

# 3. Web stand-in -----------------------------------------------------------------------------
stop_pidfile web
mkdir -p "${SOLREREL_WEB_DATA:-stubs/web/data}"
if (exec 3<>"/dev/tcp/127.0.0.1/$SOLREREL_WEB_PORT") 2>/dev/null; then
    warn "port $SOLREREL_WEB_PORT is taken by a process this script did not start"
else
    nohup python3 stubs/web/server.py "$SOLREREL_WEB_PORT" >"$RUN/web.log" 2>&1 </dev/null &
    echo $! >"$RUN/web.pid"
    if wait_port "$SOLREREL_WEB_PORT" 20; then
        say "web stand-in on http://127.0.0.1:$SOLREREL_WEB_PORT/ (log $RUN/web.log)"
    else
        warn "the web stand-in does not listen on $SOLREREL_WEB_PORT (see $RUN/web.log)"
    fi
fi

# 4. Databases and seed -----------------------------------------------------------------------
if [ $sql_up = 1 ]; then
    : >"$RUN/seed.log"
    # The stand-in keeps database NAME as PostgreSQL database p<port>_<name lowercased>.
    for db in $DBS; do
        pgdb="p${SOLREREL_SQL_PORT}_$(echo "$db" | tr 'A-Z' 'a-z')"
        as_postgres "psql -qX -c 'DROP DATABASE IF EXISTS \"$pgdb\" WITH (FORCE)'" >/dev/null 2>&1 \
            || warn "could not drop $pgdb"
    done
    if load master "$SQLDIR/10_databases.sql"; then
        for db in $DBS; do load "$db" "$SQLDIR/20_erp_schema.sql"; done
        load SolreRelPpal "$SQLDIR/30_seed_main.sql"
        load Sucursal1 "$SQLDIR/31_seed_sucursal1.sql"
        load Sucursal2 "$SQLDIR/32_seed_sucursal2.sql"
    fi
else
    warn "the seed is not loaded (no SQL Server stand-in)"
fi

if [ $failed = 0 ]; then
    say "ready: SQL Server stand-in 127.0.0.1,$SOLREREL_SQL_PORT (sa / $PG_PASSWORD), web http://127.0.0.1:$SOLREREL_WEB_PORT/"
elif [ "${SOLREREL_START_STRICT:-0}" = 1 ]; then
    exit 1
else
    say "started with warnings (above)"
fi
exit 0
