-- VelveZo company database: chart of accounts and ledger prints (schema dbo).
--   account look-ups (BazaDanych), the account symbol rule, monthly sums of an account
--   (fk_sumy_kont) and the seven ledger prints fk_wydruk_* of menu "Księga główna".
-- Postings: dekrety (strona 1 = Wn, 2 = Ma) of documents (dokumenty) in months (okresy) and
-- journals (dzienniki). Journals of typ_dziennika 2 hold the opening balance (BO, carried into
-- the first month) and its corrections (any month); typ_dziennika 1 journals hold the turnover.

SET search_path = dbo, public;

-- =====================================================================================
-- Account look-ups (BazaDanych.vb); konto is matched exactly (trimmed)
-- =====================================================================================

-- number of accounts <konto> in the year (1 = exists once)
CREATE FUNCTION dbo.fk_czy_konto_istnieje(par_id_okres_bilansowy integer, par_konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT count(*)::integer FROM dbo.konta k
           WHERE k.id_okres_bilansowy = $1 AND k.konto = btrim($2) $$;

-- number of accounts <konto> in the year (> 1 = several)
CREATE FUNCTION dbo.fk_czy_kilka_kont_istnieje(par_id_okres_bilansowy integer, par_konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT count(*)::integer FROM dbo.konta k
           WHERE k.id_okres_bilansowy = $1 AND k.konto = btrim($2) $$;

-- number of postings of the account in the year (<> 0 = the account has entries)
CREATE FUNCTION dbo.fk_czy_konto_posiada_zapisy(par_id_okres_bilansowy integer, par_id_konto integer) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT count(*)::integer FROM dbo.dekrety x
            JOIN dbo.konta k ON k.id_konto = x.id_konto
           WHERE k.id_okres_bilansowy = $1 AND x.id_konto = $2 $$;

-- id of account <konto>; NULL when there is none or it is not unique
CREATE FUNCTION dbo.fk_podaj_id_konta(par_id_okres_bilansowy integer, par_konto text) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT CASE WHEN count(*) = 1 THEN min(k.id_konto) END FROM dbo.konta k
           WHERE k.id_okres_bilansowy = $1 AND k.konto = btrim($2) $$;

-- name of account <konto>; NULL when there is none or it is not unique
CREATE FUNCTION dbo.fk_podaj_nazwe_konta(par_id_okres_bilansowy integer, par_konto text) RETURNS varchar
    LANGUAGE sql STABLE
    AS $$ SELECT CASE WHEN count(*) = 1 THEN min(k.nazwa_konta) END::varchar(70) FROM dbo.konta k
           WHERE k.id_okres_bilansowy = $1 AND k.konto = btrim($2) $$;

-- =====================================================================================
-- Account symbol: not empty and unique within the fiscal year
-- =====================================================================================

CREATE FUNCTION dbo.fk_konta_sprawdz_symbol() RETURNS trigger
    LANGUAGE plpgsql AS $$
BEGIN
    NEW.konto := btrim(NEW.konto);
    IF NEW.konto = '' THEN
        RAISE EXCEPTION '%', 'Wprowadź prawidłowy symbol konta !' USING ERRCODE = 'VZ151';
    END IF;
    IF EXISTS (SELECT 1 FROM dbo.konta k
                WHERE k.id_okres_bilansowy = NEW.id_okres_bilansowy AND k.konto = NEW.konto
                  AND k.id_konto <> NEW.id_konto) THEN
        RAISE EXCEPTION '%', 'Konto ' || NEW.konto || ' już istnieje w planie kont !' USING ERRCODE = 'VZ151';
    END IF;
    RETURN NEW;
END $$;

CREATE TRIGGER konta_sprawdz_symbol BEFORE INSERT OR UPDATE OF konto, id_okres_bilansowy ON dbo.konta
    FOR EACH ROW EXECUTE FUNCTION dbo.fk_konta_sprawdz_symbol();

-- =====================================================================================
-- Monthly sums of accounts (FormKontaObroty): one row per account and month of its year.
--   nbwn/nbma  opening balance (typ_dziennika 2) up to and including the month
--   nown/noma  turnover (typ_dziennika 1) up to and including the month
--   mown/moma  turnover of the month
-- id_okres_bilansowy -1 = every year.
-- =====================================================================================

CREATE FUNCTION dbo.fk_sumy_kont(id_okres_bilansowy integer)
    RETURNS TABLE (id_okres_bilansowy integer, id_okres integer, id_konto integer, rok integer, miesiac integer,
                   nbwn numeric, nown numeric, nbma numeric, noma numeric, mown numeric, moma numeric)
    LANGUAGE sql STABLE
    AS $$
    SELECT k.id_okres_bilansowy, o.id_okres, k.id_konto, o.rok, o.miesiac,
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 2 AND z.strona = 1), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 1), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 2 AND z.strona = 2), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 2), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 1 AND z.numer_okresu = o.numer_okresu), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 2 AND z.numer_okresu = o.numer_okresu), 0)
      FROM dbo.konta k
      JOIN dbo.okresy o ON o.id_okres_bilansowy = k.id_okres_bilansowy
      LEFT JOIN (SELECT x.id_konto, x.strona, x.kwota, dz.typ_dziennika, ox.numer_okresu
                   FROM dbo.dekrety x
                   JOIN dbo.dokumenty d ON d.id_dokument = x.id_dokument
                   JOIN dbo.okresy ox ON ox.id_okres = d.id_okres
                   JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik) z
             ON z.id_konto = k.id_konto AND z.numer_okresu <= o.numer_okresu
     WHERE k.id_okres_bilansowy = $1 OR $1 = -1
     GROUP BY k.id_okres_bilansowy, o.id_okres, k.id_konto, o.rok, o.miesiac
    $$;

