#!/bin/sh
# Adds a sign-in (PostgreSQL role with LOGIN) for a VelveZo company database, as a DBA creates a
# server login and database user on SQL Server:
#   add-login.sh <database> <login> <password>      (run as root)
# The login becomes a member of the database owner's role, so it can use the company objects;
# what it may do in the program is decided by the uzytkownicy / grupy_uprawnien rows.
set -e
DB="$1"; LOGIN="$2"; PASSWORD="$3"
if [ -z "$DB" ] || [ -z "$LOGIN" ] || [ -z "$PASSWORD" ]; then
    echo "usage: $0 <database> <login> <password>" >&2; exit 2
fi
DIR="$(cd "$(dirname "$0")" && pwd)"
"$DIR/start-postgres.sh"
runuser -u postgres -- psql -X -q -v ON_ERROR_STOP=1 -d "$DB" -v login="$LOGIN" -v pw="$PASSWORD" <<'SQL'
SELECT format('CREATE ROLE %I LOGIN PASSWORD %L', :'login', :'pw')
 WHERE NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = :'login') \gexec
SELECT format('ALTER ROLE %I LOGIN PASSWORD %L', :'login', :'pw') \gexec
SELECT format('GRANT %I TO %I', r.rolname, :'login')
  FROM pg_database d JOIN pg_roles r ON r.oid = d.datdba
 WHERE d.datname = current_database() AND r.rolname <> :'login' \gexec
SQL
echo "login $LOGIN can sign in to $DB"
