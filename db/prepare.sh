#!/usr/bin/env bash
# Prepares the local PostgreSQL database that the App.config files name: starts the server when it
# is down, creates the role and the database when they are missing and loads the schema.
set -euo pipefail
cd "$(dirname "$0")"
read -r version cluster status <<<"$(pg_lsclusters --no-header | awk 'NR == 1 { print $1, $2, $4 }')"
if [ "$status" != online ]; then pg_ctlcluster "$version" "$cluster" start; fi
as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -qtA "$@"; }
if [ -z "$(as_postgres -c "SELECT 1 FROM pg_roles WHERE rolname = 'shopaid'")" ]; then
    as_postgres -c "CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'"
fi
if [ -z "$(as_postgres -c "SELECT 1 FROM pg_database WHERE datname = 'shopaid'")" ]; then
    as_postgres -c "CREATE DATABASE shopaid OWNER shopaid"
fi
PGPASSWORD=shopaid PGOPTIONS="-c client_min_messages=warning" psql -h localhost -U shopaid -d shopaid -v ON_ERROR_STOP=1 -q -f schema.sql
