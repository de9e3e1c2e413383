#!/bin/sh
# Installs PostgreSQL where it is missing, starts it, creates the login role "vbapps" and the
# databases donordb and basicpay, and loads their schemas; running it again does no harm.
set -e
cd "$(dirname "$0")"
if ! command -v pg_ctlcluster >/dev/null; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q postgresql
fi
ver=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_lsclusters -h | grep -q "^$ver main" || pg_createcluster "$ver" main
pg_ctlcluster "$ver" main status >/dev/null || pg_ctlcluster "$ver" main start
su postgres -c "psql -q" <<'SQL'
DO $$ BEGIN CREATE ROLE vbapps LOGIN PASSWORD 'vbapps'; EXCEPTION WHEN duplicate_object THEN NULL; END $$;
SQL
export PGPASSWORD=vbapps
load() { # database, schema file, a table the schema creates
    su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = '$1'\"" | grep -q 1 ||
        su postgres -c "createdb -O vbapps $1"
    psql -h localhost -U vbapps -d "$1" -tAc "SELECT to_regclass('$3')" | grep -q "$3" ||
        psql -q -h localhost -U vbapps -d "$1" -v ON_ERROR_STOP=1 -f "$2"
}
load donordb DonorDB.sql donor
load basicpay basicPay.sql pay
