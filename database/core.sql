-- VelveZo company database: core functions (schema dbo).
--   start-up checks, periods (fiscal years and months), the shared fk_wspolne_* lists and
--   scalars, and the rights model (users -> groups -> rights).
-- User messages: RAISE EXCEPTION ... USING ERRCODE 'VZ151' (= RAISERROR(msg, 15, 1)).

SET search_path = dbo, public;

-- =====================================================================================
-- Start-up
-- =====================================================================================

-- number of fiscal years (> 0: the database holds a fiscal year)
CREATE FUNCTION dbo.fk_czy_baza_zawiera_okres_bilansowy() RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT count(*)::integer FROM dbo.okresy_bilansowe $$;

-- =====================================================================================
-- Periods: state
-- =====================================================================================

-- true = month closed
CREATE FUNCTION dbo.fk_wspolne_stan_okresu(id_okres integer) RETURNS boolean
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce((SELECT o.zamkniety FROM dbo.okresy o WHERE o.id_okres = $1), false) $$;

-- true = fiscal year closed: it has months and every month is closed
CREATE FUNCTION dbo.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy integer) RETURNS boolean
    LANGUAGE sql STABLE
    AS $$ SELECT EXISTS (SELECT 1 FROM dbo.okresy o WHERE o.id_okres_bilansowy = $1)
             AND NOT EXISTS (SELECT 1 FROM dbo.okresy o WHERE o.id_okres_bilansowy = $1 AND NOT o.zamkniety) $$;

-- 1 = fiscal year open (exists and not closed), 0 = closed or unknown
CREATE FUNCTION dbo.fk_czy_okres_bilansowy_jest_otwarty(par_id_okres_bilansowy integer) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT CASE WHEN EXISTS (SELECT 1 FROM dbo.okresy_bilansowe b WHERE b.id_okres_bilansowy = $1)
                       AND NOT dbo.fk_wspolne_stan_okresu_bilansowego($1) THEN 1 ELSE 0 END $$;

-- first day of a month; the year-end closing period (13) is dated on the last day of the year
CREATE FUNCTION dbo.fk_wspolne_pierwszy_dzien_okresu(id_okres integer) RETURNS timestamp
    LANGUAGE sql STABLE
    AS $$ SELECT CASE WHEN o.miesiac BETWEEN 1 AND 12 THEN make_date(o.rok, o.miesiac, 1)::timestamp
                      ELSE make_date(o.rok, 12, 31)::timestamp END
            FROM dbo.okresy o WHERE o.id_okres = $1 $$;

