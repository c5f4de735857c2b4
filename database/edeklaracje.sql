-- VelveZo: e-declarations (menu E-Deklaracje). The declaration XML is built from the calculation
-- definitions in dbo.sprawozdania whose symbol is the declaration's title (tytul), edited in
-- FormDefinicjeObliczen and computed by dbo.fk_sprawozdania_wartosci for the chosen month.

-- the declarations the program can prepare: title (shown, also the name of its .xsl in
-- E_deklaracje), generator key, form code and variant
CREATE FUNCTION dbo.fk_e_deklaracje_formularze()
    RETURNS TABLE (tytul varchar(100), nazwa varchar(128), kod_formularza varchar(20), wariant varchar(5))
    LANGUAGE sql IMMUTABLE
    AS $$ VALUES ('VAT-7 (13)'::varchar(100), 'VAT7_13'::varchar(128), 'VAT-7'::varchar(20), '13'::varchar(5)),
                 ('VAT-7 (14)', 'VAT7_14', 'VAT-7', '14') $$;

CREATE FUNCTION dbo.fk_e_deklaracje_wykaz() RETURNS TABLE (tytul varchar(100), nazwa varchar(128))
    LANGUAGE sql IMMUTABLE
    AS $$ SELECT f.tytul, f.nazwa FROM dbo.fk_e_deklaracje_formularze() f $$;

-- the declaration XML (dane) and its file name (plik) for a month; strona_stylow is the stylesheet
-- instruction put after the XML declaration
CREATE FUNCTION dbo.fk_e_deklaracje_wykonaj(typ text, id_okres_bilansowy integer, id_okres integer, strona_stylow text)
    RETURNS TABLE (plik varchar(100), dane text)
    LANGUAGE plpgsql STABLE
    AS $$
#variable_conflict use_variable
DECLARE
    fo record;
    o record;
    fi record;
    w jsonb;
    pozycje text;
BEGIN
    SELECT * INTO fo FROM dbo.fk_e_deklaracje_formularze() x WHERE x.nazwa = typ;
    IF NOT FOUND THEN
        RAISE EXCEPTION '%', 'Nieznany rodzaj deklaracji: ' || coalesce(typ, '') USING ERRCODE = 'VZ151';
    END IF;
    SELECT * INTO o FROM dbo.fk_sprawozdania_okres(id_okres);
    IF NOT FOUND THEN
        RAISE EXCEPTION '%', 'Nie wybrano miesiąca deklaracji.' USING ERRCODE = 'VZ151';
    END IF;
    SELECT * INTO fi FROM dbo.fk_wspolne_dane_firmy();
    w := dbo.fk_sprawozdania_wartosci(fo.tytul, id_okres_bilansowy, o.numer_okresu, o.numer_okresu);
    -- every field of the definitions in the order of its number, amounts in whole zloty
    SELECT string_agg(format('    <%s>%s</%s>', x.pole, round(coalesce((w ->> x.pole)::numeric, 0), 0), x.pole), E'\n'
                      ORDER BY coalesce(nullif(regexp_replace(x.pole, '\D', '', 'g'), '')::integer, 0), x.pole)
      INTO pozycje
      FROM (SELECT DISTINCT dbo.fk_sprawozdania_pole(s.pole) AS pole
              FROM dbo.sprawozdania s
             WHERE s.symbol = fo.tytul AND upper(trim(s.funkcja)) <> 'TEKST'
               AND dbo.fk_sprawozdania_pole(s.pole) ~ '^[A-Za-z_][A-Za-z0-9_]*$') x;
    RETURN QUERY SELECT
        (fo.tytul || ' ' || o.rok || '-' || lpad(o.miesiac::text, 2, '0') || '.xml')::varchar(100),
        '<?xml version="1.0" encoding="UTF-8"?>' || E'\n' || coalesce(strona_stylow, '') || E'\n' ||
        '<Deklaracja>' || E'\n' ||
        '  <Naglowek>' || E'\n' ||
        '    ' || xmlelement(name "KodFormularza", fo.kod_formularza)::text || E'\n' ||
        '    ' || xmlelement(name "WariantFormularza", fo.wariant)::text || E'\n' ||
        '    <CelZlozenia>1</CelZlozenia>' || E'\n' ||
        '    <Rok>' || o.rok || '</Rok>' || E'\n' ||
        '    <Miesiac>' || o.miesiac || '</Miesiac>' || E'\n' ||
        '    ' || xmlelement(name "KodUrzedu", fi.firma_urzad_skarbowy)::text || E'\n' ||
        '  </Naglowek>' || E'\n' ||
        '  <Podmiot1>' || E'\n' ||
        '    ' || xmlelement(name "NIP", replace(fi.firma_nip, '-', ''))::text || E'\n' ||
        '    ' || xmlelement(name "PelnaNazwa", fi.firma_nazwa)::text || E'\n' ||
        '    ' || xmlelement(name "REGON", fi.firma_regon)::text || E'\n' ||
        '  </Podmiot1>' || E'\n' ||
        '  <PozycjeSzczegolowe>' || E'\n' || coalesce(pozycje || E'\n', '') ||
        '  </PozycjeSzczegolowe>' || E'\n' ||
        '  <Pouczenie>1</Pouczenie>' || E'\n' ||
        '</Deklaracja>' || E'\n';
