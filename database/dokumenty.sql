-- VelveZo company database: accounting documents, journals and journal prints (schema dbo).
--   the postings of a document as Wn/Ma lines (FormDokumentyEdycja), journal renumbering, the
--   next document number, the KSeF invoice conversion and the prints of menu "Dzienniki"
--   (PK voucher, KP/KW slip, search of postings, journals, postings by journal, analytic
--   transactions, turnover history, cash and bank report of an account).
-- A document line (numer_pozycji) is a pair of postings in dekrety: strona 1 (Wn) and strona 2
-- (Ma) with the same amount, text and currency; a line may have one side only.
-- id_waluta NULL = PLN. In the prints id_waluta -1 = PLN amounts of every posting, else only
-- postings in that currency with their currency amounts.
-- User messages: RAISE EXCEPTION ... USING ERRCODE 'VZ151' (= RAISERROR(msg, 15, 1)).

SET search_path = dbo, public;

-- =====================================================================================
-- Postings of a document (FormDokumentyEdycja, DataSetDokumentyEdycja.dekrety)
-- =====================================================================================

-- The lines of document <id_dokument>: the Wn and Ma posting of each numer_pozycji side by
-- side (several postings of one side under one number are paired in the order they were made).
CREATE FUNCTION dbo.fk_dokumenty_pozycje(id_dokument integer)
    RETURNS TABLE (id_dekret integer, id_dokument integer, numer_pozycji integer, kwota numeric, tresc varchar,
                   uwagi varchar, kurs numeric, kwota_waluty numeric, konto_wn varchar, konto_ma varchar,
                   id_dekret_wn integer, id_dekret_ma integer, id_waluta integer, kierunek varchar)
    LANGUAGE sql STABLE
    AS $$
    WITH x AS (SELECT p.*, k.konto,
                      row_number() OVER (PARTITION BY p.numer_pozycji, p.strona ORDER BY p.id_dekret) AS nr
                 FROM dbo.dekrety p JOIN dbo.konta k ON k.id_konto = p.id_konto
                WHERE p.id_dokument = $1),
         wn AS (SELECT * FROM x WHERE x.strona = 1),
         ma AS (SELECT * FROM x WHERE x.strona = 2)
    SELECT coalesce(wn.id_dekret, ma.id_dekret), $1, coalesce(wn.numer_pozycji, ma.numer_pozycji),
           coalesce(wn.kwota, ma.kwota), coalesce(wn.tresc, ma.tresc), coalesce(wn.uwagi, ma.uwagi),
           coalesce(wn.kurs, ma.kurs), coalesce(wn.kwota_waluty, ma.kwota_waluty),
           wn.konto, ma.konto, wn.id_dekret, ma.id_dekret,
           CASE WHEN wn.id_dekret IS NOT NULL THEN wn.id_waluta ELSE ma.id_waluta END,
           coalesce(wn.kierunek, ma.kierunek)
      FROM wn FULL JOIN ma ON ma.numer_pozycji = wn.numer_pozycji AND ma.nr = wn.nr
     ORDER BY 3, 1
    $$;

CREATE FUNCTION dbo.fk_czytaj_dekret(par_id_dokument integer)
    RETURNS TABLE (id_dekret integer, id_dokument integer, numer_pozycji integer, kwota numeric, tresc varchar,
                   uwagi varchar, kurs numeric, kwota_waluty numeric, konto_wn varchar, konto_ma varchar,
                   id_dekret_wn integer, id_dekret_ma integer, id_waluta integer, kierunek varchar)
    LANGUAGE sql STABLE
    AS $$ SELECT * FROM dbo.fk_dokumenty_pozycje($1) $$;

-- Why posting <id_dekret> may no longer change its account, amount or currency, or be deleted;
-- NULL when it may.
CREATE FUNCTION dbo.fk_dekret_zablokowany(id_dekret integer) RETURNS text
    LANGUAGE sql STABLE
    AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM dbo.rozliczenia_transakcje t WHERE t.id_dekret = $1)
                THEN 'Transakcja została rozliczona w rozrachunkach !'
                WHEN EXISTS (SELECT 1 FROM dbo.przelewy p WHERE p.id_dekret = $1)
                THEN 'Do transakcji został utworzony przelew !'
                WHEN EXISTS (SELECT 1 FROM dbo.dekrety d WHERE d.id_dekret_poprzedni = $1)
                THEN 'Transakcja została przekazana do bilansu otwarcia następnego roku !' END
    $$;

-- Raises the user message when the month of document <id_dokument> is closed or the document
-- does not exist; returns the document's fiscal year.
CREATE FUNCTION dbo.fk_dokumenty_sprawdz_okres(id_dokument integer) RETURNS integer
    LANGUAGE plpgsql STABLE AS $$
DECLARE
    v_rok integer;
    v_zamkniety boolean;
BEGIN
    SELECT o.id_okres_bilansowy, o.zamkniety INTO v_rok, v_zamkniety
      FROM dbo.dokumenty d JOIN dbo.okresy o ON o.id_okres = d.id_okres
     WHERE d.id_dokument = $1;
    IF v_rok IS NULL THEN
        RAISE EXCEPTION '%', 'Dokument nie istnieje (został usunięty na innym terminalu) !' USING ERRCODE = 'VZ151';
    END IF;
    IF v_zamkniety THEN
        RAISE EXCEPTION '%', 'Miesiąc jest zamknięty, nie można zmieniać jego dekretów!' USING ERRCODE = 'VZ151';
    END IF;
    RETURN v_rok;
END $$;

-- Writes one side of a line: inserts, updates or (with an empty account) deletes the posting.
-- Returns the posting's id, NULL when the side is empty.
CREATE FUNCTION dbo.fk_zapisz_strone_dekretu(p_id_dekret integer, p_strona integer, p_id_okres_bilansowy integer,
        p_id_dokument integer, p_numer_pozycji integer, p_konto text, p_kwota numeric, p_kierunek text,
        p_tresc text, p_uwagi text, p_kwota_waluty numeric, p_id_waluta integer, p_kurs numeric)
    RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_id_konto integer;
    v_stary dbo.dekrety%ROWTYPE;
    v_blokada text;
    v_id integer;
