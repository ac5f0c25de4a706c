# Stand-in for the GALVAZO database server: a local PostgreSQL cluster on 127.0.0.1, port 5433 (the GALVAZOConnectionString setting).
set -e
root="$(cd "$(dirname "$0")/.." && pwd)"
dir="$root/.galvazo-db"
port=5433
export PATH="$PATH:$(ls -d /usr/lib/postgresql/*/bin | tail -1)"
as_owner() { if [ "$(id -u)" = 0 ]; then su postgres -c "$1"; else sh -c "$1"; fi; }
if [ "$(id -u)" = 0 ] && ! su postgres -c "test -x '$root'"; then dir=/tmp/galvazo-db; fi
if [ ! -f "$dir/PG_VERSION" ]; then
    mkdir -p "$dir"
    [ "$(id -u)" = 0 ] && chown postgres "$dir"
    as_owner "initdb -D '$dir' -A trust -U postgres" > /dev/null
fi
if ! pg_isready -q -h 127.0.0.1 -p $port; then
    as_owner "pg_ctl -D '$dir' -o \"-p $port -k '$dir' -c listen_addresses=127.0.0.1\" -l '$dir/log' -w start" > /dev/null
fi
psql -h 127.0.0.1 -p $port -U postgres -tAc "SELECT 1 FROM pg_database WHERE datname = 'GALVAZO'" | grep -q 1 ||
    psql -h 127.0.0.1 -p $port -U postgres -qc 'CREATE DATABASE "GALVAZO"'
PGOPTIONS=--client-min-messages=warning psql -h 127.0.0.1 -p $port -U postgres -d GALVAZO -q -f "$root/src/GALVAZO.sql"
