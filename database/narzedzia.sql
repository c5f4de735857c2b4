-- VelveZo: tools (menu Narzędzia) - backup of the company database.
--
-- dbo.fk_backup_wykonaj writes a restorable copy of every table of schema dbo into one plain SQL file
-- in the server folder set in konfiguracja.katalog_archiwizacji:
--   <folder>/<database>_<yyyymmdd_hhmiss>.sql
-- To restore: create a company database with database/create.sh <name>, then run the file in it,
-- e.g. psql -d <name> -f <file> (as its owner). The file empties the tables (seed rows included),
-- inserts every row again (referenced tables first) and moves the identity counters
-- past the loaded ids.
-- Writing a server file needs the role pg_write_server_files for the owner of this function (the
-- database owner); the function runs with its owner's rights, so every program user may start it
-- (the program checks the right NARZEDZIA_BACKUP). Progress goes out as notices. Returns 1.

-- one value as an SQL literal on one line (NULL, or E'...' with backslash escapes)
CREATE FUNCTION dbo.fk_backup_literal(wartosc text) RETURNS text
    LANGUAGE sql IMMUTABLE
    AS $$
    SELECT CASE WHEN wartosc IS NULL THEN 'NULL'
                ELSE 'E''' || replace(replace(replace(replace(replace(replace(wartosc,
                        '\', '\\'), '''', '\'''), E'\n', '\n'), E'\r', '\r'), E'\x1e', '\x1e'), E'\x1f', '\x1f') || '''' END
    $$;

CREATE FUNCTION dbo.fk_backup_wykonaj() RETURNS integer
    LANGUAGE plpgsql SECURITY DEFINER
    SET search_path = dbo, public
    AS $$
DECLARE
    katalog text;
    plik text;
    t record;
    kolumny text;
    wyrazenie text;
    n bigint;
    razem bigint := 0;
BEGIN
    katalog := rtrim(trim(coalesce((SELECT k.wartosc FROM dbo.konfiguracja k
                                     WHERE k.klucz = 'katalog_archiwizacji'::char(32)), '')), '/\');
    IF katalog = '' THEN
        RAISE EXCEPTION '%', 'Nie określono w konfiguracji folderu archiwizacji.' USING ERRCODE = 'VZ151';
    END IF;
    plik := katalog || '/' || current_database() || '_' || to_char(clock_timestamp(), 'YYYYMMDD_HH24MISS') || '.sql';
    RAISE NOTICE '%', 'Archiwizacja bazy danych ' || current_database() || ' do pliku ' || plik;

    IF to_regclass('pg_temp.fk_backup_linie') IS NOT NULL THEN
        DROP TABLE pg_temp.fk_backup_linie;
    END IF;
    CREATE TEMP TABLE fk_backup_linie (n bigserial, linia text NOT NULL);
    INSERT INTO fk_backup_linie (linia) VALUES
        ('-- VelveZo: kopia bazy danych ' || current_database() || ' z ' || to_char(clock_timestamp(), 'YYYY-MM-DD HH24:MI:SS')),
        ('-- Odtworzenie: utworzyc baze (database/create.sh <nazwa>), potem psql -d <nazwa> -f <ten plik>'),
        ('SET client_encoding = ''UTF8'';'),
        ('SET search_path = dbo, public;'),
        ('BEGIN;');
    INSERT INTO fk_backup_linie (linia)
    SELECT 'TRUNCATE ' || string_agg('dbo.' || quote_ident(c.relname), ', ' ORDER BY c.relname) || ' RESTART IDENTITY CASCADE;'
      FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
     WHERE s.nspname = 'dbo' AND c.relkind = 'r';
    -- the rows go back as they were, closed months included: the tables' own checks stay off meanwhile
    INSERT INTO fk_backup_linie (linia)
    SELECT format('ALTER TABLE dbo.%I DISABLE TRIGGER USER;', c.relname)
      FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
     WHERE s.nspname = 'dbo' AND c.relkind = 'r' ORDER BY c.relname;

    -- referenced tables first (a table's level is one more than the levels of the tables it refers to)
    FOR t IN WITH RECURSIVE tabele AS (
                  SELECT c.oid, c.relname FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
                   WHERE s.nspname = 'dbo' AND c.relkind = 'r'),
              zaleznosci AS (
                  SELECT DISTINCT k.conrelid AS tabela, k.confrelid AS wskazana FROM pg_constraint k
                   WHERE k.contype = 'f' AND k.conrelid <> k.confrelid AND k.conrelid IN (SELECT oid FROM tabele)),
              poziomy (oid, poziom) AS (
                  SELECT oid, 0 FROM tabele
                  UNION ALL
                  SELECT z.tabela, p.poziom + 1 FROM zaleznosci z JOIN poziomy p ON p.oid = z.wskazana WHERE p.poziom < 50)
             SELECT tb.oid, tb.relname, max(p.poziom) AS poziom
               FROM tabele tb JOIN poziomy p ON p.oid = tb.oid
              GROUP BY tb.oid, tb.relname ORDER BY 3, 2 LOOP
        SELECT string_agg(quote_ident(a.attname), ', ' ORDER BY a.attnum),
               string_agg(format('dbo.fk_backup_literal(%I::text)', a.attname), ' || '', '' || ' ORDER BY a.attnum)
          INTO kolumny, wyrazenie
          FROM pg_attribute a
         WHERE a.attrelid = t.oid AND a.attnum > 0 AND NOT a.attisdropped AND a.attgenerated = '';
        EXECUTE format('INSERT INTO fk_backup_linie (linia) SELECT %L || %s || '');'' FROM dbo.%I ORDER BY 1',
                       format('INSERT INTO dbo.%I (%s) VALUES (', t.relname, kolumny), wyrazenie, t.relname);
        GET DIAGNOSTICS n = ROW_COUNT;
        razem := razem + n;
        RAISE NOTICE '%', 'Tabela ' || t.relname || ': ' || n || ' wierszy';
    END LOOP;

    -- identity counters continue after the loaded ids
    INSERT INTO fk_backup_linie (linia)
    SELECT format('SELECT setval(pg_get_serial_sequence(%L, %L), coalesce((SELECT max(%I) FROM dbo.%I), 0) + 1, false);',
                  'dbo.' || quote_ident(c.relname), a.attname, a.attname, c.relname)
      FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
      JOIN pg_attribute a ON a.attrelid = c.oid AND a.attnum > 0 AND NOT a.attisdropped
     WHERE s.nspname = 'dbo' AND c.relkind = 'r' AND (a.attidentity <> '' OR pg_get_serial_sequence('dbo.' || quote_ident(c.relname), a.attname) IS NOT NULL)
     ORDER BY c.relname, a.attnum;
    INSERT INTO fk_backup_linie (linia)
    SELECT format('ALTER TABLE dbo.%I ENABLE TRIGGER USER;', c.relname)
      FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
     WHERE s.nspname = 'dbo' AND c.relkind = 'r' ORDER BY c.relname;
    INSERT INTO fk_backup_linie (linia) VALUES ('COMMIT;');

    -- csv with separator and quote characters the lines never hold writes every line as it is
    EXECUTE format('COPY (SELECT linia FROM fk_backup_linie ORDER BY n) TO %L WITH (FORMAT csv, DELIMITER E''\x1f'', QUOTE E''\x1e'')', plik);
    DROP TABLE fk_backup_linie;
    RAISE NOTICE '%', 'Zapisano ' || razem || ' wierszy. Archiwum: ' || plik;
    RETURN 1;
END
$$;
