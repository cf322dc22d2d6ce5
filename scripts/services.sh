#!/usr/bin/env bash
# Starts what the program and the tests talk to, doing only what is not done yet: the packages
# (scripts/install.sh), PostgreSQL, role dorsavel (password dorsavel, superuser), database
# virtualstripchart (db/*.sql loaded in name order when it is created), the SQL Server stand-in
# (stubs/SqlServer) on 127.0.0.1 at the port of its config (1433) and the tester stand-ins
# (stubs/Tester); a stand-in is built, and its running copy stopped, when its sources changed.
# Pid and log files go to .run/.
set -eu
cd "$(dirname "$0")/.."
scripts/install.sh
mkdir -p .run
export PGPASSWORD=dorsavel PGOPTIONS="-c client_min_messages=warning"

# PostgreSQL ----------------------------------------------------------------------------------------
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
# A failed load drops the database again.
if [ -z "$(psql_dorsavel -d postgres -c "SELECT 1 FROM pg_database WHERE datname = 'virtualstripchart'")" ]; then
    psql_dorsavel -d postgres -c "CREATE DATABASE virtualstripchart"
    for f in db/*.sql; do
        if ! psql_dorsavel -d virtualstripchart -f "$f" >/dev/null; then
            echo "services.sh: loading $f failed" >&2
            psql_dorsavel -d postgres -c "DROP DATABASE virtualstripchart WITH (FORCE)"
            exit 1
        fi
    done
fi

# Stand-ins -----------------------------------------------------------------------------------------
answers() { (exec 3<>/dev/tcp/127.0.0.1/"$1") 2>/dev/null; }
# serve NAME PORT ARGS...: builds stubs/NAME when its sources are newer than its exe (stopping the copy
# running from .run/<name>.pid), then starts it with ARGS unless something answers on PORT.
serve() {
    local name=$1 port=$2; shift 2
    local exe=stubs/$name/bin/Debug/net48/$name.exe pidfile=.run/${name,,}.pid
    if [ ! -f "$exe" ] || [ -n "$(find stubs/$name -maxdepth 1 -newer "$exe" \( -name '*.vb' -o -name '*.vbproj' -o -name '*.config' \))" ]; then
        dotnet build stubs/$name/$name.vbproj -nologo -v q -clp:ErrorsOnly
        if [ -f $pidfile ] && kill "$(cat $pidfile)" 2>/dev/null; then
            while kill -0 "$(cat $pidfile)" 2>/dev/null; do sleep 0.2; done
        fi
    fi
    # Started without fd 3: run under `flock <lock> scripts/test.sh`, it would hold the lock for good.
    if ! answers "$port"; then
        setsid nohup mono "$exe" "$@" > .run/${name,,}.log 2>&1 < /dev/null 3>&- &
        echo $! > $pidfile
        for _ in $(seq 60); do answers "$port" && break; sleep 0.5; done
        answers "$port" || { echo "services.sh: $name did not start, see .run/${name,,}.log" >&2; exit 1; }
    fi
}
serve SqlServer "$(grep -o 'key="Port" value="[0-9]*"' stubs/SqlServer/App.config | grep -o '[0-9]*')"

# Two testers of type DT100, on 127.0.0.1 and 127.0.0.2 at port 9100 (the port a new tester gets);
# their type's field definitions go into the database once.
if [ -z "$(psql_dorsavel -d virtualstripchart -c "SELECT 1 FROM dbo.qvsca_tester_type WHERE tester_type_code = 'DT100'")" ]; then
    grep -v '^GO' stubs/Tester/tester_type.sql | psql_dorsavel -d virtualstripchart >/dev/null
fi
serve Tester 9100 127.0.0.1:9100:Bench-1 127.0.0.2:9100:Bench-2
