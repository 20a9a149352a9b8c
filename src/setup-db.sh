#!/bin/bash
# Creates the role and the database "security" on the local PostgreSQL, anew, and loads schema.sql.
# Run as root with the server started.
set -e
cd "$(dirname "$0")"
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'SQL'
DROP DATABASE IF EXISTS security;
DROP ROLE IF EXISTS security;
CREATE ROLE security LOGIN PASSWORD 'security';
CREATE DATABASE security OWNER security;
SQL
PGPASSWORD=security psql -q -v ON_ERROR_STOP=1 -h localhost -U security -d security -f schema.sql