BEGIN
    IF p_id_dekret IS NOT NULL THEN
        SELECT * INTO v_stary FROM dbo.dekrety d WHERE d.id_dekret = p_id_dekret AND d.id_dokument = p_id_dokument;
        IF NOT FOUND THEN
            RAISE EXCEPTION '%', 'Pozycję poprawiono lub usunięto na innym terminalu !' USING ERRCODE = 'VZ151';
        END IF;
    END IF;

    IF btrim(coalesce(p_konto, '')) = '' THEN
        IF p_id_dekret IS NOT NULL THEN
            v_blokada := dbo.fk_dekret_zablokowany(p_id_dekret);
            IF v_blokada IS NOT NULL THEN
                RAISE EXCEPTION '%', v_blokada USING ERRCODE = 'VZ151';
            END IF;
            DELETE FROM dbo.dekrety d WHERE d.id_dekret = p_id_dekret;
        END IF;
        RETURN NULL;
    END IF;

    SELECT k.id_konto INTO v_id_konto FROM dbo.konta k
     WHERE k.id_okres_bilansowy = p_id_okres_bilansowy AND k.konto = btrim(p_konto);
    IF v_id_konto IS NULL THEN
        RAISE EXCEPTION '%', 'Nieprawidłowe konto ' || btrim(p_konto) || ' !' USING ERRCODE = 'VZ151';
    END IF;

    IF p_id_dekret IS NULL THEN
        INSERT INTO dbo.dekrety (id_dokument, id_konto, numer_pozycji, strona, kwota, tresc, uwagi, kierunek,
                                 kwota_waluty, id_waluta, kurs)
        VALUES (p_id_dokument, v_id_konto, p_numer_pozycji, p_strona, p_kwota, p_tresc, p_uwagi, p_kierunek,
                p_kwota_waluty, p_id_waluta, p_kurs)
        RETURNING dekrety.id_dekret INTO v_id;
        RETURN v_id;
    END IF;

    IF v_stary.id_konto <> v_id_konto OR v_stary.kwota <> p_kwota OR v_stary.kwota_waluty <> p_kwota_waluty
       OR v_stary.id_waluta IS DISTINCT FROM p_id_waluta OR v_stary.kurs <> p_kurs THEN
        v_blokada := dbo.fk_dekret_zablokowany(p_id_dekret);
        IF v_blokada IS NOT NULL THEN
            RAISE EXCEPTION '%', v_blokada USING ERRCODE = 'VZ151';
        END IF;
    END IF;
    UPDATE dbo.dekrety d
       SET id_konto = v_id_konto, numer_pozycji = p_numer_pozycji, kwota = p_kwota, tresc = p_tresc,
           uwagi = p_uwagi, kierunek = p_kierunek, kwota_waluty = p_kwota_waluty, id_waluta = p_id_waluta,
           kurs = p_kurs
     WHERE d.id_dekret = p_id_dekret;
    RETURN p_id_dekret;
END $$;

-- Saves one line of a document: the Wn posting on konto_wn and the Ma posting on konto_ma (an
-- empty account leaves that side out), both with the same amount, text and currency. New
-- postings are made for sides without an id; a side whose account was cleared is deleted.
-- Returns the saved line as fk_czytaj_dekret shows it.
CREATE FUNCTION dbo.fk_zapisz_dekret(par_id_dekret integer, par_id_dekret_wn integer, par_id_dekret_ma integer,
        par_id_dokument integer, par_numer_pozycji integer, par_konto_wn text, par_konto_ma text,
        par_kwota numeric, par_kierunek text, par_tresc text, par_uwagi text, par_kwota_waluty numeric,
        par_id_waluta integer, par_kurs numeric)
    RETURNS TABLE (id_dekret integer, id_dokument integer, numer_pozycji integer, kwota numeric, tresc varchar,
                   uwagi varchar, kurs numeric, kwota_waluty numeric, konto_wn varchar, konto_ma varchar,
                   id_dekret_wn integer, id_dekret_ma integer, id_waluta integer, kierunek varchar)
    LANGUAGE plpgsql AS $$
DECLARE
    v_rok integer;
    v_id_wn integer;
    v_id_ma integer;
    v_kwota numeric := coalesce(par_kwota, 0);
    v_kwota_waluty numeric := coalesce(par_kwota_waluty, 0);
    v_kurs numeric := coalesce(par_kurs, 0);
    v_kierunek text := upper(btrim(coalesce(par_kierunek, '')));
    v_tresc text := left(btrim(coalesce(par_tresc, '')), 40);
    v_uwagi text := left(btrim(coalesce(par_uwagi, '')), 60);
BEGIN
    v_rok := dbo.fk_dokumenty_sprawdz_okres(par_id_dokument);

    IF btrim(coalesce(par_konto_wn, '')) = '' AND btrim(coalesce(par_konto_ma, '')) = '' THEN
        RAISE EXCEPTION '%', 'Nie określono konta Wn lub konta Ma !' USING ERRCODE = 'VZ151';
    END IF;
    IF par_numer_pozycji IS NULL THEN
        RAISE EXCEPTION '%', 'Nie określono numeru pozycji !' USING ERRCODE = 'VZ151';
    END IF;
    IF v_kierunek NOT IN ('', 'W', 'Z') THEN
        RAISE EXCEPTION '%', 'Dozwolone W,Z !' USING ERRCODE = 'VZ151';
    END IF;
    IF v_kurs < 0 THEN
        RAISE EXCEPTION '%', 'Wprowadzono nieprawidłowy kurs waluty !' USING ERRCODE = 'VZ151';
    END IF;
    IF v_kwota_waluty <> 0 AND par_id_waluta IS NULL THEN
        RAISE EXCEPTION '%', 'Nie określono symbolu waluty!' USING ERRCODE = 'VZ151';
    END IF;

    v_id_wn := dbo.fk_zapisz_strone_dekretu(par_id_dekret_wn, 1, v_rok, par_id_dokument, par_numer_pozycji,
                                            par_konto_wn, v_kwota, v_kierunek, v_tresc, v_uwagi, v_kwota_waluty,
                                            par_id_waluta, v_kurs);
    v_id_ma := dbo.fk_zapisz_strone_dekretu(par_id_dekret_ma, 2, v_rok, par_id_dokument, par_numer_pozycji,
                                            par_konto_ma, v_kwota, v_kierunek, v_tresc, v_uwagi, v_kwota_waluty,
                                            par_id_waluta, v_kurs);

    RETURN QUERY
    SELECT coalesce(v_id_wn, v_id_ma), par_id_dokument, par_numer_pozycji, v_kwota, v_tresc::varchar,
           v_uwagi::varchar, v_kurs, v_kwota_waluty,
           (SELECT k.konto FROM dbo.dekrety d JOIN dbo.konta k ON k.id_konto = d.id_konto WHERE d.id_dekret = v_id_wn),
           (SELECT k.konto FROM dbo.dekrety d JOIN dbo.konta k ON k.id_konto = d.id_konto WHERE d.id_dekret = v_id_ma),
           v_id_wn, v_id_ma, par_id_waluta, v_kierunek::varchar;
END $$;