-- =====================================================================================
-- Ledger prints
-- Common arguments: id_okres = the month printed (sums up to and including it), konto_od /
-- konto_do = account range (empty = open; konto_do bounds by prefix, so '202' takes 202-01),
-- podsumowanie = grouping level, i.e. the length of the account prefix that forms a group
-- (3 = synthetic account, 0 = one group), tylko_niezerowe = 1: only accounts with a non-zero
-- amount, tylko_niezerowe_salda = 1: only accounts with a non-zero balance, id_waluta = -1: PLN
-- amounts of every posting, else only postings in that currency with their currency amounts,
-- uzytkownik = login (rows of accounts hidden from it get ukryte = 1), nip = the account's NIP
-- (digits, optional 2-letter prefix; 'DE*' = every NIP starting with DE; empty = all).
-- One row per account: grupowanie1 = synthetic account, grupowanie2 = the group prefix,
-- poziom = grouping level, kolejnosc = sort key.
-- =====================================================================================

-- NIP written without separators in upper case, e.g. '123-456-78.90' -> '1234567890'
CREATE FUNCTION dbo.fk_konta_nip_czysty(nip text) RETURNS text
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT upper(regexp_replace(coalesce($1, ''), '[-.[:space:]]', '', 'g')) $$;

-- true when an account with NIP <nip_konta> passes the print's NIP filter <filtr>
CREATE FUNCTION dbo.fk_konta_nip_pasuje(nip_konta text, filtr text) RETURNS boolean
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT CASE WHEN dbo.fk_konta_nip_czysty($2) = '' THEN true
                      WHEN right(dbo.fk_konta_nip_czysty($2), 1) = '*'
                      THEN left(dbo.fk_konta_nip_czysty($1), length(dbo.fk_konta_nip_czysty($2)) - 1)
                           = left(dbo.fk_konta_nip_czysty($2), length(dbo.fk_konta_nip_czysty($2)) - 1)
                      ELSE dbo.fk_konta_nip_czysty($1) = dbo.fk_konta_nip_czysty($2) END $$;

-- true when account <konto> lies in the range <konto_od>..<konto_do>
CREATE FUNCTION dbo.fk_konta_w_zakresie(konto text, konto_od text, konto_do text) RETURNS boolean
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT (btrim(coalesce($2, '')) = '' OR $1 >= btrim($2))
             AND (btrim(coalesce($3, '')) = '' OR left($1, length(btrim($3))) <= btrim($3)) $$;

