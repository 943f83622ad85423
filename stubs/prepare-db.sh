#!/bin/sh
# Prepares the stand-in database: starts PostgreSQL 15, creates the shopaid role and database
# when they are missing, and loads shopaid.sql (schema, functions and the sample order).
set -e
cd "$(dirname "$0")"
pg_ctlcluster 15 main status >/dev/null 2>&1 || pg_ctlcluster 15 main start
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'SQL'
SELECT 'CREATE ROLE shopaid LOGIN PASSWORD ''shopaid''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid') \gexec
SELECT 'CREATE DATABASE shopaid OWNER shopaid' WHERE NOT EXISTS (SELECT FROM pg_database WHERE datname = 'shopaid') \gexec
SQL
PGPASSWORD=shopaid psql -q -v ON_ERROR_STOP=1 -h localhost -U shopaid -d shopaid -f shopaid.sql
