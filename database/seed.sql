-- VelveZo company database: seed data (loaded last by create.sh).
-- Start-up keys, visible configuration keys, dictionaries the lists show (with the posting
-- templates no window makes), the permission symbols (funkcje), one administrator login with
-- full rights and the letter texts.
-- No bookkeeping data (no fiscal years, accounts or documents).

SET search_path = dbo, public;

-- ---------------------------------------------------------------- konfiguracja
-- hidden keys read at start-up (versions as yyyymmdd)
INSERT INTO dbo.konfiguracja (klucz, wartosc, ukryty, opis) VALUES
    ('wersja_bazy_danych',        '20130927', 1, 'Wersja bazy danych'),
    ('wersja_procedur',           '20130927', 1, 'Wersja procedur bazy danych'),
    ('wymagana_wersja_programu',  '20130927', 1, 'Wymagana wersja programu'),
    ('wymagana_wersja_velvezo',   '0',        1, 'Wymagana wersja programu VelveZo')
ON CONFLICT (klucz) DO NOTHING;

-- company data (FormKonfiguracja: klucz LIKE 'firma_%')
INSERT INTO dbo.konfiguracja (klucz, wartosc, ukryty, opis) VALUES
    ('firma_nazwa_skrocona',  '', 0, 'Firma - nazwa skrócona'),
    ('firma_nazwa',           '', 0, 'Firma - nazwa pełna'),
    ('firma_nip',             '', 0, 'Firma - NIP'),
    ('firma_regon',           '', 0, 'Firma - REGON'),
    ('firma_kraj',            'Polska', 0, 'Firma - kraj'),
    ('firma_wojewodztwo',     '', 0, 'Firma - województwo'),
    ('firma_powiat',          '', 0, 'Firma - powiat'),
    ('firma_gmina',           '', 0, 'Firma - gmina'),
    ('firma_miejscowosc',     '', 0, 'Firma - miejscowość'),
    ('firma_ulica',           '', 0, 'Firma - ulica'),
    ('firma_numer_domu',      '', 0, 'Firma - numer domu'),
    ('firma_numer_lokalu',    '', 0, 'Firma - numer lokalu'),
    ('firma_kod_pocztowy',    '', 0, 'Firma - kod pocztowy'),
    ('firma_poczta',          '', 0, 'Firma - poczta'),
    ('firma_urzad_skarbowy',  '', 0, 'Firma - urząd skarbowy')
ON CONFLICT (klucz) DO NOTHING;

-- other visible keys
INSERT INTO dbo.konfiguracja (klucz, wartosc, ukryty, opis) VALUES
    ('katalog_archiwizacji', '',    0, 'Katalog archiwizacji bazy danych (na serwerze)'),
    ('katalog_edeklaracji',  '',    0, 'Katalog zapisu e-deklaracji'),
    ('katalog_przelewow',    '',    0, 'Katalog eksportu przelewów'),
    ('katalog_wyciagow',     '',    0, 'Katalog wyciągów bankowych'),
    ('serwer_raportow',      '',    0, 'Adres serwera raportów'),
    ('drukowac_kopie_kpkw',  'Nie', 0, 'Drukować kopię dokumentów KP/KW (Tak/Nie)'),
    ('KSeF Baza',            '',    0, 'KSeF - baza (katalog) faktur'),
    ('KSeF Dni',             '30',  0, 'KSeF - liczba dni wstecz przy pobieraniu faktur')
ON CONFLICT (klucz) DO NOTHING;

-- ---------------------------------------------------------------- dictionaries
-- foreign currencies (PLN, the book currency, is id_waluta NULL / the PLN row of the lists)
INSERT INTO dbo.waluty (waluta, nazwa_waluty) VALUES
    ('EUR', 'euro'),
    ('USD', 'dolar amerykański')
ON CONFLICT (waluta) DO NOTHING;

-- VAT rates in percent; opis is the symbol used by KSeF invoices
INSERT INTO dbo.stawki_vat (opis, kod, stawka_vat)
SELECT v.opis, v.kod, v.stawka_vat
  FROM (VALUES ('23', 'A', 23.00), ('8', 'B', 8.00), ('5', 'C', 5.00), ('0', 'D', 0.00),
               ('zw', 'E', 0.00), ('np', 'F', 0.00), ('oo', 'G', 0.00)) AS v (opis, kod, stawka_vat)
 WHERE NOT EXISTS (SELECT 1 FROM dbo.stawki_vat s WHERE s.opis = v.opis);

INSERT INTO dbo.sposoby_zaplaty (sposob_zaplaty) VALUES
    ('Gotówka'), ('Przelew'), ('Karta'), ('Kompensata'), ('Pobranie')
ON CONFLICT (sposob_zaplaty) DO NOTHING;

INSERT INTO dbo.rodzaje_dokumentow (symbol, nazwa)
SELECT v.symbol, v.nazwa
  FROM (VALUES ('FV', 'Faktura VAT'), ('FK', 'Faktura korygująca'), ('RA', 'Rachunek'),
               ('PA', 'Paragon'), ('WB', 'Wyciąg bankowy'), ('KP', 'Kasa przyjmie'),
               ('KW', 'Kasa wyda'), ('PK', 'Polecenie księgowania'), ('NK', 'Nota księgowa'),
               ('NO', 'Nota odsetkowa'), ('LP', 'Lista płac'), ('DW', 'Dowód wewnętrzny')) AS v (symbol, nazwa)
 WHERE NOT EXISTS (SELECT 1 FROM dbo.rodzaje_dokumentow r WHERE r.symbol = v.symbol);

