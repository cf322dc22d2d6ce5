#!/usr/bin/env bash
# Starts what the program and the tests talk to, doing only what is not done yet:
#   PostgreSQL (installed when missing), role dorsavel (password dorsavel, superuser), database
#   virtualstripchart (db/*.sql loaded in name order when it is created), and the SQL Server stand-in
#   (stubs/SqlServer, built when its sources changed) on 127.0.0.1 at the port of its config (1433).
#   scripts/services.sh                   as above
#   scripts/services.sh --fresh-db NAME   also drops and re-creates database NAME from db/ (or FRESH_DB=NAME)
# Pid and log files go to .run/.
set -eu
cd "$(dirname "$0")/.."
fresh=${FRESH_DB:-}
if [ "${1:-}" = "--fresh-db" ]; then fresh=${2:?database name}; fi
mkdir -p .run
export PGPASSWORD=dorsavel PGOPTIONS="-c client_min_messages=warning"

# PostgreSQL ----------------------------------------------------------------------------------------
if ! dpkg -s postgresql >/dev/null 2>&1; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q postgresql
fi
version=$(ls /usr/lib/postgresql | sort -V | tail -1)
if [ ! -d "/etc/postgresql/$version/main" ]; then pg_createcluster "$version" main; fi
if ! pg_lsclusters -h | awk -v v="$version" '$1 == v && $2 == "main" && $4 ~ /^online/' | grep -q .; then
    pg_ctlcluster "$version" main start
fi
for _ in $(seq 30); do pg_isready -q -h 127.0.0.1 -p 5432 && break; sleep 1; done
as_postgres() { runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 -tA "$@"; }
if [ -z "$(as_postgres -c "SELECT 1 FROM pg_roles WHERE rolname = 'dorsavel'")" ]; then
    as_postgres -c "CREATE ROLE dorsavel LOGIN SUPERUSER PASSWORD 'dorsavel'"
fi
psql_dorsavel() { psql -q -v ON_ERROR_STOP=1 -tA -h 127.0.0.1 -U dorsavel "$@"; }

# Creates database $1 and loads db/*.sql into it; a failed load drops it again.
create_database() {
    psql_dorsavel -d postgres -c "CREATE DATABASE \"$1\""
    for f in db/*.sql; do
        [ -e "$f" ] || continue
        if ! psql_dorsavel -d "$1" -f "$f" >/dev/null; then
            echo "services.sh: loading $f into $1 failed" >&2
            psql_dorsavel -d postgres -c "DROP DATABASE \"$1\" WITH (FORCE)"
            return 1
        fi
    done
}
if [ -n "$fresh" ]; then
    psql_dorsavel -d postgres -c "DROP DATABASE IF EXISTS \"$fresh\" WITH (FORCE)"
    create_database "$fresh"
fi
if [ -z "$(psql_dorsavel -d postgres -c "SELECT 1 FROM pg_database WHERE datname = 'virtualstripchart'")" ]; then
    create_database virtualstripchart
fi

# SQL Server stand-in -------------------------------------------------------------------------------
project=stubs/SqlServer
exe=$project/bin/Debug/net48/SqlServer.exe
port=$(grep -o 'key="Port" value="[0-9]*"' $project/App.config | grep -o '[0-9]*')
pidfile=.run/sqlserver.pid
running() { [ -f $pidfile ] && kill -0 "$(cat $pidfile)" 2>/dev/null; }
answers() { (exec 3<>/dev/tcp/127.0.0.1/"$port") 2>/dev/null; }
if [ ! -f "$exe" ] || [ -n "$(find $project -maxdepth 1 -newer "$exe" \( -name '*.vb' -o -name '*.vbproj' -o -name '*.config' \))" ]; then
    dotnet build $project/SqlServer.vbproj -nologo -v q -clp:ErrorsOnly
    if running; then kill "$(cat $pidfile)"; while running; do sleep 0.2; done; fi
fi
if ! answers; then
    setsid nohup mono "$exe" > .run/sqlserver.log 2>&1 < /dev/null &
    echo $! > $pidfile
    for _ in $(seq 60); do answers && break; sleep 0.5; done
    answers || { echo "services.sh: the SQL Server stand-in did not start, see .run/sqlserver.log" >&2; exit 1; }
fi

# Tester stand-ins ----------------------------------------------------------------------------------
# Two testers of type DT100 on ports 9100 (the port a new tester gets) and 9101; their type's field
# definitions go into the database once.
if [ -z "$(psql_dorsavel -d virtualstripchart -c "SELECT 1 FROM dbo.qvsca_tester_type WHERE tester_type_code = 'DT100'")" ]; then
    grep -v '^GO' stubs/Tester/tester_type.sql | psql_dorsavel -d virtualstripchart >/dev/null
fi
tester=stubs/Tester/bin/Debug/net48/Tester.exe
[ -f $tester ] && [ -z "$(find stubs/Tester -maxdepth 1 -newer $tester -name '*.vb')" ] || dotnet build stubs/Tester/Tester.vbproj -nologo -v q -clp:ErrorsOnly
if ! (exec 3<>/dev/tcp/127.0.0.1/9100) 2>/dev/null; then
    setsid nohup mono $tester 9100:Bench-1 9101:Bench-2 > .run/tester.log 2>&1 < /dev/null &
    echo $! > .run/tester.pid
fi
