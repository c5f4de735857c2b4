#!/bin/sh
# Creates a fresh VelveZo company database in the local PostgreSQL:
#   create.sh <database> [login] [password]      (run as root; default login admin / admin)
# The login (a PostgreSQL role with LOGIN) owns the database. An existing database of that name
# is dropped first. Loads tables.sql, tsql_compat.sql, core.sql, every other *.sql in name
# order, then seed.sql; stops on the first error.
set -e
DB="$1"
LOGIN="${2:-admin}"
PASSWORD="${3:-admin}"
if [ -z "$DB" ]; then echo "usage: $0 <database> [login] [password]" >&2; exit 2; fi
DIR="$(cd "$(dirname "$0")" && pwd)"

"$DIR/start-postgres.sh"

as_postgres() { runuser -u postgres -- "$@"; }
psql_admin() { as_postgres psql -X -q -v ON_ERROR_STOP=1 "$@"; }

psql_admin -d postgres -v db="$DB" -v login="$LOGIN" -v pw="$PASSWORD" <<'SQL'
SELECT format('CREATE ROLE %I LOGIN PASSWORD %L', :'login', :'pw')
 WHERE NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = :'login') \gexec
SELECT format('ALTER ROLE %I LOGIN PASSWORD %L', :'login', :'pw') \gexec
-- the backup procedure writes its file into the server folder katalog_archiwizacji
SELECT format('GRANT pg_write_server_files TO %I', :'login') \gexec
SELECT format('DROP DATABASE IF EXISTS %I WITH (FORCE)', :'db') \gexec
SELECT format('CREATE DATABASE %I OWNER %I ENCODING %L TEMPLATE template0', :'db', :'login', 'UTF8') \gexec
SELECT format('ALTER DATABASE %I SET search_path = dbo, public', :'db') \gexec
SQL

# load the scripts as the owner, so every object belongs to the login
load() {
    echo "loading $(basename "$1")"
    as_postgres psql -X -q -v ON_ERROR_STOP=1 -d "$DB" \
        -c "SET ROLE \"$LOGIN\"" -c "SET search_path = dbo, public" -f "$1"
}
load "$DIR/tables.sql"
load "$DIR/tsql_compat.sql"
load "$DIR/core.sql"
for f in $(ls "$DIR"/*.sql | sort); do
    case "$(basename "$f")" in
        tables.sql|tsql_compat.sql|core.sql|seed.sql) ;;
        *) load "$f" ;;
    esac
done
load "$DIR/seed.sql"
echo "database $DB ready (login $LOGIN)"
