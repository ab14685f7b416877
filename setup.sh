#!/usr/bin/env bash
# Installs what ACDS needs (run as root), starts PostgreSQL and makes database $1 (default
# acds_test), owned by role acds with password acds, from src/OrderH.sql when it is not there yet.
set -e
cd "$(dirname "$0")"
db=${1:-acds_test}
apt-get update -qq
DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb postgresql >/dev/null
pg_ctlcluster 15 main start >/dev/null 2>&1 || true
until pg_isready -q -h localhost; do sleep 1; done
su postgres -c "createuser acds" 2>/dev/null || true
su postgres -c "psql -qc \"ALTER ROLE acds PASSWORD 'acds'\""
if su postgres -c "createdb -E UTF8 -T template0 -O acds $db" 2>/dev/null; then
    PGPASSWORD=acds psql -q -h localhost -U acds -d "$db" -f src/OrderH.sql
fi
