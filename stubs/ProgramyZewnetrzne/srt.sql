-- Stand-in for the database of the fixed-asset books program (WinSrt, "Księgi inwentarzowe")
-- that posting scheme 06 (database/dekretowanie.sql, fk_dekretowanie_wykonaj_dekret_06) reads
-- through dbo.fk_dekretowanie_czytaj_srt: only the table and columns it reads, empty (tests and
-- tries fill it). One row: one document of the books (its code is the operation symbol).
CREATE SCHEMA IF NOT EXISTS dbo;
CREATE TABLE dbo.dokumenty (
    kod_dokumentu   varchar(20)   NOT NULL,   -- symbol of the operation (operacje, place type 6; seed.sql: OT, LT, AM)
    numer_dokumentu varchar(20)   NOT NULL,
    data_dokumentu  timestamp     NOT NULL,
    kwota           numeric(15,2) NOT NULL
);