-- Sums per account of the year for the prints, up to month <id_okres>:
--   bo_wn/bo_ma    opening balance: typ_dziennika 2 postings of the year's first month
--   kbo_wn/kbo_ma  corrections of the opening balance: typ_dziennika 2 postings of later months
--   mo_wn/mo_ma    turnover of the month (typ_dziennika 1)
--   no_wn/no_ma    turnover from the first month to the month (typ_dziennika 1)
CREATE FUNCTION dbo.fk_konta_sumy_wydruku(id_okres_bilansowy integer, id_okres integer, konto_od text, konto_do text,
                                          id_waluta integer, nip text)
    RETURNS TABLE (id_konto integer, konto varchar, nazwa_konta varchar, konto_syntetyczne varchar,
                   nazwa_konta_syntetycznego varchar,
                   bo_wn numeric, bo_ma numeric, kbo_wn numeric, kbo_ma numeric,
                   mo_wn numeric, mo_ma numeric, no_wn numeric, no_ma numeric)
    LANGUAGE sql STABLE
    AS $$
    WITH m AS (SELECT o.numer_okresu AS n,
                      (SELECT min(p.numer_okresu) FROM dbo.okresy p WHERE p.id_okres_bilansowy = $1) AS pierwszy
                 FROM dbo.okresy o WHERE o.id_okres = $2 AND o.id_okres_bilansowy = $1),
         z AS (SELECT x.id_konto, x.strona, dz.typ_dziennika, o.numer_okresu,
                      CASE WHEN $5 = -1 THEN x.kwota ELSE x.kwota_waluty END AS kwota
                 FROM dbo.dekrety x
                 JOIN dbo.dokumenty d ON d.id_dokument = x.id_dokument
                 JOIN dbo.okresy o ON o.id_okres = d.id_okres
                 JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik
                WHERE o.id_okres_bilansowy = $1
                  AND o.numer_okresu <= (SELECT m.n FROM m)
                  AND ($5 = -1 OR x.id_waluta = $5))
    SELECT k.id_konto, k.konto, k.nazwa_konta, k.konto_syntetyczne, s.nazwa_konta_syntetycznego,
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 2 AND z.strona = 1 AND z.numer_okresu = m.pierwszy), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 2 AND z.strona = 2 AND z.numer_okresu = m.pierwszy), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 2 AND z.strona = 1 AND z.numer_okresu > m.pierwszy), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 2 AND z.strona = 2 AND z.numer_okresu > m.pierwszy), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 1 AND z.numer_okresu = m.n), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 2 AND z.numer_okresu = m.n), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 1), 0),
           coalesce(sum(z.kwota) FILTER (WHERE z.typ_dziennika = 1 AND z.strona = 2), 0)
      FROM dbo.konta k
      CROSS JOIN m
      LEFT JOIN dbo.konta_syntetyczne s ON s.id_okres_bilansowy = k.id_okres_bilansowy
                                       AND s.konto_syntetyczne = k.konto_syntetyczne
      LEFT JOIN z ON z.id_konto = k.id_konto
     WHERE k.id_okres_bilansowy = $1
       AND dbo.fk_konta_w_zakresie(k.konto, $3, $4)
       AND dbo.fk_konta_nip_pasuje(k.nip, $6)
     GROUP BY k.id_konto, k.konto, k.nazwa_konta, k.konto_syntetyczne, s.nazwa_konta_syntetycznego, m.n, m.pierwszy
    $$;

