#!/usr/bin/env bash
# Stand-in for the Oracle database behind "Dsn=GE-Draviria_SQLverOfOracle", which is not to be had
# here: starts Debian's PostgreSQL, makes the table the Oracle select command reads
# (GEPSVTOOLSD.MI2K_ORCL_TOOL_RECONCILE: CONTAINER, LOCATION) and installs the system ODBC DSN of
# that name (odbc.ini beside this file, psqlODBC's "PostgreSQL Unicode" driver). Run as root; it
# can be run again.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
cluster=$(pg_lsclusters -h | awk 'NR==1 {print $1" "$2}')
pg_ctlcluster $cluster start 2>/dev/null || true
until pg_isready -q -h localhost; do sleep 1; done
cd /tmp
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
SELECT 'CREATE ROLE oracle_standin LOGIN PASSWORD ''oracle_standin''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'oracle_standin')\gexec
SELECT 'CREATE DATABASE oracle_standin OWNER oracle_standin' WHERE NOT EXISTS (SELECT FROM pg_database WHERE datname = 'oracle_standin')\gexec
SQL
PGOPTIONS="-c client_min_messages=warning" PGPASSWORD=oracle_standin psql -q -v ON_ERROR_STOP=1 -h localhost -U oracle_standin oracle_standin <<'SQL'
CREATE SCHEMA IF NOT EXISTS GEPSVTOOLSD;
CREATE TABLE IF NOT EXISTS GEPSVTOOLSD.MI2K_ORCL_TOOL_RECONCILE (CONTAINER VARCHAR(50) PRIMARY KEY, LOCATION VARCHAR(100));
SQL
odbcinst -i -s -l -f "$here/odbc.ini"