-- ---------------------------------------------------------------- posting templates
-- Operations of the payroll (place type 2) and fixed-asset books (6) places, which the menu gives
-- no Operacje window: the symbols the other programs' data carry (stubs/ProgramyZewnetrzne:
-- wyplaty.operacja, dokumenty.kod_dokumentu).
INSERT INTO dbo.operacje (typ_miejsca, symbol_operacji, nazwa_operacji)
SELECT v.typ_miejsca, v.symbol_operacji, v.nazwa_operacji
  FROM (VALUES (2, 'LP', 'Lista płac'), (6, 'OT', 'Przyjęcie środka trwałego'),
               (6, 'LT', 'Likwidacja środka trwałego'), (6, 'AM', 'Amortyzacja')) AS v (typ_miejsca, symbol_operacji, nazwa_operacji)
 WHERE NOT EXISTS (SELECT 1 FROM dbo.operacje o WHERE o.typ_miejsca = v.typ_miejsca AND o.symbol_operacji = v.symbol_operacji);

-- The cash-document patterns (place type 5) of template 02, shown read-only (their first two lines
-- stay as they are): KP the cash desk's account (XX = the cash desk's "Konto") Wn against the
-- counterparty entered in the template (KONTRAHENT, whose line settles the invoice it pays) Ma, KW
-- the other way round; the line's amount and text. W: an own transaction (receivable) is paid in,
-- Z: an obligation is paid out.
INSERT INTO dbo.wzorce_ksiegowan (typ_miejsca, symbol_wzorca_ksiegowania, nazwa_wzorca_ksiegowania, kierunek)
SELECT 5, v.symbol, v.nazwa, v.kierunek
  FROM (VALUES ('KP', 'Kasa przyjmie', 'W'), ('KW', 'Kasa wyda', 'Z')) AS v (symbol, nazwa, kierunek)
 WHERE NOT EXISTS (SELECT 1 FROM dbo.wzorce_ksiegowan w WHERE w.typ_miejsca = 5 AND w.symbol_wzorca_ksiegowania = v.symbol);

INSERT INTO dbo.wzorce_ksiegowan_pozycje (id_wzorzec_ksiegowania, strona, konto, id_element_kwota, id_element_tresc,
                                          id_element_uwagi, id_element_warunek)
SELECT w.id_wzorzec_ksiegowania, v.strona, v.konto,
       (SELECT e.id_element FROM dbo.elementy e WHERE e.typ_miejsca = 5 AND e.typ_elementu = 1 AND e.symbol_elementu = 'Kwota'),
       (SELECT e.id_element FROM dbo.elementy e WHERE e.typ_miejsca = 5 AND e.typ_elementu = 2 AND e.symbol_elementu = 'Treść'),
       (SELECT e.id_element FROM dbo.elementy e WHERE e.typ_miejsca = 5 AND e.typ_elementu = 3 AND e.symbol_elementu = 'Uwagi'),
       (SELECT e.id_element FROM dbo.elementy e WHERE e.typ_miejsca = 5 AND e.typ_elementu = 4 AND e.symbol_elementu = 'Zawsze')
  FROM (VALUES ('KP', 1, 1, 'XX'), ('KP', 2, 2, 'KONTRAHENT'),
               ('KW', 1, 1, 'KONTRAHENT'), ('KW', 2, 2, 'XX')) AS v (symbol, lp, strona, konto)
  JOIN dbo.wzorce_ksiegowan w ON w.typ_miejsca = 5 AND w.symbol_wzorca_ksiegowania = v.symbol
 WHERE NOT EXISTS (SELECT 1 FROM dbo.wzorce_ksiegowan_pozycje p WHERE p.id_wzorzec_ksiegowania = w.id_wzorzec_ksiegowania)
 ORDER BY v.symbol, v.lp;