-- Deletes one line of a document: its Wn and Ma posting (a NULL id is skipped). Returns the
-- number of postings deleted.
CREATE FUNCTION dbo.fk_skasuj_dekret(par_id_dekret_wn integer, par_id_dekret_ma integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_id integer;
    v_id_dokument integer;
    v_blokada text;
    v_ile integer := 0;
BEGIN
    FOREACH v_id IN ARRAY ARRAY[par_id_dekret_wn, par_id_dekret_ma] LOOP
        CONTINUE WHEN v_id IS NULL;
        SELECT d.id_dokument INTO v_id_dokument FROM dbo.dekrety d WHERE d.id_dekret = v_id;
        IF v_id_dokument IS NULL THEN
            RAISE EXCEPTION '%', 'Pozycję poprawiono lub usunięto na innym terminalu !' USING ERRCODE = 'VZ151';
        END IF;
        PERFORM dbo.fk_dokumenty_sprawdz_okres(v_id_dokument);
        v_blokada := dbo.fk_dekret_zablokowany(v_id);
        IF v_blokada IS NOT NULL THEN
            RAISE EXCEPTION '%', v_blokada USING ERRCODE = 'VZ151';
        END IF;
        DELETE FROM dbo.dekrety d WHERE d.id_dekret = v_id;
        v_ile := v_ile + 1;
    END LOOP;
    RETURN v_ile;
END $$;

-- =====================================================================================
-- Journals and document numbers
-- =====================================================================================

-- last document number of journal <par_id_dziennik> in month <par_id_okres>; NULL = none yet
CREATE FUNCTION dbo.fk_podaj_ostatni_numer_dokumentu(par_id_okres integer, par_id_dziennik integer) RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT max(d.numer_dokumentu) FROM dbo.dokumenty d WHERE d.id_okres = $1 AND d.id_dziennik = $2 $$;

-- Renumbers the documents of journal <id_dziennik> in month <id_okres> 1, 2, 3 ... in the order
-- of their document dates (then their present numbers). A closed month is refused. Returns the
-- number of documents.
CREATE FUNCTION dbo.fk_renumeruj_dziennik(id_okres integer, id_dziennik integer) RETURNS integer
    LANGUAGE plpgsql AS $$
DECLARE
    v_zamkniety boolean;
    v_ile integer;
BEGIN
    SELECT o.zamkniety INTO v_zamkniety FROM dbo.okresy o WHERE o.id_okres = $1;
    IF v_zamkniety IS NULL THEN
        RAISE EXCEPTION '%', 'Nie wybrano miesiąca !' USING ERRCODE = 'VZ151';
    END IF;
    IF v_zamkniety THEN
        RAISE EXCEPTION '%', 'Miesiąc jest zamknięty, nie można zmieniać numeracji jego dokumentów!' USING ERRCODE = 'VZ151';
    END IF;
    IF NOT EXISTS (SELECT 1 FROM dbo.dzienniki z JOIN dbo.okresy o ON o.id_okres_bilansowy = z.id_okres_bilansowy
                    WHERE z.id_dziennik = $2 AND o.id_okres = $1) THEN
        RAISE EXCEPTION '%', 'Dziennik nie należy do roku obrotowego miesiąca !' USING ERRCODE = 'VZ151';
    END IF;

    WITH n AS (SELECT d.id_dokument,
                      row_number() OVER (ORDER BY d.data_dokumentu, d.numer_dokumentu, d.id_dokument)::integer AS nowy
                 FROM dbo.dokumenty d
                WHERE d.id_okres = $1 AND d.id_dziennik = $2)
    UPDATE dbo.dokumenty d SET numer_dokumentu = n.nowy
      FROM n
     WHERE d.id_dokument = n.id_dokument AND d.numer_dokumentu <> n.nowy;

    SELECT count(*)::integer INTO v_ile FROM dbo.dokumenty d WHERE d.id_okres = $1 AND d.id_dziennik = $2;
    RETURN v_ile;
END $$;

-- =====================================================================================
-- KSeF: an invoice of the KSeF server (FA XML) converted to the plain invoice XML the program
-- reads (FormDokumentyEdycja F8, FormDekretowanieSzablon_01 "Pobierz z KSeF", VAT lines F8):
--   <Faktura> NumerKSeF, NumerDokumentu (P_2), DataDokumentu (P_1, issue date),
--   DataDokumentuDostawy (date the invoice reached KSeF, else P_1), DataZakupu (P_6 delivery
--   date, else P_1), TerminPlatnosci (first payment term, left out when there is none),
--   Platnosc (payment form as named in sposoby_zaplaty), DoZaplaty (P_15),
--   PodsumowaniaPDTO per VAT rate (StawkaVat = stawki_vat.opis, Wartosc = net, Vat),
--   TransakcjePDTO per invoice line (StawkaVat, Ilosc, WartoscTransakcyjna = net value).
-- Amounts are written with a decimal comma, as the readers parse them in the Polish culture;
-- dates as YYYY-MM-DD.
-- Called as "exec KSeF_konwertuj_fakture @faktura_ksef, @nrKsef, @dp output": the result
-- column dp answers the output parameter @dp.
-- =====================================================================================

-- text of the first element <name> (any namespace) under <wezel>, NULL when there is none
CREATE FUNCTION dbo.fk_ksef_wartosc(wezel xml, sciezka text) RETURNS text
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT nullif(btrim((xpath($2 || '/text()', $1))[1]::text), '') $$;

CREATE FUNCTION dbo.fk_ksef_kwota(tekst text) RETURNS numeric
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT coalesce(nullif(replace(btrim(coalesce($1, '')), ',', '.'), '')::numeric, 0) $$;

CREATE FUNCTION dbo.ksef_konwertuj_fakture(faktura_ksef text, nrksef text)
    RETURNS TABLE (dp text)
    LANGUAGE plpgsql STABLE AS $$
DECLARE
    v_xml xml;
    v_fa xml;
    v_data_wystawienia text;
    v_platnosc text;
    v_wynik text;
BEGIN
    BEGIN
        -- the declaration (the program sends it as iso-8859-1) is dropped; the text is Unicode
        v_xml := xmlparse(DOCUMENT regexp_replace(faktura_ksef, '^\s*<\?xml[^>]*\?>', ''));
    EXCEPTION WHEN others THEN
        RAISE EXCEPTION '%', 'Nieprawidłowy plik faktury KSeF !' USING ERRCODE = 'VZ151';
    END;
    v_fa := (xpath('/*[local-name()="Faktura"]/*[local-name()="Fa"]', v_xml))[1];
    IF v_fa IS NULL THEN
        RAISE EXCEPTION '%', 'Plik nie zawiera faktury KSeF (brak elementu Fa) !' USING ERRCODE = 'VZ151';
    END IF;

    v_data_wystawienia := left(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="P_1"]'), 10);
    v_platnosc := CASE dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="Platnosc"]/*[local-name()="FormaPlatnosci"]')
                       WHEN '1' THEN 'Gotówka' WHEN '2' THEN 'Karta' WHEN '3' THEN 'Bon' WHEN '4' THEN 'Czek'
                       WHEN '5' THEN 'Kredyt' WHEN '6' THEN 'Przelew' WHEN '7' THEN 'Mobilna' END;

    SELECT xmlelement(name "Faktura",
             xmlelement(name "NumerKSeF", btrim(coalesce(nrksef, ''))),
             xmlelement(name "NumerDokumentu", coalesce(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="P_2"]'), '')),
             xmlelement(name "DataDokumentu", v_data_wystawienia),
             xmlelement(name "DataDokumentuDostawy",
                        coalesce(left(dbo.fk_ksef_wartosc(v_xml, '/*/*[local-name()="Naglowek"]/*[local-name()="DataWytworzeniaFa"]'), 10),
                                 v_data_wystawienia)),
             xmlelement(name "DataZakupu",
                        coalesce(left(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="P_6"]'), 10), v_data_wystawienia)),
             CASE WHEN dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="Platnosc"]/*[local-name()="TerminPlatnosci"]/*[local-name()="Termin"]') IS NOT NULL
                  THEN xmlelement(name "TerminPlatnosci",
                                  left(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="Platnosc"]/*[local-name()="TerminPlatnosci"]/*[local-name()="Termin"]'), 10)) END,
             CASE WHEN v_platnosc IS NOT NULL THEN xmlelement(name "Platnosc", v_platnosc) END,
             xmlelement(name "DoZaplaty", replace(dbo.fk_ksef_kwota(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="P_15"]'))::numeric(15,2)::text, '.', ',')),
             (SELECT xmlagg(xmlelement(name "PodsumowaniaPDTO",
                                       xmlelement(name "StawkaVat", s.stawka),
                                       xmlelement(name "Wartosc", replace(s.netto::numeric(15,2)::text, '.', ',')),
                                       xmlelement(name "Vat", replace(s.vat::numeric(15,2)::text, '.', ','))) ORDER BY s.kolejnosc)
                FROM (SELECT r.kolejnosc, r.stawka,
                             sum(dbo.fk_ksef_kwota(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="P_13_' || r.pole || '"]'))) AS netto,
                             sum(dbo.fk_ksef_kwota(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="P_14_' || r.pole || '"]'))) AS vat,
                             bool_or(dbo.fk_ksef_wartosc(v_fa, '/*/*[local-name()="P_13_' || r.pole || '"]') IS NOT NULL) AS jest
                        FROM (VALUES (1, '1', '23'), (2, '2', '8'), (3, '3', '5'), (4, '6_1', '0'), (4, '6_2', '0'),
                                     (4, '6_3', '0'), (5, '7', 'zw'), (6, '8', 'np'), (6, '9', 'np'), (7, '10', 'oo'))
                             AS r (kolejnosc, pole, stawka)
                       GROUP BY r.kolejnosc, r.stawka) s
               WHERE s.jest),
             (SELECT xmlagg(xmlelement(name "TransakcjePDTO",
                                       xmlelement(name "StawkaVat", coalesce(dbo.fk_ksef_wartosc(w.wiersz, '/*/*[local-name()="P_12"]'), '')),
                                       xmlelement(name "Ilosc", replace(dbo.fk_ksef_kwota(coalesce(dbo.fk_ksef_wartosc(w.wiersz, '/*/*[local-name()="P_8B"]'), '1'))::text, '.', ',')),
                                       xmlelement(name "WartoscTransakcyjna",
                                                  replace(dbo.fk_ksef_kwota(coalesce(dbo.fk_ksef_wartosc(w.wiersz, '/*/*[local-name()="P_11"]'),
                                                                             dbo.fk_ksef_wartosc(w.wiersz, '/*/*[local-name()="P_11A"]')))::numeric(15,2)::text, '.', ',')))
                             ORDER BY w.nr)
                FROM unnest(xpath('/*/*[local-name()="FaWiersz"]', v_fa)) WITH ORDINALITY AS w (wiersz, nr))
           )::text
      INTO v_wynik;

    RETURN QUERY SELECT v_wynik;