-- A closed month takes no postings: documents and postings of a closed month can't be added,
-- changed or deleted (only a document's KSeF number may still be set).
CREATE FUNCTION dbo.fk_sprawdz_okres_otwarty() RETURNS trigger
    LANGUAGE plpgsql AS $$
DECLARE
    v_okres integer;
    v_zamkniety boolean;
BEGIN
    IF TG_TABLE_NAME = 'dokumenty' THEN
        -- the KSeF number may still be filled in (BazaDanych.UpdateKsefNumber)
        IF TG_OP = 'UPDATE' AND (to_jsonb(NEW) - 'numer_ksef' - 'referencje_unikalne') = (to_jsonb(OLD) - 'numer_ksef' - 'referencje_unikalne') THEN
            RETURN NEW;
        END IF;
        IF TG_OP IN ('UPDATE', 'DELETE') THEN
            SELECT o.zamkniety INTO v_zamkniety FROM dbo.okresy o WHERE o.id_okres = OLD.id_okres;
            IF v_zamkniety THEN
                RAISE EXCEPTION '%', 'Miesiąc jest zamknięty, nie można zmieniać jego dokumentów!' USING ERRCODE = 'VZ151';
            END IF;
        END IF;
        IF TG_OP IN ('INSERT', 'UPDATE') THEN
            SELECT o.zamkniety INTO v_zamkniety FROM dbo.okresy o WHERE o.id_okres = NEW.id_okres;
            IF v_zamkniety THEN
                RAISE EXCEPTION '%', 'Miesiąc jest zamknięty, nie można w nim księgować!' USING ERRCODE = 'VZ151';
            END IF;
        END IF;
    ELSE
        IF TG_OP IN ('UPDATE', 'DELETE') THEN
            SELECT o.zamkniety INTO v_zamkniety
              FROM dbo.dokumenty d JOIN dbo.okresy o ON o.id_okres = d.id_okres
             WHERE d.id_dokument = OLD.id_dokument;
            IF v_zamkniety THEN
                RAISE EXCEPTION '%', 'Miesiąc jest zamknięty, nie można zmieniać jego dekretów!' USING ERRCODE = 'VZ151';
            END IF;
        END IF;
        IF TG_OP IN ('INSERT', 'UPDATE') THEN
            SELECT o.zamkniety INTO v_zamkniety
              FROM dbo.dokumenty d JOIN dbo.okresy o ON o.id_okres = d.id_okres
             WHERE d.id_dokument = NEW.id_dokument;
            IF v_zamkniety THEN
                RAISE EXCEPTION '%', 'Miesiąc jest zamknięty, nie można w nim księgować!' USING ERRCODE = 'VZ151';
            END IF;
        END IF;
    END IF;
    IF TG_OP = 'DELETE' THEN RETURN OLD; END IF;
    RETURN NEW;
END $$;

CREATE TRIGGER dokumenty_okres_otwarty BEFORE INSERT OR UPDATE OR DELETE ON dbo.dokumenty
    FOR EACH ROW EXECUTE FUNCTION dbo.fk_sprawdz_okres_otwarty();
CREATE TRIGGER dekrety_okres_otwarty BEFORE INSERT OR UPDATE OR DELETE ON dbo.dekrety
    FOR EACH ROW EXECUTE FUNCTION dbo.fk_sprawdz_okres_otwarty();

-- =====================================================================================
-- Periods: procedures of the Okresy menu
-- =====================================================================================

-- name of a month of a fiscal year, e.g. 2026/01; 13 = year-end closing
CREATE FUNCTION dbo.fk_nazwa_okresu(rok integer, miesiac integer) RETURNS varchar
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT CASE WHEN $2 = 13 THEN $1::text || '/13 zamknięcie roku'
                      ELSE $1::text || '/' || lpad($2::text, 2, '0') END $$;

-- New fiscal year <rok> (January..December) with its twelve months. The chart of accounts,
-- journals, VAT registers, bank accounts and attribute kinds of the latest earlier year are
-- copied; every copied account keeps its previous-year account in konto_poprzednie.
-- Returns the new id_okres_bilansowy, 0 when the year can't be created (it exists already).
CREATE FUNCTION dbo.fk_utworz_okres_bilansowy(rok integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_rok integer := rok;
    v_id integer;
    v_poprzedni integer;
    m integer;
BEGIN
    IF v_rok IS NULL OR v_rok < 1900 OR v_rok > 9999 THEN
        RETURN 0;
    END IF;
    -- a year may not overlap an existing one
    IF EXISTS (SELECT 1 FROM dbo.okresy_bilansowe b
                WHERE v_rok * 100 + 1 <= b.rok_do * 100 + b.miesiac_do
                  AND v_rok * 100 + 12 >= b.rok_od * 100 + b.miesiac_od) THEN
        RETURN 0;
    END IF;

    SELECT b.id_okres_bilansowy INTO v_poprzedni
      FROM dbo.okresy_bilansowe b
     WHERE b.rok_od * 100 + b.miesiac_od < v_rok * 100 + 1
     ORDER BY b.rok_od * 100 + b.miesiac_od DESC
     LIMIT 1;

    INSERT INTO dbo.okresy_bilansowe (nazwa_okresu_bilansowego, rok_od, miesiac_od, rok_do, miesiac_do)
    VALUES (v_rok::text, v_rok, 1, v_rok, 12)
    RETURNING id_okres_bilansowy INTO v_id;

    FOR m IN 1..12 LOOP
        INSERT INTO dbo.okresy (id_okres_bilansowy, nazwa_okresu, rok, miesiac, numer_okresu, zamkniety)
        VALUES (v_id, dbo.fk_nazwa_okresu(v_rok, m), v_rok, m, m, false);
    END LOOP;

    IF v_poprzedni IS NOT NULL THEN
        INSERT INTO dbo.konta_syntetyczne (id_okres_bilansowy, konto_syntetyczne, nazwa_konta_syntetycznego,
                                           bilansowe, wynikowe, pozabilansowe, rozrachunkowe)
        SELECT v_id, s.konto_syntetyczne, s.nazwa_konta_syntetycznego, s.bilansowe, s.wynikowe, s.pozabilansowe, s.rozrachunkowe
          FROM dbo.konta_syntetyczne s WHERE s.id_okres_bilansowy = v_poprzedni;

        INSERT INTO dbo.konta (id_okres_bilansowy, konto, konto_poprzednie, nazwa_konta, kod_pocztowy, miejscowosc,
                               adres, nip, konto_bankowe, znacznik_bilansowy, znacznik_rzis, znacznik_podatkowy)
        SELECT v_id, k.konto, k.konto, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc,
               k.adres, k.nip, k.konto_bankowe, k.znacznik_bilansowy, k.znacznik_rzis, k.znacznik_podatkowy
          FROM dbo.konta k WHERE k.id_okres_bilansowy = v_poprzedni
         ORDER BY k.id_konto;

        INSERT INTO dbo.dzienniki (id_okres_bilansowy, dziennik, typ_dziennika, nazwa_dziennika)
        SELECT v_id, d.dziennik, d.typ_dziennika, d.nazwa_dziennika
          FROM dbo.dzienniki d WHERE d.id_okres_bilansowy = v_poprzedni ORDER BY d.id_dziennik;

        INSERT INTO dbo.rejestry (id_okres_bilansowy, rejestr, typ_rejestru, nazwa_rejestru)
        SELECT v_id, r.rejestr, r.typ_rejestru, r.nazwa_rejestru
          FROM dbo.rejestry r WHERE r.id_okres_bilansowy = v_poprzedni ORDER BY r.id_rejestr;

        INSERT INTO dbo.rachunki_bankowe (id_okres_bilansowy, symbol_rachunku, numer_rachunku, nazwa_banku,
                   identyfikator_klienta, id_waluta, dziennik, konto, procedura_eksportu, procedura_importu,
                   strona_kodowa_importu, grupowanie_przelewow, dolaczanie_uwag)
        SELECT v_id, r.symbol_rachunku, r.numer_rachunku, r.nazwa_banku,
               r.identyfikator_klienta, r.id_waluta, r.dziennik, r.konto, r.procedura_eksportu, r.procedura_importu,
               r.strona_kodowa_importu, r.grupowanie_przelewow, r.dolaczanie_uwag
          FROM dbo.rachunki_bankowe r WHERE r.id_okres_bilansowy = v_poprzedni ORDER BY r.id_rachunek_bankowy;

        INSERT INTO dbo.rodzaje_atrybutow (id_okres_bilansowy, rodzaj_atrybutu)
        SELECT v_id, a.rodzaj_atrybutu
          FROM dbo.rodzaje_atrybutow a WHERE a.id_okres_bilansowy = v_poprzedni ORDER BY a.id_rodzaj_atrybutu;

        INSERT INTO dbo.atrybuty_kont (id_rodzaj_atrybutu, id_konto, atrybut_konta)
        SELECT ra_n.id_rodzaj_atrybutu, k_n.id_konto, ak.atrybut_konta
          FROM dbo.atrybuty_kont ak
          JOIN dbo.rodzaje_atrybutow ra ON ra.id_rodzaj_atrybutu = ak.id_rodzaj_atrybutu
          JOIN dbo.konta k ON k.id_konto = ak.id_konto AND k.id_okres_bilansowy = v_poprzedni
          JOIN dbo.rodzaje_atrybutow ra_n ON ra_n.id_okres_bilansowy = v_id AND ra_n.rodzaj_atrybutu = ra.rodzaj_atrybutu
          JOIN dbo.konta k_n ON k_n.id_okres_bilansowy = v_id AND k_n.konto = k.konto;
    END IF;

    RETURN v_id;
END $$;

-- Deletes a fiscal year that has no months left (0 = it still has months, nothing deleted;
-- 1 = deleted together with its chart of accounts, journals, registers and bank accounts).
CREATE FUNCTION dbo.fk_usun_okres_bilansowy(id_okres_bilansowy integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_id integer := id_okres_bilansowy;
BEGIN
    IF NOT EXISTS (SELECT 1 FROM dbo.okresy_bilansowe b WHERE b.id_okres_bilansowy = v_id) THEN
        RETURN 0;
    END IF;
    IF EXISTS (SELECT 1 FROM dbo.okresy o WHERE o.id_okres_bilansowy = v_id) THEN
        RETURN 0;
    END IF;
    DELETE FROM dbo.przelewy p WHERE p.id_okres_bilansowy = v_id;
    DELETE FROM dbo.rachunki_bankowe r WHERE r.id_okres_bilansowy = v_id;
    DELETE FROM dbo.atrybuty_kont ak USING dbo.konta k WHERE k.id_konto = ak.id_konto AND k.id_okres_bilansowy = v_id;
    DELETE FROM dbo.rodzaje_atrybutow a WHERE a.id_okres_bilansowy = v_id;
    DELETE FROM dbo.konta k WHERE k.id_okres_bilansowy = v_id;
    DELETE FROM dbo.konta_syntetyczne s WHERE s.id_okres_bilansowy = v_id;
    DELETE FROM dbo.dzienniki d WHERE d.id_okres_bilansowy = v_id;
    DELETE FROM dbo.rejestry r WHERE r.id_okres_bilansowy = v_id;
    DELETE FROM dbo.okresy_bilansowe b WHERE b.id_okres_bilansowy = v_id;
    RETURN 1;
END $$;

-- Next month of a fiscal year: miesiac must follow the last existing month (1..12, then 13 =
-- year-end closing). Returns the new id_okres, 0 when it can't be created.
CREATE FUNCTION dbo.fk_utworz_okres(id_okres_bilansowy integer, miesiac integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_ob integer := id_okres_bilansowy;
    v_miesiac integer := miesiac;
    v_ostatni integer;
    v_rok_od integer;
    v_miesiac_od integer;
    v_rok integer;
    v_m integer;
    v_id integer;
BEGIN
    SELECT b.rok_od, b.miesiac_od INTO v_rok_od, v_miesiac_od
      FROM dbo.okresy_bilansowe b WHERE b.id_okres_bilansowy = v_ob;
    IF NOT FOUND OR v_miesiac IS NULL OR v_miesiac < 1 OR v_miesiac > 13 THEN
        RETURN 0;
    END IF;
    SELECT coalesce(max(o.numer_okresu), 0) INTO v_ostatni FROM dbo.okresy o WHERE o.id_okres_bilansowy = v_ob;
    IF v_miesiac <> v_ostatni + 1 THEN
        RETURN 0;
    END IF;
    IF v_miesiac = 13 THEN
        SELECT b.rok_do INTO v_rok FROM dbo.okresy_bilansowe b WHERE b.id_okres_bilansowy = v_ob;
        v_m := 13;
    ELSE
        -- position v_miesiac of a year that starts in v_miesiac_od/v_rok_od
        v_rok := v_rok_od + (v_miesiac_od - 1 + v_miesiac - 1) / 12;
        v_m := (v_miesiac_od - 1 + v_miesiac - 1) % 12 + 1;
    END IF;
    INSERT INTO dbo.okresy (id_okres_bilansowy, nazwa_okresu, rok, miesiac, numer_okresu, zamkniety)
    VALUES (v_ob, dbo.fk_nazwa_okresu(v_rok, v_m), v_rok, v_m, v_miesiac, false)
    RETURNING id_okres INTO v_id;
    RETURN v_id;
END $$;

-- Closes a month. Months close in order (every earlier month closed first) and only when its
-- documents balance (Wn = Ma): each document of an ordinary journal, each opening-balance
-- journal as a whole. 1 = closed, 0 = refused.
CREATE FUNCTION dbo.fk_zamknij_okres(id_okres_bilansowy integer, id_okres integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_ob integer := id_okres_bilansowy;
    v_id integer := id_okres;
    v_numer integer;
    v_zamkniety boolean;
BEGIN
    SELECT o.numer_okresu, o.zamkniety INTO v_numer, v_zamkniety
      FROM dbo.okresy o WHERE o.id_okres = v_id AND o.id_okres_bilansowy = v_ob;
    IF NOT FOUND OR v_zamkniety THEN
        RETURN 0;
    END IF;
    IF EXISTS (SELECT 1 FROM dbo.okresy o
                WHERE o.id_okres_bilansowy = v_ob AND o.numer_okresu < v_numer AND NOT o.zamkniety) THEN
        RETURN 0;
    END IF;
    -- documents of the ordinary journals balance one by one
    IF EXISTS (SELECT 1 FROM dbo.dokumenty d
                 JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik AND dz.typ_dziennika <> 2
                 LEFT JOIN dbo.dekrety k ON k.id_dokument = d.id_dokument
                WHERE d.id_okres = v_id
                GROUP BY d.id_dokument
               HAVING coalesce(sum(CASE WHEN k.strona = 1 THEN k.kwota ELSE 0 END), 0)
                   <> coalesce(sum(CASE WHEN k.strona = 2 THEN k.kwota ELSE 0 END), 0)) THEN
        RETURN 0;
    END IF;
    -- an opening-balance journal (typ_dziennika 2) balances as a whole: its carried settlement
    -- postings are one-sided documents
    IF EXISTS (SELECT 1 FROM dbo.dokumenty d
                 JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik AND dz.typ_dziennika = 2
                 JOIN dbo.dekrety k ON k.id_dokument = d.id_dokument
                WHERE d.id_okres = v_id
                GROUP BY d.id_dziennik
               HAVING sum(CASE WHEN k.strona = 1 THEN k.kwota ELSE -k.kwota END) <> 0) THEN
        RETURN 0;
    END IF;
    UPDATE dbo.okresy o SET zamkniety = true WHERE o.id_okres = v_id;
    RETURN 1;
END $$;

-- Reopens a closed month: only the last closed one (no later month of the year closed).
-- 1 = reopened, 0 = refused.
CREATE FUNCTION dbo.fk_otworz_okres(id_okres_bilansowy integer, id_okres integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_ob integer := id_okres_bilansowy;
    v_id integer := id_okres;
    v_numer integer;
    v_zamkniety boolean;
BEGIN
    SELECT o.numer_okresu, o.zamkniety INTO v_numer, v_zamkniety
      FROM dbo.okresy o WHERE o.id_okres = v_id AND o.id_okres_bilansowy = v_ob;
    IF NOT FOUND OR NOT v_zamkniety THEN
        RETURN 0;
    END IF;
    IF EXISTS (SELECT 1 FROM dbo.okresy o
                WHERE o.id_okres_bilansowy = v_ob AND o.numer_okresu > v_numer AND o.zamkniety) THEN
        RETURN 0;
    END IF;
    UPDATE dbo.okresy o SET zamkniety = false WHERE o.id_okres = v_id;
    RETURN 1;
END $$;

-- Deletes an open month that holds no documents (nor invoices or settlements) and is the last
-- month of its year. 1 = deleted, 0 = refused.
CREATE FUNCTION dbo.fk_usun_okres(id_okres_bilansowy integer, id_okres integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_ob integer := id_okres_bilansowy;
    v_id integer := id_okres;
    v_numer integer;
    v_zamkniety boolean;
BEGIN
    SELECT o.numer_okresu, o.zamkniety INTO v_numer, v_zamkniety
      FROM dbo.okresy o WHERE o.id_okres = v_id AND o.id_okres_bilansowy = v_ob;
    IF NOT FOUND OR v_zamkniety THEN
        RETURN 0;
    END IF;
    IF EXISTS (SELECT 1 FROM dbo.okresy o WHERE o.id_okres_bilansowy = v_ob AND o.numer_okresu > v_numer) THEN
        RETURN 0;
    END IF;
    IF EXISTS (SELECT 1 FROM dbo.dokumenty d WHERE d.id_okres = v_id)
       OR EXISTS (SELECT 1 FROM dbo.faktury f WHERE f.id_okres = v_id OR f.id_okres_rozliczenia = v_id)
       OR EXISTS (SELECT 1 FROM dbo.rozliczenia r WHERE r.id_okres_rozliczenia = v_id) THEN
        RETURN 0;
    END IF;
    DELETE FROM dbo.okresy o WHERE o.id_okres = v_id;
    RETURN 1;
END $$;

-- Opening balance of fiscal year <id_okres_bilansowy> from the closing balances of the previous
-- year, posted in the first month of the year into the opening-balance journal (typ_dziennika 2;
-- journal 'BO' is created when the year has none):
--  - accounts of balance-sheet synthetic accounts (konta_syntetyczne.bilansowe) that are not
--    settlement accounts: one posting per account (and currency) with its balance, in one
--    document dated the first day of the year;
--  - settlement accounts (rozrachunkowe): every posting not fully settled is carried with its
--    unsettled rest (id_dekret_poprzedni = the old posting), one document per original document
--    keeping its dates, so settling continues in the new year.
-- The new-year account is the one whose konto_poprzednie is the old account (else the same
-- account number; missing accounts are created). A repeated run replaces the earlier carry.
-- usun_przelewy = 1 also deletes the previous year's bank transfers.
CREATE FUNCTION dbo.fk_przenies_bilans_otwarcia_na_nowy_rok(id_okres_bilansowy integer, usun_przelewy integer)
    RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_ob integer := id_okres_bilansowy;
    v_prev integer;
    v_prev_nazwa varchar;
    v_okres integer;
    v_okres_zamkniety boolean;
    v_rok_od integer;
    v_miesiac_od integer;
    v_dziennik integer;
    v_etykieta varchar(30);
    v_dok integer;
    v_numer integer;
    v_poz integer;
    v_ile integer := 0;
    r record;
    d record;
BEGIN
    SELECT b.rok_od, b.miesiac_od INTO v_rok_od, v_miesiac_od
      FROM dbo.okresy_bilansowe b WHERE b.id_okres_bilansowy = v_ob;
    IF NOT FOUND THEN
        RAISE EXCEPTION '%', 'Nie znaleziono roku bilansowego!' USING ERRCODE = 'VZ151';
    END IF;

    SELECT b.id_okres_bilansowy, b.nazwa_okresu_bilansowego INTO v_prev, v_prev_nazwa
      FROM dbo.okresy_bilansowe b
     WHERE b.rok_od * 100 + b.miesiac_od < v_rok_od * 100 + v_miesiac_od
     ORDER BY b.rok_od * 100 + b.miesiac_od DESC LIMIT 1;
    IF v_prev IS NULL THEN
        RAISE EXCEPTION '%', 'Brak poprzedniego roku bilansowego!' USING ERRCODE = 'VZ151';
    END IF;

    SELECT o.id_okres, o.zamkniety INTO v_okres, v_okres_zamkniety
      FROM dbo.okresy o WHERE o.id_okres_bilansowy = v_ob ORDER BY o.numer_okresu LIMIT 1;
    IF v_okres IS NULL THEN
        RAISE EXCEPTION '%', 'Rok bilansowy nie zawiera miesięcy!' USING ERRCODE = 'VZ151';
    END IF;
    IF v_okres_zamkniety THEN
        RAISE EXCEPTION '%', 'Pierwszy miesiąc roku bilansowego jest zamknięty!' USING ERRCODE = 'VZ151';
    END IF;

    SELECT dz.id_dziennik INTO v_dziennik
      FROM dbo.dzienniki dz WHERE dz.id_okres_bilansowy = v_ob AND dz.typ_dziennika = 2
     ORDER BY dz.dziennik LIMIT 1;
    IF v_dziennik IS NULL THEN
        INSERT INTO dbo.dzienniki (id_okres_bilansowy, dziennik, typ_dziennika, nazwa_dziennika)
        VALUES (v_ob, 'BO', 2, 'Bilans otwarcia')
        RETURNING id_dziennik INTO v_dziennik;
    END IF;

    v_etykieta := left('BO ' || v_prev_nazwa, 30);

    -- an earlier carry into this year is replaced
    IF EXISTS (SELECT 1 FROM dbo.dokumenty dk
                 JOIN dbo.dekrety k ON k.id_dokument = dk.id_dokument
                 JOIN dbo.rozliczenia_transakcje t ON t.id_dekret = k.id_dekret
                WHERE dk.id_okres = v_okres AND dk.id_dziennik = v_dziennik AND dk.referencje LIKE 'BO:%')
       OR EXISTS (SELECT 1 FROM dbo.dokumenty dk
                 JOIN dbo.dekrety k ON k.id_dokument = dk.id_dokument
                 JOIN dbo.przelewy p ON p.id_dekret = k.id_dekret
                WHERE dk.id_okres = v_okres AND dk.id_dziennik = v_dziennik AND dk.referencje LIKE 'BO:%') THEN
        RAISE EXCEPTION '%', 'Przeniesiony bilans otwarcia został już rozliczony lub przelany, nie można go wczytać ponownie!'
            USING ERRCODE = 'VZ151';
    END IF;
    DELETE FROM dbo.dekrety k USING dbo.dokumenty dk
     WHERE k.id_dokument = dk.id_dokument AND dk.id_okres = v_okres AND dk.id_dziennik = v_dziennik
       AND dk.referencje LIKE 'BO:%';
    DELETE FROM dbo.dokumenty dk
     WHERE dk.id_okres = v_okres AND dk.id_dziennik = v_dziennik AND dk.referencje LIKE 'BO:%';

    -- synthetic accounts and accounts missing in the new year
    INSERT INTO dbo.konta_syntetyczne (id_okres_bilansowy, konto_syntetyczne, nazwa_konta_syntetycznego,
                                       bilansowe, wynikowe, pozabilansowe, rozrachunkowe)
    SELECT v_ob, s.konto_syntetyczne, s.nazwa_konta_syntetycznego, s.bilansowe, s.wynikowe, s.pozabilansowe, s.rozrachunkowe
      FROM dbo.konta_syntetyczne s
     WHERE s.id_okres_bilansowy = v_prev AND s.bilansowe
       AND NOT EXISTS (SELECT 1 FROM dbo.konta_syntetyczne n
                        WHERE n.id_okres_bilansowy = v_ob AND n.konto_syntetyczne = s.konto_syntetyczne);

    CREATE TEMP TABLE IF NOT EXISTS bo_mapa (id_stare integer PRIMARY KEY, id_nowe integer, rozrachunkowe boolean) ON COMMIT DROP;
    DELETE FROM bo_mapa;

    INSERT INTO dbo.konta (id_okres_bilansowy, konto, konto_poprzednie, nazwa_konta, kod_pocztowy, miejscowosc,
                           adres, nip, konto_bankowe, znacznik_bilansowy, znacznik_rzis, znacznik_podatkowy)
    SELECT v_ob, k.konto, k.konto, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc,
           k.adres, k.nip, k.konto_bankowe, k.znacznik_bilansowy, k.znacznik_rzis, k.znacznik_podatkowy
      FROM dbo.konta k
      JOIN dbo.konta_syntetyczne s ON s.id_okres_bilansowy = v_prev AND s.konto_syntetyczne = k.konto_syntetyczne AND s.bilansowe
     WHERE k.id_okres_bilansowy = v_prev
       AND EXISTS (SELECT 1 FROM dbo.dekrety x WHERE x.id_konto = k.id_konto)
       AND NOT EXISTS (SELECT 1 FROM dbo.konta n
                        WHERE n.id_okres_bilansowy = v_ob
                          AND (n.konto_poprzednie = k.konto OR n.konto = k.konto));

    INSERT INTO bo_mapa (id_stare, id_nowe, rozrachunkowe)
    SELECT k.id_konto,
           coalesce((SELECT n.id_konto FROM dbo.konta n
                      WHERE n.id_okres_bilansowy = v_ob AND n.konto_poprzednie = k.konto ORDER BY n.id_konto LIMIT 1),
                    (SELECT n.id_konto FROM dbo.konta n
                      WHERE n.id_okres_bilansowy = v_ob AND n.konto = k.konto ORDER BY n.id_konto LIMIT 1)),
           s.rozrachunkowe
      FROM dbo.konta k
      JOIN dbo.konta_syntetyczne s ON s.id_okres_bilansowy = v_prev AND s.konto_syntetyczne = k.konto_syntetyczne AND s.bilansowe
     WHERE k.id_okres_bilansowy = v_prev;

    -- balances of the non-settlement balance-sheet accounts
    SELECT coalesce(max(dk.numer_dokumentu), 0) + 1 INTO v_numer
      FROM dbo.dokumenty dk WHERE dk.id_okres = v_okres AND dk.id_dziennik = v_dziennik;
    INSERT INTO dbo.dokumenty (id_okres, id_dziennik, numer_dokumentu, numer_wewnetrzny, data_dokumentu,
                               data_ksiegowania, termin_platnosci, dokument, referencje)
    VALUES (v_okres, v_dziennik, v_numer, v_numer, make_date(v_rok_od, v_miesiac_od, 1),
            make_date(v_rok_od, v_miesiac_od, 1), NULL, v_etykieta, 'BO:' || v_ob || ':salda')
    RETURNING id_dokument INTO v_dok;
    v_poz := 0;
    FOR r IN
        SELECT m.id_nowe, k.id_waluta,
               sum(CASE WHEN k.strona = 1 THEN k.kwota ELSE -k.kwota END) AS saldo,
               sum(CASE WHEN k.strona = 1 THEN k.kwota_waluty ELSE -k.kwota_waluty END) AS saldo_waluty
          FROM dbo.dekrety k
          JOIN bo_mapa m ON m.id_stare = k.id_konto AND NOT m.rozrachunkowe
          JOIN dbo.konta kn ON kn.id_konto = m.id_nowe
         GROUP BY m.id_nowe, kn.konto, k.id_waluta
        HAVING sum(CASE WHEN k.strona = 1 THEN k.kwota ELSE -k.kwota END) <> 0
            OR sum(CASE WHEN k.strona = 1 THEN k.kwota_waluty ELSE -k.kwota_waluty END) <> 0
         ORDER BY kn.konto, k.id_waluta NULLS FIRST
    LOOP
        v_poz := v_poz + 1;
        INSERT INTO dbo.dekrety (id_dokument, id_konto, numer_pozycji, strona, kwota, tresc, uwagi, kierunek,
                                 kwota_waluty, id_waluta, kurs)
        VALUES (v_dok, r.id_nowe, v_poz,
                CASE WHEN r.saldo > 0 OR (r.saldo = 0 AND r.saldo_waluty > 0) THEN 1 ELSE 2 END,
                abs(r.saldo), 'Bilans otwarcia', '', '', abs(r.saldo_waluty), r.id_waluta, 0);
    END LOOP;
    v_ile := v_ile + v_poz;
    IF v_poz = 0 THEN
        DELETE FROM dbo.dokumenty dk WHERE dk.id_dokument = v_dok;
    END IF;

    -- unsettled postings of the settlement accounts, one document per original document
    FOR d IN
        SELECT dk.id_dokument, dk.data_dokumentu, dk.data_ksiegowania, dk.termin_platnosci, dk.dokument,
               dk.id_sposob_zaplaty, dk.id_rodzaj_dokumentu, dk.data_operacji
          FROM dbo.dokumenty dk
         WHERE EXISTS (SELECT 1 FROM dbo.dekrety k
                         JOIN bo_mapa m ON m.id_stare = k.id_konto AND m.rozrachunkowe
                        WHERE k.id_dokument = dk.id_dokument
                          AND k.kwota <> coalesce((SELECT sum(t.wn + t.ma) FROM dbo.rozliczenia_transakcje t
                                                    WHERE t.id_dekret = k.id_dekret), 0))
         ORDER BY dk.data_dokumentu, dk.id_dokument
    LOOP
        v_numer := v_numer + 1;
        SELECT coalesce(max(dk.numer_dokumentu), 0) + 1 INTO v_numer
          FROM dbo.dokumenty dk WHERE dk.id_okres = v_okres AND dk.id_dziennik = v_dziennik;
        INSERT INTO dbo.dokumenty (id_okres, id_dziennik, numer_dokumentu, numer_wewnetrzny, data_dokumentu,
                                   data_ksiegowania, termin_platnosci, dokument, referencje,
                                   id_sposob_zaplaty, id_rodzaj_dokumentu, data_operacji)
        VALUES (v_okres, v_dziennik, v_numer, v_numer, d.data_dokumentu,
                d.data_ksiegowania, d.termin_platnosci, d.dokument, 'BO:' || v_ob || ':' || d.id_dokument,
                d.id_sposob_zaplaty, d.id_rodzaj_dokumentu, d.data_operacji)
        RETURNING id_dokument INTO v_dok;
        v_poz := 0;
        FOR r IN
            SELECT k.*, m.id_nowe,
                   k.kwota - coalesce((SELECT sum(t.wn + t.ma) FROM dbo.rozliczenia_transakcje t
                                        WHERE t.id_dekret = k.id_dekret), 0) AS reszta,
                   k.kwota_waluty - coalesce((SELECT sum(t.wn_waluta + t.ma_waluta) FROM dbo.rozliczenia_transakcje t
                                               WHERE t.id_dekret = k.id_dekret), 0) AS reszta_waluty
              FROM dbo.dekrety k
              JOIN bo_mapa m ON m.id_stare = k.id_konto AND m.rozrachunkowe
             WHERE k.id_dokument = d.id_dokument
             ORDER BY k.numer_pozycji, k.id_dekret
        LOOP
            CONTINUE WHEN r.reszta = 0;
            v_poz := v_poz + 1;
            INSERT INTO dbo.dekrety (id_dokument, id_konto, numer_pozycji, strona, kwota, tresc, uwagi, kierunek,
                                     kwota_waluty, id_waluta, kurs, id_dekret_poprzedni)
            VALUES (v_dok, r.id_nowe, v_poz,
                    CASE WHEN r.reszta > 0 THEN r.strona ELSE 3 - r.strona END,
                    abs(r.reszta), r.tresc, r.uwagi, r.kierunek, abs(r.reszta_waluty), r.id_waluta, r.kurs, r.id_dekret);
        END LOOP;
        v_ile := v_ile + v_poz;
    END LOOP;

    IF usun_przelewy = 1 THEN
        DELETE FROM dbo.przelewy p WHERE p.id_okres_bilansowy = v_prev;
    END IF;

    RETURN v_ile;
END $$;

-- =====================================================================================
-- Shared lists (DataSetWspolne)
-- =====================================================================================

CREATE FUNCTION dbo.fk_wspolne_okresy_bilansowe()
    RETURNS TABLE (id_okres_bilansowy integer, nazwa_okresu_bilansowego varchar, rok_od integer, miesiac_od integer,
                   rok_do integer, miesiac_do integer, numer_okresu_bilansowego integer, v_nazwa_okresu_bilansowego varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT b.id_okres_bilansowy, b.nazwa_okresu_bilansowego, b.rok_od, b.miesiac_od, b.rok_do, b.miesiac_do,
                 b.numer_okresu_bilansowego, b.nazwa_okresu_bilansowego
            FROM dbo.okresy_bilansowe b
           ORDER BY b.numer_okresu_bilansowego $$;

-- rok, miesiac: the calendar month of the period's documents (the forms make their dates of it):
-- December for the year-end closing period (13)
CREATE FUNCTION dbo.fk_wspolne_okresy(id_okres_bilansowy integer)
    RETURNS TABLE (id_okres integer, id_okres_bilansowy integer, nazwa_okresu varchar, rok integer, miesiac integer,
                   zamkniety boolean, numer_okresu integer, v_nazwa_okresu varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT o.id_okres, o.id_okres_bilansowy, o.nazwa_okresu, o.rok, least(o.miesiac, 12), o.zamkniety, o.numer_okresu,
                 (o.nazwa_okresu || CASE WHEN o.zamkniety THEN ' (zamknięty)' ELSE '' END)::varchar(45)
            FROM dbo.okresy o
           WHERE o.id_okres_bilansowy = $1
           ORDER BY o.numer_okresu $$;

CREATE FUNCTION dbo.fk_wspolne_okresy_nie_zamkniete(id_okres_bilansowy integer)
    RETURNS TABLE (id_okres integer, id_okres_bilansowy integer, nazwa_okresu varchar, rok integer, miesiac integer,
                   zamkniety boolean, numer_okresu integer, v_nazwa_okresu varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT * FROM dbo.fk_wspolne_okresy($1) o WHERE NOT o.zamkniety $$;

-- open months plus the row "(nieokreślony)" with id_okres -1 (period chosen automatically)
CREATE FUNCTION dbo.fk_wspolne_okresy_nie_zamkniete_plus_nieokreslony(id_okres_bilansowy integer)
    RETURNS TABLE (id_okres integer, id_okres_bilansowy integer, nazwa_okresu varchar, rok integer, miesiac integer,
                   zamkniety boolean, numer_okresu integer, v_nazwa_okresu varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT -1, $1, '(nieokreślony)'::varchar, 0, 0, false, 0, '(nieokreślony)'::varchar
          UNION ALL
          SELECT * FROM dbo.fk_wspolne_okresy_nie_zamkniete($1) $$;

-- all months plus the row "(wszystkie)" with id_okres -1
CREATE FUNCTION dbo.fk_wspolne_okresy_plus_wszystkie(id_okres_bilansowy integer)
    RETURNS TABLE (id_okres integer, id_okres_bilansowy integer, nazwa_okresu varchar, rok integer, miesiac integer,
                   zamkniety boolean, numer_okresu integer, v_nazwa_okresu varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT -1, $1, '(wszystkie)'::varchar, 0, 0, false, 0, '(wszystkie)'::varchar
          UNION ALL
          SELECT * FROM dbo.fk_wspolne_okresy($1) $$;

-- foreign currencies; PLN is id_waluta NULL
CREATE FUNCTION dbo.fk_wspolne_waluty()
    RETURNS TABLE (id_waluta integer, waluta varchar, v_nazwa varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT w.id_waluta, w.waluta, w.waluta FROM dbo.waluty w ORDER BY w.waluta $$;

-- currencies plus PLN (id_waluta NULL)
CREATE FUNCTION dbo.fk_wspolne_waluty_plus_pln()
    RETURNS TABLE (id_waluta integer, waluta varchar, v_nazwa varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT NULL::integer, 'PLN'::varchar, 'PLN'::varchar
          UNION ALL
          SELECT * FROM dbo.fk_wspolne_waluty() $$;

-- currencies plus the row -1 = amounts in PLN of all postings, whatever their currency
CREATE FUNCTION dbo.fk_wspolne_waluty_plus_wszystkie()
    RETURNS TABLE (id_waluta integer, waluta varchar, v_nazwa varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT -1, 'PLN'::varchar, 'PLN'::varchar
          UNION ALL
          SELECT * FROM dbo.fk_wspolne_waluty() $$;

-- journals of a fiscal year; typ_dziennika -1 = every type
CREATE FUNCTION dbo.fk_wspolne_dzienniki(id_okres_bilansowy integer, typ_dziennika integer)
    RETURNS TABLE (id_dziennik integer, id_okres_bilansowy integer, dziennik varchar, typ_dziennika smallint,
                   nazwa_dziennika varchar, v_nazwa_dziennika varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT d.id_dziennik, d.id_okres_bilansowy, rtrim(d.dziennik)::varchar, d.typ_dziennika, d.nazwa_dziennika,
                 (rtrim(d.dziennik) || ' - ' || d.nazwa_dziennika)::varchar(40)
            FROM dbo.dzienniki d
           WHERE d.id_okres_bilansowy = $1 AND (d.typ_dziennika = $2 OR $2 = -1)
           ORDER BY d.dziennik $$;

CREATE FUNCTION dbo.fk_wspolne_dzienniki_plus_wszystkie(id_okres_bilansowy integer, typ_dziennika integer)
    RETURNS TABLE (id_dziennik integer, id_okres_bilansowy integer, dziennik varchar, typ_dziennika smallint,
                   nazwa_dziennika varchar, v_nazwa_dziennika varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT -1, $1, ''::varchar, greatest($2, 0)::smallint, '(wszystkie)'::varchar, '(wszystkie)'::varchar
          UNION ALL
          SELECT * FROM dbo.fk_wspolne_dzienniki($1, $2) $$;

-- VAT registers of a fiscal year; typ_rejestru -1 = every type
CREATE FUNCTION dbo.fk_wspolne_rejestry(id_okres_bilansowy integer, typ_rejestru integer)
    RETURNS TABLE (id_rejestr integer, id_okres_bilansowy integer, rejestr varchar, typ_rejestru smallint,
                   nazwa_rejestru varchar, v_nazwa_rejestru varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT r.id_rejestr, r.id_okres_bilansowy, r.rejestr, r.typ_rejestru, r.nazwa_rejestru,
                 (r.rejestr || ' - ' || r.nazwa_rejestru)::varchar(40)
            FROM dbo.rejestry r
           WHERE r.id_okres_bilansowy = $1 AND (r.typ_rejestru = $2 OR $2 = -1)
           ORDER BY r.rejestr $$;

CREATE FUNCTION dbo.fk_wspolne_typy_dziennikow()
    RETURNS TABLE (typ_dziennika integer, nazwa_typu_dziennika varchar)
    LANGUAGE sql IMMUTABLE
    AS $$ VALUES (1, 'Dokumenty księgowe'::varchar), (2, 'Bilans otwarcia'::varchar) $$;

CREATE FUNCTION dbo.fk_wspolne_typy_rejestrow()
    RETURNS TABLE (typ_rejestru integer, nazwa_typu_rejestru varchar)
    LANGUAGE sql IMMUTABLE
    AS $$ VALUES (1, 'Rejestr zakupu'::varchar), (2, 'Rejestr sprzedaży'::varchar) $$;

-- kinds of bad debt (ulga na złe długi): 1 = receivables (sales VAT), 2 = liabilities (purchase VAT)
CREATE FUNCTION dbo.fk_wspolne_typy_zlego_dlugu()
    RETURNS TABLE (id_typ integer, nazwa varchar)
    LANGUAGE sql IMMUTABLE
    AS $$ VALUES (1, 'Należności - korekta podatku należnego'::varchar),
                 (2, 'Zobowiązania - korekta podatku naliczonego'::varchar) $$;

CREATE FUNCTION dbo.fk_wspolne_typy_obrotow()
    RETURNS TABLE (typ_obrotow integer, nazwa_obrotow varchar)
    LANGUAGE sql IMMUTABLE
    AS $$ VALUES (1, 'Miesięczne'::varchar), (2, 'Narastające'::varchar) $$;

CREATE FUNCTION dbo.fk_wspolne_stawki_vat()
    RETURNS TABLE (id_stawka_vat integer, stawka_vat numeric, kod varchar, opis varchar, v_opis varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT s.id_stawka_vat, s.stawka_vat, s.kod, s.opis, s.opis FROM dbo.stawki_vat s ORDER BY s.opis $$;

-- payment methods plus an empty row (id NULL = none)
CREATE FUNCTION dbo.fk_wspolne_sposoby_zaplaty_plus_null()
    RETURNS TABLE (id_sposob_zaplaty integer, sposob_zaplaty varchar, v_sposob_zaplaty varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT NULL::integer, ''::varchar, ''::varchar
          UNION ALL
          SELECT s.id_sposob_zaplaty, s.sposob_zaplaty, s.sposob_zaplaty FROM dbo.sposoby_zaplaty s $$;

-- payment methods plus the row -1 "Wszystkie"
CREATE FUNCTION dbo.fk_wspolne_sposoby_zaplaty_plus_wszystkie()
    RETURNS TABLE (id_sposob_zaplaty integer, sposob_zaplaty varchar, v_sposob_zaplaty varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT -1, 'Wszystkie'::varchar, 'Wszystkie'::varchar
          UNION ALL
          SELECT s.id_sposob_zaplaty, s.sposob_zaplaty, s.sposob_zaplaty FROM dbo.sposoby_zaplaty s $$;

-- code pages for importing bank statements, plus an empty row (none)
CREATE FUNCTION dbo.fk_wspolne_strony_kodowe_plus_brak()
    RETURNS TABLE (strona_kodowa varchar)
    LANGUAGE sql IMMUTABLE
    AS $$ VALUES (''::varchar), ('windows-1250'), ('iso-8859-2'), ('ibm852'), ('utf-8') $$;

-- accounts of a fiscal year; id_konto -1 = all
CREATE FUNCTION dbo.fk_wspolne_konta(id_okres_bilansowy integer, id_konto integer)
    RETURNS TABLE (id_konto integer, id_okres_bilansowy integer, konto varchar, konto_poprzednie varchar,
                   nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar, nip varchar,
                   konto_bankowe varchar, konto_syntetyczne varchar, v_nazwa_konta varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT k.id_konto, k.id_okres_bilansowy, k.konto, k.konto_poprzednie, k.nazwa_konta, k.kod_pocztowy,
                 k.miejscowosc, k.adres, k.nip, k.konto_bankowe, k.konto_syntetyczne,
                 (k.konto || '  ' || k.nazwa_konta)::varchar(87)
            FROM dbo.konta k
           WHERE k.id_okres_bilansowy = $1 AND (k.id_konto = $2 OR $2 = -1)
           ORDER BY k.konto $$;

-- bank accounts: synthetic 13x, or accounts named by a bank account (rachunki_bankowe.konto)
CREATE FUNCTION dbo.fk_wspolne_konta_bankowe(id_okres_bilansowy integer)
    RETURNS TABLE (id_konto integer, id_okres_bilansowy integer, konto varchar, konto_poprzednie varchar,
                   nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar, nip varchar,
                   konto_bankowe varchar, konto_syntetyczne varchar, v_nazwa_konta varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT k.* FROM dbo.fk_wspolne_konta($1, -1) k
           WHERE k.konto_syntetyczne LIKE '13%'
              OR EXISTS (SELECT 1 FROM dbo.rachunki_bankowe r WHERE r.id_okres_bilansowy = $1 AND r.konto = k.konto) $$;

-- cash accounts: synthetic 10x
CREATE FUNCTION dbo.fk_wspolne_konta_kasowe(id_okres_bilansowy integer)
    RETURNS TABLE (id_konto integer, id_okres_bilansowy integer, konto varchar, konto_poprzednie varchar,
                   nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar, nip varchar,
                   konto_bankowe varchar, konto_syntetyczne varchar, v_nazwa_konta varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT k.* FROM dbo.fk_wspolne_konta($1, -1) k WHERE k.konto_syntetyczne LIKE '10%' $$;

CREATE FUNCTION dbo.fk_wspolne_konta_syntetyczne(id_okres_bilansowy integer)
    RETURNS TABLE (id_konto_syntetyczne integer, id_okres_bilansowy integer, konto_syntetyczne varchar,
                   nazwa_konta_syntetycznego varchar, bilansowe boolean, wynikowe boolean, pozabilansowe boolean,
                   rozrachunkowe boolean, v_nazwa_konta_syntetycznego varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT s.id_konto_syntetyczne, s.id_okres_bilansowy, s.konto_syntetyczne, s.nazwa_konta_syntetycznego,
                 s.bilansowe, s.wynikowe, s.pozabilansowe, s.rozrachunkowe,
                 (s.konto_syntetyczne || ' ' || s.nazwa_konta_syntetycznego)::varchar(36)
            FROM dbo.konta_syntetyczne s
           WHERE s.id_okres_bilansowy = $1
           ORDER BY s.konto_syntetyczne $$;

CREATE FUNCTION dbo.fk_wspolne_konta_syntetyczne_rozrachunkowe(id_okres_bilansowy integer)
    RETURNS TABLE (id_konto_syntetyczne integer, id_okres_bilansowy integer, konto_syntetyczne varchar,
                   nazwa_konta_syntetycznego varchar, bilansowe boolean, wynikowe boolean, pozabilansowe boolean,
                   rozrachunkowe boolean, v_nazwa_konta_syntetycznego varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT * FROM dbo.fk_wspolne_konta_syntetyczne($1) s WHERE s.rozrachunkowe $$;

CREATE FUNCTION dbo.fk_wspolne_rachunki_bankowe(id_okres_bilansowy integer)
    RETURNS TABLE (id_rachunek_bankowy integer, id_okres_bilansowy integer, symbol_rachunku varchar,
                   numer_rachunku varchar, nazwa_banku varchar, identyfikator_klienta varchar, dziennik varchar,
                   konto varchar, id_waluta integer, procedura_eksportu varchar, procedura_importu varchar,
                   strona_kodowa_importu varchar, dolaczanie_uwag varchar, v_nazwa_rachunku varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT r.id_rachunek_bankowy, r.id_okres_bilansowy, r.symbol_rachunku, r.numer_rachunku, r.nazwa_banku,
                 r.identyfikator_klienta, r.dziennik, r.konto, r.id_waluta, r.procedura_eksportu, r.procedura_importu,
                 r.strona_kodowa_importu, r.dolaczanie_uwag,
                 (r.symbol_rachunku || '  ' || r.nazwa_banku)::varchar(87)
            FROM dbo.rachunki_bankowe r
           WHERE r.id_okres_bilansowy = $1
           ORDER BY r.symbol_rachunku $$;

-- Other documents of the fiscal year that look like the same invoice as document <id_dokument>:
-- on a settlement account it also posts, either with the same document number text, or with
-- the same side and amount.
CREATE FUNCTION dbo.fk_wspolne_kontrola_duplikatow(id_okres_bilansowy integer, id_okres integer, id_dokument integer)
    RETURNS TABLE (dokument varchar, konto varchar, data_dokumentu timestamp, strona smallint, kwota numeric, tresc varchar)
    LANGUAGE sql STABLE
    AS $$
    SELECT DISTINCT
           left(rtrim(dz2.dziennik) || '/' || d2.numer_dokumentu || ' ' || d2.dokument, 23)::varchar,
           k.konto, d2.data_dokumentu, x2.strona, x2.kwota, left(x2.tresc, 20)::varchar
      FROM dbo.dokumenty d1
      JOIN dbo.dekrety x1 ON x1.id_dokument = d1.id_dokument
      JOIN dbo.konta k ON k.id_konto = x1.id_konto
      JOIN dbo.konta_syntetyczne s ON s.id_okres_bilansowy = k.id_okres_bilansowy
                                  AND s.konto_syntetyczne = k.konto_syntetyczne AND s.rozrachunkowe
      JOIN dbo.dekrety x2 ON x2.id_konto = x1.id_konto AND x2.id_dokument <> d1.id_dokument
      JOIN dbo.dokumenty d2 ON d2.id_dokument = x2.id_dokument
      JOIN dbo.dzienniki dz2 ON dz2.id_dziennik = d2.id_dziennik
     WHERE d1.id_dokument = $3
       AND k.id_okres_bilansowy = $1
       AND ((d1.dokument <> '' AND d2.dokument = d1.dokument)
            OR (x2.strona = x1.strona AND x2.kwota = x1.kwota AND x1.kwota <> 0))
    $$;

CREATE FUNCTION dbo.fk_konfiguracja(klucz text) RETURNS varchar
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce((SELECT c.wartosc FROM dbo.konfiguracja c WHERE c.klucz = $1::char(32)), '') $$;

-- company data from the firma_* keys of konfiguracja
CREATE FUNCTION dbo.fk_wspolne_dane_firmy()
    RETURNS TABLE (firma_nazwa_skrocona varchar, firma_nazwa varchar, firma_miejscowosc varchar,
                   firma_kod_pocztowy varchar, firma_nip varchar, firma_regon varchar, firma_kraj varchar,
                   firma_wojewodztwo varchar, firma_powiat varchar, firma_gmina varchar, firma_ulica varchar,
                   firma_numer_domu varchar, firma_numer_lokalu varchar, firma_poczta varchar,
                   firma_urzad_skarbowy varchar, firma_adres varchar)
    LANGUAGE sql STABLE
    AS $$
    SELECT dbo.fk_konfiguracja('firma_nazwa_skrocona'), dbo.fk_konfiguracja('firma_nazwa'),
           dbo.fk_konfiguracja('firma_miejscowosc'), dbo.fk_konfiguracja('firma_kod_pocztowy'),
           dbo.fk_konfiguracja('firma_nip'), dbo.fk_konfiguracja('firma_regon'), dbo.fk_konfiguracja('firma_kraj'),
           dbo.fk_konfiguracja('firma_wojewodztwo'), dbo.fk_konfiguracja('firma_powiat'),
           dbo.fk_konfiguracja('firma_gmina'), dbo.fk_konfiguracja('firma_ulica'),
           dbo.fk_konfiguracja('firma_numer_domu'), dbo.fk_konfiguracja('firma_numer_lokalu'),
           dbo.fk_konfiguracja('firma_poczta'), dbo.fk_konfiguracja('firma_urzad_skarbowy'),
           (dbo.fk_konfiguracja('firma_ulica') || ' ' || dbo.fk_konfiguracja('firma_numer_domu')
            || CASE WHEN dbo.fk_konfiguracja('firma_numer_lokalu') <> ''
                    THEN '/' || dbo.fk_konfiguracja('firma_numer_lokalu') ELSE '' END)::varchar(752)
    $$;

-- report header: company name and postal code
CREATE FUNCTION dbo.fk_wspolne_naglowek_wydrukow()
    RETURNS TABLE (naglowek1 varchar, naglowek2 varchar, naglowek3 varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT left(dbo.fk_konfiguracja('firma_nazwa'), 250)::varchar,
                 left(dbo.fk_konfiguracja('firma_kod_pocztowy'), 6)::varchar, ''::varchar $$;

-- =====================================================================================
-- Shared scalar functions (Funkcje.SQL)
-- =====================================================================================

-- 1 = exactly one account <konto> in the year, 0 otherwise
CREATE FUNCTION dbo.fk_wspolne_czy_istnieje_tylko_jedno_konto(id_okres_bilansowy integer, konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT CASE WHEN count(*) = 1 THEN 1 ELSE 0 END
            FROM dbo.konta k WHERE k.id_okres_bilansowy = $1 AND k.konto = $2 $$;

-- 1 = account <konto> belongs to a settlement (rozrachunkowe) synthetic account
CREATE FUNCTION dbo.fk_wspolne_czy_konto_jest_rozrachunkowe(id_okres_bilansowy integer, konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT CASE WHEN EXISTS (
                    SELECT 1 FROM dbo.konta k
                      JOIN dbo.konta_syntetyczne s ON s.id_okres_bilansowy = k.id_okres_bilansowy
                                                  AND s.konto_syntetyczne = k.konto_syntetyczne
                     WHERE k.id_okres_bilansowy = $1 AND k.konto = $2 AND s.rozrachunkowe) THEN 1 ELSE 0 END $$;

-- id of account <konto> (NULL = none)
CREATE FUNCTION dbo.fk_wspolne_podaj_id_konta(id_okres_bilansowy integer, konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT min(k.id_konto) FROM dbo.konta k WHERE k.id_okres_bilansowy = $1 AND k.konto = $2 $$;

-- id of settlement account <konto> (NULL = none or not a settlement account)
CREATE FUNCTION dbo.fk_wspolne_podaj_id_konta_rozrachunkowego(id_okres_bilansowy integer, konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT min(k.id_konto) FROM dbo.konta k
            JOIN dbo.konta_syntetyczne s ON s.id_okres_bilansowy = k.id_okres_bilansowy
                                        AND s.konto_syntetyczne = k.konto_syntetyczne
           WHERE k.id_okres_bilansowy = $1 AND k.konto = $2 AND s.rozrachunkowe $$;

-- =====================================================================================
-- Rights: uzytkownicy (login) -> uprawnienia_uzytkownikow -> grupy_uprawnien -> uprawnienia
-- (per funkcje.symbol_funkcji) and uprawnienia_do_danych (typ 1 = accounts, 2 = journals).
-- An administrator user, or a member of an administrator group, has every right.
-- =====================================================================================

-- 1 = the login is an administrator (user flag or a group flag)
CREATE FUNCTION dbo.fk_uprawnienia_czy_administrator(uzytkownik text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT CASE WHEN EXISTS (SELECT 1 FROM dbo.uzytkownicy u
                                    WHERE lower(trim(u.uzytkownik)) = lower(trim($1)) AND u.administrator)
                        OR EXISTS (SELECT 1 FROM dbo.uzytkownicy u
                                     JOIN dbo.uprawnienia_uzytkownikow uu ON uu.id_uzytkownik = u.id_uzytkownik
                                     JOIN dbo.grupy_uprawnien g ON g.id_grupa_uprawnien = uu.id_grupa_uprawnien
                                    WHERE lower(trim(u.uzytkownik)) = lower(trim($1)) AND g.administrator)
                   THEN 1 ELSE 0 END $$;

-- rights of a login to a form (symbol_funkcji): five flags '0'/'1' = przegladanie, edycja,
-- dodawanie, usuwanie, uruchamianie; a right of any of the user's groups counts
CREATE FUNCTION dbo.fk_uprawnienia_do_formularza(uzytkownik text, symbol_funkcji text) RETURNS varchar
    LANGUAGE sql STABLE
    AS $$
    SELECT CASE WHEN dbo.fk_uprawnienia_czy_administrator($1) = 1 THEN '11111'
           ELSE (SELECT CASE WHEN coalesce(bool_or(p.przegladanie), false) THEN '1' ELSE '0' END
                     || CASE WHEN coalesce(bool_or(p.edycja), false) THEN '1' ELSE '0' END
                     || CASE WHEN coalesce(bool_or(p.dodawanie), false) THEN '1' ELSE '0' END
                     || CASE WHEN coalesce(bool_or(p.usuwanie), false) THEN '1' ELSE '0' END
                     || CASE WHEN coalesce(bool_or(p.uruchamianie), false) THEN '1' ELSE '0' END
                   FROM dbo.uzytkownicy u
                   JOIN dbo.uprawnienia_uzytkownikow uu ON uu.id_uzytkownik = u.id_uzytkownik
                   JOIN dbo.uprawnienia p ON p.id_grupa_uprawnien = uu.id_grupa_uprawnien
                   JOIN dbo.funkcje f ON f.id_funkcja = p.id_funkcja
                  WHERE lower(trim(u.uzytkownik)) = lower(trim($1))
                    AND upper(trim(f.symbol_funkcji)) = upper(trim($2)))
           END::varchar(5)
    $$;

-- does a data right pattern match a value? Patterns are LIKE masks with [..] classes
-- (e.g. 2[123]%, RK[1-9]%); a pattern without % or _ also matches as a prefix.
CREATE FUNCTION dbo.fk_uprawnienia_pasuje(wartosc text, wzorzec text) RETURNS boolean
    LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE
    w text := trim(wzorzec);
    re text := '';
    c text;
    i integer := 1;
    n integer;
BEGIN
    IF w IS NULL OR w = '' OR wartosc IS NULL THEN
        RETURN false;
    END IF;
    IF position('%' IN w) = 0 AND position('_' IN w) = 0 AND position('[' IN w) = 0 THEN
        w := w || '%';
    END IF;
    n := length(w);
    -- translate the mask into an anchored regular expression
    WHILE i <= n LOOP
        c := substr(w, i, 1);
        IF c = '%' THEN
            re := re || '.*';
        ELSIF c = '_' THEN
            re := re || '.';
        ELSIF c = '[' AND position(']' IN substr(w, i + 1)) > 0 THEN
            re := re || '[' || replace(substr(w, i + 1, position(']' IN substr(w, i + 1)) - 1), '\', '\\') || ']';
            i := i + position(']' IN substr(w, i + 1));
        ELSE
            re := re || regexp_replace(c, '([.^$*+?(){}|\\\[\]])', '\\\1', 'g');
        END IF;
        i := i + 1;
    END LOOP;
    RETURN trim(wartosc) ~* ('^' || re || '$');
END $$;

-- 1 = the login may see value <dana> of kind <typ> (1 = account, 2 = journal symbol).
-- Per group: with no rows of that kind everything is visible; otherwise a value is visible when
-- a row with przegladanie matches it (or there is no such row at all) and no row without
-- przegladanie matches it. Visible in any of the user's groups is visible.
CREATE FUNCTION dbo.fk_uprawnienia_widoczne(uzytkownik text, typ integer, dana text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$
    SELECT CASE WHEN dbo.fk_uprawnienia_czy_administrator($1) = 1 THEN 1
                WHEN EXISTS (
                    SELECT 1
                      FROM dbo.uzytkownicy u
                      JOIN dbo.uprawnienia_uzytkownikow uu ON uu.id_uzytkownik = u.id_uzytkownik
                     WHERE lower(trim(u.uzytkownik)) = lower(trim($1))
                       AND NOT EXISTS (SELECT 1 FROM dbo.uprawnienia_do_danych p
                                        WHERE p.id_grupa_uprawnien = uu.id_grupa_uprawnien AND p.typ = $2
                                          AND NOT p.przegladanie AND dbo.fk_uprawnienia_pasuje($3, p.dana))
                       AND (NOT EXISTS (SELECT 1 FROM dbo.uprawnienia_do_danych p
                                         WHERE p.id_grupa_uprawnien = uu.id_grupa_uprawnien AND p.typ = $2
                                           AND p.przegladanie)
                            OR EXISTS (SELECT 1 FROM dbo.uprawnienia_do_danych p
                                        WHERE p.id_grupa_uprawnien = uu.id_grupa_uprawnien AND p.typ = $2
                                          AND p.przegladanie AND dbo.fk_uprawnienia_pasuje($3, p.dana))))
                THEN 1 ELSE 0 END
    $$;

-- rights to an account: '11111' visible, '00000' hidden
CREATE FUNCTION dbo.fk_uprawnienia_do_konta_ksiegowego(uzytkownik text, id_okres_bilansowy integer, konto text)
    RETURNS varchar
    LANGUAGE sql STABLE
    AS $$ SELECT (CASE WHEN dbo.fk_uprawnienia_widoczne($1, 1, $3) = 1 THEN '11111' ELSE '00000' END)::varchar(5) $$;

-- rights to a journal given by id (the arguments come as strings): '11111' visible, '00000'
-- hidden; -1 (all journals) is visible only when every journal of the year is
CREATE FUNCTION dbo.fk_uprawnienia_do_dziennika_by_id(uzytkownik text, id_okres_bilansowy text, id_dziennik text)
    RETURNS varchar
    LANGUAGE sql STABLE
    AS $$
    SELECT (CASE WHEN NOT EXISTS (
                    SELECT 1 FROM dbo.dzienniki d
                     WHERE d.id_okres_bilansowy = nullif(trim($2), '')::integer
                       AND (d.id_dziennik = nullif(trim($3), '')::integer OR nullif(trim($3), '')::integer = -1)
                       AND dbo.fk_uprawnienia_widoczne($1, 2, rtrim(d.dziennik)) = 0)
                 AND (nullif(trim($3), '')::integer = -1
                      OR EXISTS (SELECT 1 FROM dbo.dzienniki d WHERE d.id_dziennik = nullif(trim($3), '')::integer))
            THEN '11111' ELSE '00000' END)::varchar(5)
    $$;

-- for report functions: 1 = account <konto> is hidden from the login, 0 = visible
CREATE FUNCTION dbo.fk_uprawnienia_ukryte_konto(uzytkownik text, id_okres_bilansowy integer, konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT 1 - dbo.fk_uprawnienia_widoczne($1, 1, $3) $$;

-- for report functions: 1 = journal <dziennik> (symbol) is hidden from the login, 0 = visible
CREATE FUNCTION dbo.fk_uprawnienia_ukryty_dziennik(uzytkownik text, id_okres_bilansowy integer, dziennik text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT 1 - dbo.fk_uprawnienia_widoczne($1, 2, rtrim($3)) $$;

-- Copies a rights group (name "<name> - kopia") with its form and data rights; returns the new id.
CREATE FUNCTION dbo.fk_uprawnienia_powiel_grupe_uprawnien(id_grupa_uprawnien integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_id integer := id_grupa_uprawnien;
    v_nowa integer;
BEGIN
    INSERT INTO dbo.grupy_uprawnien (grupa_uprawnien, administrator)
    SELECT left(g.grupa_uprawnien || ' - kopia', 50), g.administrator
      FROM dbo.grupy_uprawnien g WHERE g.id_grupa_uprawnien = v_id
    RETURNING grupy_uprawnien.id_grupa_uprawnien INTO v_nowa;
    IF v_nowa IS NULL THEN
        RAISE EXCEPTION '%', 'Nie znaleziono grupy uprawnień!' USING ERRCODE = 'VZ151';
    END IF;
    INSERT INTO dbo.uprawnienia (id_grupa_uprawnien, id_funkcja, przegladanie, edycja, dodawanie, usuwanie, uruchamianie)
    SELECT v_nowa, p.id_funkcja, p.przegladanie, p.edycja, p.dodawanie, p.usuwanie, p.uruchamianie
      FROM dbo.uprawnienia p WHERE p.id_grupa_uprawnien = v_id ORDER BY p.id_uprawnienie;
    INSERT INTO dbo.uprawnienia_do_danych (id_grupa_uprawnien, typ, dana, przegladanie)
    SELECT v_nowa, p.typ, p.dana, p.przegladanie
      FROM dbo.uprawnienia_do_danych p WHERE p.id_grupa_uprawnien = v_id ORDER BY p.id_uprawnienie_do_danych;
    RETURN v_nowa;
END $$;

-- sp_password as SQL Server has it (F3 in Narzędzia › Uprawnienia › Użytkownicy): sets the
-- password <new> of login <loginame>. The caller needs the edit right of UPRAWNIENIA; <old> goes
-- unchecked, as when a security administrator passes NULL. The role is altered by
-- fk_uprawnienia_zmien_haslo (create.sh).
CREATE FUNCTION dbo.sp_password(old text, new text, loginame text) RETURNS void
    LANGUAGE plpgsql AS $$
BEGIN
    IF substr(dbo.fk_uprawnienia_do_formularza(session_user, 'UPRAWNIENIA'), 2, 1) IS DISTINCT FROM '1' THEN
        RAISE EXCEPTION '%', 'Brak uprawnień do zmiany hasła!' USING ERRCODE = 'VZ151';
    END IF;
    PERFORM dbo.fk_uprawnienia_zmien_haslo(loginame, new);
END $$;

-- Gives a group a rights row for every function it has none for yet (all five rights granted,
-- as rows added in the form start); returns the number of rows added.
CREATE FUNCTION dbo.fk_uprawnienia_utworz_domyslne_uprawnienia(id_grupa_uprawnien integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_id integer := id_grupa_uprawnien;
    v_ile integer;
BEGIN
    INSERT INTO dbo.uprawnienia (id_grupa_uprawnien, id_funkcja, przegladanie, edycja, dodawanie, usuwanie, uruchamianie)
    SELECT v_id, f.id_funkcja, true, true, true, true, true
      FROM dbo.funkcje f
     WHERE EXISTS (SELECT 1 FROM dbo.grupy_uprawnien g WHERE g.id_grupa_uprawnien = v_id)
       AND NOT EXISTS (SELECT 1 FROM dbo.uprawnienia p WHERE p.id_grupa_uprawnien = v_id AND p.id_funkcja = f.id_funkcja)
     ORDER BY f.id_funkcja;
    GET DIAGNOSTICS v_ile = ROW_COUNT;
    RETURN v_ile;
END $$;
