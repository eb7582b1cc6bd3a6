#!/usr/bin/env bash
# Installs what is missing (Mono, libgdiplus, PostgreSQL), starts PostgreSQL, makes the role and the
# database that the connection string "Shopaid" names, and loads db/schema.sql. Safe to run twice.
set -euo pipefail
cd "$(dirname "$0")"

missing=()
for package in mono-devel libgdiplus postgresql; do
    dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y "${missing[@]}"
fi

service postgresql start

as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -tAc "$1"; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'fennoren'")" = 1 ] ||
    as_postgres "CREATE ROLE fennoren LOGIN PASSWORD 'fennoren'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'fennoren'")" = 1 ] ||
    as_postgres "CREATE DATABASE fennoren OWNER fennoren"

PGPASSWORD=fennoren PGOPTIONS="-c client_min_messages=warning" psql -v ON_ERROR_STOP=1 -q -h localhost -U fennoren -d fennoren -f schema.sql