END $$;

-- =====================================================================================
-- Journal prints
-- =====================================================================================

-- every posting with its document, month, journal, account and currency
CREATE VIEW dbo.fk_dokumenty_zapisy AS
SELECT x.id_dekret, x.id_dokument, x.id_konto, x.numer_pozycji, x.strona, x.kwota, x.tresc, x.uwagi, x.kierunek,
       x.kwota_waluty, x.id_waluta, x.kurs,
       d.id_okres, d.id_dziennik, d.numer_dokumentu, d.numer_wewnetrzny, d.data_dokumentu, d.data_ksiegowania,
       d.termin_platnosci, d.dokument,
       o.id_okres_bilansowy, o.numer_okresu, o.nazwa_okresu,
       rtrim(z.dziennik)::varchar(5) AS dziennik, z.typ_dziennika,
       k.konto, k.nazwa_konta, k.kod_pocztowy, k.miejscowosc, k.adres, k.nip,
       coalesce(w.waluta, 'PLN')::varchar(3) AS waluta,
       CASE WHEN x.strona = 1 THEN x.kwota ELSE 0 END AS wn,
       CASE WHEN x.strona = 2 THEN x.kwota ELSE 0 END AS ma,
       CASE WHEN x.strona = 1 THEN x.kwota_waluty ELSE 0 END AS wn_waluta,
       CASE WHEN x.strona = 2 THEN x.kwota_waluty ELSE 0 END AS ma_waluta
  FROM dbo.dekrety x
  JOIN dbo.dokumenty d ON d.id_dokument = x.id_dokument
  JOIN dbo.okresy o ON o.id_okres = d.id_okres
  JOIN dbo.dzienniki z ON z.id_dziennik = d.id_dziennik
  JOIN dbo.konta k ON k.id_konto = x.id_konto
  LEFT JOIN dbo.waluty w ON w.id_waluta = x.id_waluta;

-- true when account <konto> lies in <konto_od>..<konto_do> (empty = open; konto_do bounds by
-- prefix, so '202' takes 202-01)
CREATE FUNCTION dbo.fk_dokumenty_konto_w_zakresie(konto text, konto_od text, konto_do text) RETURNS boolean
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT (btrim(coalesce($2, '')) = '' OR $1 >= btrim($2))
             AND (btrim(coalesce($3, '')) = '' OR left($1, length(btrim($3))) <= btrim($3)) $$;

-- 1 when the login may not see the account or the journal of a row, else 0
CREATE FUNCTION dbo.fk_dokumenty_ukryte(uzytkownik text, id_okres_bilansowy integer, konto text, dziennik text)
    RETURNS integer
    LANGUAGE sql STABLE
    AS $$ SELECT greatest(dbo.fk_uprawnienia_ukryte_konto($1, $2, $3),
                          CASE WHEN $4 IS NULL THEN 0 ELSE dbo.fk_uprawnienia_ukryty_dziennik($1, $2, $4) END) $$;

-- an amount in Polish words, e.g. 123.45 -> 'sto dwadzieścia trzy złote 45/100'
CREATE FUNCTION dbo.fk_slownie(kwota numeric) RETURNS varchar
    LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE
    jednosci text[] := ARRAY['jeden', 'dwa', 'trzy', 'cztery', 'pięć', 'sześć', 'siedem', 'osiem', 'dziewięć'];
    nastki text[] := ARRAY['dziesięć', 'jedenaście', 'dwanaście', 'trzynaście', 'czternaście', 'piętnaście',
                           'szesnaście', 'siedemnaście', 'osiemnaście', 'dziewiętnaście'];
    dziesiatki text[] := ARRAY['', 'dwadzieścia', 'trzydzieści', 'czterdzieści', 'pięćdziesiąt', 'sześćdziesiąt',
                               'siedemdziesiąt', 'osiemdziesiąt', 'dziewięćdziesiąt'];
    setki text[] := ARRAY['sto', 'dwieście', 'trzysta', 'czterysta', 'pięćset', 'sześćset', 'siedemset',
                          'osiemset', 'dziewięćset'];
    rzedy text[][] := ARRAY[['', '', ''], ['tysiąc', 'tysiące', 'tysięcy'], ['milion', 'miliony', 'milionów'],
                            ['miliard', 'miliardy', 'miliardów']];
    v_zl bigint := trunc(abs(coalesce(kwota, 0)));
    v_gr integer := round((abs(coalesce(kwota, 0)) - trunc(abs(coalesce(kwota, 0)))) * 100);
    v_trojka integer;
    v_rzad integer := 1;
    v_s text;
    v_d integer;
    v_j integer;
    v_forma integer;
    v_wynik text := '';