END
$$;

-- seed definitions of the declarations (positions of the form, edited in Definicje obliczeń)
INSERT INTO dbo.sprawozdania (symbol, pole, funkcja, parametr, znak, opis) VALUES
    ('VAT-7 (13)', 'P_10', 'VAT_SPRZ_NETTO', 'zw', 1, 'Dostawa towarów i usług zwolniona od podatku'),
    ('VAT-7 (13)', 'P_11', 'VAT_SPRZ_NETTO', 'np', 1, 'Dostawa towarów i usług poza terytorium kraju'),
    ('VAT-7 (13)', 'P_12', 'STALA', '0', 1, 'w tym usługi, o których mowa w art. 100 ust. 1 pkt 4'),
    ('VAT-7 (13)', 'P_13', 'VAT_SPRZ_NETTO', '0', 1, 'Dostawa na terytorium kraju, stawka 0%'),
    ('VAT-7 (13)', 'P_14', 'STALA', '0', 1, 'w tym dostawa towarów, o której mowa w art. 129'),
    ('VAT-7 (13)', 'P_15', 'VAT_SPRZ_NETTO', '5', 1, 'Dostawa, stawka 5% - podstawa'),
    ('VAT-7 (13)', 'P_16', 'VAT_SPRZ_VAT', '5', 1, 'Dostawa, stawka 5% - podatek'),
    ('VAT-7 (13)', 'P_17', 'VAT_SPRZ_NETTO', '8', 1, 'Dostawa, stawka 8% - podstawa'),
    ('VAT-7 (13)', 'P_18', 'VAT_SPRZ_VAT', '8', 1, 'Dostawa, stawka 8% - podatek'),
    ('VAT-7 (13)', 'P_19', 'VAT_SPRZ_NETTO', '23', 1, 'Dostawa, stawka 23% - podstawa'),
    ('VAT-7 (13)', 'P_20', 'VAT_SPRZ_VAT', '23', 1, 'Dostawa, stawka 23% - podatek'),
    ('VAT-7 (13)', 'P_21', 'STALA', '0', 1, 'Wewnątrzwspólnotowa dostawa towarów'),
    ('VAT-7 (13)', 'P_22', 'STALA', '0', 1, 'Eksport towarów'),
    ('VAT-7 (13)', 'P_23', 'STALA', '0', 1, 'Wewnątrzwspólnotowe nabycie towarów - podstawa'),
    ('VAT-7 (13)', 'P_24', 'STALA', '0', 1, 'Wewnątrzwspólnotowe nabycie towarów - podatek'),
    ('VAT-7 (13)', 'P_25', 'STALA', '0', 1, 'Import towarów (art. 33a) - podstawa'),
    ('VAT-7 (13)', 'P_26', 'STALA', '0', 1, 'Import towarów (art. 33a) - podatek'),
    ('VAT-7 (13)', 'P_27', 'STALA', '0', 1, 'Import usług - podstawa'),
    ('VAT-7 (13)', 'P_28', 'STALA', '0', 1, 'Import usług - podatek'),
    ('VAT-7 (13)', 'P_29', 'STALA', '0', 1, 'Import usług (art. 28b) - podstawa'),
    ('VAT-7 (13)', 'P_30', 'STALA', '0', 1, 'Import usług (art. 28b) - podatek'),
    ('VAT-7 (13)', 'P_31', 'STALA', '0', 1, 'Dostawa, dla której podatnikiem jest nabywca - podstawa'),
    ('VAT-7 (13)', 'P_32', 'STALA', '0', 1, 'Dostawa, dla której podatnikiem jest nabywca - podatek'),
    ('VAT-7 (13)', 'P_33', 'STALA', '0', 1, 'Podatek od spisu z natury'),
    ('VAT-7 (13)', 'P_34', 'STALA', '0', 1, 'Zwrot odliczonej kwoty na zakup kas rejestrujących'),
    ('VAT-7 (13)', 'P_35', 'POLE', 'P_10,P_11,P_13,P_15,P_17,P_19,P_21,P_22,P_23,P_25,P_27,P_29,P_31', 1, 'Razem - podstawa opodatkowania'),
    ('VAT-7 (13)', 'P_36', 'POLE', 'P_16,P_18,P_20,P_24,P_26,P_28,P_30,P_32,P_33,P_34', 1, 'Razem - podatek należny'),
    ('VAT-7 (13)', 'P_37', 'STALA', '0', 1, 'Nadwyżka podatku naliczonego z poprzedniej deklaracji'),
    ('VAT-7 (13)', 'P_38', 'STALA', '0', 1, 'Nabycie środków trwałych - netto'),
    ('VAT-7 (13)', 'P_39', 'STALA', '0', 1, 'Nabycie środków trwałych - podatek naliczony'),
    ('VAT-7 (13)', 'P_40', 'VAT_ZAK_NETTO', '', 1, 'Nabycie pozostałych towarów i usług - netto'),
    ('VAT-7 (13)', 'P_41', 'VAT_ZAK_VAT', '', 1, 'Nabycie pozostałych towarów i usług - podatek naliczony'),
    ('VAT-7 (13)', 'P_42', 'STALA', '0', 1, 'Korekta podatku naliczonego od nabycia środków trwałych'),
    ('VAT-7 (13)', 'P_43', 'STALA', '0', 1, 'Korekta podatku naliczonego od pozostałych nabyć'),
    ('VAT-7 (13)', 'P_44', 'STALA', '0', 1, 'Korekta podatku naliczonego (art. 89b ust. 1)'),
    ('VAT-7 (13)', 'P_45', 'STALA', '0', 1, 'Korekta podatku naliczonego (art. 89b ust. 4)'),
    ('VAT-7 (13)', 'P_46', 'POLE', 'P_37,P_39,P_41,P_42,P_43,P_44,P_45', 1, 'Razem - podatek naliczony do odliczenia'),
    ('VAT-7 (13)', 'P_47', 'STALA', '0', 1, 'Kwota wydana na zakup kas rejestrujących'),
    ('VAT-7 (13)', 'P_48', 'STALA', '0', 1, 'Kwota podatku objęta zaniechaniem poboru'),
    ('VAT-7 (13)', 'P_49', 'POLE_DODATNIE', 'P_36,-P_46,-P_47,-P_48', 1, 'Kwota podatku podlegająca wpłacie'),
    ('VAT-7 (13)', 'P_50', 'POLE_DODATNIE', 'P_46,-P_36', 1, 'Nadwyżka podatku naliczonego nad należnym'),
    ('VAT-7 (13)', 'P_51', 'STALA', '0', 1, 'Kwota do zwrotu na rachunek bankowy'),
    ('VAT-7 (13)', 'P_52', 'STALA', '0', 1, 'w tym zwrot w terminie 25 dni'),
    ('VAT-7 (13)', 'P_53', 'STALA', '0', 1, 'w tym zwrot w terminie 60 dni'),
    ('VAT-7 (13)', 'P_54', 'STALA', '0', 1, 'w tym zwrot w terminie 180 dni'),
    ('VAT-7 (13)', 'P_55', 'POLE', 'P_50,-P_51', 1, 'Kwota do przeniesienia na następny okres'),
    ('VAT-7 (14)', 'P_10', 'VAT_SPRZ_NETTO', 'zw', 1, 'Dostawa towarów i usług zwolniona od podatku'),
    ('VAT-7 (14)', 'P_11', 'VAT_SPRZ_NETTO', 'np', 1, 'Dostawa towarów i usług poza terytorium kraju'),
    ('VAT-7 (14)', 'P_12', 'STALA', '0', 1, 'w tym usługi, o których mowa w art. 100 ust. 1 pkt 4'),
    ('VAT-7 (14)', 'P_13', 'VAT_SPRZ_NETTO', '0', 1, 'Dostawa na terytorium kraju, stawka 0%'),
    ('VAT-7 (14)', 'P_14', 'STALA', '0', 1, 'w tym dostawa towarów, o której mowa w art. 129'),
    ('VAT-7 (14)', 'P_15', 'VAT_SPRZ_NETTO', '5', 1, 'Dostawa, stawka 5% - podstawa'),
    ('VAT-7 (14)', 'P_16', 'VAT_SPRZ_VAT', '5', 1, 'Dostawa, stawka 5% - podatek'),
    ('VAT-7 (14)', 'P_17', 'VAT_SPRZ_NETTO', '8', 1, 'Dostawa, stawka 8% - podstawa'),
    ('VAT-7 (14)', 'P_18', 'VAT_SPRZ_VAT', '8', 1, 'Dostawa, stawka 8% - podatek'),
    ('VAT-7 (14)', 'P_19', 'VAT_SPRZ_NETTO', '23', 1, 'Dostawa, stawka 23% - podstawa'),
    ('VAT-7 (14)', 'P_20', 'VAT_SPRZ_VAT', '23', 1, 'Dostawa, stawka 23% - podatek'),
    ('VAT-7 (14)', 'P_21', 'STALA', '0', 1, 'Wewnątrzwspólnotowa dostawa towarów'),
    ('VAT-7 (14)', 'P_22', 'STALA', '0', 1, 'Eksport towarów'),
    ('VAT-7 (14)', 'P_23', 'STALA', '0', 1, 'Wewnątrzwspólnotowe nabycie towarów - podstawa'),
    ('VAT-7 (14)', 'P_24', 'STALA', '0', 1, 'Wewnątrzwspólnotowe nabycie towarów - podatek'),
    ('VAT-7 (14)', 'P_25', 'STALA', '0', 1, 'Import towarów (art. 33a) - podstawa'),
    ('VAT-7 (14)', 'P_26', 'STALA', '0', 1, 'Import towarów (art. 33a) - podatek'),
    ('VAT-7 (14)', 'P_27', 'STALA', '0', 1, 'Import usług - podstawa'),
    ('VAT-7 (14)', 'P_28', 'STALA', '0', 1, 'Import usług - podatek'),
    ('VAT-7 (14)', 'P_29', 'STALA', '0', 1, 'Import usług (art. 28b) - podstawa'),
    ('VAT-7 (14)', 'P_30', 'STALA', '0', 1, 'Import usług (art. 28b) - podatek'),
    ('VAT-7 (14)', 'P_31', 'STALA', '0', 1, 'Dostawa, dla której podatnikiem jest nabywca - podstawa'),
    ('VAT-7 (14)', 'P_32', 'STALA', '0', 1, 'Dostawa, dla której podatnikiem jest nabywca - podatek'),
    ('VAT-7 (14)', 'P_33', 'STALA', '0', 1, 'Podatek od spisu z natury'),
    ('VAT-7 (14)', 'P_34', 'STALA', '0', 1, 'Zwrot odliczonej kwoty na zakup kas rejestrujących'),
    ('VAT-7 (14)', 'P_35', 'POLE', 'P_10,P_11,P_13,P_15,P_17,P_19,P_21,P_22,P_23,P_25,P_27,P_29,P_31', 1, 'Razem - podstawa opodatkowania'),
    ('VAT-7 (14)', 'P_36', 'POLE', 'P_16,P_18,P_20,P_24,P_26,P_28,P_30,P_32,P_33,P_34', 1, 'Razem - podatek należny'),
    ('VAT-7 (14)', 'P_37', 'STALA', '0', 1, 'Nadwyżka podatku naliczonego z poprzedniej deklaracji'),
    ('VAT-7 (14)', 'P_38', 'STALA', '0', 1, 'Nabycie środków trwałych - netto'),
    ('VAT-7 (14)', 'P_39', 'STALA', '0', 1, 'Nabycie środków trwałych - podatek naliczony'),
    ('VAT-7 (14)', 'P_40', 'VAT_ZAK_NETTO', '', 1, 'Nabycie pozostałych towarów i usług - netto'),
    ('VAT-7 (14)', 'P_41', 'VAT_ZAK_VAT', '', 1, 'Nabycie pozostałych towarów i usług - podatek naliczony'),
    ('VAT-7 (14)', 'P_42', 'STALA', '0', 1, 'Korekta podatku naliczonego od nabycia środków trwałych'),
    ('VAT-7 (14)', 'P_43', 'STALA', '0', 1, 'Korekta podatku naliczonego od pozostałych nabyć'),
    ('VAT-7 (14)', 'P_44', 'STALA', '0', 1, 'Korekta podatku naliczonego (art. 89b ust. 1)'),
    ('VAT-7 (14)', 'P_45', 'STALA', '0', 1, 'Korekta podatku naliczonego (art. 89b ust. 4)'),
    ('VAT-7 (14)', 'P_46', 'POLE', 'P_37,P_39,P_41,P_42,P_43,P_44,P_45', 1, 'Razem - podatek naliczony do odliczenia'),
    ('VAT-7 (14)', 'P_47', 'STALA', '0', 1, 'Kwota wydana na zakup kas rejestrujących'),
    ('VAT-7 (14)', 'P_48', 'STALA', '0', 1, 'Kwota podatku objęta zaniechaniem poboru'),
    ('VAT-7 (14)', 'P_49', 'POLE_DODATNIE', 'P_36,-P_46,-P_47,-P_48', 1, 'Kwota podatku podlegająca wpłacie'),
    ('VAT-7 (14)', 'P_50', 'POLE_DODATNIE', 'P_46,-P_36', 1, 'Nadwyżka podatku naliczonego nad należnym'),
    ('VAT-7 (14)', 'P_51', 'STALA', '0', 1, 'Kwota do zwrotu na rachunek bankowy'),
    ('VAT-7 (14)', 'P_52', 'STALA', '0', 1, 'w tym zwrot w terminie 25 dni'),
    ('VAT-7 (14)', 'P_53', 'STALA', '0', 1, 'w tym zwrot w terminie 60 dni'),
    ('VAT-7 (14)', 'P_54', 'STALA', '0', 1, 'w tym zwrot w terminie 180 dni'),
    ('VAT-7 (14)', 'P_55', 'POLE', 'P_50,-P_51', 1, 'Kwota do przeniesienia na następny okres');
