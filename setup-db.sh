#!/bin/bash
# Starts PostgreSQL and makes the role ucontacts, the databases named (ubusiness when none is)
# and their table "tbl contacts", each only when missing.
set -e
cd "$(dirname "$0")"
# A server killed just before (a session that stopped) holds its lock files for some seconds.
for attempt in 1 2 3 4 5 6 7 8 9 10; do
    service postgresql start >/dev/null && break
    [ "$attempt" -lt 10 ] || exit 1
    sleep 2
done
until pg_isready -q -h localhost; do sleep 1; done
as_postgres() { (cd / && runuser -u postgres -- psql -qAt -v ON_ERROR_STOP=1 "$@"); }
[ "$(as_postgres -c "SELECT 1 FROM pg_roles WHERE rolname = 'ucontacts'")" = 1 ] ||
    as_postgres -c "CREATE ROLE ucontacts LOGIN PASSWORD 'ucontacts'"
for db in "${@:-ubusiness}"; do
    as_postgres -l | cut -d '|' -f 1 | grep -qx "$db" ||
        as_postgres -c "CREATE DATABASE \"$db\" OWNER ucontacts"
    PGPASSWORD=ucontacts PGOPTIONS='-c client_min_messages=warning' \
        psql -q -v ON_ERROR_STOP=1 -h localhost -U ucontacts -d "$db" -f src/uBusiness.sql
done
