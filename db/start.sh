#!/usr/bin/env bash
# Starts the pubs database on this machine: a private PostgreSQL cluster that serves
# in place of the SQL Server the typed DataSets were made for. Run again, it starts fresh.
set -euo pipefail
PORT=55432
DATA=/tmp/chapter4theirway-pg
SQL="$(cd "$(dirname "$0")" && pwd)/pubs.sql"

if ! ls /usr/lib/postgresql/*/bin/initdb >/dev/null 2>&1; then
    apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y postgresql
fi
BIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)
as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }

[ -f "$DATA/postmaster.pid" ] && as_pg "$BIN/pg_ctl" -D "$DATA" -m fast stop || true
rm -rf "$DATA" && mkdir -p "$DATA"
[ "$(id -u)" = 0 ] && chown postgres: "$DATA"
as_pg "$BIN/initdb" -D "$DATA" -A trust -U postgres >/dev/null
as_pg "$BIN/pg_ctl" -D "$DATA" -w -l "$DATA/log" \
    -o "-p $PORT -k $DATA -c listen_addresses=127.0.0.1" start
"$BIN/createdb" -h 127.0.0.1 -p $PORT -U postgres pubs
"$BIN/psql" -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -p $PORT -U postgres -d pubs -f "$SQL"
