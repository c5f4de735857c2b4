-- T-SQL operators the program's given SQL texts use and PostgreSQL lacks.
-- (LEFT, LTRIM, SUBSTRING(s,1,n) exist in PostgreSQL; CONVERT, SCOPE_IDENTITY, [x], N'..' are
-- translated by the SQL Server stand-in.)

-- String concatenation with '+', e.g. symbol_miejsca+'  ('+nazwa_miejsca+')',
-- symbol +' '+ nazwa. NULL + string = NULL as in T-SQL (STRICT).
CREATE FUNCTION dbo.tsql_concat(a text, b text) RETURNS text
    LANGUAGE sql IMMUTABLE STRICT PARALLEL SAFE
    AS 'SELECT a || b';

CREATE OPERATOR dbo.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = dbo.tsql_concat);

-- A varchar parameter compared with an integer literal, e.g. '(@jest_obrot = 0)' in
-- DataSetKontaWykaz.kontaTableAdapter: SQL Server converts the string to int. Declared on text
-- (not varchar) so that varchar = '' still resolves to the string comparison.
CREATE FUNCTION dbo.tsql_text_eq_int(a text, b integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE STRICT PARALLEL SAFE
    AS 'SELECT a::integer = b';

CREATE OPERATOR dbo.= (LEFTARG = text, RIGHTARG = integer, FUNCTION = dbo.tsql_text_eq_int);
