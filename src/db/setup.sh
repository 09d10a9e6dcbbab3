#!/usr/bin/env bash
# Installs PostgreSQL when missing, starts it and loads the schema and seed (database h2182mt,
# role h2182mt on localhost, as the settings file INI/初期設定.xml names them).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
if ! ls /usr/lib/postgresql/*/bin/postgres >/dev/null 2>&1; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y postgresql
fi
ver=$(ls /usr/lib/postgresql | sort -V | tail -n 1)
pg_lsclusters -h | grep -q "^$ver main" || pg_createcluster "$ver" main
# A socket lock left by a postgres that no longer runs (a restored machine) blocks the start
# when its PID now belongs to another process: drop it unless that PID is a postgres.
lock=/var/run/postgresql/.s.PGSQL.$(pg_conftool -s "$ver" main show port).lock
pid=$(head -n 1 "$lock" 2>/dev/null || true)
if [ -n "$pid" ] && [ "$(cat "/proc/$pid/comm" 2>/dev/null)" != postgres ]; then rm -f "$lock"; fi
pg_ctlcluster "$ver" main start 2>/dev/null || pg_ctlcluster "$ver" main status >/dev/null
cd /tmp
su postgres -c "psql -qtc \"SELECT 1 FROM pg_roles WHERE rolname = 'h2182mt'\"" | grep -q 1 ||
  su postgres -c "psql -qc \"CREATE ROLE h2182mt LOGIN PASSWORD 'h2182mt'\""
su postgres -c "psql -qtc \"SELECT 1 FROM pg_database WHERE datname = 'h2182mt'\"" | grep -q 1 ||
  su postgres -c "psql -qc \"CREATE DATABASE h2182mt OWNER h2182mt\""
PGPASSWORD=h2182mt psql -q -v ON_ERROR_STOP=1 -h localhost -U h2182mt -d h2182mt -f "$here/schema.sql" -f "$here/seed.sql"