-- Zestawienie sald i obrotów: k1 = turnover of the month, k2 = opening balance plus turnover
-- from the start of the year, k3 = balance (Wn or Ma).
CREATE FUNCTION dbo.fk_wydruk_sald_obrotow(id_okres_bilansowy integer, id_okres integer, konto_od text, konto_do text,
                                           podsumowanie integer, tylko_niezerowe integer, tylko_niezerowe_salda integer,
                                           id_waluta integer, uzytkownik text, nip text)
    RETURNS TABLE (k1wn numeric, k1ma numeric, k2wn numeric, k2ma numeric, k3wn numeric, k3ma numeric,
                   konto varchar, nazwa varchar, poziom integer, grupowanie1 varchar, grupowanie2 varchar,
                   kolejnosc varchar, konto_syntetyczne varchar, ukryte integer, nazwa_konta_syntetycznego varchar)
    LANGUAGE sql STABLE
    AS $$
    SELECT w.k1wn, w.k1ma, w.k2wn, w.k2ma,
           greatest(w.k2wn - w.k2ma, 0), greatest(w.k2ma - w.k2wn, 0),
           w.konto, w.nazwa_konta, $5, w.konto_syntetyczne, left(w.konto, greatest($5, 0))::varchar,
           w.konto, w.konto_syntetyczne, dbo.fk_uprawnienia_ukryte_konto($9, $1, w.konto), w.nazwa_konta_syntetycznego
      FROM (SELECT t.*, t.mo_wn AS k1wn, t.mo_ma AS k1ma,
                   t.bo_wn + t.kbo_wn + t.no_wn AS k2wn, t.bo_ma + t.kbo_ma + t.no_ma AS k2ma
              FROM dbo.fk_konta_sumy_wydruku($1, $2, $3, $4, $8, $10) t) w
     WHERE ($6 <> 1 OR w.k1wn <> 0 OR w.k1ma <> 0 OR w.k2wn <> 0 OR w.k2ma <> 0)
       AND ($7 <> 1 OR w.k2wn <> w.k2ma)
     ORDER BY w.konto
    $$;