-- ---------------------------------------------------------------- markers of accounts
-- Balance-sheet and profit-and-loss markers (Konta księgowe: Znacznik bilansowy, Znacznik RZiS;
-- one list for both): the positions the shipped definitions of the statements BILANS, RZSK and
-- RZSP (sprawozdania.sql) sum accounts into, as <statement>_<field>, named as the accounting
-- act's statements name them; the sums of positions (function POLE) take no account.
INSERT INTO dbo.znaczniki_bilansowe (symbol, opis) VALUES
    ('BILANS_Akt_AI1', 'Aktywa A.I.1. Koszty zakończonych prac rozwojowych'),
    ('BILANS_Akt_AI2', 'Aktywa A.I.2. Wartość firmy'),
    ('BILANS_Akt_AI3', 'Aktywa A.I.3. Inne wartości niematerialne i prawne'),
    ('BILANS_Akt_AI4', 'Aktywa A.I.4. Zaliczki na wartości niematerialne i prawne'),
    ('BILANS_Akt_AII1a', 'Aktywa A.II.1.a) Środki trwałe - grunty (w tym prawo użytkowania wieczystego gruntu)'),
    ('BILANS_Akt_AII1b', 'Aktywa A.II.1.b) Środki trwałe - budynki, lokale i obiekty inżynierii lądowej i wodnej'),
    ('BILANS_Akt_AII1c', 'Aktywa A.II.1.c) Środki trwałe - urządzenia techniczne i maszyny'),
    ('BILANS_Akt_AII1d', 'Aktywa A.II.1.d) Środki trwałe - środki transportu'),
    ('BILANS_Akt_AII1e', 'Aktywa A.II.1.e) Środki trwałe - inne środki trwałe'),
    ('BILANS_Akt_AII2', 'Aktywa A.II.2. Środki trwałe w budowie'),
    ('BILANS_Akt_AII3', 'Aktywa A.II.3. Zaliczki na środki trwałe w budowie'),
    ('BILANS_Akt_AIII1', 'Aktywa A.III.1. Należności długoterminowe od jednostek powiązanych'),
    ('BILANS_Akt_AIII2', 'Aktywa A.III.2. Należności długoterminowe od pozostałych jednostek'),
    ('BILANS_Akt_AIV1', 'Aktywa A.IV.1. Nieruchomości'),
    ('BILANS_Akt_AIV2', 'Aktywa A.IV.2. Wartości niematerialne i prawne'),
    ('BILANS_Akt_AIV3a1', 'Aktywa A.IV.3.a) Długoterminowe aktywa finansowe w jednostkach powiązanych - udziały lub akcje'),
    ('BILANS_Akt_AIV3a2', 'Aktywa A.IV.3.a) Długoterminowe aktywa finansowe w jednostkach powiązanych - inne papiery wartościowe'),
    ('BILANS_Akt_AIV3a3', 'Aktywa A.IV.3.a) Długoterminowe aktywa finansowe w jednostkach powiązanych - udzielone pożyczki'),
    ('BILANS_Akt_AIV3a4', 'Aktywa A.IV.3.a) Długoterminowe aktywa finansowe w jednostkach powiązanych - inne długoterminowe aktywa finansowe'),
    ('BILANS_Akt_AIV3b1', 'Aktywa A.IV.3.b) Długoterminowe aktywa finansowe w pozostałych jednostkach - udziały lub akcje'),
    ('BILANS_Akt_AIV3b2', 'Aktywa A.IV.3.b) Długoterminowe aktywa finansowe w pozostałych jednostkach - inne papiery wartościowe'),
    ('BILANS_Akt_AIV3b3', 'Aktywa A.IV.3.b) Długoterminowe aktywa finansowe w pozostałych jednostkach - udzielone pożyczki'),
    ('BILANS_Akt_AIV3b4', 'Aktywa A.IV.3.b) Długoterminowe aktywa finansowe w pozostałych jednostkach - inne długoterminowe aktywa finansowe'),
    ('BILANS_Akt_AIV4', 'Aktywa A.IV.4. Inne inwestycje długoterminowe'),
    ('BILANS_Akt_AV1', 'Aktywa A.V.1. Aktywa z tytułu odroczonego podatku dochodowego'),
    ('BILANS_Akt_AV2', 'Aktywa A.V.2. Inne rozliczenia międzyokresowe'),
    ('BILANS_Akt_BI1', 'Aktywa B.I.1. Materiały'),
    ('BILANS_Akt_BI2', 'Aktywa B.I.2. Półprodukty i produkty w toku'),
    ('BILANS_Akt_BI3', 'Aktywa B.I.3. Produkty gotowe'),
    ('BILANS_Akt_BI4', 'Aktywa B.I.4. Towary'),
    ('BILANS_Akt_BI5', 'Aktywa B.I.5. Zaliczki na dostawy'),
    ('BILANS_Akt_BII1a1', 'Aktywa B.II.1.a) Należności od jednostek powiązanych z tytułu dostaw i usług, o okresie spłaty do 12 miesięcy'),
    ('BILANS_Akt_BII1a2', 'Aktywa B.II.1.a) Należności od jednostek powiązanych z tytułu dostaw i usług, o okresie spłaty powyżej 12 miesięcy'),
    ('BILANS_Akt_BII1b', 'Aktywa B.II.1.b) Należności od jednostek powiązanych - inne'),
    ('BILANS_Akt_BII2a1', 'Aktywa B.II.2.a) Należności od pozostałych jednostek z tytułu dostaw i usług, o okresie spłaty do 12 miesięcy'),
    ('BILANS_Akt_BII2a2', 'Aktywa B.II.2.a) Należności od pozostałych jednostek z tytułu dostaw i usług, o okresie spłaty powyżej 12 miesięcy'),
    ('BILANS_Akt_BII2b', 'Aktywa B.II.2.b) Należności od pozostałych jednostek z tytułu podatków, dotacji, ceł, ubezpieczeń społecznych i zdrowotnych oraz innych świadczeń'),
    ('BILANS_Akt_BII2c', 'Aktywa B.II.2.c) Należności od pozostałych jednostek - inne'),
    ('BILANS_Akt_BII2d', 'Aktywa B.II.2.d) Należności od pozostałych jednostek - dochodzone na drodze sądowej'),
    ('BILANS_Akt_BIII1a1', 'Aktywa B.III.1.a) Krótkoterminowe aktywa finansowe w jednostkach powiązanych - udziały lub akcje'),
    ('BILANS_Akt_BIII1a2', 'Aktywa B.III.1.a) Krótkoterminowe aktywa finansowe w jednostkach powiązanych - inne papiery wartościowe'),
    ('BILANS_Akt_BIII1a3', 'Aktywa B.III.1.a) Krótkoterminowe aktywa finansowe w jednostkach powiązanych - udzielone pożyczki'),
    ('BILANS_Akt_BIII1a4', 'Aktywa B.III.1.a) Krótkoterminowe aktywa finansowe w jednostkach powiązanych - inne krótkoterminowe aktywa finansowe'),
    ('BILANS_Akt_BIII1b1', 'Aktywa B.III.1.b) Krótkoterminowe aktywa finansowe w pozostałych jednostkach - udziały lub akcje'),
    ('BILANS_Akt_BIII1b2', 'Aktywa B.III.1.b) Krótkoterminowe aktywa finansowe w pozostałych jednostkach - inne papiery wartościowe'),
    ('BILANS_Akt_BIII1b3', 'Aktywa B.III.1.b) Krótkoterminowe aktywa finansowe w pozostałych jednostkach - udzielone pożyczki'),
    ('BILANS_Akt_BIII1b4', 'Aktywa B.III.1.b) Krótkoterminowe aktywa finansowe w pozostałych jednostkach - inne krótkoterminowe aktywa finansowe'),
    ('BILANS_Akt_BIII1c1', 'Aktywa B.III.1.c) Środki pieniężne i inne aktywa pieniężne - środki pieniężne w kasie i na rachunkach'),
    ('BILANS_Akt_BIII1c2', 'Aktywa B.III.1.c) Środki pieniężne i inne aktywa pieniężne - inne środki pieniężne'),
    ('BILANS_Akt_BIII1c3', 'Aktywa B.III.1.c) Środki pieniężne i inne aktywa pieniężne - inne aktywa pieniężne'),
    ('BILANS_Akt_BIII2', 'Aktywa B.III.2. Inne inwestycje krótkoterminowe'),
    ('BILANS_Akt_BIV', 'Aktywa B.IV. Krótkoterminowe rozliczenia międzyokresowe'),
    ('BILANS_Pas_AI', 'Pasywa A.I. Kapitał (fundusz) podstawowy'),
    ('BILANS_Pas_AII', 'Pasywa A.II. Należne wpłaty na kapitał podstawowy (wielkość ujemna)'),
    ('BILANS_Pas_AIII', 'Pasywa A.III. Udziały (akcje) własne (wielkość ujemna)'),
    ('BILANS_Pas_AIV', 'Pasywa A.IV. Kapitał (fundusz) zapasowy'),
    ('BILANS_Pas_AV', 'Pasywa A.V. Kapitał (fundusz) z aktualizacji wyceny'),
    ('BILANS_Pas_AVI', 'Pasywa A.VI. Pozostałe kapitały (fundusze) rezerwowe'),
    ('BILANS_Pas_AVII', 'Pasywa A.VII. Zysk (strata) z lat ubiegłych'),
    ('BILANS_Pas_AVIII', 'Pasywa A.VIII. Zysk (strata) netto'),
    ('BILANS_Pas_AIX', 'Pasywa A.IX. Odpisy z zysku netto w ciągu roku obrotowego (wielkość ujemna)'),
    ('BILANS_Pas_BI1', 'Pasywa B.I.1. Rezerwa z tytułu odroczonego podatku dochodowego'),
    ('BILANS_Pas_BI2a', 'Pasywa B.I.2. Rezerwa na świadczenia emerytalne i podobne - długoterminowa'),
    ('BILANS_Pas_BI2b', 'Pasywa B.I.2. Rezerwa na świadczenia emerytalne i podobne - krótkoterminowa'),
    ('BILANS_Pas_BI3a', 'Pasywa B.I.3. Pozostałe rezerwy - długoterminowe'),
    ('BILANS_Pas_BI3b', 'Pasywa B.I.3. Pozostałe rezerwy - krótkoterminowe'),
    ('BILANS_Pas_BII1', 'Pasywa B.II.1. Zobowiązania długoterminowe wobec jednostek powiązanych'),
    ('BILANS_Pas_BII2a', 'Pasywa B.II.2.a) Zobowiązania długoterminowe wobec pozostałych jednostek - kredyty i pożyczki'),
    ('BILANS_Pas_BII2b', 'Pasywa B.II.2.b) Zobowiązania długoterminowe wobec pozostałych jednostek - z tytułu emisji dłużnych papierów wartościowych'),
    ('BILANS_Pas_BII2c', 'Pasywa B.II.2.c) Zobowiązania długoterminowe wobec pozostałych jednostek - inne zobowiązania finansowe'),
    ('BILANS_Pas_BII2d', 'Pasywa B.II.2.d) Zobowiązania długoterminowe wobec pozostałych jednostek - inne'),
    ('BILANS_Pas_BIII1a1', 'Pasywa B.III.1.a) Zobowiązania krótkoterminowe wobec jednostek powiązanych z tytułu dostaw i usług, o okresie wymagalności do 12 miesięcy'),
    ('BILANS_Pas_BIII1a2', 'Pasywa B.III.1.a) Zobowiązania krótkoterminowe wobec jednostek powiązanych z tytułu dostaw i usług, o okresie wymagalności powyżej 12 miesięcy'),
    ('BILANS_Pas_BIII1b', 'Pasywa B.III.1.b) Zobowiązania krótkoterminowe wobec jednostek powiązanych - inne'),
    ('BILANS_Pas_BIII2a', 'Pasywa B.III.2.a) Zobowiązania krótkoterminowe wobec pozostałych jednostek - kredyty i pożyczki'),
    ('BILANS_Pas_BIII2b', 'Pasywa B.III.2.b) Zobowiązania krótkoterminowe wobec pozostałych jednostek - z tytułu emisji dłużnych papierów wartościowych'),
    ('BILANS_Pas_BIII2c', 'Pasywa B.III.2.c) Zobowiązania krótkoterminowe wobec pozostałych jednostek - inne zobowiązania finansowe'),
    ('BILANS_Pas_BIII2d1', 'Pasywa B.III.2.d) Zobowiązania krótkoterminowe wobec pozostałych jednostek z tytułu dostaw i usług, o okresie wymagalności do 12 miesięcy'),
    ('BILANS_Pas_BIII2d2', 'Pasywa B.III.2.d) Zobowiązania krótkoterminowe wobec pozostałych jednostek z tytułu dostaw i usług, o okresie wymagalności powyżej 12 miesięcy'),
    ('BILANS_Pas_BIII2e', 'Pasywa B.III.2.e) Zobowiązania krótkoterminowe wobec pozostałych jednostek - zaliczki otrzymane na dostawy'),
    ('BILANS_Pas_BIII2f', 'Pasywa B.III.2.f) Zobowiązania krótkoterminowe wobec pozostałych jednostek - zobowiązania wekslowe'),
    ('BILANS_Pas_BIII2g', 'Pasywa B.III.2.g) Zobowiązania krótkoterminowe wobec pozostałych jednostek z tytułu podatków, ceł, ubezpieczeń i innych świadczeń'),
    ('BILANS_Pas_BIII2h', 'Pasywa B.III.2.h) Zobowiązania krótkoterminowe wobec pozostałych jednostek z tytułu wynagrodzeń'),
    ('BILANS_Pas_BIII2i', 'Pasywa B.III.2.i) Zobowiązania krótkoterminowe wobec pozostałych jednostek - inne'),
    ('BILANS_Pas_BIII3', 'Pasywa B.III.3. Fundusze specjalne'),
    ('BILANS_Pas_BIV1', 'Pasywa B.IV.1. Ujemna wartość firmy'),
    ('BILANS_Pas_BIV2a', 'Pasywa B.IV.2. Inne rozliczenia międzyokresowe - długoterminowe'),
    ('BILANS_Pas_BIV2b', 'Pasywa B.IV.2. Inne rozliczenia międzyokresowe - krótkoterminowe'),
    ('RZSK_Aa', 'RZiS kalkulacyjny A. Przychody netto ze sprzedaży produktów, towarów i materiałów - w tym od jednostek powiązanych'),
    ('RZSK_A1', 'RZiS kalkulacyjny A.I. Przychody netto ze sprzedaży produktów'),
    ('RZSK_A2', 'RZiS kalkulacyjny A.II. Przychody netto ze sprzedaży towarów i materiałów'),
    ('RZSK_Ba', 'RZiS kalkulacyjny B. Koszty sprzedanych produktów, towarów i materiałów - w tym jednostkom powiązanym'),
    ('RZSK_B1', 'RZiS kalkulacyjny B.I. Koszt wytworzenia sprzedanych produktów'),
    ('RZSK_B2', 'RZiS kalkulacyjny B.II. Wartość sprzedanych towarów i materiałów'),
    ('RZSK_D', 'RZiS kalkulacyjny D. Koszty sprzedaży'),
    ('RZSK_E', 'RZiS kalkulacyjny E. Koszty ogólnego zarządu'),
    ('RZSK_G1', 'RZiS kalkulacyjny G.I. Pozostałe przychody operacyjne - zysk ze zbycia niefinansowych aktywów trwałych'),
    ('RZSK_G2', 'RZiS kalkulacyjny G.II. Pozostałe przychody operacyjne - dotacje'),
    ('RZSK_G3', 'RZiS kalkulacyjny G.III. Pozostałe przychody operacyjne - inne przychody operacyjne'),
    ('RZSK_H1', 'RZiS kalkulacyjny H.I. Pozostałe koszty operacyjne - strata ze zbycia niefinansowych aktywów trwałych'),
    ('RZSK_H2', 'RZiS kalkulacyjny H.II. Pozostałe koszty operacyjne - aktualizacja wartości aktywów niefinansowych'),
    ('RZSK_H3', 'RZiS kalkulacyjny H.III. Pozostałe koszty operacyjne - inne koszty operacyjne'),
    ('RZSK_J1', 'RZiS kalkulacyjny J.I. Przychody finansowe - dywidendy i udziały w zyskach'),
    ('RZSK_J1a', 'RZiS kalkulacyjny J.I. Przychody finansowe - dywidendy i udziały w zyskach, w tym od jednostek powiązanych'),
    ('RZSK_J2', 'RZiS kalkulacyjny J.II. Przychody finansowe - odsetki'),
    ('RZSK_J2a', 'RZiS kalkulacyjny J.II. Przychody finansowe - odsetki, w tym od jednostek powiązanych'),
    ('RZSK_J3', 'RZiS kalkulacyjny J.III. Przychody finansowe - zysk ze zbycia inwestycji'),
    ('RZSK_J4', 'RZiS kalkulacyjny J.IV. Przychody finansowe - aktualizacja wartości inwestycji'),
    ('RZSK_J5', 'RZiS kalkulacyjny J.V. Przychody finansowe - inne'),
    ('RZSK_K1', 'RZiS kalkulacyjny K.I. Koszty finansowe - odsetki'),
    ('RZSK_K1a', 'RZiS kalkulacyjny K.I. Koszty finansowe - odsetki, w tym dla jednostek powiązanych'),
    ('RZSK_K2', 'RZiS kalkulacyjny K.II. Koszty finansowe - strata ze zbycia inwestycji'),
    ('RZSK_K3', 'RZiS kalkulacyjny K.III. Koszty finansowe - aktualizacja wartości inwestycji'),
    ('RZSK_K4', 'RZiS kalkulacyjny K.IV. Koszty finansowe - inne'),
    ('RZSK_M1', 'RZiS kalkulacyjny M.I. Zyski nadzwyczajne'),
    ('RZSK_M2', 'RZiS kalkulacyjny M.II. Straty nadzwyczajne'),
    ('RZSK_O', 'RZiS kalkulacyjny O. Podatek dochodowy'),
    ('RZSK_P', 'RZiS kalkulacyjny P. Pozostałe obowiązkowe zmniejszenia zysku (zwiększenia straty)'),
    ('RZSP_Aa', 'RZiS porównawczy A. Przychody netto ze sprzedaży i zrównane z nimi - w tym od jednostek powiązanych'),
    ('RZSP_A1', 'RZiS porównawczy A.I. Przychody netto ze sprzedaży produktów'),
    ('RZSP_A2', 'RZiS porównawczy A.II. Zmiana stanu produktów (zwiększenie - wartość dodatnia, zmniejszenie - wartość ujemna)'),
    ('RZSP_A3', 'RZiS porównawczy A.III. Koszt wytworzenia produktów na własne potrzeby jednostki'),
    ('RZSP_A4', 'RZiS porównawczy A.IV. Przychody netto ze sprzedaży towarów i materiałów'),
    ('RZSP_B1', 'RZiS porównawczy B.I. Amortyzacja'),
    ('RZSP_B2', 'RZiS porównawczy B.II. Zużycie materiałów i energii'),
    ('RZSP_B3', 'RZiS porównawczy B.III. Usługi obce'),
    ('RZSP_B4', 'RZiS porównawczy B.IV. Podatki i opłaty'),
    ('RZSP_B4a', 'RZiS porównawczy B.IV. Podatki i opłaty, w tym podatek akcyzowy'),
    ('RZSP_B5', 'RZiS porównawczy B.V. Wynagrodzenia'),
    ('RZSP_B6', 'RZiS porównawczy B.VI. Ubezpieczenia społeczne i inne świadczenia'),
    ('RZSP_B7', 'RZiS porównawczy B.VII. Pozostałe koszty rodzajowe'),
    ('RZSP_B8', 'RZiS porównawczy B.VIII. Wartość sprzedanych towarów i materiałów'),
    ('RZSP_D1', 'RZiS porównawczy D.I. Pozostałe przychody operacyjne - zysk ze zbycia niefinansowych aktywów trwałych'),
    ('RZSP_D2', 'RZiS porównawczy D.II. Pozostałe przychody operacyjne - dotacje'),
    ('RZSP_D3', 'RZiS porównawczy D.III. Pozostałe przychody operacyjne - inne przychody operacyjne'),
    ('RZSP_E1', 'RZiS porównawczy E.I. Pozostałe koszty operacyjne - strata ze zbycia niefinansowych aktywów trwałych'),
    ('RZSP_E2', 'RZiS porównawczy E.II. Pozostałe koszty operacyjne - aktualizacja wartości aktywów niefinansowych'),
    ('RZSP_E3', 'RZiS porównawczy E.III. Pozostałe koszty operacyjne - inne koszty operacyjne'),
    ('RZSP_G1', 'RZiS porównawczy G.I. Przychody finansowe - dywidendy i udziały w zyskach'),
    ('RZSP_G1a', 'RZiS porównawczy G.I. Przychody finansowe - dywidendy i udziały w zyskach, w tym od jednostek powiązanych'),
    ('RZSP_G2', 'RZiS porównawczy G.II. Przychody finansowe - odsetki'),
    ('RZSP_G2a', 'RZiS porównawczy G.II. Przychody finansowe - odsetki, w tym od jednostek powiązanych'),
    ('RZSP_G3', 'RZiS porównawczy G.III. Przychody finansowe - zysk ze zbycia inwestycji'),
    ('RZSP_G4', 'RZiS porównawczy G.IV. Przychody finansowe - aktualizacja wartości inwestycji'),
    ('RZSP_G5', 'RZiS porównawczy G.V. Przychody finansowe - inne'),
    ('RZSP_H1', 'RZiS porównawczy H.I. Koszty finansowe - odsetki'),
    ('RZSP_H1a', 'RZiS porównawczy H.I. Koszty finansowe - odsetki, w tym dla jednostek powiązanych'),
    ('RZSP_H2', 'RZiS porównawczy H.II. Koszty finansowe - strata ze zbycia inwestycji'),
    ('RZSP_H3', 'RZiS porównawczy H.III. Koszty finansowe - aktualizacja wartości inwestycji'),
    ('RZSP_H4', 'RZiS porównawczy H.IV. Koszty finansowe - inne'),
    ('RZSP_J1', 'RZiS porównawczy J.I. Zyski nadzwyczajne'),
    ('RZSP_J2', 'RZiS porównawczy J.II. Straty nadzwyczajne'),
    ('RZSP_L', 'RZiS porównawczy L. Podatek dochodowy'),
    ('RZSP_M', 'RZiS porównawczy M. Pozostałe obowiązkowe zmniejszenia zysku (zwiększenia straty)')
