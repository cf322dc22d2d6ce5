#!/usr/bin/env bash
# Builds the program, starts what it needs (PostgreSQL, the SQL Server stand-in, the tester stand-ins)
# and runs it under Mono, on $DISPLAY or on an Xvfb display of its own.
#   scripts/start.sh                          as this account
#   scripts/start.sh --as 'ZALTADOR\jdoe'     as that Windows domain account (its passwd entry is made when missing)
set -eu
cd "$(dirname "$0")/.."
account=""
if [ "${1:-}" = "--as" ]; then account="$2"; fi
scripts/services.sh
dotnet build src/DorsaVel.vbproj -nologo -v q -clp:ErrorsOnly
mkdir -p .run/eventlog && chmod 1777 .run .run/eventlog
run=(env MONO_IOMAP=all MONO_EVENTLOG_TYPE=local:$PWD/.run/eventlog mono src/bin/Debug/net48/DorsaVel.exe)
if [ -n "$account" ]; then
    if ! getent passwd "$account" >/dev/null; then
        uid=2000
        while getent passwd "$uid" >/dev/null; do uid=$((uid + 1)); done
        echo "$account:x:$uid:$uid::/nonexistent:/bin/sh" >> /etc/passwd
    fi
    uid=$(getent passwd "$account" | cut -d: -f3)
    home=$PWD/.run/home/$uid
    mkdir -p "$home" && chown "$uid" "$home"
    run=(setpriv --reuid="$uid" --regid="$uid" --clear-groups env HOME="$home" "${run[@]}")
fi
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :77 -screen 0 1280x1024x24 -ac >/dev/null 2>&1 &
    export DISPLAY=:77
    sleep 1
fi
exec "${run[@]}"