-- Zestawienie sald i obrotów (odwrotne): the same amounts grouped the other way round, by the
-- analytic part of the account (what follows the first <podsumowanie> characters, e.g. 01 for
-- 201-01 and 202-01 at level 3), so one counterparty's accounts stand together.
CREATE FUNCTION dbo.fk_wydruk_sald_obrotow_odwrotne(id_okres_bilansowy integer, id_okres integer, konto_od text, konto_do text,
                                                    podsumowanie integer, tylko_niezerowe integer, tylko_niezerowe_salda integer,
                                                    id_waluta integer, uzytkownik text, nip text)
    RETURNS TABLE (k1wn numeric, k1ma numeric, k2wn numeric, k2ma numeric, k3wn numeric, k3ma numeric,
                   konto varchar, nazwa varchar, poziom integer, grupowanie1 varchar, kolejnosc varchar,
                   konto_syntetyczne varchar, ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    SELECT w.k1wn, w.k1ma, w.k2wn, w.k2ma,
           greatest(w.k2wn - w.k2ma, 0), greatest(w.k2ma - w.k2wn, 0),
           w.konto, w.nazwa_konta, $5, w.analityka::varchar, left(w.analityka, 15)::varchar,
           w.konto_syntetyczne, dbo.fk_uprawnienia_ukryte_konto($9, $1, w.konto)
      FROM (SELECT t.*, t.mo_wn AS k1wn, t.mo_ma AS k1ma,
                   t.bo_wn + t.kbo_wn + t.no_wn AS k2wn, t.bo_ma + t.kbo_ma + t.no_ma AS k2ma,
                   ltrim(substr(t.konto, greatest($5, 0) + 1), '-') AS analityka
              FROM dbo.fk_konta_sumy_wydruku($1, $2, $3, $4, $8, $10) t) w
     WHERE ($6 <> 1 OR w.k1wn <> 0 OR w.k1ma <> 0 OR w.k2wn <> 0 OR w.k2ma <> 0)
       AND ($7 <> 1 OR w.k2wn <> w.k2ma)
     ORDER BY w.analityka, w.konto
    $$;

-- Zestawienie obrotów i bilansu otwarcia: k1 = opening balance (with its corrections), k2 =
-- turnover from the start of the year, k3 = both together.
CREATE FUNCTION dbo.fk_wydruk_obrotow_i_bilansu_otwarcia(id_okres_bilansowy integer, id_okres integer, konto_od text, konto_do text,
                                                         podsumowanie integer, tylko_niezerowe integer, tylko_niezerowe_salda integer,
                                                         id_waluta integer, uzytkownik text, nip text)
    RETURNS TABLE (k1wn numeric, k1ma numeric, k2wn numeric, k2ma numeric, k3wn numeric, k3ma numeric,
                   konto varchar, nazwa varchar, poziom integer, grupowanie1 varchar, grupowanie2 varchar,
                   kolejnosc varchar, konto_syntetyczne varchar, ukryte integer, nazwa_konta_syntetycznego varchar)
    LANGUAGE sql STABLE
    AS $$
    SELECT w.k1wn, w.k1ma, w.k2wn, w.k2ma, w.k1wn + w.k2wn, w.k1ma + w.k2ma,
           w.konto, w.nazwa_konta, $5, w.konto_syntetyczne, left(w.konto, greatest($5, 0))::varchar,
           w.konto, w.konto_syntetyczne, dbo.fk_uprawnienia_ukryte_konto($9, $1, w.konto), w.nazwa_konta_syntetycznego
      FROM (SELECT t.*, t.bo_wn + t.kbo_wn AS k1wn, t.bo_ma + t.kbo_ma AS k1ma, t.no_wn AS k2wn, t.no_ma AS k2ma
              FROM dbo.fk_konta_sumy_wydruku($1, $2, $3, $4, $8, $10) t) w
     WHERE ($6 <> 1 OR w.k1wn <> 0 OR w.k1ma <> 0 OR w.k2wn <> 0 OR w.k2ma <> 0)
       AND ($7 <> 1 OR w.k1wn + w.k2wn <> w.k1ma + w.k2ma)
     ORDER BY w.konto
    $$;

-- Zestawienie obrotów, sald i bilansu otwarcia: k1 = opening balance (with its corrections),
-- k2 = turnover of the month, k3 = opening balance plus turnover from the start of the year,
-- k4 = balance (Wn or Ma).
CREATE FUNCTION dbo.fk_wydruk_obrotow_sald_i_bilansu_otwarcia(id_okres_bilansowy integer, id_okres integer, konto_od text, konto_do text,
                                                              podsumowanie integer, tylko_niezerowe integer, tylko_niezerowe_salda integer,
                                                              id_waluta integer, uzytkownik text, nip text)
    RETURNS TABLE (k1wn numeric, k1ma numeric, k2wn numeric, k2ma numeric, k3wn numeric, k3ma numeric,
                   k4wn numeric, k4ma numeric, konto varchar, konto_syntetyczne varchar, nazwa varchar, poziom integer,
                   grupowanie1 varchar, grupowanie2 varchar, kolejnosc varchar, ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    SELECT w.k1wn, w.k1ma, w.k2wn, w.k2ma, w.k3wn, w.k3ma,
           greatest(w.k3wn - w.k3ma, 0), greatest(w.k3ma - w.k3wn, 0),
           w.konto, w.konto_syntetyczne, w.nazwa_konta, $5, w.konto_syntetyczne, left(w.konto, greatest($5, 0))::varchar,
           w.konto, dbo.fk_uprawnienia_ukryte_konto($9, $1, w.konto)
      FROM (SELECT t.*, t.bo_wn + t.kbo_wn AS k1wn, t.bo_ma + t.kbo_ma AS k1ma, t.mo_wn AS k2wn, t.mo_ma AS k2ma,
                   t.bo_wn + t.kbo_wn + t.no_wn AS k3wn, t.bo_ma + t.kbo_ma + t.no_ma AS k3ma
              FROM dbo.fk_konta_sumy_wydruku($1, $2, $3, $4, $8, $10) t) w
     WHERE ($6 <> 1 OR w.k3wn <> 0 OR w.k3ma <> 0)
       AND ($7 <> 1 OR w.k3wn <> w.k3ma)
     ORDER BY w.konto
    $$;

-- Zestawienie bilansu otwarcia: k1 = opening balance of the first month, k2 = its corrections
-- in later months up to the month, k3 = the corrected opening balance as a balance (Wn or Ma).
CREATE FUNCTION dbo.fk_wydruk_bilansu_otwarcia(id_okres_bilansowy integer, id_okres integer, konto_od text, konto_do text,
                                               podsumowanie integer, tylko_niezerowe integer, tylko_niezerowe_salda integer,
                                               id_waluta integer, uzytkownik text, nip text)
    RETURNS TABLE (k1wn numeric, k1ma numeric, k2wn numeric, k2ma numeric, k3wn numeric, k3ma numeric,
                   konto varchar, nazwa varchar, poziom integer, grupowanie1 varchar, grupowanie2 varchar,
                   kolejnosc varchar, konto_syntetyczne varchar, ukryte integer, nazwa_konta_syntetycznego varchar)
    LANGUAGE sql STABLE
    AS $$
    SELECT w.bo_wn, w.bo_ma, w.kbo_wn, w.kbo_ma,
           greatest(w.bo_wn + w.kbo_wn - w.bo_ma - w.kbo_ma, 0), greatest(w.bo_ma + w.kbo_ma - w.bo_wn - w.kbo_wn, 0),
           w.konto, w.nazwa_konta, $5, w.konto_syntetyczne, left(w.konto, greatest($5, 0))::varchar,
           w.konto, w.konto_syntetyczne, dbo.fk_uprawnienia_ukryte_konto($9, $1, w.konto), w.nazwa_konta_syntetycznego
      FROM dbo.fk_konta_sumy_wydruku($1, $2, $3, $4, $8, $10) w
     WHERE ($6 <> 1 OR w.bo_wn <> 0 OR w.bo_ma <> 0 OR w.kbo_wn <> 0 OR w.kbo_ma <> 0)
       AND ($7 <> 1 OR w.bo_wn + w.kbo_wn <> w.bo_ma + w.kbo_ma)
     ORDER BY w.konto
    $$;

-- Zestawienie sald: k1 = balance (Wn or Ma) at the end of the month, opening balance included.
CREATE FUNCTION dbo.fk_wydruk_sald(id_okres_bilansowy integer, id_okres integer, konto_od text, konto_do text,
                                   podsumowanie integer, tylko_niezerowe_salda integer,
                                   id_waluta integer, uzytkownik text, nip text)
    RETURNS TABLE (k1wn numeric, k1ma numeric, konto varchar, nazwa varchar, poziom integer, grupowanie1 varchar,
                   grupowanie2 varchar, kolejnosc varchar, konto_syntetyczne varchar, ukryte integer,
                   nazwa_konta_syntetycznego varchar)
    LANGUAGE sql STABLE
    AS $$
    SELECT greatest(w.saldo, 0), greatest(-w.saldo, 0),
           w.konto, w.nazwa_konta, $5, w.konto_syntetyczne, left(w.konto, greatest($5, 0))::varchar,
           w.konto, w.konto_syntetyczne, dbo.fk_uprawnienia_ukryte_konto($8, $1, w.konto), w.nazwa_konta_syntetycznego
      FROM (SELECT t.*, t.bo_wn + t.kbo_wn + t.no_wn - t.bo_ma - t.kbo_ma - t.no_ma AS saldo
              FROM dbo.fk_konta_sumy_wydruku($1, $2, $3, $4, $7, $9) t) w
     WHERE ($6 <> 1 OR w.saldo <> 0)
     ORDER BY w.konto
    $$;

-- Zestawienie planu kont: the accounts of the year in a range, whose name contains <nazwa>
-- (any case) and whose NIP passes the filter; grupowanie1 = synthetic account.
CREATE FUNCTION dbo.fk_wydruk_planu_kont(id_okres_bilansowy integer, konto_od text, konto_do text, nazwa text, nip text)
    RETURNS TABLE (konto varchar, nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar,
                   nip varchar, grupowanie1 varchar)
    LANGUAGE sql STABLE
    AS $$
    SELECT k.konto, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip, k.konto_syntetyczne
      FROM dbo.konta k
     WHERE k.id_okres_bilansowy = $1
       AND dbo.fk_konta_w_zakresie(k.konto, $2, $3)
       AND (btrim(coalesce($4, '')) = '' OR k.nazwa_konta ILIKE '%' || btrim($4) || '%')
       AND dbo.fk_konta_nip_pasuje(k.nip, $5)
     ORDER BY k.konto
    $$;
