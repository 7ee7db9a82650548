#!/usr/bin/env bash
# Brings up what the program needs in place of SQL Server: PostgreSQL, the role and the database
# (created with the schema src/dbTalsavik2.sql, loaded through the stand-in), then the SQL Server
# stand-in (stubs/SqlServerStandIn) on 127.0.0.1:${STANDIN_PORT:-1433}.
# Usage: bash stubs/db-up.sh [DATABASE] [--fresh]   (default dbTalsavik2; --fresh recreates it)
set -euo pipefail
cd "$(dirname "$0")/.."
db=${1:-dbTalsavik2}
port=${STANDIN_PORT:-1433}
pidfile=/tmp/sqlserver-standin-$port.pid
psql_su() { (cd /tmp && runuser -u postgres -- psql -v ON_ERROR_STOP=1 -tAq -c "$1"); }

read -r ver cluster _ < <(pg_lsclusters -h | head -n 1)
pg_ctlcluster "$ver" "$cluster" status >/dev/null 2>&1 || pg_ctlcluster "$ver" "$cluster" start
[ -n "$(psql_su "SELECT 1 FROM pg_roles WHERE rolname = 'talsavik'")" ] ||
    psql_su "CREATE ROLE talsavik LOGIN PASSWORD 'talsavik' CREATEDB"

dotnet build -v q -nologo -c Release stubs/SqlServerStandIn >/dev/null
standin=stubs/SqlServerStandIn/bin/Release/net10.0/SqlServerStandIn.dll

if [ "${2:-}" = --fresh ]; then
    # The stand-in's connections to the old database die with it: start the stand-in anew.
    if [ -f "$pidfile" ] && kill "$(cat "$pidfile")" 2>/dev/null; then
        while (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; do sleep 0.1; done
    fi
    psql_su "DROP DATABASE IF EXISTS \"$db\" WITH (FORCE)"
fi
if [ -z "$(psql_su "SELECT 1 FROM pg_database WHERE datname = '$db'")" ]; then
    psql_su "CREATE DATABASE \"$db\" OWNER talsavik"
    dotnet "$standin" --script src/dbTalsavik2.sql "$db" talsavik talsavik
fi

if ! (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
    STANDIN_PORT=$port nohup dotnet "$standin" >/tmp/sqlserver-standin.log 2>&1 &
    echo $! >"$pidfile"
    for _ in $(seq 50); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
fi
