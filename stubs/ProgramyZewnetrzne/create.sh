#!/bin/sh
# Stand-in for the databases of the other programs the posting schemes read (Płace: place.sql,
# WinSrt: srt.sql): creates a fresh PostgreSQL database with both tables, empty, owned by the login.
#   create.sh <database> [login]      (run as root; default login admin, which must exist)
# An existing database of that name is dropped first. Register it in "Bazy" (bazy.baza).
set -e
DB="$1"
LOGIN="${2:-admin}"
if [ -z "$DB" ]; then echo "usage: $0 <database> [login]" >&2; exit 2; fi
DIR="$(cd "$(dirname "$0")" && pwd)"

"$DIR/../../database/start-postgres.sh"

as_postgres() { runuser -u postgres -- env PGOPTIONS=--client-min-messages=warning "$@"; }
as_postgres psql -X -q -v ON_ERROR_STOP=1 -d postgres -v db="$DB" -v login="$LOGIN" <<'SQL'
SELECT format('DROP DATABASE IF EXISTS %I WITH (FORCE)', :'db') \gexec
SELECT format('CREATE DATABASE %I OWNER %I ENCODING %L TEMPLATE template0', :'db', :'login', 'UTF8') \gexec
SQL
for f in place.sql srt.sql; do
    as_postgres psql -X -q -v ON_ERROR_STOP=1 -d "$DB" -c "SET ROLE \"$LOGIN\"" -f "$DIR/$f"
done
echo "database $DB ready (login $LOGIN)"
