#!/bin/bash
# Installs PostgreSQL if missing, starts it on this machine (localhost:5432) and creates the
# School database (user school, password school) with the schema of School.sql when it is not
# there yet. Safe to call again. Needs root (or sudo).
set -e
DIR="$(cd "$(dirname "$0")" && pwd)"
SUDO=; [ "$(id -u)" = 0 ] || SUDO=sudo
if ! ls /usr/lib/postgresql/*/bin/pg_ctl >/dev/null 2>&1; then
    $SUDO apt-get update -qq
    $SUDO env DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null
fi
V=$(ls /usr/lib/postgresql | sort -V | tail -1)
pg_lsclusters -h | grep -q "^$V main " || $SUDO pg_createcluster "$V" main >/dev/null
pg_lsclusters -h | grep -q "^$V main .* online" || $SUDO pg_ctlcluster "$V" main start
for i in $(seq 30); do pg_isready -q -h localhost && break; sleep 1; done
cd /tmp
PSQL="$SUDO runuser -u postgres -- psql -qtA"
[ "$($PSQL -c "SELECT 1 FROM pg_roles WHERE rolname = 'school'")" = 1 ] ||
    $PSQL -c "CREATE ROLE school LOGIN PASSWORD 'school'"
[ "$($PSQL -c "SELECT 1 FROM pg_database WHERE datname = 'School'")" = 1 ] ||
    $PSQL -c "CREATE DATABASE \"School\" OWNER school ENCODING 'UTF8' TEMPLATE template0"
export PGPASSWORD=school PGCLIENTENCODING=UTF8
if [ "$1" = --reset ] || [ "$(psql -qtA -h localhost -U school -d School -c "SELECT to_regclass('dbo.teacher') IS NOT NULL")" != t ]; then
    psql -q -h localhost -U school -d School -v ON_ERROR_STOP=1 -f "$DIR/School.sql"
fi