BEGIN
    IF v_zl = 0 THEN
        v_wynik := 'zero';
    END IF;
    WHILE v_zl > 0 AND v_rzad <= 4 LOOP
        v_trojka := v_zl % 1000;
        v_zl := v_zl / 1000;
        IF v_trojka > 0 THEN
            v_s := '';
            IF v_trojka / 100 > 0 THEN v_s := setki[v_trojka / 100]; END IF;
            v_d := (v_trojka % 100) / 10;
            v_j := v_trojka % 10;
            IF v_d = 1 THEN
                v_s := v_s || ' ' || nastki[v_j + 1];
            ELSE
                IF v_d > 1 THEN v_s := v_s || ' ' || dziesiatki[v_d]; END IF;
                IF v_j > 0 AND NOT (v_rzad > 1 AND v_trojka = 1) THEN v_s := v_s || ' ' || jednosci[v_j]; END IF;
            END IF;
            IF v_rzad > 1 THEN
                v_forma := CASE WHEN v_trojka = 1 THEN 1
                                WHEN v_d <> 1 AND v_j BETWEEN 2 AND 4 THEN 2 ELSE 3 END;
                v_s := v_s || ' ' || rzedy[v_rzad][v_forma];
            END IF;
            v_wynik := btrim(v_s) || CASE WHEN v_wynik = '' THEN '' ELSE ' ' || v_wynik END;
        END IF;
        v_rzad := v_rzad + 1;
    END LOOP;
    v_zl := trunc(abs(coalesce(kwota, 0)));
    v_wynik := v_wynik || ' ' || CASE WHEN v_zl = 1 THEN 'złoty'
                                      WHEN v_zl % 10 BETWEEN 2 AND 4 AND v_zl % 100 NOT BETWEEN 12 AND 14 THEN 'złote'
                                      ELSE 'złotych' END
               || ' ' || lpad(v_gr::text, 2, '0') || '/100';
    IF coalesce(kwota, 0) < 0 THEN v_wynik := 'minus ' || v_wynik; END IF;
    RETURN left(v_wynik, 400);
END $$;

-- PK voucher (polecenie księgowania) of document <id_dokument>: one row per line.
CREATE FUNCTION dbo.fk_wydruk_pk(id_dokument integer)
    RETURNS TABLE (id_dokument integer, dziennik varchar, numer_dokumentu integer, numer_pozycji integer,
                   data_dokumentu timestamp, konto_wn varchar, konto_ma varchar, kwota numeric, wn numeric,
                   ma numeric, kierunek varchar, tresc varchar, uwagi varchar, tekst text, lp bigint)
    LANGUAGE sql STABLE
    AS $$
    SELECT d.id_dokument, rtrim(z.dziennik)::varchar(5), d.numer_dokumentu, p.numer_pozycji, d.data_dokumentu,
           coalesce(p.konto_wn, '')::varchar(15), coalesce(p.konto_ma, '')::varchar(15), p.kwota,
           CASE WHEN p.id_dekret_wn IS NOT NULL THEN p.kwota ELSE 0 END,
           CASE WHEN p.id_dekret_ma IS NOT NULL THEN p.kwota ELSE 0 END,
           p.kierunek, p.tresc, p.uwagi,
           coalesce((SELECT b.wartosc_varchar FROM dbo.obiekty b WHERE b.klucz = 'dokument_pk'), ''),
           row_number() OVER (ORDER BY p.numer_pozycji, p.id_dekret)
      FROM dbo.dokumenty d
      JOIN dbo.dzienniki z ON z.id_dziennik = d.id_dziennik
      JOIN dbo.fk_dokumenty_pozycje($1) p ON true
     WHERE d.id_dokument = $1
     ORDER BY p.numer_pozycji, p.id_dekret
    $$;

-- KP/KW cash slip of document <id_dokument>: each line with a cash account (synthetic 10x) on
-- one side; Wn on the cash account is a receipt (KP), Ma a payment (KW). The other side is
-- the counterparty. suma / slownie: total of the slip (KP or KW) in figures and in words.
CREATE FUNCTION dbo.fk_wydruk_kpkw(id_dokument integer)
    RETURNS TABLE (id_dekret integer, kod varchar, nazwa_dokumentu varchar, konto_kasy varchar, nazwa_konta_kasy varchar,
                   konto varchar, nazwa_konta varchar, kod_pocztowy varchar, miejscowosc varchar, adres varchar,
                   nip varchar, dokument varchar, data_dokumentu timestamp, lp bigint, kwota numeric, waluta varchar,
                   kierunek varchar, tresc varchar, uwagi varchar, suma numeric, slownie varchar, odcinek integer,
                   tekst text)
    LANGUAGE sql STABLE
    AS $$
    WITH p AS (SELECT p.*, d.data_dokumentu, d.dokument, d.numer_dokumentu, rtrim(z.dziennik) AS dziennik
                 FROM dbo.fk_dokumenty_pozycje($1) p
                 JOIN dbo.dokumenty d ON d.id_dokument = $1
                 JOIN dbo.dzienniki z ON z.id_dziennik = d.id_dziennik),
         s AS (SELECT p.*, 'KP'::varchar AS kod, p.id_dekret_wn AS id_kasa, p.konto_wn AS konto_kasy, p.konto_ma AS konto_k
                 FROM p WHERE left(coalesce(p.konto_wn, ''), 2) = '10'
               UNION ALL
               SELECT p.*, 'KW'::varchar, p.id_dekret_ma, p.konto_ma, p.konto_wn
                 FROM p WHERE left(coalesce(p.konto_ma, ''), 2) = '10' AND left(coalesce(p.konto_wn, ''), 2) <> '10'),
         r AS (SELECT s.*, x.id_okres_bilansowy,
                      CASE WHEN s.id_waluta IS NULL THEN s.kwota ELSE s.kwota_waluty END AS kwota_slipu
                 FROM s JOIN dbo.okresy x ON x.id_okres = (SELECT d.id_okres FROM dbo.dokumenty d WHERE d.id_dokument = $1))
    SELECT r.id_kasa, r.kod, coalesce((SELECT t.nazwa FROM dbo.rodzaje_dokumentow t WHERE t.symbol = r.kod LIMIT 1),
                                      CASE r.kod WHEN 'KP' THEN 'Kasa przyjmie' ELSE 'Kasa wyda' END)::varchar(50),
           r.konto_kasy, kk.nazwa_konta,
           coalesce(r.konto_k, '')::varchar(15), coalesce(kt.nazwa_konta, '')::varchar(70),
           coalesce(kt.kod_pocztowy, '')::varchar(6), coalesce(kt.miejscowosc, '')::varchar(50),
           coalesce(kt.adres, '')::varchar(50), coalesce(kt.nip, '')::varchar(20),
           left(coalesce(nullif(r.dokument, ''), r.dziennik || '/' || r.numer_dokumentu), 50)::varchar(50),
           r.data_dokumentu,
           row_number() OVER (PARTITION BY r.kod ORDER BY r.numer_pozycji, r.id_dekret),
           r.kwota_slipu, coalesce(w.waluta, 'PLN')::varchar(3), r.kierunek, r.tresc, r.uwagi,
           sum(r.kwota_slipu) OVER (PARTITION BY r.kod),
           dbo.fk_slownie(sum(r.kwota_slipu) OVER (PARTITION BY r.kod)),
           1,
           coalesce((SELECT b.wartosc_varchar FROM dbo.obiekty b WHERE b.klucz = 'dokument_kpkw'), '')
      FROM r
      JOIN dbo.konta kk ON kk.id_okres_bilansowy = r.id_okres_bilansowy AND kk.konto = r.konto_kasy
      LEFT JOIN dbo.konta kt ON kt.id_okres_bilansowy = r.id_okres_bilansowy AND kt.konto = r.konto_k
      LEFT JOIN dbo.waluty w ON w.id_waluta = r.id_waluta
     ORDER BY r.kod, r.numer_pozycji
    $$;

