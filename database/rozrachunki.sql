-- VelveZo company database: settlements, transfers, settlement letters and prints (schema dbo).
--
-- A settlement posting (transakcja) is a posting (dekrety) on an account whose synthetic account
-- is marked rozrachunkowe. A settlement (rozliczenia) writes off two postings of one account
-- against each other; each written-off amount is a row of rozliczenia_transakcje (wn or ma, in
-- PLN and in the posting's currency). What is left of a posting is its open amount:
--   open wn = amount of a Wn posting - its written-off wn,  open ma likewise for Ma postings.
-- The month of a settlement is id_okres_rozliczenia; "as of month N" counts the postings of
-- documents of months 1..N and the settlements of months 1..N.
-- The invoice number of a posting is its text (tresc): the program copies an invoice's tresc into
-- the transfer title and into the cash document that pays it.
-- Interest: statutory rates by date in table oprocentowanie (percent a year); the interest on an
-- amount overdue from the day after its due date to the payment date is the sum over those days
-- of amount * rate of the day / 100 / 365, rounded to grosze.
-- Print filters: id_konto_syntetyczne (konta_syntetyczne, -1 or 0 = every settlement account),
-- account range konto_od..konto_do (fk_konta_w_zakresie), id_waluta -1 = PLN postings (amounts in
-- PLN), otherwise postings in that currency (amounts in the currency).
-- User messages: RAISE EXCEPTION ... USING ERRCODE 'VZ151' (= RAISERROR(msg, 15, 1)).

SET search_path = dbo, public;

-- =====================================================================================
-- Helpers
-- =====================================================================================

-- position of a month in its fiscal year (13 = closing period); 99 for -1/unknown (= all)
CREATE FUNCTION dbo.fk_rozrachunki_numer_okresu(id_okres integer) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce((SELECT o.numer_okresu FROM dbo.okresy o WHERE o.id_okres = $1), 99) $$;

-- last day of a month (the date of letters made as of that month); today for an unknown month
CREATE FUNCTION dbo.fk_rozrachunki_koniec_okresu(id_okres integer) RETURNS timestamp
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce((SELECT (make_date(o.rok, least(o.miesiac, 12), 1) + interval '1 month' - interval '1 day')::timestamp
                             FROM dbo.okresy o WHERE o.id_okres = $1), current_date::timestamp) $$;

-- statutory interest rate (percent a year) in force on a day, 0 when none is defined
CREATE FUNCTION dbo.fk_rozrachunki_stopa(dzien timestamp) RETURNS numeric
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce((SELECT o.oprocentowanie FROM dbo.oprocentowanie o
                            WHERE o.data_oprocentowania::date <= $1::date
                            ORDER BY o.data_oprocentowania DESC LIMIT 1), 0) $$;

-- interest on <kwota> due on <termin> and paid on <data_zaplaty>: each day after the due date up
-- to the payment date at the rate in force that day (rate changes split the period)
CREATE FUNCTION dbo.fk_rozrachunki_odsetki(kwota numeric, termin timestamp, data_zaplaty timestamp) RETURNS numeric
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce(round(sum($1 * dbo.fk_rozrachunki_stopa(d::timestamp) / 100 / 365), 2), 0)
            FROM generate_series($2::date + 1, $3::date, interval '1 day') AS d $$;

-- the synthetic account of a print filter, NULL for every one (-1, 0 or unknown)
CREATE FUNCTION dbo.fk_rozrachunki_konto_syntetyczne(id_konto_syntetyczne integer) RETURNS varchar
    LANGUAGE sql STABLE
    AS $$ SELECT s.konto_syntetyczne FROM dbo.konta_syntetyczne s WHERE s.id_konto_syntetyczne = $1 $$;

-- counterparty name with its address (name, postal code, town, address)
CREATE FUNCTION dbo.fk_rozrachunki_nazwa(k dbo.konta) RETURNS varchar
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT concat_ws(' ', nullif(k.nazwa_konta, ''), nullif(k.kod_pocztowy, ''), nullif(k.miejscowosc, ''),
                           nullif(k.adres, '')) $$;

-- Settlement postings of a fiscal year as of month number <numer_okresu_do> with their open
-- amounts (PLN and currency).
CREATE FUNCTION dbo.fk_rozrachunki_transakcje(id_okres_bilansowy integer, numer_okresu_do integer)
    RETURNS TABLE (id_dekret integer, id_konto integer, id_dokument integer, id_dziennik integer, id_okres integer,
                   numer_okresu integer, strona smallint, kwota numeric, kwota_waluty numeric, id_waluta integer,
                   kurs numeric, wn numeric, ma numeric, wn_waluta numeric, ma_waluta numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT d.id_dekret, d.id_konto, d.id_dokument, dk.id_dziennik, dk.id_okres, o.numer_okresu, d.strona,
                 d.kwota, d.kwota_waluty, d.id_waluta, d.kurs,
                 CASE WHEN d.strona = 1 THEN d.kwota ELSE 0 END - coalesce(r.wn, 0),
                 CASE WHEN d.strona = 2 THEN d.kwota ELSE 0 END - coalesce(r.ma, 0),
                 CASE WHEN d.strona = 1 THEN d.kwota_waluty ELSE 0 END - coalesce(r.wn_waluta, 0),
                 CASE WHEN d.strona = 2 THEN d.kwota_waluty ELSE 0 END - coalesce(r.ma_waluta, 0)
            FROM dbo.dekrety d
            JOIN dbo.dokumenty dk ON dk.id_dokument = d.id_dokument
            JOIN dbo.okresy o ON o.id_okres = dk.id_okres
            JOIN dbo.konta k ON k.id_konto = d.id_konto
            JOIN dbo.konta_syntetyczne ks ON ks.id_okres_bilansowy = k.id_okres_bilansowy
                                         AND ks.konto_syntetyczne = k.konto_syntetyczne AND ks.rozrachunkowe
            LEFT JOIN LATERAL (
                 SELECT sum(t.wn) AS wn, sum(t.ma) AS ma, sum(t.wn_waluta) AS wn_waluta, sum(t.ma_waluta) AS ma_waluta
                   FROM dbo.rozliczenia_transakcje t
                   JOIN dbo.rozliczenia r ON r.id_rozliczenie = t.id_rozliczenie
                   JOIN dbo.okresy ro ON ro.id_okres = r.id_okres_rozliczenia
                  WHERE t.id_dekret = d.id_dekret AND ro.numer_okresu <= $2) r ON true
           WHERE k.id_okres_bilansowy = $1 AND o.numer_okresu <= $2 $$;

-- open postings of a print: as of month <id_okres>, filtered by synthetic account, account range
-- and currency; amounts in PLN (id_waluta -1) or in the currency
CREATE FUNCTION dbo.fk_rozrachunki_otwarte_wydruku(id_okres_bilansowy integer, id_okres integer,
        id_konto_syntetyczne integer, konto_od text, konto_do text, id_waluta integer)
    RETURNS TABLE (id_dekret integer, id_konto integer, id_dokument integer, strona smallint,
                   kwota numeric, wn numeric, ma numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT t.id_dekret, t.id_konto, t.id_dokument, t.strona,
                 CASE WHEN $6 = -1 THEN t.kwota ELSE t.kwota_waluty END,
                 CASE WHEN $6 = -1 THEN t.wn ELSE t.wn_waluta END,
                 CASE WHEN $6 = -1 THEN t.ma ELSE t.ma_waluta END
            FROM dbo.fk_rozrachunki_transakcje($1, dbo.fk_rozrachunki_numer_okresu($2)) t
            JOIN dbo.konta k ON k.id_konto = t.id_konto
           WHERE coalesce(t.id_waluta, -1) = $6
             AND (dbo.fk_rozrachunki_konto_syntetyczne($3) IS NULL OR k.konto_syntetyczne = dbo.fk_rozrachunki_konto_syntetyczne($3))
             AND dbo.fk_konta_w_zakresie(k.konto, $4, $5) $$;

-- =====================================================================================
-- Settling (FormRozrachunkiWykazNierozliczonych, FormRozrachunkiTransakcjeNierozliczone)
-- =====================================================================================

-- accounts of a synthetic account ('' or '0' = every settlement account) with their open wn/ma;
-- opcja 1 = only accounts with open postings, -1 = every account with settlement postings
CREATE FUNCTION dbo.fk_rozrachunki_wykaz_kont_z_obrotami(id_okres_bilansowy integer, konto_syntetyczne text, opcja integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_konto integer, konto varchar, konto_syntetyczne varchar,
                   nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar, nip varchar,
                   wn numeric, ma numeric, saldo numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT k.id_okres_bilansowy, k.id_konto, k.konto, k.konto_syntetyczne, k.nazwa_konta, k.kod_pocztowy,
                 k.miejscowosc, k.adres, k.nip, sum(t.wn), sum(t.ma), sum(t.wn) - sum(t.ma)
            FROM dbo.fk_rozrachunki_transakcje($1, 99) t
            JOIN dbo.konta k ON k.id_konto = t.id_konto
           WHERE (coalesce($2, '') IN ('', '0') OR k.konto_syntetyczne = $2)
           GROUP BY k.id_konto
          HAVING coalesce($3, 1) = -1
              OR bool_or(t.wn <> 0 OR t.ma <> 0 OR t.wn_waluta <> 0 OR t.ma_waluta <> 0)
           ORDER BY k.konto $$;

-- open postings of one account
CREATE FUNCTION dbo.fk_rozrachunki_wykaz_transakcji_do_rozliczenia(id_okres_bilansowy integer, id_konto integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_konto integer, id_dziennik integer, id_dokument integer,
                   id_dekret integer, dziennik varchar, numer_dokumentu integer, numer_pozycji integer,
                   data_dokumentu timestamp, termin_platnosci timestamp, kierunek varchar, tresc varchar,
                   uwagi varchar, wn numeric, ma numeric, checkbox smallint, kurs numeric, id_waluta integer,
                   waluta varchar, wn_waluta numeric, ma_waluta numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT $1, t.id_konto, t.id_dziennik, t.id_dokument, t.id_dekret, rtrim(dz.dziennik)::varchar(5),
                 dk.numer_dokumentu, d.numer_pozycji, dk.data_dokumentu, dk.termin_platnosci, d.kierunek, d.tresc,
                 d.uwagi, t.wn, t.ma, NULL::smallint, t.kurs, t.id_waluta, w.waluta, t.wn_waluta, t.ma_waluta
            FROM dbo.fk_rozrachunki_transakcje($1, 99) t
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
            JOIN dbo.dzienniki dz ON dz.id_dziennik = t.id_dziennik
            LEFT JOIN dbo.waluty w ON w.id_waluta = t.id_waluta
           WHERE t.id_konto = $2 AND (t.wn <> 0 OR t.ma <> 0 OR t.wn_waluta <> 0 OR t.ma_waluta <> 0)
           ORDER BY dk.data_dokumentu, t.id_dekret $$;

-- month of a new settlement: the chosen month, or (-1 = not chosen) the later month of the two
-- postings' documents; a closed month is refused
CREATE FUNCTION dbo.fk_rozrachunki_okres_rozliczenia(id_okres integer, id_dekret1 integer, id_dekret2 integer) RETURNS integer
    LANGUAGE plpgsql STABLE
    AS $$
DECLARE
    v_okres integer := id_okres;
BEGIN
    IF coalesce(v_okres, -1) <= 0 THEN
        SELECT dk.id_okres INTO v_okres
          FROM dbo.dekrety d JOIN dbo.dokumenty dk ON dk.id_dokument = d.id_dokument
          JOIN dbo.okresy o ON o.id_okres = dk.id_okres
         WHERE d.id_dekret IN (id_dekret1, id_dekret2)
         ORDER BY o.numer_okresu DESC LIMIT 1;
    END IF;
    IF dbo.fk_wspolne_stan_okresu(v_okres) THEN
        RAISE EXCEPTION '%', 'Miesiąc rozliczenia jest zamknięty !' USING ERRCODE = 'VZ151';
    END IF;
    RETURN v_okres;
END
$$;

-- Settles two postings of one account. wn1/ma1/... are their open amounts as the caller saw them;
-- if either has changed since, nothing is written and 0 is returned. The smaller of the two open
-- balances is written off from both (the same in the currency); two postings of the same side,
-- postings of different currencies or nothing to write off are refused with 0. Returns 1.
CREATE FUNCTION dbo.fk_rozrachunki_rozlicz_dwie_transakcje(id_okres_bilansowy integer, id_okres integer, id_konto integer,
        id_dekret1 integer, wn1 numeric, ma1 numeric, wn1_waluta numeric, ma1_waluta numeric, id_waluta1 integer,
        id_dekret2 integer, wn2 numeric, ma2 numeric, wn2_waluta numeric, ma2_waluta numeric, id_waluta2 integer)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    t1 record;
    t2 record;
    s1 numeric; s2 numeric; w1 numeric; w2 numeric;
    s1w numeric; s2w numeric; w1w numeric; w2w numeric;
    v_okres integer;
    v_id integer;
BEGIN
    IF id_dekret1 IS NULL OR id_dekret2 IS NULL OR id_dekret1 = id_dekret2 THEN
        RETURN 0;
    END IF;
    PERFORM 1 FROM dbo.dekrety d WHERE d.id_dekret IN (id_dekret1, id_dekret2) FOR UPDATE;

    SELECT * INTO t1 FROM dbo.fk_rozrachunki_transakcje(id_okres_bilansowy, 99) t WHERE t.id_dekret = id_dekret1;
    SELECT * INTO t2 FROM dbo.fk_rozrachunki_transakcje(id_okres_bilansowy, 99) t WHERE t.id_dekret = id_dekret2;
    IF t1.id_dekret IS NULL OR t2.id_dekret IS NULL
       OR t1.id_konto <> fk_rozrachunki_rozlicz_dwie_transakcje.id_konto
       OR t2.id_konto <> fk_rozrachunki_rozlicz_dwie_transakcje.id_konto THEN
        RETURN 0;
    END IF;
    -- changed elsewhere since the caller read them
    IF t1.wn <> coalesce(wn1, 0) OR t1.ma <> coalesce(ma1, 0) OR t1.wn_waluta <> coalesce(wn1_waluta, 0)
       OR t1.ma_waluta <> coalesce(ma1_waluta, 0)
       OR t2.wn <> coalesce(wn2, 0) OR t2.ma <> coalesce(ma2, 0) OR t2.wn_waluta <> coalesce(wn2_waluta, 0)
       OR t2.ma_waluta <> coalesce(ma2_waluta, 0) THEN
        RETURN 0;
    END IF;
    -- both in a currency: the same one
    IF t1.id_waluta IS NOT NULL AND t2.id_waluta IS NOT NULL AND t1.id_waluta <> t2.id_waluta THEN
        RETURN 0;
    END IF;

    s1 := t1.wn - t1.ma;  s2 := t2.wn - t2.ma;
    s1w := t1.wn_waluta - t1.ma_waluta;  s2w := t2.wn_waluta - t2.ma_waluta;
    -- the two balances must offset each other (same side is refused)
    IF abs(s1 + s2) > greatest(abs(s1), abs(s2)) OR abs(s1w + s2w) > greatest(abs(s1w), abs(s2w)) THEN
        RETURN 0;
    END IF;
    w1 := least(abs(s1), abs(s2)) * sign(t1.wn + t1.ma);
    w2 := least(abs(s1), abs(s2)) * sign(t2.wn + t2.ma);
    w1w := least(abs(s1w), abs(s2w)) * sign(t1.wn_waluta + t1.ma_waluta);
    w2w := least(abs(s1w), abs(s2w)) * sign(t2.wn_waluta + t2.ma_waluta);
    IF w1 = 0 AND w2 = 0 AND w1w = 0 AND w2w = 0 THEN
        RETURN 0;
    END IF;

    v_okres := dbo.fk_rozrachunki_okres_rozliczenia(id_okres, id_dekret1, id_dekret2);
    INSERT INTO dbo.rozliczenia (id_okres_bilansowy, id_okres_rozliczenia, id_konto)
    VALUES (fk_rozrachunki_rozlicz_dwie_transakcje.id_okres_bilansowy, v_okres, fk_rozrachunki_rozlicz_dwie_transakcje.id_konto)
    RETURNING id_rozliczenie INTO v_id;
    INSERT INTO dbo.rozliczenia_transakcje (id_rozliczenie, id_dekret, wn, ma, wn_waluta, ma_waluta, id_waluta, kurs)
    VALUES (v_id, t1.id_dekret,
            CASE WHEN t1.strona = 1 THEN w1 ELSE 0 END, CASE WHEN t1.strona = 2 THEN w1 ELSE 0 END,
            CASE WHEN t1.strona = 1 THEN w1w ELSE 0 END, CASE WHEN t1.strona = 2 THEN w1w ELSE 0 END,
            t1.id_waluta, t1.kurs),
           (v_id, t2.id_dekret,
            CASE WHEN t2.strona = 1 THEN w2 ELSE 0 END, CASE WHEN t2.strona = 2 THEN w2 ELSE 0 END,
            CASE WHEN t2.strona = 1 THEN w2w ELSE 0 END, CASE WHEN t2.strona = 2 THEN w2w ELSE 0 END,
            t2.id_waluta, t2.kurs);
    RETURN 1;
END
$$;

-- Automatic settlement by invoice number (the name is longer than PostgreSQL's 63 characters;
-- PostgreSQL cuts it, and the call's name, to the same 63): on every settlement account of the year, open Wn and
-- Ma postings (PLN, positive amounts) with the same invoice number (tresc) are paired in date
-- order and settled for the smaller open amount; postings whose settlement month would be closed
-- are left. Returns the number of settlements made + 1 (the caller reports (n - 1) * 2 settled
-- transactions).
CREATE FUNCTION dbo.fk_rozrachunki_rozlicz_automatycznie_transakcje_wg_numerow_faktur(id_okres_bilansowy integer)
    RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    v_ob integer := id_okres_bilansowy;
    g record;
    p record;
    n integer := 0;
    v_okres integer;
    v_id integer;
    v_kwota numeric;
BEGIN
    CREATE TEMP TABLE IF NOT EXISTS fk_rozrachunki_auto (
        id_dekret integer, id_konto integer, numer text, strona smallint, otwarte numeric,
        numer_okresu integer, id_okres integer, data timestamp) ON COMMIT DROP;
    TRUNCATE fk_rozrachunki_auto;
    INSERT INTO fk_rozrachunki_auto
    SELECT t.id_dekret, t.id_konto, upper(btrim(d.tresc)), t.strona, t.wn + t.ma, t.numer_okresu, t.id_okres,
           dk.data_dokumentu
      FROM dbo.fk_rozrachunki_transakcje(v_ob, 99) t
      JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
      JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
     WHERE t.id_waluta IS NULL AND btrim(d.tresc) <> '' AND t.wn + t.ma > 0;

    LOOP
        -- the earliest Wn and Ma postings still open with the same account and number
        SELECT a.id_dekret AS d1, b.id_dekret AS d2, a.id_konto, least(a.otwarte, b.otwarte) AS kwota,
               CASE WHEN a.numer_okresu >= b.numer_okresu THEN a.id_okres ELSE b.id_okres END AS id_okres
          INTO p
          FROM fk_rozrachunki_auto a
          JOIN fk_rozrachunki_auto b ON b.id_konto = a.id_konto AND b.numer = a.numer AND b.strona = 2
                                    AND b.otwarte > 0
         WHERE a.strona = 1 AND a.otwarte > 0
           AND NOT dbo.fk_wspolne_stan_okresu(CASE WHEN a.numer_okresu >= b.numer_okresu THEN a.id_okres ELSE b.id_okres END)
         ORDER BY a.id_konto, a.numer, a.data, a.id_dekret, b.data, b.id_dekret
         LIMIT 1;
        EXIT WHEN NOT FOUND;

        INSERT INTO dbo.rozliczenia (id_okres_bilansowy, id_okres_rozliczenia, id_konto)
        VALUES (v_ob, p.id_okres, p.id_konto) RETURNING id_rozliczenie INTO v_id;
        INSERT INTO dbo.rozliczenia_transakcje (id_rozliczenie, id_dekret, wn, ma)
        VALUES (v_id, p.d1, p.kwota, 0), (v_id, p.d2, 0, p.kwota);
        UPDATE fk_rozrachunki_auto SET otwarte = otwarte - p.kwota WHERE fk_rozrachunki_auto.id_dekret IN (p.d1, p.d2);
        n := n + 1;
    END LOOP;
    RETURN n + 1;
END
$$;

-- =====================================================================================
-- Settled postings (FormRozrachunkiWykazRozliczonych, FormRozrachunkiTransakcjeRozliczone)
-- =====================================================================================

-- accounts of a synthetic account ('' or '0' = all) that have settlements, with the settled sums
CREATE FUNCTION dbo.fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi(id_okres_bilansowy integer, konto_syntetyczne text)
    RETURNS TABLE (id_okres_bilansowy integer, id_konto integer, konto varchar, konto_syntetyczne varchar,
                   nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar, nip varchar,
                   wn numeric, ma numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT k.id_okres_bilansowy, k.id_konto, k.konto, k.konto_syntetyczne, k.nazwa_konta, k.kod_pocztowy,
                 k.miejscowosc, k.adres, k.nip, sum(t.wn), sum(t.ma)
            FROM dbo.rozliczenia r
            JOIN dbo.rozliczenia_transakcje t ON t.id_rozliczenie = r.id_rozliczenie
            JOIN dbo.konta k ON k.id_konto = r.id_konto
           WHERE r.id_okres_bilansowy = $1 AND (coalesce($2, '') IN ('', '0') OR k.konto_syntetyczne = $2)
           GROUP BY k.id_konto $$;

-- the settlements of one account, one row per written-off posting
CREATE FUNCTION dbo.fk_rozrachunki_wykaz_transakcji_rozliczonych(id_okres_bilansowy integer, id_konto integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_konto integer, id_rozliczenie integer, id_transakcja integer,
                   id_okres_rozliczenia integer, numer_okresu_rozliczenia integer, dziennik varchar,
                   numer_dokumentu integer, numer_pozycji integer, data_dokumentu timestamp,
                   termin_platnosci timestamp, kierunek varchar, tresc varchar, uwagi varchar, wn numeric,
                   ma numeric, wn_waluta numeric, ma_waluta numeric, kurs numeric, id_waluta integer,
                   waluta varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT r.id_okres_bilansowy, r.id_konto, r.id_rozliczenie, t.id_transakcja, r.id_okres_rozliczenia,
                 o.numer_okresu, rtrim(dz.dziennik)::varchar(5), dk.numer_dokumentu, d.numer_pozycji,
                 dk.data_dokumentu, dk.termin_platnosci, d.kierunek, d.tresc, d.uwagi, t.wn, t.ma,
                 t.wn_waluta, t.ma_waluta, t.kurs, t.id_waluta, w.waluta
            FROM dbo.rozliczenia r
            JOIN dbo.okresy o ON o.id_okres = r.id_okres_rozliczenia
            JOIN dbo.rozliczenia_transakcje t ON t.id_rozliczenie = r.id_rozliczenie
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = d.id_dokument
            JOIN dbo.dzienniki dz ON dz.id_dziennik = dk.id_dziennik
            LEFT JOIN dbo.waluty w ON w.id_waluta = t.id_waluta
           WHERE r.id_okres_bilansowy = $1 AND r.id_konto = $2 $$;

-- undoes a settlement of an open month; 1 = undone, 0 = not found
CREATE FUNCTION dbo.fk_rozrachunki_usun_rozliczenie(id_okres_rozliczenia integer, id_rozliczenie integer) RETURNS integer
    LANGUAGE plpgsql
    AS $$
DECLARE
    n integer;
BEGIN
    IF dbo.fk_wspolne_stan_okresu(id_okres_rozliczenia) THEN
        RAISE EXCEPTION '%', 'Miesiąc rozliczenia jest zamknięty !' USING ERRCODE = 'VZ151';
    END IF;
    DELETE FROM dbo.rozliczenia r
     WHERE r.id_rozliczenie = fk_rozrachunki_usun_rozliczenie.id_rozliczenie
       AND r.id_okres_rozliczenia = fk_rozrachunki_usun_rozliczenie.id_okres_rozliczenia;
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- =====================================================================================
-- Paying: invoices for a cash document, invoices for transfers, transfers and their export
-- =====================================================================================

-- open postings of one account for a cash document: strona 1 (KP) the open Wn postings, 2 (KW)
-- the open Ma postings, 0 both; without the postings listed in <dekrety_do_ukrycia> ("12,15");
-- interest on the open amount as of today
CREATE FUNCTION dbo.fk_rozrachunki_wykaz_transakcji_do_zaplaty(id_okres_bilansowy integer, strona integer,
        id_konto integer, dekrety_do_ukrycia text)
    RETURNS TABLE (id_okres_bilansowy integer, id_konto integer, konto varchar, nazwa_konta varchar,
                   id_dziennik integer, id_dokument integer, id_dekret integer, dziennik varchar,
                   numer_dokumentu integer, numer_pozycji integer, data_dokumentu timestamp,
                   termin_platnosci timestamp, kierunek varchar, tresc varchar, uwagi varchar,
                   kwota_faktury numeric, kwota_do_zaplaty numeric, kwota_przelewow numeric,
                   sposob_zaplaty varchar, odsetki numeric, oprocentowanie numeric, dni integer)
    LANGUAGE sql STABLE
    AS $$ SELECT $1, k.id_konto, k.konto, k.nazwa_konta, t.id_dziennik, t.id_dokument, t.id_dekret,
                 rtrim(dz.dziennik)::varchar(5), dk.numer_dokumentu, d.numer_pozycji, dk.data_dokumentu,
                 dk.termin_platnosci, d.kierunek, d.tresc::varchar(100), d.uwagi, t.kwota,
                 abs(t.wn - t.ma),
                 coalesce((SELECT sum(p.kwota) FROM dbo.przelewy p WHERE p.id_dekret = t.id_dekret), 0),
                 coalesce(sz.sposob_zaplaty, '')::varchar(20),
                 CASE WHEN dk.termin_platnosci < current_date
                      THEN dbo.fk_rozrachunki_odsetki(abs(t.wn - t.ma), dk.termin_platnosci, current_date) ELSE 0 END,
                 dbo.fk_rozrachunki_stopa(current_date),
                 greatest(current_date - dk.termin_platnosci::date, 0)
            FROM dbo.fk_rozrachunki_transakcje($1, 99) t
            JOIN dbo.konta k ON k.id_konto = t.id_konto
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
            JOIN dbo.dzienniki dz ON dz.id_dziennik = t.id_dziennik
            LEFT JOIN dbo.sposoby_zaplaty sz ON sz.id_sposob_zaplaty = dk.id_sposob_zaplaty
           WHERE t.id_konto = $3
             AND (($2 = 1 AND t.wn <> 0) OR ($2 = 2 AND t.ma <> 0) OR ($2 NOT IN (1, 2) AND (t.wn <> 0 OR t.ma <> 0)))
             AND NOT (t.id_dekret::text = ANY (string_to_array(replace(coalesce($4, ''), ' ', ''), ','))) $$;

-- payables of the year to pay by transfer: the open Ma postings of every settlement account, with
-- the counterparty's bank account and the transfers already made for them
CREATE FUNCTION dbo.fk_rozrachunki_wykaz_transakcji_do_przelewow(id_okres_bilansowy integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_konto integer, konto varchar, nazwa_konta varchar,
                   konto_bankowe varchar, id_dziennik integer, id_dokument integer, id_dekret integer,
                   dziennik varchar, numer_dokumentu integer, numer_pozycji integer, data_dokumentu timestamp,
                   termin_platnosci timestamp, kierunek varchar, tresc varchar, uwagi varchar,
                   kwota_faktury numeric, kwota_do_zaplaty numeric, kwota_przelewow numeric, checkbox smallint,
                   sposob_zaplaty varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT $1, k.id_konto, k.konto, k.nazwa_konta, k.konto_bankowe, t.id_dziennik, t.id_dokument,
                 t.id_dekret, rtrim(dz.dziennik)::varchar(5), dk.numer_dokumentu, d.numer_pozycji,
                 dk.data_dokumentu, dk.termin_platnosci, d.kierunek, d.tresc::varchar(100), d.uwagi, t.kwota, t.ma,
                 coalesce((SELECT sum(p.kwota) FROM dbo.przelewy p WHERE p.id_dekret = t.id_dekret), 0),
                 NULL::smallint, coalesce(sz.sposob_zaplaty, '')::varchar(20)
            FROM dbo.fk_rozrachunki_transakcje($1, 99) t
            JOIN dbo.konta k ON k.id_konto = t.id_konto
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
            JOIN dbo.dzienniki dz ON dz.id_dziennik = t.id_dziennik
            LEFT JOIN dbo.sposoby_zaplaty sz ON sz.id_sposob_zaplaty = dk.id_sposob_zaplaty
           WHERE t.id_waluta IS NULL AND t.ma > 0 $$;

-- one transfer of an export batch (data_paczki); returns 1
CREATE FUNCTION dbo.fk_rozrachunki_zapisz_przelew(id_okres_bilansowy integer, data_paczki timestamp,
        id_rachunek_bankowy integer, id_dekret integer, data_przelewu timestamp, kwota numeric,
        id_waluta integer, tresc text) RETURNS integer
    LANGUAGE sql
    AS $$ INSERT INTO dbo.przelewy (id_okres_bilansowy, data_paczki, id_rachunek_bankowy, id_dekret, data_przelewu,
                                    kwota, id_waluta, tresc)
          VALUES ($1, $2, $3, $4, $5, $6, $7, left($8, 100));
          SELECT 1 $$;

-- removes an export batch (export cancelled or failed); returns the number removed
CREATE FUNCTION dbo.fk_rozrachunki_skasuj_przelewy(data_paczki timestamp) RETURNS integer
    LANGUAGE sql
    AS $$ WITH u AS (DELETE FROM dbo.przelewy p WHERE p.data_paczki = $1 RETURNING 1)
          SELECT count(*)::integer FROM u $$;

-- removes one exported transfer, so its invoice can be exported again
CREATE FUNCTION dbo.fk_skasuj_przelew(id_przelew integer) RETURNS integer
    LANGUAGE sql
    AS $$ WITH u AS (DELETE FROM dbo.przelewy p WHERE p.id_przelew = $1 RETURNING 1)
          SELECT count(*)::integer FROM u $$;

-- exported transfers of a bank account (FormRozrachunkiPrzelewy)
CREATE FUNCTION dbo.fk_wykaz_przelewow(id_okres_bilansowy integer, id_rachunek_bankowy integer)
    RETURNS TABLE (id_przelew integer, id_okres_bilansowy integer, id_rachunek_bankowy integer,
                   data_paczki timestamp, kwota numeric, tresc varchar, konto varchar, nazwa_konta varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT p.id_przelew, p.id_okres_bilansowy, p.id_rachunek_bankowy, p.data_paczki, p.kwota, p.tresc,
                 k.konto, k.nazwa_konta
            FROM dbo.przelewy p
            JOIN dbo.dekrety d ON d.id_dekret = p.id_dekret
            JOIN dbo.konta k ON k.id_konto = d.id_konto
           WHERE p.id_okres_bilansowy = $1 AND p.id_rachunek_bankowy = $2 $$;

-- Export procedures (rachunki_bankowe.procedura_eksportu): fk_rozrachunki_eksport_przelewow_*(data_paczki)
-- returning the file's lines (pozycja, przelew) with the proposed file name, dialog filter and
-- encoding on every line.
-- Elixir-O, the Polish interbank transfer file: one line a transfer,
--   110,date,amount in grosze,sender bank,0,"sender account","recipient account","sender name",
--   "recipient name",0,recipient bank,"title","","","51"
-- (bank = the 8-digit sort number, digits 3-10 of the 26-digit account number; names and titles
-- in lines of up to 35 characters separated by |). With grupowanie_przelewow = 'Tak' the transfers
-- to one recipient account are joined into one, their titles joined by ", ".
CREATE FUNCTION dbo.fk_rozrachunki_eksport_przelewow_elixir(data_paczki timestamp)
    RETURNS TABLE (pozycja integer, plik varchar, filtr varchar, przelew text, kodowanie varchar)
    LANGUAGE sql STABLE
    AS $$
    WITH p AS (
        SELECT p.id_przelew, p.kwota, p.data_przelewu, coalesce(p.tresc, '') AS tresc, rb.numer_rachunku,
               rb.grupowanie_przelewow, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres,
               regexp_replace(k.konto_bankowe, '[^0-9]', '', 'g') AS odbiorca
          FROM dbo.przelewy p
          JOIN dbo.rachunki_bankowe rb ON rb.id_rachunek_bankowy = p.id_rachunek_bankowy
          JOIN dbo.dekrety d ON d.id_dekret = p.id_dekret
          JOIN dbo.konta k ON k.id_konto = d.id_konto
         WHERE p.data_paczki = $1),
    g AS (
        SELECT min(p.id_przelew) AS id, sum(p.kwota) AS kwota, min(p.data_przelewu) AS data,
               string_agg(p.tresc, ', ' ORDER BY p.id_przelew) AS tytul,
               min(regexp_replace(p.numer_rachunku, '[^0-9]', '', 'g')) AS nadawca,
               min(p.nazwa_konta) AS nazwa, min(p.kod_pocztowy) AS kod, min(p.miejscowosc) AS miejscowosc,
               min(p.adres) AS adres, p.odbiorca
          FROM p
         GROUP BY p.odbiorca, CASE WHEN p.grupowanie_przelewow = 'Tak' THEN 0 ELSE p.id_przelew END),
    f AS (SELECT replace(left(coalesce(nullif(dbo.fk_konfiguracja('firma_nazwa'), ''),
                                       dbo.fk_konfiguracja('firma_nazwa_skrocona')), 35), '"', '') AS nazwa,
                 replace(left(btrim(dbo.fk_konfiguracja('firma_kod_pocztowy') || ' ' || dbo.fk_konfiguracja('firma_miejscowosc')), 35), '"', '') AS miasto)
    SELECT (row_number() OVER (ORDER BY g.id))::integer,
           'przelewy.txt'::varchar, 'Pliki przelewów (*.txt)|*.txt'::varchar,
           concat_ws(',', '110', to_char(g.data, 'YYYYMMDD'), (round(g.kwota * 100))::bigint::text,
                     substr(g.nadawca, 3, 8), '0',
                     '"' || g.nadawca || '"', '"' || g.odbiorca || '"',
                     '"' || concat_ws('|', nullif(f.nazwa, ''), nullif(f.miasto, '')) || '"',
                     '"' || replace(concat_ws('|', left(g.nazwa, 35), nullif(left(g.adres, 35), ''),
                                               nullif(left(btrim(g.kod || ' ' || g.miejscowosc), 35), '')), '"', '') || '"',
                     '0', substr(g.odbiorca, 3, 8),
                     '"' || replace(concat_ws('|', nullif(substr(g.tytul, 1, 35), ''), nullif(substr(g.tytul, 36, 35), ''),
                                               nullif(substr(g.tytul, 71, 35), ''), nullif(substr(g.tytul, 106, 35), '')), '"', '') || '"',
                     '""', '""', '"51"'),
           'windows-1250'::varchar
      FROM g CROSS JOIN f
     ORDER BY g.id $$;

-- the file of an export batch: the batch's bank account names the export procedure
CREATE FUNCTION dbo.fk_rozrachunki_eksportuj_przelewy(data_paczki timestamp)
    RETURNS TABLE (pozycja integer, plik varchar, filtr varchar, przelew text, kodowanie varchar)
    LANGUAGE plpgsql
    AS $$
DECLARE
    v_proc text;
BEGIN
    SELECT lower(btrim(rb.procedura_eksportu)) INTO v_proc
      FROM dbo.przelewy p JOIN dbo.rachunki_bankowe rb ON rb.id_rachunek_bankowy = p.id_rachunek_bankowy
     WHERE p.data_paczki = fk_rozrachunki_eksportuj_przelewy.data_paczki
     LIMIT 1;
    IF NOT FOUND THEN
        RETURN;
    END IF;
    IF coalesce(v_proc, '') = '' OR v_proc NOT IN (SELECT w.nazwa FROM dbo.fk_rozrachunki_wykaz_procedur_przelewow w) THEN
        RAISE EXCEPTION '%', 'Nie została zdefiniowana procedura eksportu przelewów!' USING ERRCODE = 'VZ151';
    END IF;
    RETURN QUERY EXECUTE format('SELECT * FROM dbo.%I($1)', v_proc) USING data_paczki;
END
$$;

-- names offered for rachunki_bankowe.procedura_eksportu / procedura_importu; the _plus_brak
-- lists add '' (none)
CREATE VIEW dbo.fk_rozrachunki_wykaz_procedur_przelewow AS
    SELECT p.proname::varchar(100) AS nazwa
      FROM pg_catalog.pg_proc p JOIN pg_catalog.pg_namespace n ON n.oid = p.pronamespace
     WHERE n.nspname = 'dbo' AND p.proname LIKE 'fk\_rozrachunki\_eksport\_przelewow\_%';

CREATE VIEW dbo.fk_rozrachunki_wykaz_procedur_przelewow_plus_brak AS
    SELECT ''::varchar(100) AS nazwa
    UNION ALL
    SELECT w.nazwa FROM dbo.fk_rozrachunki_wykaz_procedur_przelewow w;

CREATE VIEW dbo.fk_rozrachunki_wykaz_procedur_wyciagow AS
    SELECT p.proname::varchar(100) AS nazwa
      FROM pg_catalog.pg_proc p JOIN pg_catalog.pg_namespace n ON n.oid = p.pronamespace
     WHERE n.nspname = 'dbo' AND p.proname LIKE 'fk\_dekretowanie\_import\_wyciagu\_%';

CREATE VIEW dbo.fk_rozrachunki_wykaz_procedur_wyciagow_plus_brak AS
    SELECT ''::varchar(100) AS nazwa
    UNION ALL
    SELECT w.nazwa FROM dbo.fk_rozrachunki_wykaz_procedur_wyciagow w;

-- =====================================================================================
-- Letters and prints
-- =====================================================================================

-- parts of a balance confirmation letter: A (kept by the counterparty), B (sent back); 3 = both
CREATE FUNCTION dbo.fk_rozrachunki_odcinki_potwierdzenia_salda()
    RETURNS TABLE (id_odcinek integer, odcinek varchar)
    LANGUAGE sql IMMUTABLE
    AS $$ VALUES (1, 'A'::varchar), (2, 'B'::varchar), (3, 'A+B'::varchar) $$;

CREATE FUNCTION dbo.fk_rozrachunki_odcinki(id_odcinek integer)
    RETURNS TABLE (id_odcinek integer, odcinek varchar)
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT o.id_odcinek, o.odcinek FROM (VALUES (1, 'A'::varchar), (2, 'B'::varchar)) AS o (id_odcinek, odcinek)
           WHERE $1 NOT IN (1, 2) OR o.id_odcinek = $1 $$;

-- unsettled postings as of a month; dziennik '' = every journal
CREATE FUNCTION dbo.fk_wydruk_transakcji_nierozliczonych(id_okres_bilansowy integer, id_okres integer,
        id_konto_syntetyczne integer, konto_od text, konto_do text, dziennik text, id_waluta integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_dekret integer, numer_okresu integer, konto varchar, nazwa varchar,
                   dziennik varchar, numer_dokumentu integer, data_dokumentu timestamp, termin_platnosci timestamp,
                   numer_pozycji integer, kierunek varchar, tresc varchar, uwagi varchar, wn numeric, ma numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT $1, t.id_dekret, o.numer_okresu, k.konto, dbo.fk_rozrachunki_nazwa(k)::varchar(172),
                 rtrim(dz.dziennik)::varchar(5), dk.numer_dokumentu, dk.data_dokumentu, dk.termin_platnosci,
                 d.numer_pozycji, d.kierunek, d.tresc, d.uwagi, t.wn, t.ma
            FROM dbo.fk_rozrachunki_otwarte_wydruku($1, $2, $3, $4, $5, $7) t
            JOIN dbo.konta k ON k.id_konto = t.id_konto
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
            JOIN dbo.okresy o ON o.id_okres = dk.id_okres
            JOIN dbo.dzienniki dz ON dz.id_dziennik = dk.id_dziennik
           WHERE (t.wn <> 0 OR t.ma <> 0)
             AND (btrim(coalesce($6, '')) = '' OR rtrim(dz.dziennik) = btrim($6)) $$;

-- balance confirmations as of a month: the open postings of every account with a balance, once
-- for each part of the letter (id_odcinek 1 A, 2 B, other both)
CREATE FUNCTION dbo.fk_wydruk_potwierdzenia_salda(id_okres_bilansowy integer, id_okres integer,
        id_konto_syntetyczne integer, konto_od text, konto_do text, id_waluta integer, id_odcinek integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_dekret integer, data timestamp, lp bigint, konto varchar,
                   nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar, nip varchar,
                   data_dokumentu timestamp, termin_platnosci timestamp, kierunek varchar, tresc varchar,
                   wn numeric, ma numeric, id_odcinek integer, odcinek varchar)
    LANGUAGE sql STABLE
    AS $$ WITH t AS (
              SELECT t.*, sum(t.wn - t.ma) OVER (PARTITION BY t.id_konto) AS saldo
                FROM dbo.fk_rozrachunki_otwarte_wydruku($1, $2, $3, $4, $5, $6) t
               WHERE t.wn <> 0 OR t.ma <> 0)
          SELECT $1, t.id_dekret, dbo.fk_rozrachunki_koniec_okresu($2),
                 row_number() OVER (PARTITION BY t.id_konto, od.id_odcinek ORDER BY dk.data_dokumentu, t.id_dekret),
                 k.konto, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip, dk.data_dokumentu,
                 dk.termin_platnosci, d.kierunek, d.tresc, t.wn, t.ma, od.id_odcinek, od.odcinek::varchar(1)
            FROM t
            JOIN dbo.konta k ON k.id_konto = t.id_konto
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
            CROSS JOIN dbo.fk_rozrachunki_odcinki($7) od
           WHERE t.saldo <> 0 $$;

-- confirmations of a zero balance as of a month: accounts with settlement postings whose balance
-- is zero, once for each part of the letter
CREATE FUNCTION dbo.fk_wydruk_potwierdzenia_salda_zerowego(id_okres_bilansowy integer, id_okres integer,
        id_konto_syntetyczne integer, konto_od text, konto_do text, id_waluta integer, id_odcinek integer)
    RETURNS TABLE (id_konto integer, data timestamp, konto varchar, nazwa_konta varchar, kod_pocztowy varchar,
                   miejscowosc varchar, adres varchar, nip varchar, id_odcinek integer, odcinek varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT k.id_konto, dbo.fk_rozrachunki_koniec_okresu($2), k.konto, k.nazwa_konta, k.kod_pocztowy,
                 k.miejscowosc, k.adres, k.nip, od.id_odcinek, od.odcinek::varchar(1)
            FROM (SELECT t.id_konto FROM dbo.fk_rozrachunki_otwarte_wydruku($1, $2, $3, $4, $5, $6) t
                   GROUP BY t.id_konto HAVING sum(t.wn - t.ma) = 0) s
            JOIN dbo.konta k ON k.id_konto = s.id_konto
            CROSS JOIN dbo.fk_rozrachunki_odcinki($7) od
           ORDER BY k.konto, od.id_odcinek $$;

-- payment demands as of a month: open receivables (Wn) due between data_od and data_do; ignoruj_w
-- = 1 leaves out postings whose invoice number begins with W
CREATE FUNCTION dbo.fk_wydruk_wezwania_do_zaplaty(id_okres_bilansowy integer, id_okres integer,
        id_konto_syntetyczne integer, konto_od text, konto_do text, data_od timestamp, data_do timestamp,
        ignoruj_w integer, id_waluta integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_dekret integer, data timestamp, lp bigint, konto varchar,
                   nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar, nip varchar,
                   data_dokumentu timestamp, termin_platnosci timestamp, kierunek varchar, tresc varchar,
                   wn numeric, ma numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT $1, t.id_dekret, current_date::timestamp,
                 row_number() OVER (PARTITION BY t.id_konto ORDER BY dk.termin_platnosci, dk.data_dokumentu, t.id_dekret),
                 k.konto, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip, dk.data_dokumentu,
                 dk.termin_platnosci, d.kierunek, d.tresc, t.wn, t.ma
            FROM dbo.fk_rozrachunki_otwarte_wydruku($1, $2, $3, $4, $5, $9) t
            JOIN dbo.konta k ON k.id_konto = t.id_konto
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
           WHERE t.wn > 0
             AND dk.termin_platnosci::date BETWEEN $6::date AND $7::date
             AND NOT (coalesce($8, 0) = 1 AND upper(btrim(d.tresc)) LIKE 'W%') $$;

-- Ageing of receivables and payables on day <na_dzien> (postings as of the month), per account,
-- direction and kind: typ 1 receivables (open Wn postings with a due date), 2 payables (open Ma
-- postings with a due date), 3 others (no due date); typ_transakcji -1 = all kinds.
--   saldo1 total, saldo2 not yet due, saldo3..saldo6 overdue 1..p1, p1+1..p2, p2+1..p3 and more
--   than p3 days, saldo7 overdue in total, saldo8 statutory interest on the overdue amounts.
-- Amounts of receivables are Wn - Ma, of payables Ma - Wn.
CREATE FUNCTION dbo.fk_wydruk_struktury_naleznosci_i_zobowiazan(id_okres_bilansowy integer, id_okres integer,
        id_konto_syntetyczne integer, konto_od text, konto_do text, id_waluta integer, na_dzien timestamp,
        typ_transakcji integer, dni_przeterminowania1 integer, dni_przeterminowania2 integer,
        dni_przeterminowania3 integer)
    RETURNS TABLE (id_okres_bilansowy integer, konto varchar, nazwa varchar, kierunek varchar, saldo1 numeric,
                   saldo2 numeric, saldo3 numeric, saldo4 numeric, saldo5 numeric, saldo6 numeric, saldo7 numeric,
                   saldo8 numeric, typ_transakcji integer, nazwa_typu_transakcji varchar)
    LANGUAGE sql STABLE
    AS $$ WITH t AS (
              SELECT t.id_konto, d.kierunek, dk.termin_platnosci,
                     CASE WHEN dk.termin_platnosci IS NULL THEN 3 WHEN t.wn - t.ma > 0 THEN 1 ELSE 2 END AS typ,
                     ($7::date - dk.termin_platnosci::date) AS dni,
                     t.wn - t.ma AS saldo
                FROM dbo.fk_rozrachunki_otwarte_wydruku($1, $2, $3, $4, $5, $6) t
                JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
                JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
               WHERE t.wn <> 0 OR t.ma <> 0),
          z AS (SELECT t.*, CASE WHEN t.typ = 2 THEN -t.saldo ELSE t.saldo END AS kwota FROM t
                 WHERE coalesce($8, -1) NOT IN (1, 2, 3) OR t.typ = $8)
          SELECT $1, k.konto, dbo.fk_rozrachunki_nazwa(k)::varchar(195), z.kierunek,
                 sum(z.kwota),
                 sum(CASE WHEN z.dni IS NULL OR z.dni <= 0 THEN z.kwota ELSE 0 END),
                 sum(CASE WHEN z.dni > 0 AND z.dni <= $9 THEN z.kwota ELSE 0 END),
                 sum(CASE WHEN z.dni > $9 AND z.dni <= $10 THEN z.kwota ELSE 0 END),
                 sum(CASE WHEN z.dni > $10 AND z.dni <= $11 THEN z.kwota ELSE 0 END),
                 sum(CASE WHEN z.dni > $11 THEN z.kwota ELSE 0 END),
                 sum(CASE WHEN z.dni > 0 THEN z.kwota ELSE 0 END),
                 sum(CASE WHEN z.dni > 0 THEN dbo.fk_rozrachunki_odsetki(z.kwota, z.termin_platnosci, $7) ELSE 0 END),
                 z.typ,
                 (CASE z.typ WHEN 1 THEN 'Należności' WHEN 2 THEN 'Zobowiązania' ELSE 'Pozostałe' END)::varchar(16)
            FROM z JOIN dbo.konta k ON k.id_konto = z.id_konto
           GROUP BY k.id_konto, z.kierunek, z.typ $$;

-- settled postings of the settlements of months id_okres_od..id_okres_do (-1 = no bound)
CREATE FUNCTION dbo.fk_wydruk_transakcji_rozliczonych(id_okres_bilansowy integer, id_okres_od integer,
        id_okres_do integer, id_konto_syntetyczne integer, konto_od text, konto_do text, id_waluta integer)
    RETURNS TABLE (id_transakcja integer, id_rozliczenie integer, numer_okresu_rozliczenia integer, konto varchar,
                   nazwa varchar, numer_okresu_dokumentu integer, dziennik varchar, numer_dokumentu integer,
                   numer_pozycji integer, data_dokumentu timestamp, termin_platnosci timestamp, strona smallint,
                   wn numeric, ma numeric, kierunek varchar, tresc varchar, uwagi varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT t.id_transakcja, r.id_rozliczenie, ro.numer_okresu, k.konto, dbo.fk_rozrachunki_nazwa(k)::varchar(172),
                 o.numer_okresu, rtrim(dz.dziennik)::varchar(5), dk.numer_dokumentu, d.numer_pozycji,
                 dk.data_dokumentu, dk.termin_platnosci, d.strona,
                 CASE WHEN $7 = -1 THEN t.wn ELSE t.wn_waluta END,
                 CASE WHEN $7 = -1 THEN t.ma ELSE t.ma_waluta END,
                 d.kierunek, d.tresc, d.uwagi
            FROM dbo.rozliczenia r
            JOIN dbo.okresy ro ON ro.id_okres = r.id_okres_rozliczenia
            JOIN dbo.rozliczenia_transakcje t ON t.id_rozliczenie = r.id_rozliczenie
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = d.id_dokument
            JOIN dbo.okresy o ON o.id_okres = dk.id_okres
            JOIN dbo.dzienniki dz ON dz.id_dziennik = dk.id_dziennik
            JOIN dbo.konta k ON k.id_konto = r.id_konto
           WHERE r.id_okres_bilansowy = $1
             AND ($2 = -1 OR ro.numer_okresu >= dbo.fk_rozrachunki_numer_okresu($2))
             AND ($3 = -1 OR ro.numer_okresu <= dbo.fk_rozrachunki_numer_okresu($3))
             AND (dbo.fk_rozrachunki_konto_syntetyczne($4) IS NULL OR k.konto_syntetyczne = dbo.fk_rozrachunki_konto_syntetyczne($4))
             AND dbo.fk_konta_w_zakresie(k.konto, $5, $6)
             AND coalesce(t.id_waluta, -1) = $7 $$;

-- Interest notes on receivables paid late: one row per settlement of months id_okres_od..
-- id_okres_do that wrote a receivable (Wn posting with a due date) off against a payment dated
-- after the due date; interest on the amount paid for the days overdue (rates by
-- oprocentowanie), oprocentowanie = the rate in force on the payment date.
CREATE FUNCTION dbo.fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych(id_okres_bilansowy integer,
        id_okres_od integer, id_okres_do integer, id_konto_syntetyczne integer, konto_od text, konto_do text,
        id_waluta integer)
    RETURNS TABLE (id_rozliczenie integer, lp bigint, konto varchar, nazwa_konta varchar, kod_pocztowy varchar,
                   miejscowosc varchar, adres varchar, nip varchar, data_faktury timestamp,
                   termin_platnosci timestamp, data_zaplaty timestamp, dni integer, kwota_faktury numeric,
                   kwota_zaplaty numeric, kierunek varchar, numer_faktury varchar, oprocentowanie numeric,
                   odsetki numeric)
    LANGUAGE sql STABLE
    AS $$ WITH n AS (
              SELECT r.id_rozliczenie, r.id_konto, fk.data_dokumentu AS data_faktury, fk.termin_platnosci,
                     zk.data_dokumentu AS data_zaplaty,
                     CASE WHEN $7 = -1 THEN df.kwota ELSE df.kwota_waluty END AS kwota_faktury,
                     CASE WHEN $7 = -1 THEN tf.wn ELSE tf.wn_waluta END AS kwota_zaplaty,
                     df.kierunek, df.tresc
                FROM dbo.rozliczenia r
                JOIN dbo.okresy ro ON ro.id_okres = r.id_okres_rozliczenia
                JOIN dbo.rozliczenia_transakcje tf ON tf.id_rozliczenie = r.id_rozliczenie
                JOIN dbo.dekrety df ON df.id_dekret = tf.id_dekret AND df.strona = 1
                JOIN dbo.dokumenty fk ON fk.id_dokument = df.id_dokument
                JOIN dbo.rozliczenia_transakcje tz ON tz.id_rozliczenie = r.id_rozliczenie AND tz.id_transakcja <> tf.id_transakcja
                JOIN dbo.dekrety dz ON dz.id_dekret = tz.id_dekret AND dz.strona = 2
                JOIN dbo.dokumenty zk ON zk.id_dokument = dz.id_dokument
                JOIN dbo.konta k ON k.id_konto = r.id_konto
               WHERE r.id_okres_bilansowy = $1
                 AND ($2 = -1 OR ro.numer_okresu >= dbo.fk_rozrachunki_numer_okresu($2))
                 AND ($3 = -1 OR ro.numer_okresu <= dbo.fk_rozrachunki_numer_okresu($3))
                 AND (dbo.fk_rozrachunki_konto_syntetyczne($4) IS NULL OR k.konto_syntetyczne = dbo.fk_rozrachunki_konto_syntetyczne($4))
                 AND dbo.fk_konta_w_zakresie(k.konto, $5, $6)
                 AND coalesce(tf.id_waluta, -1) = $7
                 AND fk.termin_platnosci IS NOT NULL
                 AND zk.data_dokumentu::date > fk.termin_platnosci::date)
          SELECT n.id_rozliczenie, row_number() OVER (PARTITION BY n.id_konto ORDER BY n.data_zaplaty, n.id_rozliczenie),
                 k.konto, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip, n.data_faktury,
                 n.termin_platnosci, n.data_zaplaty, (n.data_zaplaty::date - n.termin_platnosci::date),
                 n.kwota_faktury, n.kwota_zaplaty, n.kierunek, n.tresc, dbo.fk_rozrachunki_stopa(n.data_zaplaty),
                 dbo.fk_rozrachunki_odsetki(n.kwota_zaplaty, n.termin_platnosci, n.data_zaplaty)
            FROM n JOIN dbo.konta k ON k.id_konto = n.id_konto $$;

-- Bad debts (VAT relief) in a month: typ 1 receivables (open Wn postings), 2 payables (open Ma
-- postings) 150 days or more past their due date by the end of the month. bo = open at the start
-- of the month, splata = settled in the month, bz = open at its end; kwota = the posting's amount.
CREATE FUNCTION dbo.fk_wydruk_transakcji_zlych_dlugow(id_okres_bilansowy integer, id_okres integer,
        id_konto_syntetyczne integer, konto_od text, konto_do text, typ_zlego_dlugu integer)
    RETURNS TABLE (numer_dokumentu varchar, numer_faktury varchar, data_dokumentu timestamp, konto varchar,
                   nazwa varchar, termin_platnosci timestamp, data_zlego_dlugu timestamp, bo_zlego_dlugu numeric,
                   kwota_zlego_dlugu numeric, splata_zlego_dlugu numeric, bz_zlego_dlugu numeric, kierunek varchar)
    LANGUAGE sql STABLE
    AS $$ WITH n AS (SELECT dbo.fk_rozrachunki_numer_okresu($2) AS nr, dbo.fk_rozrachunki_koniec_okresu($2) AS koniec),
          t AS (
              SELECT bz.id_dekret, bz.id_konto, bz.id_dokument, bz.kwota,
                     CASE WHEN $6 = 2 THEN bz.ma ELSE bz.wn END AS bz,
                     coalesce(CASE WHEN $6 = 2 THEN bo.ma ELSE bo.wn END, bz.kwota) AS bo
                FROM n
                CROSS JOIN LATERAL dbo.fk_rozrachunki_transakcje($1, n.nr) bz
                LEFT JOIN LATERAL (SELECT x.wn, x.ma FROM dbo.fk_rozrachunki_transakcje($1, n.nr - 1) x
                                    WHERE x.id_dekret = bz.id_dekret) bo ON true
               WHERE bz.id_waluta IS NULL AND bz.strona = CASE WHEN $6 = 2 THEN 2 ELSE 1 END)
          SELECT (rtrim(dz.dziennik) || '/' || dk.numer_dokumentu)::varchar(20), left(d.tresc, 20)::varchar(20),
                 dk.data_dokumentu, k.konto, dbo.fk_rozrachunki_nazwa(k)::varchar(250), dk.termin_platnosci,
                 (dk.termin_platnosci + interval '150 days')::timestamp, t.bo, t.kwota, t.bo - t.bz, t.bz, d.kierunek
            FROM t CROSS JOIN n
            JOIN dbo.konta k ON k.id_konto = t.id_konto
            JOIN dbo.dekrety d ON d.id_dekret = t.id_dekret
            JOIN dbo.dokumenty dk ON dk.id_dokument = t.id_dokument
            JOIN dbo.dzienniki dz ON dz.id_dziennik = dk.id_dziennik
           WHERE dk.termin_platnosci IS NOT NULL
             AND (dk.termin_platnosci + interval '150 days')::date <= n.koniec::date
             AND (t.bo <> 0 OR t.bz <> 0)
             AND (dbo.fk_rozrachunki_konto_syntetyczne($3) IS NULL OR k.konto_syntetyczne = dbo.fk_rozrachunki_konto_syntetyczne($3))
             AND dbo.fk_konta_w_zakresie(k.konto, $4, $5) $$;
