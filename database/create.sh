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

# Posting schemes 03 and 06 (dekretowanie.sql) read the database of another program (register
# bazy) on this same server. A login without superuser can not open dblink without a password, so
# postgres itself (no SET ROLE) makes dblink and one reader per program: SECURITY DEFINER, owned
# by postgres, connecting by dbname over the local socket (peer authentication as postgres) and
# running one fixed query on that program's table. Only the login may call them. The registered
# databases are read as postgres: register only the other programs' databases.
psql_admin -d "$DB" -v login="$LOGIN" <<'SQL'
CREATE EXTENSION IF NOT EXISTS dblink SCHEMA public;
-- payroll (Płace): the amounts of the payroll lists (stubs/ProgramyZewnetrzne/place.sql)
CREATE FUNCTION dbo.fk_dekretowanie_czytaj_place(baza text)
    RETURNS TABLE (numer_karty integer, numer_listy varchar(20), data_wyplaty timestamp, operacja varchar(20),
                   zaklad varchar(5), wydzial varchar(5), dzial varchar(5), skladnik varchar(50), kwota numeric(15,2))
    LANGUAGE sql STABLE SECURITY DEFINER SET search_path = pg_catalog, public
    AS $$
    SELECT * FROM public.dblink(
        'dbname=''' || replace(replace($1, '\', '\\'), '''', '\''') || ''' port=' || current_setting('port'),
        'SELECT numer_karty, numer_listy, data_wyplaty, operacja, zaklad, wydzial, dzial, skladnik, kwota FROM dbo.wyplaty')
        AS w (numer_karty integer, numer_listy varchar(20), data_wyplaty timestamp, operacja varchar(20),
              zaklad varchar(5), wydzial varchar(5), dzial varchar(5), skladnik varchar(50), kwota numeric(15,2))
$$;
-- fixed-asset books (WinSrt): their documents (stubs/ProgramyZewnetrzne/srt.sql)
CREATE FUNCTION dbo.fk_dekretowanie_czytaj_srt(baza text)
    RETURNS TABLE (kod_dokumentu varchar(20), numer_dokumentu varchar(20), data_dokumentu timestamp, kwota numeric(15,2))
    LANGUAGE sql STABLE SECURITY DEFINER SET search_path = pg_catalog, public
    AS $$
    SELECT * FROM public.dblink(
        'dbname=''' || replace(replace($1, '\', '\\'), '''', '\''') || ''' port=' || current_setting('port'),
        'SELECT kod_dokumentu, numer_dokumentu, data_dokumentu, kwota FROM dbo.dokumenty')
        AS s (kod_dokumentu varchar(20), numer_dokumentu varchar(20), data_dokumentu timestamp, kwota numeric(15,2))
$$;
REVOKE ALL ON FUNCTION dbo.fk_dekretowanie_czytaj_place(text), dbo.fk_dekretowanie_czytaj_srt(text) FROM PUBLIC;
GRANT EXECUTE ON FUNCTION dbo.fk_dekretowanie_czytaj_place(text), dbo.fk_dekretowanie_czytaj_srt(text) TO :"login";
-- sp_password (core.sql) sets a login's password through this one: only a superuser may alter
-- another role, so postgres owns it. It reads only the catalogs and sets the password of a login
-- of this database (the owner or a member of its role, as add-login.sh makes them), never of a
-- superuser; the name is taken as it is or in lower case, as the SQL Server stand-in signs in.
CREATE FUNCTION dbo.fk_uprawnienia_zmien_haslo(login text, haslo text) RETURNS void
    LANGUAGE plpgsql SECURITY DEFINER SET search_path = pg_catalog, pg_temp
    AS $$
DECLARE
    v_rola name;
BEGIN
    SELECT r.rolname INTO v_rola FROM pg_roles r, pg_database d
     WHERE r.rolname IN (login, lower(login)) AND NOT r.rolsuper
       AND d.datname = current_database() AND pg_has_role(r.oid, d.datdba, 'MEMBER')
     ORDER BY r.rolname = login DESC LIMIT 1;
    IF v_rola IS NULL OR coalesce(haslo, '') = '' THEN
        RAISE EXCEPTION '%', 'Nie można zmienić hasła tego konta!' USING ERRCODE = 'VZ151';
    END IF;
    EXECUTE format('ALTER ROLE %I PASSWORD %L', v_rola, haslo);
END $$;
REVOKE ALL ON FUNCTION dbo.fk_uprawnienia_zmien_haslo(text, text) FROM PUBLIC;
GRANT EXECUTE ON FUNCTION dbo.fk_uprawnienia_zmien_haslo(text, text) TO :"login";
SQL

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
