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
