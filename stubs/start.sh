#!/bin/bash
# Starts PostgreSQL and the SQL Server stand-in (stubs/SqlServerStandIn) with the settings in stubs/standin.env.
# Usage: bash stubs/start.sh [--reset]   (--reset drops the database and loads db/schema.sql and db/data.sql anew)
set -e
here="$(cd "$(dirname "$0")" && pwd)"
root="$(dirname "$here")"
set -a; . "$here/standin.env"; set +a
cd /tmp
sql() { runuser -u postgres -- psql -p "$PG_PORT" -v ON_ERROR_STOP=1 -qtAc "$1"; }
listening() { (exec 3<>"/dev/tcp/$1/$2") 2>/dev/null; }

if ! command -v pg_lsclusters >/dev/null; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null
fi
if [ -z "$(pg_lsclusters -h)" ]; then
    pg_createcluster -p "$PG_PORT" "$(ls /usr/lib/postgresql | sort -V | tail -1)" main >/dev/null
fi
pg_lsclusters -h | while read -r version cluster port status rest; do
    [ "$status" = online ] || pg_ctlcluster "$version" "$cluster" start
done
until pg_isready -q -h 127.0.0.1 -p "$PG_PORT"; do sleep 0.5; done

if [ "$(sql "select 1 from pg_roles where rolname = '$PG_USER'")" != 1 ]; then
    sql "create role $PG_USER login password '$PG_PASSWORD'"
fi
[ "$1" = --reset ] && sql "drop database if exists $PG_DATABASE with (force)"
if [ "$(sql "select 1 from pg_database where datname = '$PG_DATABASE'")" != 1 ]; then
    sql "create database $PG_DATABASE owner $PG_USER"
    for f in "$root/db/schema.sql" "$root/db/data.sql"; do
        PGPASSWORD="$PG_PASSWORD" psql -h 127.0.0.1 -p "$PG_PORT" -U "$PG_USER" -d "$PG_DATABASE" -v ON_ERROR_STOP=1 -q -f "$f" >/dev/null \
            || { sql "drop database $PG_DATABASE"; echo "loading $f failed" >&2; exit 1; }
    done
fi

if ! listening "$TDS_ADDRESS" "$TDS_PORT"; then
    dll="$here/SqlServerStandIn/bin/Release/net10.0/SqlServerStandIn.dll"
    if [ ! -f "${dll%.dll}.runtimeconfig.json" ] || [ "$here/SqlServerStandIn/Program.vb" -nt "$dll" ]; then
        dotnet build -c Release -v q -nologo -nodeReuse:false -p:UseSharedCompilation=false \
            "$here/SqlServerStandIn/SqlServerStandIn.vbproj" >>/tmp/sqlserver-standin.log 2>&1
    fi
    setsid nohup dotnet "$dll" >>/tmp/sqlserver-standin.log 2>&1 < /dev/null &
    for i in $(seq 60); do listening "$TDS_ADDRESS" "$TDS_PORT" && break; sleep 0.5; done
    listening "$TDS_ADDRESS" "$TDS_PORT" || { echo "SQL Server stand-in did not start, see /tmp/sqlserver-standin.log" >&2; exit 1; }
fi