ON CONFLICT (symbol) DO NOTHING;

-- Tax markers (Znacznik podatkowy): the two sums the income-tax declarations (PIT-5, PIT-5L) take
-- from accounts, revenue and the costs of earning it.
INSERT INTO dbo.znaczniki_podatkowe (symbol, opis) VALUES
    ('PRZYCHOD', 'Przychód z działalności gospodarczej'),
    ('KOSZTY',   'Koszty uzyskania przychodu')
ON CONFLICT (symbol) DO NOTHING;

-- ---------------------------------------------------------------- funkcje (permission symbols)
-- Part files may add symbols of their own forms before this file runs:
--   INSERT INTO dbo.funkcje (id_funkcja, symbol_funkcji, nazwa_funkcji)
--   SELECT coalesce(max(id_funkcja), 0) + 1, 'SYMBOL', 'Nazwa' FROM dbo.funkcje
--   ON CONFLICT (symbol_funkcji) DO NOTHING;
INSERT INTO dbo.funkcje (id_funkcja, symbol_funkcji, nazwa_funkcji)
SELECT (SELECT coalesce(max(f.id_funkcja), 0) FROM dbo.funkcje f) + row_number() OVER (ORDER BY v.nr),
       v.symbol_funkcji, v.nazwa_funkcji
  FROM (SELECT row_number() OVER () AS nr, x.symbol_funkcji, x.nazwa_funkcji
          FROM (VALUES
    ('NARZEDZIA_BACKUP', 'Archiwizacja bazy danych'),
    ('DEFINICJE_OBLICZEN', 'Definicje obliczeń sprawozdań'),
    ('DEKRETOWANIE_KLASYCZNE', 'Dekretowanie klasyczne'),
    ('IMPORT_ATRYBUTOW', 'Import atrybutów kont'),
    ('SZABLONY', 'Szablony dekretowania'),
    ('DEKRETOWANIE_PRZYROSTOWE', 'Dekretowanie przyrostowe'),
    ('DEKRETOWANIE_WYCIAGOW', 'Dekretowanie wyciągów bankowych'),
    ('DOKUMENTY_', 'Dokumenty'),
    ('DOKUMENTY_KSIEGOWE', 'Dokumenty księgowe'),
    ('DOKUMENTY_BO', 'Bilans otwarcia / korekty bilansu otwarcia'),
    ('E-DEKLARACJE', 'E-deklaracje'),
    ('KONFIGURACJA', 'Konfiguracja programu'),
    ('ARYBUTY_KONT', 'Atrybuty kont'),
    ('KONTA_ANALITYCZNE_OBROTY', 'Obroty i transakcje kont analitycznych'),
    ('KONTA_ANALITYCZNE', 'Plan kont analitycznych'),
    ('KONTA_SYNTETYCZNE', 'Plan kont syntetycznych'),
    ('RODZAJE_ATRYBUTOW', 'Rodzaje atrybutów kont'),
    ('NOWY_ROK', 'Nowy rok bilansowy'),
    ('WCZYTAJ_BILANS_OTWARCIA', 'Wczytanie bilansu otwarcia'),
    ('USUN_ROK', 'Usunięcie roku bilansowego'),
    ('NOWY_MIESIAC', 'Nowy miesiąc'),
    ('COFNIJ_ZAMKNIECIE_MIESIACA', 'Cofnięcie zamknięcia miesiąca'),
    ('USUN_MIESIAC', 'Usunięcie miesiąca'),
    ('ZAMKNIJ_MIESIAC', 'Zamknięcie miesiąca'),
    ('REJESTRY_VAT_ZAKUPU_SPRZEDAZY', 'Rejestry VAT zakupu i sprzedaży'),
    ('OPROCENTOWANIE_ODSETEK', 'Oprocentowanie odsetek'),
    ('PRZELEWY', 'Przelewy'),
    ('RACHUNKI_BANKOWE', 'Rachunki bankowe'),
    ('FAKTURY_DO_ZAPLATY', 'Faktury do zapłaty'),
    ('TRANSAKCJE_NIEROZLICZONE', 'Transakcje nierozliczone'),
    ('TRANSAKCJE_ROZLICZONE', 'Transakcje rozliczone'),
    ('UPRAWNIENIA', 'Uprawnienia'),
    ('NOTY_ODSETKOWE', 'Noty odsetkowe'),
    ('POTWIERDZENIA_SALD', 'Potwierdzenia sald'),
    ('POTWIERDZENIA_SALD_ZEROWYCH', 'Potwierdzenia sald zerowych'),
    ('RAPORT_BANKOWY', 'Raport bankowy'),
    ('RAPORT_KASOWY', 'Raport kasowy'),
    ('SPRAWOZDANIA_BILANS', 'Sprawozdanie - bilans'),
    ('SPRAWOZDANIA_PIT5', 'Sprawozdanie - PIT-5'),
    ('SPRAWOZDANIA_PIT5L', 'Sprawozdanie - PIT-5L'),
    ('SPRAWOZDANIA_POMOCNICZE1', 'Sprawozdanie pomocnicze 1'),
    ('SPRAWOZDANIA_POMOCNICZE2', 'Sprawozdanie pomocnicze 2'),
    ('SPRAWOZDANIA_RZSK', 'Rachunek zysków i strat (kalkulacyjny)'),
    ('SPRAWOZDANIA_RZSP', 'Rachunek zysków i strat (porównawczy)'),
    ('SPRAWOZDANIA_VAT7', 'Deklaracja VAT-7'),
    ('SPRAWOZDANIA_WYNIKI_DZIALANOSCI_DETAL', 'Wyniki działalności - detal'),
    ('SPRAWOZDANIA_WYNIKI_DZIALANOSCI_DZIERZAWY', 'Wyniki działalności - dzierżawy'),
    ('SPRAWOZDANIA_WYNIKI_DZIALANOSCI_PRODUKCJA', 'Wyniki działalności - produkcja'),
    ('SPRAWOZDANIA_WYNIKI_DZIALANOSCI_HURT', 'Wyniki działalności - hurt'),
    ('WEZWANIA_DO_ZAPLATY', 'Wezwania do zapłaty'),
    ('WYSZUKIWANIE_POZYCJI_KSIEGOWYCH', 'Wyszukiwanie pozycji księgowych'),
    ('ZESTAWIENIE_ANALITYCZNE_TRANSAKCJI', 'Zestawienie analityczne transakcji'),
    ('ZESTAWIENIE_BO', 'Zestawienie bilansu otwarcia'),
    ('ZESTAWIENIE_DEKRETOW_Z_DZIENNIKOW', 'Zestawienie dekretów z dzienników'),
    ('ZESTAWIENIE_DZIENNIKOW', 'Zestawienie dzienników'),
    ('ZESTAWIENIE_FAKTUR_WG_DZIENNIKOW', 'Zestawienie faktur według dzienników'),
    ('ZESTAWIENIE_FAKTUR_WG_KONTRAHENTOW', 'Zestawienie faktur według kontrahentów'),
    ('ZESTAWIENIE_HISTORII_OBROTOW', 'Zestawienie historii obrotów'),
    ('ZESTAWIENIE_OBROTOW_BO', 'Zestawienie obrotów i bilansu otwarcia'),
    ('ZESTAWIENIE_OBROTOW_SALD_BO', 'Zestawienie obrotów, sald i bilansu otwarcia'),
    ('ZESTAWIENIE_PLANU_KONT', 'Zestawienie planu kont'),
    ('ZESTAWIENIE_REJESTROW_VAT', 'Zestawienie rejestrów VAT'),
    ('ZESTAWIENIE_SALD', 'Zestawienie sald'),
    ('ZESTAWIENIE_SALD_OBROTOW', 'Zestawienie sald i obrotów'),
    ('ZESTAWIENIE_SALD_OBROTOW_ODWROTNE', 'Zestawienie sald i obrotów odwrotne'),
    ('ZESTAWIENIE_SUM_REJESTROW_VAT', 'Zestawienie sum rejestrów VAT'),
    ('ZESTAWIENIE_TRANSAKCJI_NIEROZLICZONYCH', 'Zestawienie transakcji nierozliczonych'),
    ('ZESTAWIENIE_TRANSAKCJI_ROZLICZONYCH', 'Zestawienie transakcji rozliczonych'),
    ('ZESTAWIENIE_ZLYCH_DLUGOW', 'Zestawienie złych długów'),
    ('STRUKTURA_NALEZNOSCI_ZOBOWIAZAN', 'Struktura należności i zobowiązań')
               ) AS x (symbol_funkcji, nazwa_funkcji)) AS v
 WHERE NOT EXISTS (SELECT 1 FROM dbo.funkcje f WHERE f.symbol_funkcji = v.symbol_funkcji);

