-- VelveZo: automatic posting (dekretowanie) and posting templates.
-- Called by DataSetDekretowanieTableAdapters (src/DataSetDekretowanieTableAdapters/*).
--
-- Posting schemes ("dekrety") are functions named
--   fk_dekretowanie_wykonaj_dekret_NN              classic scheme over a date range
--   fk_dekretowanie_wykonaj_dekret_przyrostowy_NN  scheme for incremental re-posting (fills referencje)
--   fk_dekretowanie_wykonaj_dekret_offline_NN      scheme that reads a bank statement text
--   fk_dekretowanie_wykonaj_import_NN              import of account attributes
-- and carry their title as COMMENT ON FUNCTION; the view fk_dekretowanie_wykaz_dekretow lists them.
-- A scheme writes its postings into the buffer fk_dekretowanie_bufor under one
-- data_wykonania_dekretu; one buffer row is one posting pair (konto_wn / konto_ma, kwota), the
-- rows of one document share pozycja (and referencje).
-- Bank statement texts are parsed by the function named in rachunki_bankowe.procedura_importu
-- (fk_dekretowanie_import_wyciagu_*), see fk_dekretowanie_import_wyciagu_csv.
--
-- Place types (miejsca.typ_miejsca, Stale.TypMiejsca): 1 faktury, 2 place, 3 AD dla DOS,
-- 5 dokumenty kasowe, 6 WinSrt. Element types (elementy.typ_elementu): 1 kwota, 2 tresc,
-- 3 uwagi, 4 warunek.

SET search_path = dbo, public;

-- ---------------------------------------------------------------- elements of posting patterns
-- The symbols are what the template procedures below understand. The first element of each type
-- (lowest id) is the form's default (ScalarQuery_domyslna_wartosc).
INSERT INTO dbo.elementy (typ_miejsca, typ_elementu, symbol_elementu, nazwa_elementu)
SELECT v.typ_miejsca, v.typ_elementu, v.symbol_elementu, v.nazwa_elementu
FROM (VALUES
    -- faktury zakupu i sprzedazy (szablon 01)
    (1, 1, 'Netto',              'Wartość netto faktury'),
    (1, 1, 'Vat',                'Kwota VAT faktury'),
    (1, 1, 'Brutto',             'Wartość brutto faktury'),
    (1, 1, 'Detaliczna',         'Wartość w cenach detalicznych'),
    (1, 1, 'Marza',              'Marża: detaliczna - brutto'),
    (1, 1, 'Wartosc',            'Wartość dokumentu'),
    (1, 2, 'Numer faktury',      'Numer faktury'),
    (1, 2, 'Dokument',           'Symbol dokumentu'),
    (1, 2, 'Operacja',           'Nazwa operacji'),
    (1, 3, 'Uwagi',              'Uwagi'),
    (1, 3, 'Dotyczy faktury',    'Dotyczy faktury'),
    (1, 3, 'Numer faktury',      'Numer faktury'),
    (1, 4, 'Zawsze',             'Pozycja zawsze księgowana'),
    (1, 4, 'Kwota niezerowa',    'Tylko gdy kwota różna od zera'),
    (1, 4, 'Kwota dodatnia',     'Tylko gdy kwota większa od zera'),
    (1, 4, 'Kwota ujemna',       'Tylko gdy kwota mniejsza od zera'),
    -- dokumenty kasowe (szablon 02)
    (5, 1, 'Kwota',              'Kwota pozycji (w złotych)'),
    (5, 1, 'Odsetki',            'Odsetki pozycji (w złotych)'),
    (5, 1, 'Razem',              'Kwota i odsetki pozycji (w złotych)'),
    (5, 1, 'Kwota waluty',       'Kwota pozycji w walucie'),
    (5, 1, 'Odsetki w walucie',  'Odsetki pozycji w walucie'),
    (5, 2, 'Treść',              'Treść pozycji'),
    (5, 2, 'Operacja',           'Nazwa operacji'),
    (5, 3, 'Uwagi',              'Uwagi pozycji'),
    (5, 3, 'Treść',              'Treść pozycji'),
    (5, 4, 'Zawsze',             'Pozycja zawsze księgowana'),
    (5, 4, 'Kwota niezerowa',    'Tylko gdy kwota różna od zera'),
    (5, 4, 'Kwota dodatnia',     'Tylko gdy kwota większa od zera'),
    (5, 4, 'Kwota ujemna',       'Tylko gdy kwota mniejsza od zera'),
    -- place, AD dla DOS, WinSrt (schemes of other programs)
    (2, 1, 'Kwota',              'Kwota składnika'),
    (2, 2, 'Składnik',           'Nazwa składnika'),
    (2, 3, 'Uwagi',              'Uwagi'),
    (2, 4, 'Zawsze',             'Pozycja zawsze księgowana'),
    (2, 4, 'Kwota niezerowa',    'Tylko gdy kwota różna od zera'),
    (3, 1, 'Kwota',              'Kwota'),
    (3, 2, 'Treść',              'Treść'),
    (3, 3, 'Uwagi',              'Uwagi'),
    (3, 4, 'Zawsze',             'Pozycja zawsze księgowana'),
    (6, 1, 'Kwota',              'Kwota'),
    (6, 2, 'Treść',              'Treść'),
    (6, 3, 'Uwagi',              'Uwagi'),
    (6, 4, 'Zawsze',             'Pozycja zawsze księgowana'),
    (6, 4, 'Kwota niezerowa',    'Tylko gdy kwota różna od zera')
) AS v (typ_miejsca, typ_elementu, symbol_elementu, nazwa_elementu)
WHERE NOT EXISTS (SELECT 1 FROM dbo.elementy e
                  WHERE e.typ_miejsca = v.typ_miejsca AND e.typ_elementu = v.typ_elementu
                    AND e.symbol_elementu = v.symbol_elementu);

-- Does a line with this condition element and amount get posted?
CREATE FUNCTION dbo.fk_dekretowanie_warunek(symbol_warunku text, kwota numeric) RETURNS boolean
    LANGUAGE sql IMMUTABLE
    AS $$
    SELECT CASE coalesce(symbol_warunku, '')
               WHEN 'Kwota niezerowa' THEN coalesce(kwota, 0) <> 0
               WHEN 'Kwota dodatnia'  THEN coalesce(kwota, 0) > 0
               WHEN 'Kwota ujemna'    THEN coalesce(kwota, 0) < 0
               ELSE true
           END
$$;

-- Account of a pattern line: XX -> infix of the place, YY -> infix of the posting order,
-- KONTRAHENT / KOSZTY / PRACOWNIK -> the accounts entered in the template.
CREATE FUNCTION dbo.fk_dekretowanie_konto_wzorca(konto text, infiks_xx text, infiks_yy text,
        konto_kontrahenta text, konto_kosztow text, konto_pracownika text) RETURNS text
    LANGUAGE sql IMMUTABLE
    AS $$
    SELECT replace(replace(replace(
               CASE WHEN coalesce(infiks_yy, '') <> '' THEN
                   replace(CASE WHEN coalesce(infiks_xx, '') <> '' THEN replace(konto, 'XX', infiks_xx) ELSE konto END, 'YY', infiks_yy)
               ELSE CASE WHEN coalesce(infiks_xx, '') <> '' THEN replace(konto, 'XX', infiks_xx) ELSE konto END END,
           'KONTRAHENT', coalesce(konto_kontrahenta, 'KONTRAHENT')),
           'KOSZTY', coalesce(konto_kosztow, 'KOSZTY')),
           'PRACOWNIK', coalesce(konto_pracownika, 'PRACOWNIK'))
$$;

-- ---------------------------------------------------------------- scheme list
CREATE VIEW dbo.fk_dekretowanie_wykaz_dekretow AS
SELECT CAST(coalesce(obj_description(p.oid, 'pg_proc'), p.proname) AS varchar(100)) AS tytul,
       CAST(p.proname AS varchar(128)) AS nazwa,
       CAST(CASE
                WHEN p.proname ~ '^fk_dekretowanie_wykonaj_dekret_offline_[0-9]+$' THEN 'wyciag'
                WHEN p.proname ~ '^fk_dekretowanie_wykonaj_dekret_przyrostowy_[0-9]+$' THEN 'przyrostowy'
                WHEN p.proname ~ '^fk_dekretowanie_wykonaj_dekret_[0-9]+$' THEN 'dekret'
                ELSE 'atrybuty'
            END AS text) AS rodzaj
FROM pg_catalog.pg_proc p
JOIN pg_catalog.pg_namespace n ON n.oid = p.pronamespace
WHERE n.nspname = 'dbo'
  AND (p.proname ~ '^fk_dekretowanie_wykonaj_dekret_((offline|przyrostowy)_)?[0-9]+$'
       OR p.proname ~ '^fk_dekretowanie_wykonaj_import_[0-9]+$');

-- A new key for one run of a scheme: whole seconds (it travels as SQL Server datetime), unique
-- among the buffers.
CREATE FUNCTION dbo.fk_dekretowanie_nowa_data_wykonania() RETURNS timestamp
    LANGUAGE plpgsql
    AS $$
DECLARE
    d timestamp := date_trunc('second', localtimestamp);
BEGIN
    LOCK TABLE dbo.fk_dekretowanie_bufor IN SHARE ROW EXCLUSIVE MODE;
    WHILE EXISTS (SELECT 1 FROM dbo.fk_dekretowanie_bufor b WHERE b.data_wykonania_dekretu = d)
       OR EXISTS (SELECT 1 FROM dbo.fk_dekretowanie_bufor_atrybuty a WHERE a.data_wykonania_dekretu = d) LOOP
        d := d + interval '1 second';
    END LOOP;
    RETURN d;
END
$$;

CREATE FUNCTION dbo.fk_dekretowanie_sprawdz_nazwe(nazwa text, rodzaj text) RETURNS void
    LANGUAGE plpgsql
    AS $$
BEGIN
    IF NOT EXISTS (SELECT 1 FROM dbo.fk_dekretowanie_wykaz_dekretow w
                   WHERE w.nazwa = fk_dekretowanie_sprawdz_nazwe.nazwa AND w.rodzaj = ANY (string_to_array(fk_dekretowanie_sprawdz_nazwe.rodzaj, ','))) THEN
        RAISE EXCEPTION '%', 'Nieznany algorytm dekretowania: ' || coalesce(nazwa, '') USING ERRCODE = 'VZ151';
    END IF;
END
$$;

-- ---------------------------------------------------------------- running a scheme into the buffer
-- FillBy_nazwa__data_od__data_do: runs the scheme, returns its buffer rows.
CREATE FUNCTION dbo.fk_dekretowanie_przygotuj_dekret(nazwa text, data_od timestamp, data_do timestamp)
    RETURNS SETOF dbo.fk_dekretowanie_bufor
    LANGUAGE plpgsql
    AS $$
DECLARE
    d timestamp;
BEGIN
    PERFORM dbo.fk_dekretowanie_sprawdz_nazwe(nazwa, 'dekret,przyrostowy');
    d := dbo.fk_dekretowanie_nowa_data_wykonania();
    EXECUTE format('SELECT dbo.%I($1, $2, $3)', nazwa) USING d, data_od, data_do;
    RETURN QUERY SELECT * FROM dbo.fk_dekretowanie_bufor b
                 WHERE b.data_wykonania_dekretu = d
                 ORDER BY b.pozycja, b.id_dekretowanie_bufor;
END
$$;

-- FillBy_nazwa__data__id_rachunek__wyciag: runs a statement scheme over the statement text.
CREATE FUNCTION dbo.fk_dekretowanie_przygotuj_dekret_wyciagu(nazwa text, data timestamp,
        id_rachunek_bankowy integer, wyciag text, kurs numeric)
    RETURNS SETOF dbo.fk_dekretowanie_bufor
    LANGUAGE plpgsql
    AS $$
DECLARE
    d timestamp;
BEGIN
    PERFORM dbo.fk_dekretowanie_sprawdz_nazwe(nazwa, 'wyciag');
    d := dbo.fk_dekretowanie_nowa_data_wykonania();
    EXECUTE format('SELECT dbo.%I($1, $2, $3, $4, $5)', nazwa) USING d, data, id_rachunek_bankowy, wyciag, kurs;
    RETURN QUERY SELECT * FROM dbo.fk_dekretowanie_bufor b
                 WHERE b.data_wykonania_dekretu = d
                 ORDER BY b.pozycja, b.id_dekretowanie_bufor;
END
$$;

-- ---------------------------------------------------------------- schemes 01, 02: VAT register invoices
-- Post the invoices of the sale (01) or purchase (02) VAT registers dated (data1) in the range
-- that have no document of their own (faktury.id_dokument NULL):
--   sale:     Wn counterparty / Ma 700 (netto), Wn counterparty / Ma 222 (VAT)
--   purchase: Wn 400 / Ma counterparty (netto),  Wn 221 / Ma counterparty (VAT)
-- Journal = the register's symbol; one document per invoice with referencje 'FV:<id_faktura>'.
-- tylko_nowe leaves out invoices whose document is already in the books (classic posting).
CREATE FUNCTION dbo.fk_dekretowanie_faktury_z_rejestrow(data_wykonania_dekretu timestamp,
        data_od timestamp, data_do timestamp, nazwa_dekretu text, typ_rejestru integer, tylko_nowe boolean) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n integer;
BEGIN
    INSERT INTO dbo.fk_dekretowanie_bufor (data_wykonania_dekretu, nazwa_dekretu, data_od, data_do,
        dziennik, slownik, info, pozycja, konto_wn, konto_ma, kwota, data, termin, podstawa, uwagi,
        nazwa_kontrahenta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe, kwota_waluty,
        operacja, referencje, komentarz, nazwa_operacji, waluta, kurs)
    SELECT fk_dekretowanie_faktury_z_rejestrow.data_wykonania_dekretu, fk_dekretowanie_faktury_z_rejestrow.nazwa_dekretu,
           fk_dekretowanie_faktury_z_rejestrow.data_od, fk_dekretowanie_faktury_z_rejestrow.data_do,
           r.rejestr, r.rejestr, left(f.numer_faktury, 30),
           dense_rank() OVER (ORDER BY f.data1, f.id_faktura)::integer,
           CASE WHEN r.typ_rejestru = 2 THEN k.konto ELSE s.konto END,
           CASE WHEN r.typ_rejestru = 2 THEN s.konto ELSE k.konto END,
           s.kwota, f.data1, f.data1, left(f.numer_faktury, 20), left(f.dotyczy_faktury, 60),
           k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip, k.konto_bankowe, 0,
           CASE WHEN r.typ_rejestru = 2 THEN 'S' ELSE 'Z' END,
           'FV:' || f.id_faktura, '', CASE WHEN r.typ_rejestru = 2 THEN 'Sprzedaż' ELSE 'Zakup' END, '', 0
    FROM dbo.faktury f
    JOIN dbo.rejestry r ON r.id_rejestr = f.id_rejestr
    JOIN dbo.konta k ON k.id_konto = f.id_konto
    CROSS JOIN LATERAL (
        SELECT CASE WHEN r.typ_rejestru = 2 THEN '700' ELSE '400' END AS konto, sum(v.netto) AS kwota, 1 AS lp
        FROM dbo.vat v WHERE v.id_faktura = f.id_faktura
        UNION ALL
        SELECT CASE WHEN r.typ_rejestru = 2 THEN '222' ELSE '221' END, sum(coalesce(v.vat, 0)), 2
        FROM dbo.vat v WHERE v.id_faktura = f.id_faktura
    ) s
    WHERE r.typ_rejestru = fk_dekretowanie_faktury_z_rejestrow.typ_rejestru
      AND f.id_dokument IS NULL
      AND f.data1 >= fk_dekretowanie_faktury_z_rejestrow.data_od
      AND f.data1 < fk_dekretowanie_faktury_z_rejestrow.data_do + interval '1 day'
      AND coalesce(s.kwota, 0) <> 0
      AND NOT (tylko_nowe AND EXISTS (SELECT 1 FROM dbo.dokumenty d WHERE d.referencje = 'FV:' || f.id_faktura))
    ORDER BY f.data1, f.id_faktura, s.lp;
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_01(data_wykonania_dekretu timestamp,
        data_od timestamp, data_do timestamp) RETURNS integer
    LANGUAGE sql
    AS $$ SELECT dbo.fk_dekretowanie_faktury_z_rejestrow($1, $2, $3, 'fk_dekretowanie_wykonaj_dekret_01', 2, true) $$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_01(timestamp, timestamp, timestamp)
    IS 'Faktury sprzedaży z rejestrów VAT';

CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_02(data_wykonania_dekretu timestamp,
        data_od timestamp, data_do timestamp) RETURNS integer
    LANGUAGE sql
    AS $$ SELECT dbo.fk_dekretowanie_faktury_z_rejestrow($1, $2, $3, 'fk_dekretowanie_wykonaj_dekret_02', 1, true) $$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_02(timestamp, timestamp, timestamp)
    IS 'Faktury zakupu z rejestrów VAT';

CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_przyrostowy_01(data_wykonania_dekretu timestamp,
        data_od timestamp, data_do timestamp) RETURNS integer
    LANGUAGE sql
    AS $$ SELECT dbo.fk_dekretowanie_faktury_z_rejestrow($1, $2, $3, 'fk_dekretowanie_wykonaj_dekret_przyrostowy_01', 2, false) $$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_przyrostowy_01(timestamp, timestamp, timestamp)
    IS 'Faktury sprzedaży z rejestrów VAT (przyrostowo)';

CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_przyrostowy_02(data_wykonania_dekretu timestamp,
        data_od timestamp, data_do timestamp) RETURNS integer
    LANGUAGE sql
    AS $$ SELECT dbo.fk_dekretowanie_faktury_z_rejestrow($1, $2, $3, 'fk_dekretowanie_wykonaj_dekret_przyrostowy_02', 1, false) $$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_przyrostowy_02(timestamp, timestamp, timestamp)
    IS 'Faktury zakupu z rejestrów VAT (przyrostowo)';

-- ---------------------------------------------------------------- bank statements
-- Statement parser named in rachunki_bankowe.procedura_importu. Text format, one operation a
-- line, fields separated by ';' (a header or any line not starting with a date is skipped):
--   data (RRRR-MM-DD);kwota (+ wpływ, - wypływ; ',' or '.' decimals);rachunek kontrahenta;
--   nazwa kontrahenta;kod operacji;nazwa operacji;tytuł
CREATE FUNCTION dbo.fk_dekretowanie_import_wyciagu_csv(wyciag text)
    RETURNS TABLE (lp integer, data_operacji timestamp, kwota numeric(15,2), konto_bankowe varchar(50),
                   nazwa_kontrahenta varchar(70), operacja varchar(20), nazwa_operacji varchar(50),
                   tytul varchar(100))
    LANGUAGE plpgsql
    AS $$
DECLARE
    linia text;
    pola text[];
    n integer := 0;
BEGIN
    FOREACH linia IN ARRAY regexp_split_to_array(coalesce(wyciag, ''), E'\r?\n') LOOP
        pola := string_to_array(linia, ';');
        CONTINUE WHEN coalesce(pola[1], '') !~ '^\s*\d{4}-\d{2}-\d{2}\s*$';
        n := n + 1;
        lp := n;
        data_operacji := trim(pola[1])::timestamp;
        kwota := replace(replace(trim(coalesce(pola[2], '0')), ' ', ''), ',', '.')::numeric(15,2);
        konto_bankowe := left(replace(trim(coalesce(pola[3], '')), ' ', ''), 50);
        nazwa_kontrahenta := left(trim(coalesce(pola[4], '')), 70);
        operacja := left(trim(coalesce(pola[5], '')), 20);
        nazwa_operacji := left(trim(coalesce(pola[6], '')), 50);
        tytul := left(trim(coalesce(pola[7], '')), 100);
        RETURN NEXT;
    END LOOP;
END
$$;

-- Scheme 04: a bank statement of the chosen bank account. Each operation is one posting pair:
-- inflow Wn bank account / Ma counterparty, outflow Wn counterparty / Ma bank account. The
-- counterparty's ledger account comes from konta_bankowe (counterparty bank account + operation
-- code; an entry with an empty operation serves every operation of that bank account, one with
-- an empty bank account every such operation); operations with no entry get one with an empty
-- account, to be filled in (FormDekretowanieWyciagowKonta), and show as missing accounts.
-- One document per operation date; data (if given) dates all of them, kurs converts a foreign
-- currency account's amounts.
CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_offline_04(data_wykonania_dekretu timestamp,
        data timestamp, id_rachunek_bankowy integer, wyciag text, kurs numeric) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    rb dbo.rachunki_bankowe%ROWTYPE;
    s_waluta varchar(3);
    n integer;
BEGIN
    SELECT * INTO rb FROM dbo.rachunki_bankowe r WHERE r.id_rachunek_bankowy = fk_dekretowanie_wykonaj_dekret_offline_04.id_rachunek_bankowy;
    IF NOT FOUND THEN
        RAISE EXCEPTION '%', 'Nie wybrano rachunku bankowego !' USING ERRCODE = 'VZ151';
    END IF;
    IF trim(rb.procedura_importu) = '' OR NOT EXISTS (
            SELECT 1 FROM pg_catalog.pg_proc p JOIN pg_catalog.pg_namespace ns ON ns.oid = p.pronamespace
            WHERE ns.nspname = 'dbo' AND p.proname = lower(trim(rb.procedura_importu))) THEN
        RAISE EXCEPTION '%', 'Rachunek ' || trim(rb.symbol_rachunku) || ' nie ma procedury importu wyciągów !' USING ERRCODE = 'VZ151';
    END IF;
    SELECT w.waluta INTO s_waluta FROM dbo.waluty w WHERE w.id_waluta = rb.id_waluta;

    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_operacje_wyciagu (
        lp integer, data_operacji timestamp, kwota numeric(15,2), konto_bankowe varchar(50),
        nazwa_kontrahenta varchar(70), operacja varchar(20), nazwa_operacji varchar(50), tytul varchar(100)
    ) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_operacje_wyciagu;
    EXECUTE format('INSERT INTO fk_dekretowanie_operacje_wyciagu SELECT * FROM dbo.%I($1)', lower(trim(rb.procedura_importu)))
        USING wyciag;
    IF data IS NOT NULL THEN
        UPDATE fk_dekretowanie_operacje_wyciagu SET data_operacji = fk_dekretowanie_wykonaj_dekret_offline_04.data;
    END IF;
    IF NOT EXISTS (SELECT 1 FROM fk_dekretowanie_operacje_wyciagu) THEN
        RAISE EXCEPTION '%', 'Plik nie zawiera operacji wyciągu bankowego !' USING ERRCODE = 'VZ151';
    END IF;

    -- operations nobody has mapped yet get an entry to fill in
    INSERT INTO dbo.konta_bankowe (konto_bankowe, operacja, nazwa_kontrahenta, nazwa_operacji, konto)
    SELECT DISTINCT ON (o.konto_bankowe, o.operacja) o.konto_bankowe, o.operacja,
           o.nazwa_kontrahenta, o.nazwa_operacji, ''
    FROM fk_dekretowanie_operacje_wyciagu o
    WHERE NOT EXISTS (SELECT 1 FROM dbo.konta_bankowe kb
                      WHERE (kb.konto_bankowe = o.konto_bankowe AND kb.operacja IN (o.operacja, ''::text))
                         OR (kb.konto_bankowe = ''::text AND kb.operacja = o.operacja))
    ORDER BY o.konto_bankowe, o.operacja, o.lp;

    INSERT INTO dbo.fk_dekretowanie_bufor (data_wykonania_dekretu, nazwa_dekretu, data_od, data_do,
        dziennik, slownik, info, pozycja, konto_wn, konto_ma, kwota, data, termin, podstawa, uwagi,
        nazwa_kontrahenta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe, kwota_waluty,
        operacja, referencje, komentarz, nazwa_operacji, waluta, kurs)
    SELECT fk_dekretowanie_wykonaj_dekret_offline_04.data_wykonania_dekretu, 'fk_dekretowanie_wykonaj_dekret_offline_04',
           min(o.data_operacji) OVER (), max(o.data_operacji) OVER (),
           rb.dziennik, 'WB', left('Wyciąg ' || trim(rb.symbol_rachunku) || ' ' || to_char(o.data_operacji, 'YYYY-MM-DD'), 50),
           dense_rank() OVER (ORDER BY o.data_operacji)::integer,
           CASE WHEN o.kwota >= 0 THEN rb.konto ELSE m.konto END,
           CASE WHEN o.kwota >= 0 THEN m.konto ELSE rb.konto END,
           CASE WHEN s_waluta IS NULL THEN abs(o.kwota) ELSE round(abs(o.kwota) * coalesce(nullif(kurs, 0), 1), 2) END,
           o.data_operacji, o.data_operacji, left(coalesce(nullif(o.tytul, ''), o.nazwa_operacji), 20), left(o.tytul, 60),
           o.nazwa_kontrahenta, '', '', '', '', o.konto_bankowe,
           CASE WHEN s_waluta IS NULL THEN 0 ELSE abs(o.kwota) END,
           o.operacja,
           left('WB:' || trim(rb.symbol_rachunku) || ':' || to_char(o.data_operacji, 'YYYY-MM-DD'), 100),
           o.tytul, o.nazwa_operacji, coalesce(s_waluta, ''), CASE WHEN s_waluta IS NULL THEN 0 ELSE coalesce(kurs, 0) END
    FROM fk_dekretowanie_operacje_wyciagu o
    LEFT JOIN LATERAL (
        SELECT kb.konto FROM dbo.konta_bankowe kb
        WHERE (kb.konto_bankowe = o.konto_bankowe AND kb.operacja IN (o.operacja, ''::text))
           OR (kb.konto_bankowe = ''::text AND kb.operacja = o.operacja)
        ORDER BY (kb.konto_bankowe = o.konto_bankowe AND kb.operacja = o.operacja) DESC,
                 (kb.konto_bankowe = o.konto_bankowe) DESC, (kb.konto <> '') DESC, kb.id_konto_bankowe
        LIMIT 1
    ) m ON true
    ORDER BY o.data_operacji, o.lp;
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_offline_04(timestamp, timestamp, integer, text, numeric)
    IS 'Wyciąg bankowy z pliku';

-- ---------------------------------------------------------------- missing accounts
-- Accounts of the buffer that the chart of the fiscal year lacks. An analytical account (longer
-- than 3 characters) used for a single counterparty takes that counterparty's data; an empty
-- account (e.g. an unmapped bank statement counterparty) is listed once per counterparty bank
-- account. fk_dekretowanie_zapisz_dekret creates the missing accounts from these rows.
CREATE FUNCTION dbo.fk_dekretowanie_wykaz_brakujacych_kont(data_wykonania_dekretu timestamp, id_okres_bilansowy integer)
    RETURNS TABLE (konto varchar(15), nazwa_kontrahenta varchar(70), kod_pocztowy varchar(6),
                   miejscowosc varchar(50), adres varchar(50), nip varchar(20), konto_bankowe varchar(50))
    LANGUAGE sql STABLE
    AS $$
    WITH strony AS (
        SELECT trim(s.konto) AS konto, b.nazwa_kontrahenta, b.kod_pocztowy, b.miejscowosc, b.adres, b.nip,
               b.konto_bankowe, b.id_dekretowanie_bufor
        FROM dbo.fk_dekretowanie_bufor b
        CROSS JOIN LATERAL (VALUES (coalesce(b.konto_wn, '')), (coalesce(b.konto_ma, ''))) AS s (konto)
        WHERE b.data_wykonania_dekretu = $1
    ), brakujace AS (
        SELECT * FROM strony s
        WHERE NOT EXISTS (SELECT 1 FROM dbo.konta k WHERE k.id_okres_bilansowy = $2 AND k.konto = s.konto)
    )
    SELECT CAST(b.konto AS varchar(15)),
           CAST(CASE WHEN length(b.konto) > 3 AND count(DISTINCT coalesce(b.nazwa_kontrahenta, '')) = 1
                     THEN coalesce(min(b.nazwa_kontrahenta), '')
                     ELSE coalesce((SELECT ks.nazwa_konta_syntetycznego FROM dbo.konta_syntetyczne ks
                                    WHERE ks.id_okres_bilansowy = $2 AND ks.konto_syntetyczne = b.konto), '') END AS varchar(70)),
           CAST(CASE WHEN length(b.konto) > 3 AND count(DISTINCT coalesce(b.nazwa_kontrahenta, '')) = 1 THEN coalesce(min(b.kod_pocztowy), '') ELSE '' END AS varchar(6)),
           CAST(CASE WHEN length(b.konto) > 3 AND count(DISTINCT coalesce(b.nazwa_kontrahenta, '')) = 1 THEN coalesce(min(b.miejscowosc), '') ELSE '' END AS varchar(50)),
           CAST(CASE WHEN length(b.konto) > 3 AND count(DISTINCT coalesce(b.nazwa_kontrahenta, '')) = 1 THEN coalesce(min(b.adres), '') ELSE '' END AS varchar(50)),
           CAST(CASE WHEN length(b.konto) > 3 AND count(DISTINCT coalesce(b.nazwa_kontrahenta, '')) = 1 THEN coalesce(min(b.nip), '') ELSE '' END AS varchar(20)),
           CAST(CASE WHEN length(b.konto) > 3 AND count(DISTINCT coalesce(b.nazwa_kontrahenta, '')) = 1 THEN coalesce(min(b.konto_bankowe), '') ELSE '' END AS varchar(50))
    FROM brakujace b
    WHERE b.konto <> ''
    GROUP BY b.konto
    UNION ALL
    SELECT DISTINCT CAST('' AS varchar(15)), CAST(coalesce(b.nazwa_kontrahenta, '') AS varchar(70)),
           CAST(coalesce(b.kod_pocztowy, '') AS varchar(6)), CAST(coalesce(b.miejscowosc, '') AS varchar(50)),
           CAST(coalesce(b.adres, '') AS varchar(50)), CAST(coalesce(b.nip, '') AS varchar(20)),
           CAST(coalesce(b.konto_bankowe, '') AS varchar(50))
    FROM brakujace b
    WHERE b.konto = ''
$$;

-- Bank account -> ledger account entries for FormDekretowanieWyciagowKonta: wszystkie = 1 every
-- entry (narrowed by the non-empty filters), wszystkie = 0 those of the prepared statement
-- (data_wykonania_dekretu) whose ledger account is empty or not in the chart.
CREATE FUNCTION dbo.fk_dekretowanie_wykaz_kont_bankowych(data_wykonania_dekretu timestamp,
        konto_bankowe text, operacja text, konto text, wszystkie integer)
    RETURNS TABLE (id_konto_bankowe integer, konto_bankowe varchar(50), operacja varchar(20),
                   nazwa_kontrahenta varchar(70), nazwa_operacji varchar(50), konto varchar(15))
    LANGUAGE sql STABLE
    AS $$
    SELECT kb.id_konto_bankowe, kb.konto_bankowe, kb.operacja, kb.nazwa_kontrahenta, kb.nazwa_operacji, kb.konto
    FROM dbo.konta_bankowe kb
    WHERE (coalesce($2, '') = '' OR kb.konto_bankowe = $2)
      AND (coalesce($3, '') = '' OR kb.operacja = $3)
      AND (coalesce($4, '') = '' OR kb.konto = $4)
      AND (coalesce($5, 0) = 1 OR EXISTS (
            SELECT 1 FROM dbo.fk_dekretowanie_bufor b
            JOIN dbo.okresy_bilansowe ob ON b.data >= make_timestamp(ob.rok_od, ob.miesiac_od, 1, 0, 0, 0)
                                        AND b.data < make_timestamp(ob.rok_do, ob.miesiac_do, 1, 0, 0, 0) + interval '1 month'
            WHERE b.data_wykonania_dekretu = $1
              AND b.konto_bankowe = kb.konto_bankowe AND (kb.operacja = ''::text OR b.operacja = kb.operacja)
              AND NOT EXISTS (SELECT 1 FROM dbo.konta k WHERE k.id_okres_bilansowy = ob.id_okres_bilansowy AND k.konto = kb.konto)))
$$;

-- ---------------------------------------------------------------- saving the buffer
-- Checks the month and the journal a posting goes to; returns the fiscal year.
CREATE FUNCTION dbo.fk_dekretowanie_sprawdz_okres_dziennik(id_okres integer, id_dziennik integer) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    o dbo.okresy%ROWTYPE;
    n_id_okres_bilansowy integer;
BEGIN
    SELECT * INTO o FROM dbo.okresy x WHERE x.id_okres = fk_dekretowanie_sprawdz_okres_dziennik.id_okres;
    IF NOT FOUND THEN
        RAISE EXCEPTION '%', 'Nie wybrano miesiąca !' USING ERRCODE = 'VZ151';
    END IF;
    IF o.zamkniety THEN
        RAISE EXCEPTION '%', 'Miesiąc ' || trim(o.nazwa_okresu) || ' jest zamknięty !' USING ERRCODE = 'VZ151';
    END IF;
    SELECT d.id_okres_bilansowy INTO n_id_okres_bilansowy FROM dbo.dzienniki d
    WHERE d.id_dziennik = fk_dekretowanie_sprawdz_okres_dziennik.id_dziennik;
    IF NOT FOUND THEN
        RAISE EXCEPTION '%', 'Nie wybrano dziennika !' USING ERRCODE = 'VZ151';
    END IF;
    IF n_id_okres_bilansowy <> o.id_okres_bilansowy THEN
        RAISE EXCEPTION '%', 'Dziennik i miesiąc należą do różnych lat obrachunkowych !' USING ERRCODE = 'VZ151';
    END IF;
    RETURN o.id_okres_bilansowy;
END
$$;

-- Writes the buffer documents (rows grouped by pozycja) of one run into a journal and month;
-- referencje limits it to the documents with those references (incremental posting).
-- Missing accounts with a symbol are created first; a row without an account stops the save.
CREATE FUNCTION dbo.fk_dekretowanie_zapisz_dokumenty(data_wykonania_dekretu timestamp, id_okres integer,
        id_dziennik integer, referencje text[]) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n_id_okres_bilansowy integer;
    g record;
    n_id_dokument integer;
    n_dokumentow integer := 0;
    s_brak text;
BEGIN
    n_id_okres_bilansowy := dbo.fk_dekretowanie_sprawdz_okres_dziennik(id_okres, id_dziennik);

    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_do_zapisu (LIKE dbo.fk_dekretowanie_bufor) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_do_zapisu;
    INSERT INTO fk_dekretowanie_do_zapisu
    SELECT * FROM dbo.fk_dekretowanie_bufor b
    WHERE b.data_wykonania_dekretu = fk_dekretowanie_zapisz_dokumenty.data_wykonania_dekretu
      AND (fk_dekretowanie_zapisz_dokumenty.referencje IS NULL OR b.referencje = ANY (fk_dekretowanie_zapisz_dokumenty.referencje));
    IF NOT EXISTS (SELECT 1 FROM fk_dekretowanie_do_zapisu) THEN
        RAISE EXCEPTION '%', 'Brak pozycji dekretu do zapisania (bufor jest pusty) !' USING ERRCODE = 'VZ151';
    END IF;

    SELECT string_agg(DISTINCT coalesce(nullif(trim(b.nazwa_kontrahenta), ''), trim(b.konto_bankowe), '?'), ', ') INTO s_brak
    FROM fk_dekretowanie_do_zapisu b
    WHERE trim(coalesce(b.konto_wn, '')) = '' OR trim(coalesce(b.konto_ma, '')) = '';
    IF s_brak IS NOT NULL THEN
        RAISE EXCEPTION '%', 'Brak konta księgowego w pozycjach dekretu: ' || s_brak USING ERRCODE = 'VZ151';
    END IF;

    INSERT INTO dbo.konta (id_okres_bilansowy, konto, nazwa_konta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe)
    SELECT n_id_okres_bilansowy, k.konto, k.nazwa_kontrahenta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip, k.konto_bankowe
    FROM dbo.fk_dekretowanie_wykaz_brakujacych_kont(data_wykonania_dekretu, n_id_okres_bilansowy) k
    WHERE k.konto <> ''
      AND EXISTS (SELECT 1 FROM fk_dekretowanie_do_zapisu b WHERE k.konto IN (trim(b.konto_wn), trim(b.konto_ma)));

    FOR g IN
        SELECT b.pozycja, min(b.data) AS data, max(b.termin) AS termin, min(b.info) AS info,
               min(b.referencje) AS referencje, min(b.data_od) AS data_od
        FROM fk_dekretowanie_do_zapisu b
        GROUP BY b.pozycja
        ORDER BY b.pozycja
    LOOP
        BEGIN
            INSERT INTO dbo.dokumenty (id_okres, id_dziennik, numer_dokumentu, numer_wewnetrzny, data_dokumentu,
                                       data_ksiegowania, termin_platnosci, dokument, referencje)
            SELECT fk_dekretowanie_zapisz_dokumenty.id_okres, fk_dekretowanie_zapisz_dokumenty.id_dziennik,
                   coalesce((SELECT max(d.numer_dokumentu) FROM dbo.dokumenty d
                             WHERE d.id_okres = fk_dekretowanie_zapisz_dokumenty.id_okres
                               AND d.id_dziennik = fk_dekretowanie_zapisz_dokumenty.id_dziennik), 0) + 1,
                   coalesce((SELECT max(d.numer_wewnetrzny) FROM dbo.dokumenty d
                             WHERE d.id_dziennik = fk_dekretowanie_zapisz_dokumenty.id_dziennik), 0) + 1,
                   coalesce(g.data, g.data_od, localtimestamp(0)), coalesce(g.data, g.data_od, localtimestamp(0)),
                   g.termin, left(coalesce(g.info, ''), 30), coalesce(g.referencje, '')
            RETURNING dokumenty.id_dokument INTO n_id_dokument;
        EXCEPTION WHEN unique_violation THEN
            RAISE EXCEPTION '%', 'Dokument ' || coalesce(g.info, '') || ' (' || coalesce(g.referencje, '')
                                 || ') został już zaksięgowany !' USING ERRCODE = 'VZ151';
        END;

        INSERT INTO dbo.dekrety (id_dokument, id_konto, numer_pozycji, strona, kwota, tresc, uwagi, kierunek,
                                 kwota_waluty, id_waluta, kurs)
        SELECT n_id_dokument, k.id_konto, p.numer_pozycji, s.strona, coalesce(p.kwota, 0),
               left(coalesce(nullif(p.podstawa, ''), p.info, ''), 40), left(coalesce(p.uwagi, ''), 60), '',
               CASE WHEN w.id_waluta IS NULL THEN 0 ELSE coalesce(p.kwota_waluty, 0) END, w.id_waluta,
               CASE WHEN w.id_waluta IS NULL THEN 0 ELSE coalesce(p.kurs, 0) END
        FROM (SELECT b.*, row_number() OVER (ORDER BY b.id_dekretowanie_bufor)::integer AS numer_pozycji
              FROM fk_dekretowanie_do_zapisu b WHERE b.pozycja IS NOT DISTINCT FROM g.pozycja) p
        CROSS JOIN LATERAL (VALUES (1, trim(p.konto_wn)), (2, trim(p.konto_ma))) AS s (strona, konto)
        JOIN dbo.konta k ON k.id_okres_bilansowy = n_id_okres_bilansowy AND k.konto = s.konto
        LEFT JOIN dbo.waluty w ON w.waluta = p.waluta AND w.waluta <> 'PLN'::text
        ORDER BY p.numer_pozycji, s.strona;
        n_dokumentow := n_dokumentow + 1;
    END LOOP;

    DELETE FROM dbo.fk_dekretowanie_bufor b WHERE b.data_wykonania_dekretu = fk_dekretowanie_zapisz_dokumenty.data_wykonania_dekretu;
    RETURN n_dokumentow;
END
$$;

CREATE FUNCTION dbo.fk_dekretowanie_zapisz_dekret(data_wykonania_dekretu timestamp, id_okres integer, id_dziennik integer)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
BEGIN
    RETURN dbo.fk_dekretowanie_zapisz_dokumenty(data_wykonania_dekretu, id_okres, id_dziennik, NULL);
END
$$;

-- ---------------------------------------------------------------- incremental posting
-- A document's content as text, to compare a buffer document with a booked one: its date and
-- its posting pairs (Wn account, Ma account, amount) in order.
CREATE FUNCTION dbo.fk_dekretowanie_tresc_bufora(data_wykonania_dekretu timestamp)
    RETURNS TABLE (referencje text, tresc text)
    LANGUAGE sql STABLE
    AS $$
    SELECT b.referencje::text,
           to_char(min(b.data), 'YYYY-MM-DD') || '#'
           || string_agg(trim(b.konto_wn) || '/' || trim(b.konto_ma) || '/' || coalesce(b.kwota, 0)::numeric(15,2)::text, ';'
                         ORDER BY trim(b.konto_wn), trim(b.konto_ma), coalesce(b.kwota, 0))
    FROM dbo.fk_dekretowanie_bufor b
    WHERE b.data_wykonania_dekretu = $1
    GROUP BY b.referencje
$$;

CREATE FUNCTION dbo.fk_dekretowanie_tresc_dokumentu(id_dokument integer) RETURNS text
    LANGUAGE sql STABLE
    AS $$
    SELECT to_char(min(d.data_dokumentu), 'YYYY-MM-DD') || '#'
           || coalesce(string_agg(p.wn || '/' || p.ma || '/' || p.kwota::numeric(15,2)::text, ';' ORDER BY p.wn, p.ma, p.kwota), '')
    FROM dbo.dokumenty d
    LEFT JOIN (
        SELECT x.id_dokument, x.numer_pozycji,
               coalesce(max(k.konto) FILTER (WHERE x.strona = 1), '') AS wn,
               coalesce(max(k.konto) FILTER (WHERE x.strona = 2), '') AS ma,
               max(x.kwota) AS kwota
        FROM dbo.dekrety x JOIN dbo.konta k ON k.id_konto = x.id_konto
        WHERE x.id_dokument = $1
        GROUP BY x.id_dokument, x.numer_pozycji
    ) p ON p.id_dokument = d.id_dokument
    WHERE d.id_dokument = $1
$$;

-- Buffer documents (by referencje) that are new (rodzaj 1) or differ from the booked ones (2).
CREATE FUNCTION dbo.fk_dekretowanie_referencje_przyrostowe(data_wykonania_dekretu timestamp, rodzaj integer)
    RETURNS SETOF text
    LANGUAGE sql STABLE
    AS $$
    SELECT t.referencje
    FROM dbo.fk_dekretowanie_tresc_bufora($1) t
    LEFT JOIN dbo.dokumenty d ON d.referencje = t.referencje
    WHERE trim(coalesce(t.referencje, '')) <> ''
      AND CASE $2 WHEN 1 THEN d.id_dokument IS NULL
                  ELSE d.id_dokument IS NOT NULL AND dbo.fk_dekretowanie_tresc_dokumentu(d.id_dokument) <> t.tresc END
$$;

CREATE FUNCTION dbo.fk_dekretowanie_wykaz_dekretow_do_dodania(data_wykonania_dekretu timestamp, id_okres integer, id_dziennik integer)
    RETURNS SETOF dbo.fk_dekretowanie_bufor
    LANGUAGE sql STABLE
    AS $$
    SELECT b.* FROM dbo.fk_dekretowanie_bufor b
    WHERE b.data_wykonania_dekretu = $1
      AND b.referencje IN (SELECT dbo.fk_dekretowanie_referencje_przyrostowe($1, 1))
    ORDER BY b.pozycja, b.id_dekretowanie_bufor
$$;

CREATE FUNCTION dbo.fk_dekretowanie_wykaz_dekretow_do_zmodyfikowania(data_wykonania_dekretu timestamp, id_okres integer, id_dziennik integer)
    RETURNS SETOF dbo.fk_dekretowanie_bufor
    LANGUAGE sql STABLE
    AS $$
    SELECT b.* FROM dbo.fk_dekretowanie_bufor b
    WHERE b.data_wykonania_dekretu = $1
      AND b.referencje IN (SELECT dbo.fk_dekretowanie_referencje_przyrostowe($1, 2))
    ORDER BY b.pozycja, b.id_dekretowanie_bufor
$$;

-- Documents of the journal and month the run does not produce (deleted at the source or entered
-- by hand), as buffer rows: one row per posting pair.
CREATE FUNCTION dbo.fk_dekretowanie_wykaz_dekretow_do_skasowania(data_wykonania_dekretu timestamp, id_okres integer, id_dziennik integer)
    RETURNS SETOF dbo.fk_dekretowanie_bufor
    LANGUAGE sql STABLE
    AS $$
    SELECT min(x.id_dekret), $1, max(b0.nazwa_dekretu), max(b0.data_od), max(b0.data_do),
           CAST(trim(dz.dziennik) AS varchar(5)), CAST('' AS varchar(5)), CAST(d.dokument AS varchar(50)),
           d.numer_dokumentu,
           CAST(coalesce(max(k.konto) FILTER (WHERE x.strona = 1), '') AS varchar(15)),
           CAST(coalesce(max(k.konto) FILTER (WHERE x.strona = 2), '') AS varchar(15)),
           max(x.kwota), d.data_dokumentu, d.termin_platnosci, CAST(left(max(x.tresc), 20) AS varchar(20)),
           CAST(max(x.uwagi) AS varchar(60)), CAST('' AS varchar(70)), CAST('' AS varchar(6)), CAST('' AS varchar(50)),
           CAST('' AS varchar(50)), CAST('' AS varchar(20)), CAST('' AS varchar(50)), max(x.kwota_waluty),
           CAST('' AS varchar(20)), d.referencje, CAST('' AS varchar(250)), CAST('' AS varchar(50)),
           CAST(coalesce(max(w.waluta), '') AS varchar(3)), max(x.kurs)
    FROM dbo.dokumenty d
    JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik
    JOIN dbo.dekrety x ON x.id_dokument = d.id_dokument
    JOIN dbo.konta k ON k.id_konto = x.id_konto
    LEFT JOIN dbo.waluty w ON w.id_waluta = x.id_waluta
    LEFT JOIN LATERAL (SELECT b.nazwa_dekretu, b.data_od, b.data_do FROM dbo.fk_dekretowanie_bufor b
                       WHERE b.data_wykonania_dekretu = $1 LIMIT 1) b0 ON true
    WHERE d.id_okres = $2 AND d.id_dziennik = $3
      AND NOT EXISTS (SELECT 1 FROM dbo.fk_dekretowanie_bufor b
                      WHERE b.data_wykonania_dekretu = $1 AND b.referencje = d.referencje)
    GROUP BY d.id_dokument, dz.dziennik, d.dokument, d.numer_dokumentu, d.data_dokumentu, d.termin_platnosci,
             d.referencje, x.numer_pozycji
    ORDER BY d.numer_dokumentu, x.numer_pozycji
$$;

-- Saves the new documents and replaces the changed ones (their postings, the settlements and
-- transfers of those postings go); surplus documents stay.
CREATE FUNCTION dbo.fk_dekretowanie_zapisz_dekret_przyrostowy(data_wykonania_dekretu timestamp, id_okres integer, id_dziennik integer)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    a_nowe text[];
    a_zmienione text[];
    a_dokumenty integer[];
BEGIN
    PERFORM dbo.fk_dekretowanie_sprawdz_okres_dziennik(id_okres, id_dziennik);
    a_nowe := ARRAY(SELECT dbo.fk_dekretowanie_referencje_przyrostowe(data_wykonania_dekretu, 1));
    a_zmienione := ARRAY(SELECT dbo.fk_dekretowanie_referencje_przyrostowe(data_wykonania_dekretu, 2));
    IF cardinality(a_nowe) + cardinality(a_zmienione) = 0 THEN
        RAISE EXCEPTION '%', 'Brak nowych lub zmienionych dokumentów do zapisania !' USING ERRCODE = 'VZ151';
    END IF;
    a_dokumenty := ARRAY(SELECT d.id_dokument FROM dbo.dokumenty d WHERE d.referencje = ANY (a_zmienione));
    IF EXISTS (SELECT 1 FROM dbo.dokumenty d JOIN dbo.okresy o ON o.id_okres = d.id_okres
               WHERE d.id_dokument = ANY (a_dokumenty) AND o.zamkniety) THEN
        RAISE EXCEPTION '%', 'Zmienione dokumenty leżą w zamkniętym miesiącu !' USING ERRCODE = 'VZ151';
    END IF;
    DELETE FROM dbo.przelewy p USING dbo.dekrety x
    WHERE p.id_dekret = x.id_dekret AND x.id_dokument = ANY (a_dokumenty);
    DELETE FROM dbo.rozliczenia r
    WHERE r.id_rozliczenie IN (SELECT t.id_rozliczenie FROM dbo.rozliczenia_transakcje t
                               JOIN dbo.dekrety x ON x.id_dekret = t.id_dekret
                               WHERE x.id_dokument = ANY (a_dokumenty));
    UPDATE dbo.dekrety y SET id_dekret_poprzedni = NULL
    WHERE y.id_dekret_poprzedni IN (SELECT x.id_dekret FROM dbo.dekrety x WHERE x.id_dokument = ANY (a_dokumenty));
    UPDATE dbo.faktury f SET id_dokument = NULL WHERE f.id_dokument = ANY (a_dokumenty);
    DELETE FROM dbo.dekrety x WHERE x.id_dokument = ANY (a_dokumenty);
    DELETE FROM dbo.dokumenty d WHERE d.id_dokument = ANY (a_dokumenty);
    RETURN dbo.fk_dekretowanie_zapisz_dokumenty(data_wykonania_dekretu, id_okres, id_dziennik, a_nowe || a_zmienione);
END
$$;

-- ---------------------------------------------------------------- import of account attributes
-- FillBy__nazwa__id_okres_bilansowy: runs an attribute scheme, returns its buffer rows.
CREATE FUNCTION dbo.fk_dekretowanie_przygotuj_import(nazwa text, id_okres_bilansowy integer)
    RETURNS SETOF dbo.fk_dekretowanie_bufor_atrybuty
    LANGUAGE plpgsql
    AS $$
DECLARE
    d timestamp;
BEGIN
    PERFORM dbo.fk_dekretowanie_sprawdz_nazwe(nazwa, 'atrybuty');
    d := dbo.fk_dekretowanie_nowa_data_wykonania();
    EXECUTE format('SELECT dbo.%I($1, $2)', nazwa) USING d, id_okres_bilansowy;
    RETURN QUERY SELECT * FROM dbo.fk_dekretowanie_bufor_atrybuty a
                 WHERE a.data_wykonania_dekretu = d
                 ORDER BY a.rodzaj_atrybutu, a.konto, a.id_dekretowanie_bufor;
END
$$;

-- Attribute scheme 01: the attributes of the previous fiscal year's accounts, carried to the
-- accounts of this year that continue them (konto_poprzednie, else the same symbol).
-- tryb_zapisu DOPISZ: attributes are added and changed, never removed (PELNY also removes the
-- attributes of the imported kinds that the import lacks).
CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_import_01(data_wykonania_dekretu timestamp, id_okres_bilansowy integer)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n_poprzedni integer;
    n integer;
BEGIN
    SELECT p.id_okres_bilansowy INTO n_poprzedni
    FROM dbo.okresy_bilansowe o JOIN dbo.okresy_bilansowe p ON p.numer_okresu_bilansowego < o.numer_okresu_bilansowego
    WHERE o.id_okres_bilansowy = fk_dekretowanie_wykonaj_import_01.id_okres_bilansowy
    ORDER BY p.numer_okresu_bilansowego DESC LIMIT 1;
    IF n_poprzedni IS NULL THEN
        RAISE EXCEPTION '%', 'Brak poprzedniego roku obrachunkowego !' USING ERRCODE = 'VZ151';
    END IF;
    INSERT INTO dbo.fk_dekretowanie_bufor_atrybuty (data_wykonania_dekretu, nazwa_dekretu, tryb_zapisu, konto,
        rodzaj_atrybutu, atrybut, nazwa_kontrahenta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe, komentarz)
    SELECT fk_dekretowanie_wykonaj_import_01.data_wykonania_dekretu, 'fk_dekretowanie_wykonaj_import_01', 'DOPISZ',
           k.konto, r.rodzaj_atrybutu, a.atrybut_konta, kp.nazwa_konta, kp.kod_pocztowy, kp.miejscowosc, kp.adres,
           kp.nip, kp.konto_bankowe, left('Z konta ' || kp.konto, 250)
    FROM dbo.konta k
    JOIN dbo.konta kp ON kp.id_okres_bilansowy = n_poprzedni
                     AND kp.konto = coalesce(nullif(trim(k.konto_poprzednie), ''), k.konto)
    JOIN dbo.atrybuty_kont a ON a.id_konto = kp.id_konto
    JOIN dbo.rodzaje_atrybutow r ON r.id_rodzaj_atrybutu = a.id_rodzaj_atrybutu
    WHERE k.id_okres_bilansowy = fk_dekretowanie_wykonaj_import_01.id_okres_bilansowy
    ORDER BY r.rodzaj_atrybutu, k.konto;
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_import_01(timestamp, integer)
    IS 'Atrybuty kont z poprzedniego roku';

-- The imported attribute of an account as it stands in the books (NULL when absent).
CREATE FUNCTION dbo.fk_dekretowanie_atrybuty_bufora(data_wykonania_dekretu timestamp, id_okres_bilansowy integer)
    RETURNS TABLE (konto varchar(15), rodzaj_atrybutu varchar(20), atrybut varchar(250), nazwa_konta varchar(70),
                   kod_pocztowy varchar(6), miejscowosc varchar(50), adres varchar(50), nip varchar(20),
                   konto_bankowe varchar(50), komentarz varchar(250), id_atrybut_konta integer, atrybut_konta varchar(250))
    LANGUAGE sql STABLE
    AS $$
    SELECT b.konto, b.rodzaj_atrybutu, b.atrybut, CAST(coalesce(k.nazwa_konta, b.nazwa_kontrahenta) AS varchar(70)),
           coalesce(k.kod_pocztowy, b.kod_pocztowy), coalesce(k.miejscowosc, b.miejscowosc), coalesce(k.adres, b.adres),
           coalesce(k.nip, b.nip), coalesce(k.konto_bankowe, b.konto_bankowe), b.komentarz,
           a.id_atrybut_konta, a.atrybut_konta
    FROM dbo.fk_dekretowanie_bufor_atrybuty b
    LEFT JOIN dbo.konta k ON k.id_okres_bilansowy = $2 AND k.konto = b.konto
    LEFT JOIN LATERAL (
        SELECT x.id_atrybut_konta, x.atrybut_konta FROM dbo.atrybuty_kont x
        JOIN dbo.rodzaje_atrybutow r ON r.id_rodzaj_atrybutu = x.id_rodzaj_atrybutu
        WHERE x.id_konto = k.id_konto AND r.id_okres_bilansowy = $2 AND r.rodzaj_atrybutu = b.rodzaj_atrybutu
        ORDER BY x.id_atrybut_konta LIMIT 1
    ) a ON true
    WHERE b.data_wykonania_dekretu = $1
$$;

CREATE FUNCTION dbo.fk_dekretowanie_wykaz_atrybutow_do_dodania(data_wykonania_dekretu timestamp, id_okres_bilansowy integer)
    RETURNS TABLE (konto varchar(15), rodzaj_atrybutu varchar(20), atrybut varchar(250), nazwa_konta varchar(70),
                   kod_pocztowy varchar(6), miejscowosc varchar(50), adres varchar(50), nip varchar(20),
                   konto_bankowe varchar(50), komentarz varchar(250))
    LANGUAGE sql STABLE
    AS $$
    SELECT a.konto, a.rodzaj_atrybutu, a.atrybut, a.nazwa_konta, a.kod_pocztowy, a.miejscowosc, a.adres, a.nip,
           a.konto_bankowe, a.komentarz
    FROM dbo.fk_dekretowanie_atrybuty_bufora($1, $2) a
    WHERE a.id_atrybut_konta IS NULL
$$;

CREATE FUNCTION dbo.fk_dekretowanie_wykaz_atrybutow_do_zmodyfikowania(data_wykonania_dekretu timestamp, id_okres_bilansowy integer)
    RETURNS TABLE (konto varchar(15), rodzaj_atrybutu varchar(20), atrybut varchar(250), nazwa_konta varchar(70),
                   kod_pocztowy varchar(6), miejscowosc varchar(50), adres varchar(50), nip varchar(20),
                   konto_bankowe varchar(50), komentarz varchar(250))
    LANGUAGE sql STABLE
    AS $$
    SELECT a.konto, a.rodzaj_atrybutu, a.atrybut, a.nazwa_konta, a.kod_pocztowy, a.miejscowosc, a.adres, a.nip,
           a.konto_bankowe, CAST(left('Było: ' || a.atrybut_konta, 250) AS varchar(250))
    FROM dbo.fk_dekretowanie_atrybuty_bufora($1, $2) a
    WHERE a.id_atrybut_konta IS NOT NULL AND a.atrybut_konta <> a.atrybut
$$;

-- Attributes of the kinds an import in PELNY mode brings that it no longer has.
CREATE FUNCTION dbo.fk_dekretowanie_wykaz_atrybutow_do_skasowania(data_wykonania_dekretu timestamp, id_okres_bilansowy integer)
    RETURNS TABLE (konto varchar(15), rodzaj_atrybutu varchar(20), atrybut varchar(250), nazwa_konta varchar(70),
                   kod_pocztowy varchar(6), miejscowosc varchar(50), adres varchar(50), nip varchar(20),
                   konto_bankowe varchar(50), komentarz varchar(250))
    LANGUAGE sql STABLE
    AS $$
    SELECT k.konto, r.rodzaj_atrybutu, a.atrybut_konta, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip,
           k.konto_bankowe, CAST('' AS varchar(250))
    FROM dbo.atrybuty_kont a
    JOIN dbo.konta k ON k.id_konto = a.id_konto AND k.id_okres_bilansowy = $2
    JOIN dbo.rodzaje_atrybutow r ON r.id_rodzaj_atrybutu = a.id_rodzaj_atrybutu
    WHERE r.rodzaj_atrybutu IN (SELECT b.rodzaj_atrybutu FROM dbo.fk_dekretowanie_bufor_atrybuty b
                                WHERE b.data_wykonania_dekretu = $1 AND upper(trim(b.tryb_zapisu)) = 'PELNY')
      AND NOT EXISTS (SELECT 1 FROM dbo.fk_dekretowanie_bufor_atrybuty b
                      WHERE b.data_wykonania_dekretu = $1 AND b.konto = k.konto AND b.rodzaj_atrybutu = r.rodzaj_atrybutu)
$$;

-- Saves the prepared attributes: missing kinds and accounts are created, then the attributes are
-- added, changed and (PELNY) removed as the three lists show.
CREATE FUNCTION dbo.fk_dekretowanie_zapisz_import(data_wykonania_dekretu timestamp, id_okres_bilansowy integer)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n integer;
    n_razem integer := 0;
BEGIN
    IF NOT EXISTS (SELECT 1 FROM dbo.fk_dekretowanie_bufor_atrybuty b WHERE b.data_wykonania_dekretu = fk_dekretowanie_zapisz_import.data_wykonania_dekretu) THEN
        RAISE EXCEPTION '%', 'Brak atrybutów do zapisania (bufor jest pusty) !' USING ERRCODE = 'VZ151';
    END IF;
    IF dbo.fk_czy_okres_bilansowy_jest_otwarty(id_okres_bilansowy) = 0 THEN
        RAISE EXCEPTION '%', 'Rok obrachunkowy jest zamknięty !' USING ERRCODE = 'VZ151';
    END IF;

    INSERT INTO dbo.rodzaje_atrybutow (id_okres_bilansowy, rodzaj_atrybutu)
    SELECT DISTINCT fk_dekretowanie_zapisz_import.id_okres_bilansowy, b.rodzaj_atrybutu
    FROM dbo.fk_dekretowanie_bufor_atrybuty b
    WHERE b.data_wykonania_dekretu = fk_dekretowanie_zapisz_import.data_wykonania_dekretu
      AND NOT EXISTS (SELECT 1 FROM dbo.rodzaje_atrybutow r
                      WHERE r.id_okres_bilansowy = fk_dekretowanie_zapisz_import.id_okres_bilansowy
                        AND r.rodzaj_atrybutu = b.rodzaj_atrybutu);

    INSERT INTO dbo.konta (id_okres_bilansowy, konto, nazwa_konta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe)
    SELECT DISTINCT ON (b.konto) fk_dekretowanie_zapisz_import.id_okres_bilansowy, b.konto, b.nazwa_kontrahenta,
           b.kod_pocztowy, b.miejscowosc, b.adres, b.nip, b.konto_bankowe
    FROM dbo.fk_dekretowanie_bufor_atrybuty b
    WHERE b.data_wykonania_dekretu = fk_dekretowanie_zapisz_import.data_wykonania_dekretu
      AND trim(b.konto) <> ''
      AND NOT EXISTS (SELECT 1 FROM dbo.konta k
                      WHERE k.id_okres_bilansowy = fk_dekretowanie_zapisz_import.id_okres_bilansowy AND k.konto = b.konto)
    ORDER BY b.konto, b.id_dekretowanie_bufor;

    DELETE FROM dbo.atrybuty_kont a
    USING dbo.fk_dekretowanie_wykaz_atrybutow_do_skasowania(data_wykonania_dekretu, id_okres_bilansowy) s,
          dbo.konta k, dbo.rodzaje_atrybutow r
    WHERE k.id_okres_bilansowy = fk_dekretowanie_zapisz_import.id_okres_bilansowy AND k.konto = s.konto
      AND r.id_okres_bilansowy = fk_dekretowanie_zapisz_import.id_okres_bilansowy AND r.rodzaj_atrybutu = s.rodzaj_atrybutu
      AND a.id_konto = k.id_konto AND a.id_rodzaj_atrybutu = r.id_rodzaj_atrybutu;
    GET DIAGNOSTICS n = ROW_COUNT;
    n_razem := n_razem + n;

    UPDATE dbo.atrybuty_kont a SET atrybut_konta = x.atrybut
    FROM dbo.fk_dekretowanie_atrybuty_bufora(data_wykonania_dekretu, id_okres_bilansowy) x
    WHERE a.id_atrybut_konta = x.id_atrybut_konta AND x.atrybut_konta <> x.atrybut;
    GET DIAGNOSTICS n = ROW_COUNT;
    n_razem := n_razem + n;

    INSERT INTO dbo.atrybuty_kont (id_rodzaj_atrybutu, id_konto, atrybut_konta)
    SELECT DISTINCT ON (k.id_konto, r.id_rodzaj_atrybutu) r.id_rodzaj_atrybutu, k.id_konto, x.atrybut
    FROM dbo.fk_dekretowanie_atrybuty_bufora(data_wykonania_dekretu, id_okres_bilansowy) x
    JOIN dbo.konta k ON k.id_okres_bilansowy = fk_dekretowanie_zapisz_import.id_okres_bilansowy AND k.konto = x.konto
    JOIN dbo.rodzaje_atrybutow r ON r.id_okres_bilansowy = fk_dekretowanie_zapisz_import.id_okres_bilansowy
                                AND r.rodzaj_atrybutu = x.rodzaj_atrybutu
    WHERE x.id_atrybut_konta IS NULL;
    GET DIAGNOSTICS n = ROW_COUNT;
    n_razem := n_razem + n;

    DELETE FROM dbo.fk_dekretowanie_bufor_atrybuty b WHERE b.data_wykonania_dekretu = fk_dekretowanie_zapisz_import.data_wykonania_dekretu;
    RETURN n_razem;
END
$$;

-- ---------------------------------------------------------------- posting patterns
-- Pattern lines that apply to a place and an operation (through the posting orders), with the
-- account's infixes filled in and whether the account is in the chart of the fiscal year.
CREATE FUNCTION dbo.fk_dekretowanie_wzorce_ksiegowania_dekrety(id_miejsce integer, id_operacja integer, id_okres_bilansowy integer)
    RETURNS TABLE (id_wzorzec_ksiegowania_pozycja integer, id_miejsce integer, id_operacja integer,
                   id_wzorzec_ksiegowania integer, symbol_miejsca varchar(20), nazwa_miejsca varchar(50),
                   numer_magazynu integer, id_baza integer, infiks_xx varchar(10), symbol_operacji varchar(20),
                   nazwa_operacji varchar(50), dziennik varchar(5), rejestr varchar(5), infiks_yy varchar(10),
                   symbol_wzorca_ksiegowania varchar(20), nazwa_wzorca_ksiegowania varchar(50), kierunek varchar(1),
                   strona integer, konto varchar(25), konto_istnieje integer,
                   symbol_elementu_kwota varchar(20), nazwa_elementu_kwota varchar(50),
                   symbol_elementu_tresc varchar(20), nazwa_elementu_tresc varchar(50),
                   symbol_elementu_uwagi varchar(20), nazwa_elementu_uwagi varchar(50),
                   symbol_elementu_warunek varchar(20), nazwa_elementu_warunek varchar(50))
    LANGUAGE sql STABLE
    AS $$
    SELECT p.id_wzorzec_ksiegowania_pozycja, m.id_miejsce, o.id_operacja, w.id_wzorzec_ksiegowania,
           m.symbol_miejsca, m.nazwa_miejsca, m.numer_magazynu, m.id_baza, m.infiks_xx, o.symbol_operacji,
           o.nazwa_operacji, pk.dziennik, pk.rejestr, pk.infiks_yy, w.symbol_wzorca_ksiegowania,
           w.nazwa_wzorca_ksiegowania, w.kierunek, p.strona,
           CAST(x.konto AS varchar(25)),
           CASE WHEN EXISTS (SELECT 1 FROM dbo.konta k WHERE k.id_okres_bilansowy = $3 AND k.konto = x.konto) THEN 1 ELSE 0 END,
           coalesce(ek.symbol_elementu, ''), coalesce(ek.nazwa_elementu, ''),
           coalesce(et.symbol_elementu, ''), coalesce(et.nazwa_elementu, ''),
           coalesce(eu.symbol_elementu, ''), coalesce(eu.nazwa_elementu, ''),
           coalesce(ew.symbol_elementu, ''), coalesce(ew.nazwa_elementu, '')
    FROM dbo.polecenia_ksiegowania pk
    JOIN dbo.miejsca m ON m.id_miejsce = pk.id_miejsce
    JOIN dbo.operacje o ON o.id_operacja = pk.id_operacja
    JOIN dbo.wzorce_ksiegowan w ON w.id_wzorzec_ksiegowania = pk.id_wzorzec_ksiegowania
    JOIN dbo.wzorce_ksiegowan_pozycje p ON p.id_wzorzec_ksiegowania = w.id_wzorzec_ksiegowania
    CROSS JOIN LATERAL (SELECT dbo.fk_dekretowanie_konto_wzorca(p.konto, m.infiks_xx, pk.infiks_yy, NULL, NULL, NULL) AS konto) x
    LEFT JOIN dbo.elementy ek ON ek.id_element = p.id_element_kwota
    LEFT JOIN dbo.elementy et ON et.id_element = p.id_element_tresc
    LEFT JOIN dbo.elementy eu ON eu.id_element = p.id_element_uwagi
    LEFT JOIN dbo.elementy ew ON ew.id_element = p.id_element_warunek
    WHERE pk.id_miejsce = $1 AND pk.id_operacja = $2
$$;

-- The symbol when the place type has no pattern of it, else the symbol marked "(<znak>)", "(<znak>2)", ...
CREATE FUNCTION dbo.fk_dekretowanie_wolny_symbol_wzorca(typ_miejsca integer, symbol text, znak text) RETURNS text
    LANGUAGE plpgsql STABLE
    AS $$
DECLARE
    s text := left(rtrim(symbol), 20);
    n integer := 1;
BEGIN
    WHILE EXISTS (SELECT 1 FROM dbo.wzorce_ksiegowan w WHERE w.typ_miejsca = fk_dekretowanie_wolny_symbol_wzorca.typ_miejsca
                     AND rtrim(w.symbol_wzorca_ksiegowania) = s) LOOP
        s := '(' || znak || CASE WHEN n > 1 THEN n::text ELSE '' END || ')';
        s := left(rtrim(symbol), 20 - length(s)) || s;
        n := n + 1;
    END LOOP;
    RETURN s;
END
$$;

-- Copy of a pattern with its lines (its symbol marked "(K)"); returns the new id.
CREATE FUNCTION dbo.fk_dekretowanie_powiel_wzorzec_ksiegowania(id_wzorzec_ksiegowania integer) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n_id integer;
BEGIN
    INSERT INTO dbo.wzorce_ksiegowan (typ_miejsca, symbol_wzorca_ksiegowania, nazwa_wzorca_ksiegowania, kierunek)
    SELECT w.typ_miejsca, dbo.fk_dekretowanie_wolny_symbol_wzorca(w.typ_miejsca, w.symbol_wzorca_ksiegowania, 'K'),
           w.nazwa_wzorca_ksiegowania, w.kierunek
    FROM dbo.wzorce_ksiegowan w
    WHERE w.id_wzorzec_ksiegowania = fk_dekretowanie_powiel_wzorzec_ksiegowania.id_wzorzec_ksiegowania
    RETURNING wzorce_ksiegowan.id_wzorzec_ksiegowania INTO n_id;
    IF n_id IS NULL THEN
        RAISE EXCEPTION '%', 'Brak wzorca księgowania do powielenia !' USING ERRCODE = 'VZ151';
    END IF;
    INSERT INTO dbo.wzorce_ksiegowan_pozycje (id_wzorzec_ksiegowania, strona, konto, id_element_kwota, id_element_tresc,
        id_element_uwagi, id_element_warunek, zaklad, wydzial, dzial, skladnik)
    SELECT n_id, p.strona, p.konto, p.id_element_kwota, p.id_element_tresc, p.id_element_uwagi, p.id_element_warunek,
           p.zaklad, p.wydzial, p.dzial, p.skladnik
    FROM dbo.wzorce_ksiegowan_pozycje p
    WHERE p.id_wzorzec_ksiegowania = fk_dekretowanie_powiel_wzorzec_ksiegowania.id_wzorzec_ksiegowania
    ORDER BY p.id_wzorzec_ksiegowania_pozycja;
    RETURN n_id;
END
$$;

-- A pattern as XML text: elements are named by their symbols, so the pattern can be read into
-- another company database.
CREATE FUNCTION dbo.fk_dekretowanie_eksport_wzorca_ksiegowania(id_wzorzec_ksiegowania integer) RETURNS text
    LANGUAGE sql STABLE
    AS $$
    SELECT xmlserialize(DOCUMENT xmlelement(NAME wzorzec_ksiegowania,
               xmlattributes(w.typ_miejsca AS typ_miejsca, w.symbol_wzorca_ksiegowania AS symbol,
                             w.nazwa_wzorca_ksiegowania AS nazwa, w.kierunek AS kierunek),
               (SELECT xmlagg(xmlelement(NAME pozycja,
                           xmlattributes(p.strona AS strona, p.konto AS konto,
                                         coalesce(ek.symbol_elementu, '') AS kwota, coalesce(et.symbol_elementu, '') AS tresc,
                                         coalesce(eu.symbol_elementu, '') AS uwagi, coalesce(ew.symbol_elementu, '') AS warunek,
                                         p.zaklad AS zaklad, p.wydzial AS wydzial, p.dzial AS dzial, p.skladnik AS skladnik))
                       ORDER BY p.id_wzorzec_ksiegowania_pozycja)
                FROM dbo.wzorce_ksiegowan_pozycje p
                LEFT JOIN dbo.elementy ek ON ek.id_element = p.id_element_kwota
                LEFT JOIN dbo.elementy et ON et.id_element = p.id_element_tresc
                LEFT JOIN dbo.elementy eu ON eu.id_element = p.id_element_uwagi
                LEFT JOIN dbo.elementy ew ON ew.id_element = p.id_element_warunek
                WHERE p.id_wzorzec_ksiegowania = w.id_wzorzec_ksiegowania)) AS text)
    FROM dbo.wzorce_ksiegowan w
    WHERE w.id_wzorzec_ksiegowania = $1
$$;

-- Reads a pattern exported by fk_dekretowanie_eksport_wzorca_ksiegowania as a new pattern of the
-- given place type (a symbol the type already has is marked "(I)"); returns its id. Element
-- symbols the place type lacks stop the import; an empty symbol takes the type's default element.
CREATE FUNCTION dbo.fk_dekretowanie_import_wzorca_ksiegowania(wzorzec_ksiegowania text, typ_miejsca integer) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    x xml;
    n_id integer;
    s_brak text;
BEGIN
    BEGIN
        x := XMLPARSE(DOCUMENT wzorzec_ksiegowania);
    EXCEPTION WHEN OTHERS THEN
        RAISE EXCEPTION '%', 'Plik nie zawiera wzorca księgowania (niepoprawny XML) !' USING ERRCODE = 'VZ151';
    END;
    IF NOT xpath_exists('/wzorzec_ksiegowania', x) THEN
        RAISE EXCEPTION '%', 'Plik nie zawiera wzorca księgowania !' USING ERRCODE = 'VZ151';
    END IF;

    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_import_pozycje (
        lp integer, strona integer, konto text, kwota text, tresc text, uwagi text, warunek text,
        zaklad text, wydzial text, dzial text, skladnik text) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_import_pozycje;
    INSERT INTO fk_dekretowanie_import_pozycje
    SELECT t.lp::integer, t.strona, coalesce(t.konto, ''), coalesce(t.kwota, ''), coalesce(t.tresc, ''), coalesce(t.uwagi, ''),
           coalesce(t.warunek, ''), coalesce(t.zaklad, ''), coalesce(t.wydzial, ''), coalesce(t.dzial, ''), coalesce(t.skladnik, '')
    FROM XMLTABLE('/wzorzec_ksiegowania/pozycja' PASSING x
                  COLUMNS lp FOR ORDINALITY, strona integer PATH '@strona', konto text PATH '@konto',
                          kwota text PATH '@kwota', tresc text PATH '@tresc', uwagi text PATH '@uwagi',
                          warunek text PATH '@warunek', zaklad text PATH '@zaklad', wydzial text PATH '@wydzial',
                          dzial text PATH '@dzial', skladnik text PATH '@skladnik') t;

    SELECT string_agg(DISTINCT b.symbol, ', ') INTO s_brak
    FROM (SELECT 1 AS typ, p.kwota AS symbol FROM fk_dekretowanie_import_pozycje p
          UNION ALL SELECT 2, p.tresc FROM fk_dekretowanie_import_pozycje p
          UNION ALL SELECT 3, p.uwagi FROM fk_dekretowanie_import_pozycje p
          UNION ALL SELECT 4, p.warunek FROM fk_dekretowanie_import_pozycje p) b
    WHERE b.symbol <> ''
      AND NOT EXISTS (SELECT 1 FROM dbo.elementy e
                      WHERE e.typ_miejsca = fk_dekretowanie_import_wzorca_ksiegowania.typ_miejsca
                        AND e.typ_elementu = b.typ AND e.symbol_elementu = b.symbol);
    IF s_brak IS NOT NULL THEN
        RAISE EXCEPTION '%', 'Nieznane elementy wzorca: ' || s_brak USING ERRCODE = 'VZ151';
    END IF;

    INSERT INTO dbo.wzorce_ksiegowan (typ_miejsca, symbol_wzorca_ksiegowania, nazwa_wzorca_ksiegowania, kierunek)
    SELECT fk_dekretowanie_import_wzorca_ksiegowania.typ_miejsca,
           dbo.fk_dekretowanie_wolny_symbol_wzorca(fk_dekretowanie_import_wzorca_ksiegowania.typ_miejsca,
               coalesce((xpath('/wzorzec_ksiegowania/@symbol', x))[1]::text, ''), 'I'),
           left(coalesce((xpath('/wzorzec_ksiegowania/@nazwa', x))[1]::text, ''), 50),
           left(coalesce((xpath('/wzorzec_ksiegowania/@kierunek', x))[1]::text, ''), 1)
    RETURNING wzorce_ksiegowan.id_wzorzec_ksiegowania INTO n_id;

    INSERT INTO dbo.wzorce_ksiegowan_pozycje (id_wzorzec_ksiegowania, strona, konto, id_element_kwota, id_element_tresc,
        id_element_uwagi, id_element_warunek, zaklad, wydzial, dzial, skladnik)
    SELECT n_id, coalesce(p.strona, 1), left(p.konto, 25),
           (SELECT min(e.id_element) FROM dbo.elementy e WHERE e.typ_miejsca = fk_dekretowanie_import_wzorca_ksiegowania.typ_miejsca AND e.typ_elementu = 1 AND (e.symbol_elementu = p.kwota OR p.kwota = '')),
           (SELECT min(e.id_element) FROM dbo.elementy e WHERE e.typ_miejsca = fk_dekretowanie_import_wzorca_ksiegowania.typ_miejsca AND e.typ_elementu = 2 AND (e.symbol_elementu = p.tresc OR p.tresc = '')),
           (SELECT min(e.id_element) FROM dbo.elementy e WHERE e.typ_miejsca = fk_dekretowanie_import_wzorca_ksiegowania.typ_miejsca AND e.typ_elementu = 3 AND (e.symbol_elementu = p.uwagi OR p.uwagi = '')),
           (SELECT min(e.id_element) FROM dbo.elementy e WHERE e.typ_miejsca = fk_dekretowanie_import_wzorca_ksiegowania.typ_miejsca AND e.typ_elementu = 4 AND (e.symbol_elementu = p.warunek OR p.warunek = '')),
           left(p.zaklad, 5), left(p.wydzial, 5), left(p.dzial, 5), left(p.skladnik, 50)
    FROM fk_dekretowanie_import_pozycje p
    ORDER BY p.lp;
    RETURN n_id;
END
$$;

-- The same when the parameter arrives typed as xml.
CREATE FUNCTION dbo.fk_dekretowanie_import_wzorca_ksiegowania(wzorzec_ksiegowania xml, typ_miejsca integer) RETURNS integer
    LANGUAGE sql
    AS $$ SELECT dbo.fk_dekretowanie_import_wzorca_ksiegowania(CAST($1 AS text), $2) $$;

-- ---------------------------------------------------------------- templates 01 and 02
-- Writes one document from the lines a template computed (temp table
-- fk_dekretowanie_pozycje_szablonu, one posting side a line; sides of one lp share a document
-- position); checks the month, the journal, the accounts and that the document balances. Returns
-- the new id_dokument.
CREATE FUNCTION dbo.fk_dekretowanie_zapisz_dokument_szablonu(id_okres integer, id_dziennik integer,
        dokument text, data_dokumentu timestamp, data_ksiegowania timestamp, termin_platnosci timestamp,
        sposob_zaplaty text, wartosc_dokumentu numeric, data_operacji timestamp) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n_id_okres_bilansowy integer;
    n_id_dokument integer;
    s_brak text;
    n_wn numeric;
    n_ma numeric;
BEGIN
    n_id_okres_bilansowy := dbo.fk_dekretowanie_sprawdz_okres_dziennik(id_okres, id_dziennik);
    IF NOT EXISTS (SELECT 1 FROM fk_dekretowanie_pozycje_szablonu) THEN
        RAISE EXCEPTION '%', 'Wzorzec księgowania nie dał żadnej pozycji dekretu !' USING ERRCODE = 'VZ151';
    END IF;
    SELECT string_agg(DISTINCT p.konto, ', ') INTO s_brak
    FROM fk_dekretowanie_pozycje_szablonu p
    WHERE NOT EXISTS (SELECT 1 FROM dbo.konta k WHERE k.id_okres_bilansowy = n_id_okres_bilansowy AND k.konto = p.konto);
    IF s_brak IS NOT NULL THEN
        RAISE EXCEPTION '%', 'Brak kont w planie kont: ' || s_brak USING ERRCODE = 'VZ151';
    END IF;
    SELECT coalesce(sum(p.kwota) FILTER (WHERE p.strona = 1), 0), coalesce(sum(p.kwota) FILTER (WHERE p.strona = 2), 0)
      INTO n_wn, n_ma
    FROM fk_dekretowanie_pozycje_szablonu p;
    IF n_wn <> n_ma THEN
        RAISE EXCEPTION '%', 'Dekret nie bilansuje się: Wn ' || n_wn || ', Ma ' || n_ma || ' !' USING ERRCODE = 'VZ151';
    END IF;

    INSERT INTO dbo.dokumenty (id_okres, id_dziennik, numer_dokumentu, numer_wewnetrzny, data_dokumentu, data_ksiegowania,
                               termin_platnosci, dokument, id_sposob_zaplaty, referencje, wartosc_dokumentu, data_operacji)
    SELECT fk_dekretowanie_zapisz_dokument_szablonu.id_okres, fk_dekretowanie_zapisz_dokument_szablonu.id_dziennik,
           coalesce((SELECT max(d.numer_dokumentu) FROM dbo.dokumenty d
                     WHERE d.id_okres = fk_dekretowanie_zapisz_dokument_szablonu.id_okres
                       AND d.id_dziennik = fk_dekretowanie_zapisz_dokument_szablonu.id_dziennik), 0) + 1,
           coalesce((SELECT max(d.numer_wewnetrzny) FROM dbo.dokumenty d
                     WHERE d.id_dziennik = fk_dekretowanie_zapisz_dokument_szablonu.id_dziennik), 0) + 1,
           coalesce(fk_dekretowanie_zapisz_dokument_szablonu.data_dokumentu, localtimestamp(0)),
           coalesce(fk_dekretowanie_zapisz_dokument_szablonu.data_ksiegowania, fk_dekretowanie_zapisz_dokument_szablonu.data_dokumentu, localtimestamp(0)),
           fk_dekretowanie_zapisz_dokument_szablonu.termin_platnosci, left(coalesce(fk_dekretowanie_zapisz_dokument_szablonu.dokument, ''), 30),
           (SELECT s.id_sposob_zaplaty FROM dbo.sposoby_zaplaty s WHERE s.sposob_zaplaty = trim(fk_dekretowanie_zapisz_dokument_szablonu.sposob_zaplaty)),
           '', fk_dekretowanie_zapisz_dokument_szablonu.wartosc_dokumentu, fk_dekretowanie_zapisz_dokument_szablonu.data_operacji
    RETURNING dokumenty.id_dokument INTO n_id_dokument;

    UPDATE fk_dekretowanie_pozycje_szablonu p SET id_dekret = nextval(pg_get_serial_sequence('dbo.dekrety', 'id_dekret'));
    INSERT INTO dbo.dekrety (id_dekret, id_dokument, id_konto, numer_pozycji, strona, kwota, tresc, uwagi, kierunek,
                             kwota_waluty, id_waluta, kurs)
    SELECT p.id_dekret, n_id_dokument, k.id_konto, dense_rank() OVER (ORDER BY p.lp), p.strona, p.kwota, left(coalesce(p.tresc, ''), 40),
           left(coalesce(p.uwagi, ''), 60), left(coalesce(p.kierunek, ''), 1),
           coalesce(p.kwota_waluty, 0), p.id_waluta, coalesce(p.kurs, 0)
    FROM fk_dekretowanie_pozycje_szablonu p
    JOIN dbo.konta k ON k.id_okres_bilansowy = n_id_okres_bilansowy AND k.konto = p.konto
    ORDER BY p.lp;
    RETURN n_id_dokument;
END
$$;

CREATE FUNCTION dbo.fk_dekretowanie_utworz_pozycje_szablonu() RETURNS void
    LANGUAGE plpgsql
    AS $$
BEGIN
    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_pozycje_szablonu (
        lp integer, strona integer, konto text, kwota numeric(15,2), tresc text, uwagi text, kierunek text,
        kwota_waluty numeric(15,2), id_waluta integer, kurs numeric(10,7), id_dekret_rozliczenia integer,
        id_dekret integer) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_pozycje_szablonu;
END
$$;

-- Template 01: a purchase or sales invoice. Each line of the pattern of the place and operation
-- gives one posting side: the amount element (Netto, Vat, Brutto, Detaliczna, Marza, Wartosc)
-- over the VAT lines, posted when the condition element holds. With a VAT register the invoice
-- and its VAT lines go into it. Returns the new id_dokument.
CREATE FUNCTION dbo.fk_dekretowanie_zapisz_szablon_01(id_miejsce integer, id_operacja integer, id_okres_bilansowy integer,
        id_okres integer, id_okres_rejestru integer, id_dziennik integer, id_rejestr integer,
        konto_kontrahenta text, numer_faktury text, dotyczy_faktury text, uwagi text, dokument text,
        data1 timestamp, data2 timestamp, data3 timestamp, dataKsiegowania timestamp, termin_platnosci timestamp,
        sposob_platnosci text, konto_kosztow text, konto_pracownika text, wartosc_dokumentu numeric,
        id_stawka_vat1 integer, netto1 numeric, vat1 numeric, detaliczna1 numeric,
        id_stawka_vat2 integer, netto2 numeric, vat2 numeric, detaliczna2 numeric,
        id_stawka_vat3 integer, netto3 numeric, vat3 numeric, detaliczna3 numeric,
        id_stawka_vat4 integer, netto4 numeric, vat4 numeric, detaliczna4 numeric,
        id_stawka_vat5 integer, netto5 numeric, vat5 numeric, detaliczna5 numeric,
        id_stawka_vat6 integer, netto6 numeric, vat6 numeric, detaliczna6 numeric)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n_netto numeric;
    n_vat numeric;
    n_detaliczna numeric;
    n_id_dokument integer;
    n_id_konto integer;
    n_id_faktura integer;
BEGIN
    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_vat_szablonu (id_stawka_vat integer, netto numeric, vat numeric, detaliczna numeric) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_vat_szablonu;
    INSERT INTO fk_dekretowanie_vat_szablonu
    SELECT v.* FROM (VALUES (id_stawka_vat1, netto1, vat1, detaliczna1), (id_stawka_vat2, netto2, vat2, detaliczna2),
                            (id_stawka_vat3, netto3, vat3, detaliczna3), (id_stawka_vat4, netto4, vat4, detaliczna4),
                            (id_stawka_vat5, netto5, vat5, detaliczna5), (id_stawka_vat6, netto6, vat6, detaliczna6)) v (s, n, t, d)
    WHERE coalesce(v.s, 0) > 0 AND (coalesce(v.n, 0) <> 0 OR coalesce(v.t, 0) <> 0 OR coalesce(v.d, 0) <> 0);
    SELECT coalesce(sum(v.netto), 0), coalesce(sum(v.vat), 0), coalesce(sum(v.detaliczna), 0)
      INTO n_netto, n_vat, n_detaliczna
    FROM fk_dekretowanie_vat_szablonu v;

    SELECT k.id_konto INTO n_id_konto FROM dbo.konta k
    WHERE k.id_okres_bilansowy = fk_dekretowanie_zapisz_szablon_01.id_okres_bilansowy AND k.konto = trim(konto_kontrahenta);
    IF n_id_konto IS NULL THEN
        RAISE EXCEPTION '%', 'Brak konta kontrahenta ' || coalesce(konto_kontrahenta, '') || ' w planie kont !' USING ERRCODE = 'VZ151';
    END IF;

    PERFORM dbo.fk_dekretowanie_utworz_pozycje_szablonu();
    INSERT INTO fk_dekretowanie_pozycje_szablonu (lp, strona, konto, kwota, tresc, uwagi, kierunek, kwota_waluty, id_waluta, kurs)
    SELECT row_number() OVER (ORDER BY w.id_wzorzec_ksiegowania_pozycja), w.strona,
           dbo.fk_dekretowanie_konto_wzorca(w.konto, NULL, NULL, trim(konto_kontrahenta), trim(konto_kosztow), trim(konto_pracownika)),
           a.kwota,
           CASE w.symbol_elementu_tresc::text WHEN 'Dokument' THEN dokument WHEN 'Operacja' THEN w.nazwa_operacji ELSE numer_faktury END,
           CASE w.symbol_elementu_uwagi::text WHEN 'Dotyczy faktury' THEN dotyczy_faktury WHEN 'Numer faktury' THEN numer_faktury ELSE uwagi END,
           upper(w.kierunek), 0, NULL, 0
    FROM dbo.fk_dekretowanie_wzorce_ksiegowania_dekrety(id_miejsce, id_operacja, id_okres_bilansowy) w
    CROSS JOIN LATERAL (SELECT CASE w.symbol_elementu_kwota::text
                                   WHEN 'Netto' THEN n_netto
                                   WHEN 'Vat' THEN n_vat
                                   WHEN 'Brutto' THEN n_netto + n_vat
                                   WHEN 'Detaliczna' THEN n_detaliczna
                                   WHEN 'Marza' THEN n_detaliczna - n_netto - n_vat
                                   WHEN 'Wartosc' THEN coalesce(wartosc_dokumentu, 0)
                                   ELSE 0 END AS kwota) a
    WHERE dbo.fk_dekretowanie_warunek(w.symbol_elementu_warunek, a.kwota) AND a.kwota <> 0;

    n_id_dokument := dbo.fk_dekretowanie_zapisz_dokument_szablonu(id_okres, id_dziennik, dokument, data1,
        dataKsiegowania, termin_platnosci, sposob_platnosci, wartosc_dokumentu, data2);

    IF coalesce(id_rejestr, 0) > 0 THEN
        INSERT INTO dbo.faktury (id_okres, id_okres_rozliczenia, id_rejestr, id_dokument, id_konto, numer_pozycji,
                                 numer_faktury, dotyczy_faktury, data1, data2, data3)
        SELECT fk_dekretowanie_zapisz_szablon_01.id_okres, coalesce(nullif(id_okres_rejestru, 0), fk_dekretowanie_zapisz_szablon_01.id_okres),
               fk_dekretowanie_zapisz_szablon_01.id_rejestr, n_id_dokument, n_id_konto,
               coalesce((SELECT max(f.numer_pozycji) FROM dbo.faktury f
                         WHERE f.id_rejestr = fk_dekretowanie_zapisz_szablon_01.id_rejestr
                           AND f.id_okres_rozliczenia = coalesce(nullif(id_okres_rejestru, 0), fk_dekretowanie_zapisz_szablon_01.id_okres)), 0) + 1,
               left(coalesce(numer_faktury, ''), 40), left(coalesce(dotyczy_faktury, ''), 40), data1, data2, data3
        RETURNING faktury.id_faktura INTO n_id_faktura;
        INSERT INTO dbo.vat (id_faktura, id_stawka_vat, netto, vat)
        SELECT n_id_faktura, v.id_stawka_vat, coalesce(v.netto, 0), coalesce(v.vat, 0) FROM fk_dekretowanie_vat_szablonu v;
    END IF;
    RETURN n_id_dokument;
END
$$;

-- Template 02: a cash document (KP/KW) of up to ten lines. Each line goes through the pattern
-- of the place (cash desk) and operation: amount elements Kwota, Odsetki, Razem (in zloty),
-- Kwota waluty, Odsetki w walucie (in the currency, converted at kurs). A line that pays an
-- invoice (id_dekret_rozliczenia) is settled with it on the counterparty account. A line's n-th
-- Wn and n-th Ma side share a document position, as a position typed in a document does (the
-- KP/KW slip names the counterparty from the cash account's position).
CREATE FUNCTION dbo.fk_dekretowanie_zapisz_szablon_02(id_miejsce integer, id_operacja integer, id_okres_bilansowy integer,
        id_okres integer, id_dziennik integer, konto_kontrahenta text, data timestamp, id_waluta integer, kurs numeric,
        konto_kosztow text,
        tresc1 text, uwagi1 text, kwota1 numeric, odsetki1 numeric, id_dekret_rozliczenia1 integer,
        tresc2 text, uwagi2 text, kwota2 numeric, odsetki2 numeric, id_dekret_rozliczenia2 integer,
        tresc3 text, uwagi3 text, kwota3 numeric, odsetki3 numeric, id_dekret_rozliczenia3 integer,
        tresc4 text, uwagi4 text, kwota4 numeric, odsetki4 numeric, id_dekret_rozliczenia4 integer,
        tresc5 text, uwagi5 text, kwota5 numeric, odsetki5 numeric, id_dekret_rozliczenia5 integer,
        tresc6 text, uwagi6 text, kwota6 numeric, odsetki6 numeric, id_dekret_rozliczenia6 integer,
        tresc7 text, uwagi7 text, kwota7 numeric, odsetki7 numeric, id_dekret_rozliczenia7 integer,
        tresc8 text, uwagi8 text, kwota8 numeric, odsetki8 numeric, id_dekret_rozliczenia8 integer,
        tresc9 text, uwagi9 text, kwota9 numeric, odsetki9 numeric, id_dekret_rozliczenia9 integer,
        tresc10 text, uwagi10 text, kwota10 numeric, odsetki10 numeric, id_dekret_rozliczenia10 integer)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n_id_dokument integer;
    n_id_waluta integer := CASE WHEN coalesce(id_waluta, 0) > 0 THEN id_waluta END;
    n_kurs numeric := coalesce(kurs, 0);
    s_dokument text;
    t record;
    n_id_rozliczenie integer;
BEGIN
    SELECT o.symbol_operacji INTO s_dokument FROM dbo.operacje o WHERE o.id_operacja = fk_dekretowanie_zapisz_szablon_02.id_operacja;

    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_linie_kasowe (nr integer, tresc text, uwagi text, kwota numeric,
        odsetki numeric, id_dekret_rozliczenia integer) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_linie_kasowe;
    INSERT INTO fk_dekretowanie_linie_kasowe
    SELECT v.* FROM (VALUES (1, tresc1, uwagi1, kwota1, odsetki1, id_dekret_rozliczenia1),
                            (2, tresc2, uwagi2, kwota2, odsetki2, id_dekret_rozliczenia2),
                            (3, tresc3, uwagi3, kwota3, odsetki3, id_dekret_rozliczenia3),
                            (4, tresc4, uwagi4, kwota4, odsetki4, id_dekret_rozliczenia4),
                            (5, tresc5, uwagi5, kwota5, odsetki5, id_dekret_rozliczenia5),
                            (6, tresc6, uwagi6, kwota6, odsetki6, id_dekret_rozliczenia6),
                            (7, tresc7, uwagi7, kwota7, odsetki7, id_dekret_rozliczenia7),
                            (8, tresc8, uwagi8, kwota8, odsetki8, id_dekret_rozliczenia8),
                            (9, tresc9, uwagi9, kwota9, odsetki9, id_dekret_rozliczenia9),
                            (10, tresc10, uwagi10, kwota10, odsetki10, id_dekret_rozliczenia10)) v (nr, t, u, k, o, r)
    WHERE coalesce(v.k, 0) <> 0 OR coalesce(v.o, 0) <> 0;

    PERFORM dbo.fk_dekretowanie_utworz_pozycje_szablonu();
    INSERT INTO fk_dekretowanie_pozycje_szablonu (lp, strona, konto, kwota, tresc, uwagi, kierunek, kwota_waluty, id_waluta,
                                                  kurs, id_dekret_rozliczenia)
    SELECT l.nr * 100 + row_number() OVER (PARTITION BY l.nr, w.strona ORDER BY w.id_wzorzec_ksiegowania_pozycja), w.strona,
           dbo.fk_dekretowanie_konto_wzorca(w.konto, NULL, NULL, trim(konto_kontrahenta), trim(konto_kosztow), NULL),
           a.kwota,
           CASE w.symbol_elementu_tresc::text WHEN 'Operacja' THEN w.nazwa_operacji ELSE l.tresc END,
           CASE w.symbol_elementu_uwagi::text WHEN 'Treść' THEN l.tresc ELSE l.uwagi END,
           upper(w.kierunek), a.kwota_waluty, CASE WHEN a.kwota_waluty <> 0 THEN n_id_waluta END,
           CASE WHEN a.kwota_waluty <> 0 THEN n_kurs ELSE 0 END,
           CASE WHEN w.konto LIKE '%KONTRAHENT%' AND w.symbol_elementu_kwota IN ('Kwota', 'Kwota waluty', 'Razem')
                THEN nullif(l.id_dekret_rozliczenia, 0) END
    FROM fk_dekretowanie_linie_kasowe l
    CROSS JOIN dbo.fk_dekretowanie_wzorce_ksiegowania_dekrety(id_miejsce, id_operacja, id_okres_bilansowy) w
    CROSS JOIN LATERAL (SELECT CASE w.symbol_elementu_kwota::text
                                   WHEN 'Kwota' THEN coalesce(l.kwota, 0)
                                   WHEN 'Odsetki' THEN coalesce(l.odsetki, 0)
                                   WHEN 'Razem' THEN coalesce(l.kwota, 0) + coalesce(l.odsetki, 0)
                                   WHEN 'Kwota waluty' THEN round(coalesce(l.kwota, 0) * n_kurs, 2)
                                   WHEN 'Odsetki w walucie' THEN round(coalesce(l.odsetki, 0) * n_kurs, 2)
                                   ELSE 0 END AS kwota,
                               CASE w.symbol_elementu_kwota::text
                                   WHEN 'Kwota waluty' THEN coalesce(l.kwota, 0)
                                   WHEN 'Odsetki w walucie' THEN coalesce(l.odsetki, 0)
                                   ELSE 0 END AS kwota_waluty) a
    WHERE dbo.fk_dekretowanie_warunek(w.symbol_elementu_warunek, a.kwota) AND a.kwota <> 0;

    n_id_dokument := dbo.fk_dekretowanie_zapisz_dokument_szablonu(id_okres, id_dziennik, s_dokument, data, data, NULL,
                                                                   NULL, NULL, NULL);

    -- settlements of the paid invoices
    FOR t IN
        SELECT p.id_dekret, p.strona, p.kwota, p.kwota_waluty, p.id_waluta, p.kurs, x.id_dekret AS id_dekret_faktury,
               x.id_konto, x.strona AS strona_faktury
        FROM fk_dekretowanie_pozycje_szablonu p
        JOIN dbo.dekrety x ON x.id_dekret = p.id_dekret_rozliczenia
        JOIN dbo.dekrety y ON y.id_dekret = p.id_dekret AND y.id_konto = x.id_konto
        ORDER BY p.lp
    LOOP
        INSERT INTO dbo.rozliczenia (id_okres_bilansowy, id_okres_rozliczenia, id_konto, data_rozliczenia)
        VALUES (fk_dekretowanie_zapisz_szablon_02.id_okres_bilansowy, fk_dekretowanie_zapisz_szablon_02.id_okres, t.id_konto,
                coalesce(data, localtimestamp(0)))
        RETURNING rozliczenia.id_rozliczenie INTO n_id_rozliczenie;
        INSERT INTO dbo.rozliczenia_transakcje (id_rozliczenie, id_dekret, wn, ma, wn_waluta, ma_waluta, id_waluta, kurs)
        VALUES (n_id_rozliczenie, t.id_dekret,
                CASE WHEN t.strona = 1 THEN t.kwota ELSE 0 END, CASE WHEN t.strona = 2 THEN t.kwota ELSE 0 END,
                CASE WHEN t.strona = 1 THEN t.kwota_waluty ELSE 0 END, CASE WHEN t.strona = 2 THEN t.kwota_waluty ELSE 0 END,
                t.id_waluta, coalesce(t.kurs, 0)),
               (n_id_rozliczenie, t.id_dekret_faktury,
                CASE WHEN t.strona_faktury = 1 THEN t.kwota ELSE 0 END, CASE WHEN t.strona_faktury = 2 THEN t.kwota ELSE 0 END,
                CASE WHEN t.strona_faktury = 1 THEN t.kwota_waluty ELSE 0 END, CASE WHEN t.strona_faktury = 2 THEN t.kwota_waluty ELSE 0 END,
                t.id_waluta, coalesce(t.kurs, 0));
    END LOOP;
    RETURN n_id_dokument;
END
$$;

-- ---------------------------------------------------------------- schemes 03, 06: other programs' databases
-- Places of type 2 (Płace: payroll lists; miejsca.numer_magazynu = card number, none = every card)
-- and 6 (WinSrt: fixed-asset books) name in id_baza the database of that program (register bazy;
-- places without one are left out). It is read on this same PostgreSQL server by the name in
-- bazy.baza; bazy.serwer is not used to connect. The readers dbo.fk_dekretowanie_czytaj_place and
-- dbo.fk_dekretowanie_czytaj_srt are made by database/create.sh as postgres (dblink, SECURITY
-- DEFINER, one fixed query each); stand-ins of those databases: stubs/ProgramyZewnetrzne/.
-- A source document (payroll list of a place, fixed-asset document) dated in the range is one
-- buffer document; its operation symbol finds the posting order of the place and operation
-- (pattern, journal, infiks_yy). Each pattern line gives one posting side, posted when its
-- condition element holds and the amount is not zero:
--   payroll: the sum of the list's amounts of the line's skladnik, zaklad, wydzial, dzial (an empty
--            one matches all), text = the line's skladnik;
--   WinSrt:  the document's amount, text = the document number.
-- The sides are paired into buffer rows, Wn against Ma in line order (payroll lines ordered as the
-- pattern form shows them), an amount split where the other side's differs. Documents already in
-- the books (referencje 'PL:' / 'ST:' <id_miejsce>:<operation>:<number>) are left out.

-- The rows read from the other program: one document = id_miejsce, operacja, numer.
CREATE FUNCTION dbo.fk_dekretowanie_utworz_wiersze_obce() RETURNS void
    LANGUAGE plpgsql
    AS $$
BEGIN
    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_wiersze_obce (id_miejsce integer, operacja text, numer text,
        data timestamp, zaklad text, wydzial text, dzial text, skladnik text, kwota numeric(15,2)) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_wiersze_obce;
END
$$;

-- Posts the rows of fk_dekretowanie_wiersze_obce into the buffer (see above).
CREATE FUNCTION dbo.fk_dekretowanie_dekret_obcy(data_wykonania_dekretu timestamp, nazwa_dekretu text,
        data_od timestamp, data_do timestamp, typ_miejsca integer, prefiks text) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    s_brak text;
    n integer;
BEGIN
    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_dokumenty_obce (pozycja integer, id_miejsce integer, id_operacja integer,
        operacja text, numer text, data timestamp, referencje text) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_dokumenty_obce;
    INSERT INTO fk_dekretowanie_dokumenty_obce
    SELECT row_number() OVER (ORDER BY max(w.data), w.id_miejsce, w.numer, w.operacja)::integer, w.id_miejsce, o.id_operacja,
           w.operacja, w.numer, max(w.data), prefiks || ':' || w.id_miejsce || ':' || w.operacja || ':' || w.numer
    FROM fk_dekretowanie_wiersze_obce w
    LEFT JOIN dbo.operacje o ON o.typ_miejsca = fk_dekretowanie_dekret_obcy.typ_miejsca AND o.symbol_operacji = w.operacja
    GROUP BY w.id_miejsce, w.operacja, w.numer, o.id_operacja;
    DELETE FROM fk_dekretowanie_dokumenty_obce d WHERE EXISTS (SELECT 1 FROM dbo.dokumenty x WHERE x.referencje = d.referencje);

    SELECT string_agg(DISTINCT trim(m.symbol_miejsca) || ' / ' || d.operacja, ', ') INTO s_brak
    FROM fk_dekretowanie_dokumenty_obce d
    JOIN dbo.miejsca m ON m.id_miejsce = d.id_miejsce
    WHERE NOT EXISTS (SELECT 1 FROM dbo.polecenia_ksiegowania pk WHERE pk.id_miejsce = d.id_miejsce AND pk.id_operacja = d.id_operacja);
    IF s_brak IS NOT NULL THEN
        RAISE EXCEPTION '%', 'Brak polecenia księgowania dla miejsca / operacji: ' || s_brak || ' !' USING ERRCODE = 'VZ151';
    END IF;

    -- the posting sides; a negative amount goes to the other side
    CREATE TEMP TABLE IF NOT EXISTS fk_dekretowanie_strony_obce (pozycja integer, lp integer, strona integer, konto text,
        kwota numeric(15,2), podstawa text) ON COMMIT DROP;
    TRUNCATE fk_dekretowanie_strony_obce;
    INSERT INTO fk_dekretowanie_strony_obce
    SELECT d.pozycja,
           row_number() OVER (PARTITION BY d.pozycja ORDER BY p.zaklad, p.wydzial, p.dzial, p.skladnik, p.id_wzorzec_ksiegowania_pozycja)::integer,
           CASE WHEN a.kwota < 0 THEN 3 - p.strona ELSE p.strona END,
           dbo.fk_dekretowanie_konto_wzorca(p.konto, m.infiks_xx, pk.infiks_yy, NULL, NULL, NULL),
           abs(a.kwota), left(coalesce(nullif(trim(p.skladnik), ''), d.numer), 20)
    FROM fk_dekretowanie_dokumenty_obce d
    JOIN dbo.miejsca m ON m.id_miejsce = d.id_miejsce
    JOIN dbo.polecenia_ksiegowania pk ON pk.id_miejsce = d.id_miejsce AND pk.id_operacja = d.id_operacja
    JOIN dbo.wzorce_ksiegowan_pozycje p ON p.id_wzorzec_ksiegowania = pk.id_wzorzec_ksiegowania
    LEFT JOIN dbo.elementy ew ON ew.id_element = p.id_element_warunek
    CROSS JOIN LATERAL (SELECT coalesce(sum(w.kwota), 0) AS kwota FROM fk_dekretowanie_wiersze_obce w
                        WHERE w.id_miejsce = d.id_miejsce AND w.operacja = d.operacja AND w.numer = d.numer
                          AND (trim(p.skladnik) = '' OR trim(w.skladnik) = trim(p.skladnik))
                          AND (trim(p.zaklad) = '' OR trim(w.zaklad) = trim(p.zaklad))
                          AND (trim(p.wydzial) = '' OR trim(w.wydzial) = trim(p.wydzial))
                          AND (trim(p.dzial) = '' OR trim(w.dzial) = trim(p.dzial))) a
    WHERE dbo.fk_dekretowanie_warunek(ew.symbol_elementu, a.kwota) AND a.kwota <> 0;

    SELECT string_agg(d.numer || ' (Wn ' || s.wn || ', Ma ' || s.ma || ')', ', ' ORDER BY d.pozycja) INTO s_brak
    FROM fk_dekretowanie_dokumenty_obce d
    JOIN (SELECT x.pozycja, coalesce(sum(x.kwota) FILTER (WHERE x.strona = 1), 0) AS wn,
                 coalesce(sum(x.kwota) FILTER (WHERE x.strona = 2), 0) AS ma
          FROM fk_dekretowanie_strony_obce x GROUP BY x.pozycja) s ON s.pozycja = d.pozycja
    WHERE s.wn <> s.ma;
    IF s_brak IS NOT NULL THEN
        RAISE EXCEPTION '%', 'Dekret nie bilansuje się: ' || s_brak || ' !' USING ERRCODE = 'VZ151';
    END IF;

    INSERT INTO dbo.fk_dekretowanie_bufor (data_wykonania_dekretu, nazwa_dekretu, data_od, data_do,
        dziennik, slownik, info, pozycja, konto_wn, konto_ma, kwota, data, termin, podstawa, uwagi,
        nazwa_kontrahenta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe, kwota_waluty,
        operacja, referencje, komentarz, nazwa_operacji, waluta, kurs)
    WITH s AS (
        SELECT x.*, sum(x.kwota) OVER (PARTITION BY x.pozycja, x.strona ORDER BY x.lp) AS do_kwoty
        FROM fk_dekretowanie_strony_obce x
    )
    SELECT fk_dekretowanie_dekret_obcy.data_wykonania_dekretu, fk_dekretowanie_dekret_obcy.nazwa_dekretu,
           fk_dekretowanie_dekret_obcy.data_od, fk_dekretowanie_dekret_obcy.data_do,
           pk.dziennik, pk.dziennik, left(d.numer, 50), d.pozycja, wn.konto, ma.konto,
           least(wn.do_kwoty, ma.do_kwoty) - greatest(wn.do_kwoty - wn.kwota, ma.do_kwoty - ma.kwota),
           d.data, d.data, wn.podstawa, left(trim(m.nazwa_miejsca) || ' ' || d.numer, 60),
           '', '', '', '', '', '', 0, left(d.operacja, 20), d.referencje, '', o.nazwa_operacji, '', 0
    FROM s wn
    JOIN s ma ON ma.pozycja = wn.pozycja AND ma.strona = 2
             AND ma.do_kwoty - ma.kwota < wn.do_kwoty AND wn.do_kwoty - wn.kwota < ma.do_kwoty
    JOIN fk_dekretowanie_dokumenty_obce d ON d.pozycja = wn.pozycja
    JOIN dbo.miejsca m ON m.id_miejsce = d.id_miejsce
    JOIN dbo.operacje o ON o.id_operacja = d.id_operacja
    JOIN dbo.polecenia_ksiegowania pk ON pk.id_miejsce = d.id_miejsce AND pk.id_operacja = d.id_operacja
    WHERE wn.strona = 1
    ORDER BY wn.pozycja, wn.lp, ma.lp;
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_03(data_wykonania_dekretu timestamp,
        data_od timestamp, data_do timestamp) RETURNS integer
    LANGUAGE plpgsql
    AS $$
BEGIN
    PERFORM dbo.fk_dekretowanie_utworz_wiersze_obce();
    INSERT INTO fk_dekretowanie_wiersze_obce
    SELECT m.id_miejsce, trim(w.operacja), trim(w.numer_listy), w.data_wyplaty, w.zaklad, w.wydzial, w.dzial, w.skladnik, w.kwota
    FROM dbo.miejsca m
    JOIN dbo.bazy b ON b.id_baza = m.id_baza
    CROSS JOIN LATERAL dbo.fk_dekretowanie_czytaj_place(trim(b.baza)) w
    WHERE m.typ_miejsca = 2 AND (m.numer_magazynu IS NULL OR w.numer_karty = m.numer_magazynu)
      AND w.data_wyplaty >= fk_dekretowanie_wykonaj_dekret_03.data_od
      AND w.data_wyplaty < fk_dekretowanie_wykonaj_dekret_03.data_do + interval '1 day';
    RETURN dbo.fk_dekretowanie_dekret_obcy(data_wykonania_dekretu, 'fk_dekretowanie_wykonaj_dekret_03', data_od, data_do, 2, 'PL');
END
$$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_03(timestamp, timestamp, timestamp)
    IS 'Listy płac z programu Płace';

CREATE FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_06(data_wykonania_dekretu timestamp,
        data_od timestamp, data_do timestamp) RETURNS integer
    LANGUAGE plpgsql
    AS $$
BEGIN
    PERFORM dbo.fk_dekretowanie_utworz_wiersze_obce();
    INSERT INTO fk_dekretowanie_wiersze_obce
    SELECT m.id_miejsce, trim(s.kod_dokumentu), trim(s.numer_dokumentu), s.data_dokumentu, '', '', '', '', s.kwota
    FROM dbo.miejsca m
    JOIN dbo.bazy b ON b.id_baza = m.id_baza
    CROSS JOIN LATERAL dbo.fk_dekretowanie_czytaj_srt(trim(b.baza)) s
    WHERE m.typ_miejsca = 6
      AND s.data_dokumentu >= fk_dekretowanie_wykonaj_dekret_06.data_od
      AND s.data_dokumentu < fk_dekretowanie_wykonaj_dekret_06.data_do + interval '1 day';
    RETURN dbo.fk_dekretowanie_dekret_obcy(data_wykonania_dekretu, 'fk_dekretowanie_wykonaj_dekret_06', data_od, data_do, 6, 'ST');
END
$$;
COMMENT ON FUNCTION dbo.fk_dekretowanie_wykonaj_dekret_06(timestamp, timestamp, timestamp)
    IS 'Dokumenty ksiąg inwentarzowych z programu WinSrt';