-- Search of postings (Wyszukiwanie pozycji księgowych). -1 = every month / journal / currency
-- (PLN amounts); numbers, amounts and currency amounts 0 = no bound; konto = account prefix
-- (empty = all); tresc = part of the posting text (empty = all); dates bound the document date.
-- Amounts are compared without sign.
CREATE FUNCTION dbo.fk_wydruk_wyszukiwanie_pozycji(id_okres_bilansowy integer, id_okres integer, id_dziennik integer,
        numer_dokumentu_od integer, numer_dokumentu_do integer, data_dokumentu_od timestamp,
        data_dokumentu_do timestamp, konto text, kwota_od numeric, kwota_do numeric, id_waluta integer,
        kwota_waluty_od numeric, kwota_waluty_do numeric, tresc text, uzytkownik text)
    RETURNS TABLE (id_dekret integer, numer_okresu integer, dziennik varchar, numer_dokumentu integer,
                   numer_pozycji integer, data_dokumentu timestamp, konto varchar, wn numeric, ma numeric,
                   tresc varchar, waluta varchar, wn_waluta numeric, ma_waluta numeric, ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    SELECT z.id_dekret, z.numer_okresu, z.dziennik, z.numer_dokumentu, z.numer_pozycji, z.data_dokumentu, z.konto,
           z.wn, z.ma, left(z.tresc, 20)::varchar(20), z.waluta, z.wn_waluta, z.ma_waluta,
           dbo.fk_dokumenty_ukryte($15, $1, z.konto, z.dziennik)
      FROM dbo.fk_dokumenty_zapisy z
     WHERE z.id_okres_bilansowy = $1
       AND (coalesce($2, -1) = -1 OR z.id_okres = $2)
       AND (coalesce($3, -1) = -1 OR z.id_dziennik = $3)
       AND (coalesce($4, 0) = 0 OR z.numer_dokumentu >= $4)
       AND (coalesce($5, 0) = 0 OR z.numer_dokumentu <= $5)
       AND ($6 IS NULL OR z.data_dokumentu >= $6::date)
       AND ($7 IS NULL OR z.data_dokumentu < $7::date + 1)
       AND (btrim(coalesce($8, '')) = '' OR z.konto LIKE btrim($8) || '%')
       AND (coalesce($9, 0) = 0 OR abs(z.kwota) >= abs($9))
       AND (coalesce($10, 0) = 0 OR abs(z.kwota) <= abs($10))
       AND (coalesce($11, -1) = -1 OR z.id_waluta = $11)
       AND (coalesce($12, 0) = 0 OR abs(z.kwota_waluty) >= abs($12))
       AND (coalesce($13, 0) = 0 OR abs(z.kwota_waluty) <= abs($13))
       AND (btrim(coalesce($14, '')) = '' OR z.tresc ILIKE '%' || btrim($14) || '%')
     ORDER BY z.numer_okresu, z.dziennik, z.numer_dokumentu, z.numer_pozycji, z.strona
    $$;

-- Journal print (Zestawienie dzienników): the postings of the documents of month <id_okres>
-- (-1 = every month), of journal symbol <dziennik> (empty = every journal) of type
-- <typ_dziennika> (-1 = both), document numbers <numer_od>..<numer_do> (0 = no bound).
-- saldo = wn - ma of the row.
CREATE FUNCTION dbo.fk_wydruk_dziennikow(par_id_okres_bilansowy integer, par_id_okres integer, par_dziennik text,
        par_numer_od integer, par_numer_do integer, par_typ_dziennika integer, par_uzytkownik text)
    RETURNS TABLE (dziennik varchar, numer_dokumentu integer, numer_wewnetrzny integer, numer_pozycji integer,
                   data_dokumentu timestamp, konto varchar, wn numeric, ma numeric, saldo numeric, tresc varchar,
                   uwagi varchar, ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    SELECT z.dziennik, z.numer_dokumentu, z.numer_wewnetrzny, z.numer_pozycji, z.data_dokumentu, z.konto,
           z.wn, z.ma, z.wn - z.ma, z.tresc, z.uwagi, dbo.fk_dokumenty_ukryte($7, $1, z.konto, z.dziennik)
      FROM dbo.fk_dokumenty_zapisy z
     WHERE z.id_okres_bilansowy = $1
       AND (coalesce($2, -1) = -1 OR z.id_okres = $2)
       AND (btrim(coalesce($3, '')) = '' OR upper(z.dziennik) = upper(btrim($3)))
       AND (coalesce($4, 0) = 0 OR z.numer_dokumentu >= $4)
       AND (coalesce($5, 0) = 0 OR z.numer_dokumentu <= $5)
       AND (coalesce($6, -1) = -1 OR z.typ_dziennika = $6)
     ORDER BY z.dziennik, z.numer_dokumentu, z.numer_wewnetrzny, z.numer_pozycji, z.strona
    $$;

-- Postings by journal (Zestawienie dekretów z dzienników): Wn and Ma totals per account of the
-- documents of journal <id_dziennik> (-1 = every journal) in month <id_okres> (-1 = every
-- month), document numbers <numer_dokumentu_od>..<numer_dokumentu_do> (0 = no bound).
CREATE FUNCTION dbo.fk_wydruk_dekretow_z_dziennika(id_okres_bilansowy integer, id_okres integer, id_dziennik integer,
        numer_dokumentu_od integer, numer_dokumentu_do integer, uzytkownik text)
    RETURNS TABLE (id_dziennik integer, konto varchar, nazwa_konta varchar, wn numeric, ma numeric, saldo numeric,
                   ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    SELECT $3, z.konto, z.nazwa_konta, sum(z.wn), sum(z.ma), sum(z.wn) - sum(z.ma),
           dbo.fk_uprawnienia_ukryte_konto($6, $1, z.konto)
      FROM dbo.fk_dokumenty_zapisy z
     WHERE z.id_okres_bilansowy = $1
       AND (coalesce($2, -1) = -1 OR z.id_okres = $2)
       AND (coalesce($3, -1) = -1 OR z.id_dziennik = $3)
       AND (coalesce($4, 0) = 0 OR z.numer_dokumentu >= $4)
       AND (coalesce($5, 0) = 0 OR z.numer_dokumentu <= $5)
     GROUP BY z.konto, z.nazwa_konta
     ORDER BY z.konto
    $$;

-- Analytic transactions (Zestawienie analityczne transakcji) of the accounts <konto_od>..
-- <konto_do>: per account a row typ 1 with the turnover before month <id_okres> (opening
-- balance and earlier months, obroty_*_p) and rows typ 2 with each posting of the month
-- (obroty_*_m). liczba = number of postings of the account in the month. tylko_niezerowe = 1:
-- only accounts with some amount.
CREATE FUNCTION dbo.fk_wydruk_transakcji_w_ukladzie_kont_analitycznych(id_okres_bilansowy integer, id_okres integer,
        konto_od text, konto_do text, tylko_niezerowe integer, id_waluta integer, uzytkownik text)
    RETURNS TABLE (konto varchar, typ integer, nazwa varchar, obroty_wn_p numeric, obroty_ma_p numeric,
                   dziennik varchar, numer_dokumentu integer, numer_pozycji integer, dokument varchar,
                   data_dokumentu timestamp, termin_platnosci timestamp, obroty_wn_m numeric, obroty_ma_m numeric,
                   kierunek varchar, tresc varchar, uwagi varchar, liczba integer, ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    WITH m AS (SELECT o.numer_okresu AS n FROM dbo.okresy o WHERE o.id_okres = $2),
         z AS (SELECT z.*,
                      CASE WHEN coalesce($6, -1) = -1 THEN z.wn ELSE z.wn_waluta END AS kwn,
                      CASE WHEN coalesce($6, -1) = -1 THEN z.ma ELSE z.ma_waluta END AS kma
                 FROM dbo.fk_dokumenty_zapisy z
                WHERE z.id_okres_bilansowy = $1
                  AND z.numer_okresu <= (SELECT m.n FROM m)
                  AND (coalesce($6, -1) = -1 OR z.id_waluta = $6)),
         k AS (SELECT k.id_konto, k.konto,
                      btrim(k.nazwa_konta || ' ' || k.kod_pocztowy || ' ' || k.miejscowosc || ' ' || k.adres)::varchar(179) AS nazwa,
                      coalesce((SELECT sum(z.kwn) FROM z WHERE z.id_konto = k.id_konto AND z.numer_okresu < (SELECT m.n FROM m)), 0) AS wn_p,
                      coalesce((SELECT sum(z.kma) FROM z WHERE z.id_konto = k.id_konto AND z.numer_okresu < (SELECT m.n FROM m)), 0) AS ma_p,
                      (SELECT count(*) FROM z WHERE z.id_konto = k.id_konto AND z.numer_okresu = (SELECT m.n FROM m))::integer AS liczba,
                      coalesce((SELECT sum(abs(z.kwn) + abs(z.kma)) FROM z WHERE z.id_konto = k.id_konto), 0) AS razem
                 FROM dbo.konta k
                WHERE k.id_okres_bilansowy = $1
                  AND dbo.fk_dokumenty_konto_w_zakresie(k.konto, $3, $4))
    SELECT w.konto, w.typ, w.nazwa, w.obroty_wn_p, w.obroty_ma_p, w.dziennik, w.numer_dokumentu, w.numer_pozycji,
           w.dokument, w.data_dokumentu, w.termin_platnosci, w.obroty_wn_m, w.obroty_ma_m, w.kierunek, w.tresc,
           w.uwagi, w.liczba, dbo.fk_uprawnienia_ukryte_konto($7, $1, w.konto)
      FROM (SELECT k.konto, 1 AS typ, k.nazwa, k.wn_p AS obroty_wn_p, k.ma_p AS obroty_ma_p, NULL::varchar AS dziennik,
                   NULL::integer AS numer_dokumentu, NULL::integer AS numer_pozycji, NULL::varchar AS dokument,
                   NULL::timestamp AS data_dokumentu, NULL::timestamp AS termin_platnosci, NULL::numeric AS obroty_wn_m,
                   NULL::numeric AS obroty_ma_m, NULL::varchar AS kierunek, NULL::varchar AS tresc, NULL::varchar AS uwagi,
                   k.liczba, 0 AS strona
              FROM k
             WHERE coalesce($5, 0) <> 1 OR k.razem <> 0
            UNION ALL
            SELECT k.konto, 2, k.nazwa, NULL, NULL, z.dziennik, z.numer_dokumentu, z.numer_pozycji,
                   left(z.dokument, 50)::varchar(50), z.data_dokumentu, z.termin_platnosci, z.kwn, z.kma, z.kierunek,
                   z.tresc, z.uwagi, k.liczba, z.strona
              FROM k JOIN z ON z.id_konto = k.id_konto AND z.numer_okresu = (SELECT m.n FROM m)
             WHERE coalesce($5, 0) <> 1 OR k.razem <> 0) w
     ORDER BY w.konto, w.typ, w.dziennik, w.numer_dokumentu, w.numer_pozycji, w.strona
    $$;

-- Turnover history of the accounts <konto_od>..<konto_do> (Zestawienie historii obrotów): the
-- postings of months <id_okres_od>..<id_okres_do> in journals of type <typ_dziennika> (-1 =
-- both); nwn / nma = the account's running totals from the start of the year up to the row, in
-- the order the window lists the rows (month, journal, document, line).
CREATE FUNCTION dbo.fk_wydruk_historia_obrotow(id_okres_bilansowy integer, id_okres_od integer, id_okres_do integer,
        konto_od text, konto_do text, id_waluta integer, typ_dziennika integer, uzytkownik text)
    RETURNS TABLE (id_konto integer, numer_okresu integer, nazwa_okresu varchar, id_dekret integer, konto varchar,
                   nazwa_konta varchar, dziennik varchar, numer_dokumentu integer, numer_pozycji integer,
                   data_dokumentu timestamp, termin_platnosci timestamp, wn numeric, ma numeric, kierunek varchar,
                   tresc varchar, uwagi varchar, nwn numeric, nma numeric, ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    WITH g AS (SELECT coalesce((SELECT o.numer_okresu FROM dbo.okresy o WHERE o.id_okres = $2), 0) AS od,
                      coalesce((SELECT o.numer_okresu FROM dbo.okresy o WHERE o.id_okres = $3), 99) AS do_),
         z AS (SELECT z.*,
                      CASE WHEN coalesce($6, -1) = -1 THEN z.wn ELSE z.wn_waluta END AS kwn,
                      CASE WHEN coalesce($6, -1) = -1 THEN z.ma ELSE z.ma_waluta END AS kma
                 FROM dbo.fk_dokumenty_zapisy z
                WHERE z.id_okres_bilansowy = $1
                  AND z.numer_okresu <= (SELECT g.do_ FROM g)
                  AND (coalesce($6, -1) = -1 OR z.id_waluta = $6)
                  AND (coalesce($7, -1) = -1 OR z.typ_dziennika = $7)
                  AND dbo.fk_dokumenty_konto_w_zakresie(z.konto, $4, $5)),
         n AS (SELECT z.*,
                      sum(z.kwn) OVER w AS nwn, sum(z.kma) OVER w AS nma
                 FROM z
               WINDOW w AS (PARTITION BY z.id_konto ORDER BY z.numer_okresu, z.dziennik, z.numer_dokumentu,
                                                            z.numer_pozycji, z.strona, z.id_dekret
                            ROWS UNBOUNDED PRECEDING))
    SELECT n.id_konto, n.numer_okresu, n.nazwa_okresu, n.id_dekret, n.konto, n.nazwa_konta, n.dziennik,
           n.numer_dokumentu, n.numer_pozycji, n.data_dokumentu, n.termin_platnosci, n.kwn, n.kma, n.kierunek,
           n.tresc, n.uwagi::varchar(108), n.nwn, n.nma, dbo.fk_dokumenty_ukryte($8, $1, n.konto, n.dziennik)
      FROM n
     WHERE n.numer_okresu >= (SELECT g.od FROM g)
     ORDER BY n.konto, n.numer_okresu, n.dziennik, n.numer_dokumentu, n.numer_pozycji, n.strona, n.id_dekret
    $$;

-- Cash or bank report of account <id_konto> for the days <data_od>..<data_do> of month
-- <id_okres>: a first row (lp 0) with the balance before data_od (opening balance and every
-- earlier posting of the year), then every posting of the days in order of date and document,
-- with the running balance (saldo). info = the other account of the line, dokument = the
-- document's text (else journal/number).
CREATE FUNCTION dbo.fk_dokumenty_raport_z_konta(id_okres_bilansowy integer, id_okres integer, data_od timestamp,
        data_do timestamp, id_konto integer, id_waluta integer, uzytkownik text)
    RETURNS TABLE (konto varchar, nazwa_konta varchar, dziennik varchar, numer_dokumentu integer, numer_pozycji integer,
                   data_dokumentu timestamp, termin_platnosci timestamp, obroty_wn numeric, obroty_ma numeric,
                   kierunek varchar, tresc varchar, uwagi varchar, info varchar, lp bigint, saldo numeric,
                   dokument varchar, ukryte integer)
    LANGUAGE sql STABLE
    AS $$
    WITH z AS (SELECT z.*,
                      CASE WHEN coalesce($6, -1) = -1 THEN z.wn ELSE z.wn_waluta END AS kwn,
                      CASE WHEN coalesce($6, -1) = -1 THEN z.ma ELSE z.ma_waluta END AS kma,
                      (SELECT k2.konto FROM dbo.dekrety x2 JOIN dbo.konta k2 ON k2.id_konto = x2.id_konto
                        WHERE x2.id_dokument = z.id_dokument AND x2.numer_pozycji = z.numer_pozycji
                          AND x2.strona <> z.strona ORDER BY x2.id_dekret LIMIT 1) AS konto_przeciwne
                 FROM dbo.fk_dokumenty_zapisy z
                WHERE z.id_okres_bilansowy = $1 AND z.id_konto = $5
                  AND (coalesce($6, -1) = -1 OR z.id_waluta = $6)),
         m AS (SELECT o.numer_okresu AS n FROM dbo.okresy o WHERE o.id_okres = $2),
         p AS (SELECT z.* FROM z
                WHERE z.id_okres = $2 AND z.data_dokumentu >= $3::date AND z.data_dokumentu < $4::date + 1),
         b AS (SELECT coalesce(sum(z.kwn - z.kma), 0) AS saldo FROM z
                WHERE z.numer_okresu < (SELECT m.n FROM m)
                   OR (z.id_okres = $2 AND z.data_dokumentu < $3::date)),
         k AS (SELECT k.konto, k.nazwa_konta FROM dbo.konta k WHERE k.id_konto = $5 AND k.id_okres_bilansowy = $1)
    SELECT k.konto, k.nazwa_konta, ''::varchar, 0, 0, $3::date::timestamp, NULL::timestamp, 0::numeric, 0::numeric,
           ''::varchar, 'Stan poprzedni'::varchar, ''::varchar, ''::varchar, 0::bigint, b.saldo, ''::varchar,
           dbo.fk_uprawnienia_ukryte_konto($7, $1, k.konto)
      FROM k CROSS JOIN b
    UNION ALL
    SELECT k.konto, k.nazwa_konta, q.dziennik, q.numer_dokumentu, q.numer_pozycji, q.data_dokumentu,
           q.termin_platnosci, q.kwn, q.kma, q.kierunek, q.tresc, q.uwagi, coalesce(q.konto_przeciwne, '')::varchar(15),
           q.lp, b.saldo + sum(q.kwn - q.kma) OVER (ORDER BY q.lp), q.dok,
           dbo.fk_dokumenty_ukryte($7, $1, k.konto, q.dziennik)
      FROM (SELECT p.*, left(coalesce(nullif(p.dokument, ''), p.dziennik || '/' || p.numer_dokumentu), 20)::varchar(20) AS dok,
                   row_number() OVER (ORDER BY p.data_dokumentu, p.dziennik, p.numer_dokumentu, p.numer_pozycji, p.id_dekret) AS lp
              FROM p) q
      CROSS JOIN k CROSS JOIN b
     ORDER BY 14
    $$;

CREATE FUNCTION dbo.fk_wydruk_raportu_kasowego_z_konta(id_okres_bilansowy integer, id_okres integer, data_od timestamp,
        data_do timestamp, id_konto integer, id_waluta integer, uzytkownik text)
    RETURNS TABLE (konto varchar, nazwa_konta varchar, dziennik varchar, numer_dokumentu integer, numer_pozycji integer,
                   data_dokumentu timestamp, termin_platnosci timestamp, obroty_wn numeric, obroty_ma numeric,
                   kierunek varchar, tresc varchar, uwagi varchar, info varchar, lp bigint, saldo numeric,
                   dokument varchar, ukryte integer)
    LANGUAGE sql STABLE
    AS $$ SELECT * FROM dbo.fk_dokumenty_raport_z_konta($1, $2, $3, $4, $5, $6, $7) $$;

CREATE FUNCTION dbo.fk_wydruk_raportu_bankowego_z_konta(id_okres_bilansowy integer, id_okres integer, data_od timestamp,
        data_do timestamp, id_konto integer, id_waluta integer, uzytkownik text)
    RETURNS TABLE (konto varchar, nazwa_konta varchar, dziennik varchar, numer_dokumentu integer, numer_pozycji integer,
                   data_dokumentu timestamp, termin_platnosci timestamp, obroty_wn numeric, obroty_ma numeric,
                   kierunek varchar, tresc varchar, uwagi varchar, info varchar, lp bigint, saldo numeric,
                   dokument varchar, ukryte integer)
    LANGUAGE sql STABLE
    AS $$ SELECT * FROM dbo.fk_dokumenty_raport_z_konta($1, $2, $3, $4, $5, $6, $7) $$;