-- ---------------------------------------------------------------- administrator
INSERT INTO dbo.grupy_uprawnien (grupa_uprawnien, administrator)
SELECT 'Administratorzy', true
 WHERE NOT EXISTS (SELECT 1 FROM dbo.grupy_uprawnien g WHERE g.grupa_uprawnien = 'Administratorzy');

-- login admin, and the login loading this file (the database owner of create.sh) when it is
-- another one
INSERT INTO dbo.uzytkownicy (uzytkownik, haslo, administrator)
SELECT DISTINCT l.uzytkownik, '', true
  FROM (VALUES ('admin'), (current_user::text)) AS l (uzytkownik)
 WHERE l.uzytkownik <> 'postgres'
   AND NOT EXISTS (SELECT 1 FROM dbo.uzytkownicy u WHERE u.uzytkownik = l.uzytkownik);

INSERT INTO dbo.uprawnienia_uzytkownikow (id_uzytkownik, id_grupa_uprawnien)
SELECT u.id_uzytkownik, g.id_grupa_uprawnien
  FROM dbo.uzytkownicy u, dbo.grupy_uprawnien g
 WHERE u.uzytkownik IN ('admin', current_user::text) AND g.grupa_uprawnien = 'Administratorzy'
   AND NOT EXISTS (SELECT 1 FROM dbo.uprawnienia_uzytkownikow x
                    WHERE x.id_uzytkownik = u.id_uzytkownik AND x.id_grupa_uprawnien = g.id_grupa_uprawnien);

