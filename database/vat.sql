-- VelveZo company database: VAT registers (schema dbo).
--   invoices of a month (list), the next position number of a register, the invoice of a
--   document, the register type of an invoice, and the prints: register listing, register sums
--   per rate, invoices by counterparty, invoices by journal.
-- An invoice (faktury) belongs to one register (rejestry: typ_rejestru 1 purchase, 2 sale) and to
-- two months: id_okres, the month it was entered in (its document's month), and
-- id_okres_rozliczenia, the VAT settlement month. The month's invoice list goes by id_okres;
-- register positions are numbered, and the prints are made, per settlement month.
-- Its VAT lines (vat) hold net and VAT per rate; gross = net + VAT.
-- Ranges: an empty text bound or a 0 number bound means no bound; an upper text bound also takes
-- every value it begins (konto_do '201' takes '201-01').

SET search_path = dbo, public;

-- counterparty name line of the prints: name, postal code, town, address (varchar(179))
CREATE FUNCTION dbo.fk_rejestry_vat_nazwa_kontrahenta(k dbo.konta) RETURNS varchar
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT concat_ws(' ', nullif(k.nazwa_konta, ''), nullif(k.kod_pocztowy, ''), nullif(k.miejscowosc, ''),
                           nullif(k.adres, ''))::varchar(179) $$;

-- true when x lies within [od, do] as the ranges above say
CREATE FUNCTION dbo.fk_rejestry_vat_w_zakresie(x text, zakres_od text, zakres_do text) RETURNS boolean
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT (coalesce(zakres_od, '') = '' OR x >= zakres_od)
             AND (coalesce(zakres_do, '') = '' OR x <= zakres_do OR x LIKE zakres_do || '%') $$;

-- ---------------------------------------------------------------- list of the month's invoices
-- FormRejestryVatFakturyWykaz: the invoices entered in month id_okres into the registers of the
-- given type of the fiscal year
CREATE FUNCTION dbo.fk_rejestry_vat_wykaz_faktur(id_okres_bilansowy integer, id_okres integer, typ_rejestru integer)
    RETURNS TABLE (id_faktura integer, id_okres_bilansowy integer, id_okres integer, id_konto integer,
                   id_dokument integer, rejestr varchar, numer_pozycji integer, numer_faktury varchar,
                   dotyczy_faktury varchar, data1 timestamp, data2 timestamp, data3 timestamp, konto varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT f.id_faktura, r.id_okres_bilansowy, f.id_okres, f.id_konto, f.id_dokument, r.rejestr,
                 f.numer_pozycji, f.numer_faktury, f.dotyczy_faktury, f.data1, f.data2, f.data3, k.konto
            FROM dbo.faktury f
            JOIN dbo.rejestry r ON r.id_rejestr = f.id_rejestr
            JOIN dbo.konta k ON k.id_konto = f.id_konto
           WHERE r.id_okres_bilansowy = $1 AND f.id_okres = $2 AND r.typ_rejestru = $3 $$;

-- ---------------------------------------------------------------- scalars of the edit form
-- next position number of a register in a settlement month: the highest one + 1 (1 for the first)
CREATE FUNCTION dbo.fk_rejestry_vat_kolejny_numer_pozycji(id_okres integer, id_rejestr integer) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce(max(f.numer_pozycji), 0) + 1
            FROM dbo.faktury f
           WHERE f.id_okres_rozliczenia = $1 AND f.id_rejestr = $2 $$;

-- the invoice tied to an accounting document, 0 when it has none
CREATE FUNCTION dbo.fk_rejestry_vat_podaj_id_faktura(id_dokument integer) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce(min(f.id_faktura), 0) FROM dbo.faktury f WHERE f.id_dokument = $1 $$;

-- register type (1 purchase, 2 sale) of an invoice, 0 when the invoice is unknown
CREATE FUNCTION dbo.fk_rejestry_vat_podaj_typ_rejestru(id_faktura integer) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT coalesce((SELECT r.typ_rejestru::integer
                             FROM dbo.faktury f JOIN dbo.rejestry r ON r.id_rejestr = f.id_rejestr
                            WHERE f.id_faktura = $1), 0) $$;

-- ---------------------------------------------------------------- prints
-- Rejestr VAT: one row per VAT line of the register's invoices of the settlement month (an invoice
-- without lines gives one row with empty amounts)
CREATE FUNCTION dbo.fk_wydruk_rejestr_vat(id_okres integer, id_rejestr integer,
                                          numer_pozycji_od integer, numer_pozycji_do integer)
    RETURNS TABLE (id_okres integer, id_rejestr integer, id_faktura integer, id_vat integer,
                   id_stawka_vat integer, konto varchar, nip varchar, nazwa varchar, numer_pozycji integer,
                   numer_faktury varchar, dotyczy_faktury varchar, data1 timestamp, data2 timestamp,
                   data3 timestamp, stawka_vat numeric, opis varchar, netto numeric, vat numeric,
                   brutto numeric, dziennik varchar, numer_dokumentu integer, nazwa_okresu varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT f.id_okres_rozliczenia, f.id_rejestr, f.id_faktura, v.id_vat, v.id_stawka_vat,
                 k.konto, k.nip, dbo.fk_rejestry_vat_nazwa_kontrahenta(k), f.numer_pozycji,
                 f.numer_faktury, f.dotyczy_faktury, f.data1, f.data2, f.data3, s.stawka_vat, s.opis,
                 v.netto, coalesce(v.vat, 0), v.netto + coalesce(v.vat, 0),
                 rtrim(dz.dziennik)::varchar(5), d.numer_dokumentu, o.nazwa_okresu
            FROM dbo.faktury f
            JOIN dbo.konta k ON k.id_konto = f.id_konto
            JOIN dbo.okresy o ON o.id_okres = f.id_okres_rozliczenia
            LEFT JOIN dbo.vat v ON v.id_faktura = f.id_faktura
            LEFT JOIN dbo.stawki_vat s ON s.id_stawka_vat = v.id_stawka_vat
            LEFT JOIN dbo.dokumenty d ON d.id_dokument = f.id_dokument
            LEFT JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik
           WHERE f.id_okres_rozliczenia = $1 AND f.id_rejestr = $2
             AND ($3 = 0 OR f.numer_pozycji >= $3)
             AND ($4 = 0 OR f.numer_pozycji <= $4) $$;

-- Sumy rejestrow VAT: net, VAT and gross per register and rate in the settlement month
CREATE FUNCTION dbo.fk_wydruk_sumy_rejestrow_vat(id_okres integer, typ_rejestru integer,
                                                 rejestr_od text, rejestr_do text)
    RETURNS TABLE (id_okres integer, id_rejestr integer, rejestr varchar, nazwa_rejestru varchar,
                   id_stawka_vat integer, stawka_vat numeric, opis varchar, netto numeric, vat numeric,
                   brutto numeric)
    LANGUAGE sql STABLE
    AS $$ SELECT $1, r.id_rejestr, r.rejestr, r.nazwa_rejestru, s.id_stawka_vat, s.stawka_vat, s.opis,
                 sum(v.netto), sum(coalesce(v.vat, 0)), sum(v.netto + coalesce(v.vat, 0))
            FROM dbo.faktury f
            JOIN dbo.rejestry r ON r.id_rejestr = f.id_rejestr
            JOIN dbo.vat v ON v.id_faktura = f.id_faktura
            JOIN dbo.stawki_vat s ON s.id_stawka_vat = v.id_stawka_vat
           WHERE f.id_okres_rozliczenia = $1 AND r.typ_rejestru = $2
             AND dbo.fk_rejestry_vat_w_zakresie(r.rejestr, $3, $4)
           GROUP BY r.id_rejestr, r.rejestr, r.nazwa_rejestru, s.id_stawka_vat, s.stawka_vat, s.opis $$;

-- Zestawienie faktur wg kontrahentow: one row per invoice of the settlement month with its totals
CREATE FUNCTION dbo.fk_wydruk_faktur_wg_kontrahentow(id_okres integer, typ_rejestru integer,
                                                     rejestr_od text, rejestr_do text,
                                                     konto_od text, konto_do text)
    RETURNS TABLE (id_okres integer, id_rejestr integer, id_faktura integer, konto varchar, nip varchar,
                   nazwa varchar, rejestr varchar, numer_pozycji integer, dziennik varchar,
                   numer_dokumentu integer, numer_faktury varchar, dotyczy_faktury varchar,
                   data1 timestamp, netto numeric, vat numeric, brutto numeric, nazwa_okresu varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT f.id_okres_rozliczenia, f.id_rejestr, f.id_faktura, k.konto, k.nip,
                 dbo.fk_rejestry_vat_nazwa_kontrahenta(k), r.rejestr, f.numer_pozycji,
                 coalesce(rtrim(dz.dziennik), '')::varchar(5), coalesce(d.numer_dokumentu, 0),
                 f.numer_faktury, f.dotyczy_faktury, f.data1,
                 coalesce(sum(v.netto), 0), coalesce(sum(v.vat), 0),
                 coalesce(sum(v.netto + coalesce(v.vat, 0)), 0), o.nazwa_okresu
            FROM dbo.faktury f
            JOIN dbo.rejestry r ON r.id_rejestr = f.id_rejestr
            JOIN dbo.konta k ON k.id_konto = f.id_konto
            JOIN dbo.okresy o ON o.id_okres = f.id_okres_rozliczenia
            LEFT JOIN dbo.vat v ON v.id_faktura = f.id_faktura
            LEFT JOIN dbo.dokumenty d ON d.id_dokument = f.id_dokument
            LEFT JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik
           WHERE f.id_okres_rozliczenia = $1 AND r.typ_rejestru = $2
             AND dbo.fk_rejestry_vat_w_zakresie(r.rejestr, $3, $4)
             AND dbo.fk_rejestry_vat_w_zakresie(k.konto, $5, $6)
           GROUP BY f.id_faktura, k.id_konto, r.id_rejestr, dz.id_dziennik, d.id_dokument, o.id_okres $$;

-- Zestawienie faktur wg dziennikow: one row per invoice of the settlement month with its totals,
-- by the journal of its accounting document (an invoice without a document has journal '')
CREATE FUNCTION dbo.fk_wydruk_faktur_wg_dziennikow(id_okres integer, typ_rejestru integer,
                                                   rejestr_od text, rejestr_do text,
                                                   dziennik_od text, dziennik_do text,
                                                   pozycja_od integer, pozycja_do integer)
    RETURNS TABLE (id_okres integer, id_rejestr integer, id_faktura integer, konto varchar,
                   rejestr varchar, numer_pozycji integer, dziennik varchar, numer_dokumentu integer,
                   nazwa_dziennika varchar, numer_faktury varchar, dotyczy_faktury varchar,
                   data1 timestamp, netto numeric, vat numeric, brutto numeric, nazwa_okresu varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT f.id_okres_rozliczenia, f.id_rejestr, f.id_faktura, k.konto, r.rejestr, f.numer_pozycji,
                 coalesce(rtrim(dz.dziennik), '')::varchar(5), coalesce(d.numer_dokumentu, 0),
                 coalesce(dz.nazwa_dziennika, '')::varchar(32), f.numer_faktury, f.dotyczy_faktury, f.data1,
                 coalesce(sum(v.netto), 0), coalesce(sum(v.vat), 0),
                 coalesce(sum(v.netto + coalesce(v.vat, 0)), 0), o.nazwa_okresu
            FROM dbo.faktury f
            JOIN dbo.rejestry r ON r.id_rejestr = f.id_rejestr
            JOIN dbo.konta k ON k.id_konto = f.id_konto
            JOIN dbo.okresy o ON o.id_okres = f.id_okres_rozliczenia
            LEFT JOIN dbo.vat v ON v.id_faktura = f.id_faktura
            LEFT JOIN dbo.dokumenty d ON d.id_dokument = f.id_dokument
            LEFT JOIN dbo.dzienniki dz ON dz.id_dziennik = d.id_dziennik
           WHERE f.id_okres_rozliczenia = $1 AND r.typ_rejestru = $2
             AND dbo.fk_rejestry_vat_w_zakresie(r.rejestr, $3, $4)
             AND dbo.fk_rejestry_vat_w_zakresie(coalesce(rtrim(dz.dziennik), ''), $5, $6)
             AND ($7 = 0 OR f.numer_pozycji >= $7)
             AND ($8 = 0 OR f.numer_pozycji <= $8)
           GROUP BY f.id_faktura, k.id_konto, r.id_rejestr, dz.id_dziennik, d.id_dokument, o.id_okres $$;
