-- Stand-in for the database of the payroll program (Płace) that posting scheme 03
-- (database/dekretowanie.sql, fk_dekretowanie_wykonaj_dekret_03) reads through
-- dbo.fk_dekretowanie_czytaj_place: only the table and columns it reads, empty (tests and tries
-- fill it). One row: the amount of one pay component of a payroll list, for a plant, division and
-- department, on a payroll card (places of type 2, miejsca.numer_magazynu = "Numer karty").
CREATE SCHEMA IF NOT EXISTS dbo;
CREATE TABLE dbo.wyplaty (
    numer_karty  integer       NOT NULL,
    numer_listy  varchar(20)   NOT NULL,
    data_wyplaty timestamp     NOT NULL,
    operacja     varchar(20)   NOT NULL,   -- symbol of the operation (operacje, place type 2; seed.sql: LP)
    zaklad       varchar(5)    NOT NULL DEFAULT '',
    wydzial      varchar(5)    NOT NULL DEFAULT '',
    dzial        varchar(5)    NOT NULL DEFAULT '',
    skladnik     varchar(50)   NOT NULL,
    kwota        numeric(15,2) NOT NULL
);