-- full rights of the administrators' group to every function
DO $$ BEGIN
    PERFORM dbo.fk_uprawnienia_utworz_domyslne_uprawnienia(g.id_grupa_uprawnien)
       FROM dbo.grupy_uprawnien g WHERE g.grupa_uprawnien = 'Administratorzy';
END $$;

-- ---------------------------------------------------------------- letter texts (obiekty)
INSERT INTO dbo.obiekty (klucz, wartosc_varchar) VALUES
('potwierdzenie_salda',
'Zgodnie z zapisami w naszych księgach rachunkowych saldo Państwa konta na wskazany dzień wynosi kwotę podaną w zestawieniu poniżej. Prosimy o sprawdzenie zgodności salda z Państwa księgami, potwierdzenie go podpisem i odesłanie jednego egzemplarza w terminie 7 dni od otrzymania. W przypadku niezgodności prosimy o podanie jej przyczyn i załączenie wykazu pozycji, których ona dotyczy. Brak odpowiedzi w tym terminie uznamy za potwierdzenie salda.'),
('wezwanie_do_zaplaty',
'Uprzejmie informujemy, że według naszych ksiąg rachunkowych na Państwa koncie pozostają nieuregulowane należności wymienione w zestawieniu poniżej. Wzywamy do zapłaty łącznej kwoty zadłużenia w terminie 7 dni od otrzymania niniejszego wezwania na nasz rachunek bankowy. Jeżeli należność została już uregulowana, prosimy uznać to wezwanie za nieaktualne. Brak zapłaty w wyznaczonym terminie spowoduje skierowanie sprawy na drogę postępowania sądowego, co narazi Państwa na dodatkowe koszty.'),
('nota_odsetkowa_rozliczone',
'Na podstawie art. 481 Kodeksu cywilnego obciążamy Państwa odsetkami za opóźnienie w zapłacie należności wymienionych w zestawieniu poniżej, naliczonymi od dnia następującego po terminie płatności do dnia zapłaty. Prosimy o przekazanie kwoty odsetek na nasz rachunek bankowy w terminie 7 dni od otrzymania niniejszej noty.')
ON CONFLICT (klucz) DO NOTHING;
