-- Stand-in for SQL Server's built-in functions and catalog views, written for PostgreSQL 15.
--
-- The SQL Server stand-in (stubs/sqlserver) runs this file, as plain PostgreSQL SQL, in every new
-- PostgreSQL database it creates for a CREATE DATABASE. It holds what PostgreSQL can carry by
-- itself of the T-SQL that SolreRel sends: the functions the project's SQL calls (GETDATE, ISNULL,
-- LEN, FORMAT, YEAR, MONTH, DATEPART, REPLICATE, IDENT_CURRENT, OBJECT_ID, ...), a "+"
-- operator that joins strings, and a "sys" schema whose views answer from pg_catalog. Names are
-- compared without regard to case, as SQL Server's default collation does.
--
-- Send it whole (one simple-query message): the function bodies hold semicolons.

CREATE EXTENSION IF NOT EXISTS citext;
CREATE SCHEMA IF NOT EXISTS sys;

-- ---------------------------------------------------------------------------------------------
-- Dates
-- ---------------------------------------------------------------------------------------------

-- GETDATE(): local date and time without time zone, as SQL Server's datetime.
CREATE OR REPLACE FUNCTION getdate() RETURNS timestamp
    LANGUAGE sql STABLE AS $$ SELECT localtimestamp(3) $$;

CREATE OR REPLACE FUNCTION year(d timestamp) RETURNS integer
    LANGUAGE sql IMMUTABLE AS $$ SELECT extract(year FROM d)::integer $$;
CREATE OR REPLACE FUNCTION month(d timestamp) RETURNS integer
    LANGUAGE sql IMMUTABLE AS $$ SELECT extract(month FROM d)::integer $$;

-- DATEPART(HH, x), the one part the project asks for. The stand-in passes the part as text:
-- DATEPART(HH, x) arrives as datepart('hh', x).
CREATE OR REPLACE FUNCTION datepart(part text, d timestamp) RETURNS integer
    LANGUAGE plpgsql IMMUTABLE AS $$
BEGIN
    IF lower(part) NOT IN ('hh', 'hour') THEN RAISE EXCEPTION '% is not a recognized datepart option.', part; END IF;
    RETURN extract(hour FROM d)::integer;
END $$;

-- ---------------------------------------------------------------------------------------------
-- NULL handling
-- ---------------------------------------------------------------------------------------------

-- ISNULL(a, b): the arguments are brought to one type, so ISNULL(numeric, 0) and ISNULL(text, '')
-- both resolve.
CREATE OR REPLACE FUNCTION isnull(a anycompatible, b anycompatible) RETURNS anycompatible
    LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, b) $$;
-- Strings (also ISNULL(NULL, '') with two literals).
CREATE OR REPLACE FUNCTION isnull(a text, b text) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, b) $$;
-- ISNULL(number, '') as in ISNULL(A.NroUnico, ''): SQL Server converts '' to the number 0.
CREATE OR REPLACE FUNCTION isnull(a integer, b text) RETURNS integer
    LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, CASE WHEN trim(b) = '' THEN 0 ELSE b::integer END) $$;
CREATE OR REPLACE FUNCTION isnull(a numeric, b text) RETURNS numeric
    LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, CASE WHEN trim(b) = '' THEN 0 ELSE b::numeric END) $$;

-- ---------------------------------------------------------------------------------------------
-- Strings
-- ---------------------------------------------------------------------------------------------

-- LEN ignores trailing blanks, as in SQL Server.
CREATE OR REPLACE FUNCTION len(s text) RETURNS integer
    LANGUAGE sql IMMUTABLE AS $$ SELECT length(rtrim(s, ' ')) $$;

CREATE OR REPLACE FUNCTION replicate(s text, n integer) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN n < 0 THEN NULL ELSE repeat(s, n) END $$;

-- String "+": 'A' + B joins the two strings; NULL on either side gives NULL, as in SQL Server.
CREATE OR REPLACE FUNCTION sys.text_plus(a text, b text) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT a || b $$;
DO $$ BEGIN
    IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '+'
                   AND oprleft = 'text'::regtype AND oprright = 'text'::regtype) THEN
        CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = sys.text_plus);
    END IF;
END $$;

-- ---------------------------------------------------------------------------------------------
-- FORMAT(value, format [, culture]) with the .NET format strings the project passes: dates take
-- the custom patterns yyyy, yy, MM, dd, HH, hh, mm and ss, numbers the zero padding '00'. The
-- culture is accepted and not used: the patterns name every separator themselves.
-- ---------------------------------------------------------------------------------------------
CREATE OR REPLACE FUNCTION sys.net_date_format(d timestamp, f text) RETURNS text
    LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE
    r text := '';
    i integer := 1;
    n integer := length(f);
    c text;
    k integer;
BEGIN
    IF d IS NULL OR f IS NULL THEN RETURN NULL; END IF;
    WHILE i <= n LOOP
        c := substr(f, i, 1);
        k := 1;
        WHILE i + k <= n AND substr(f, i + k, 1) = c LOOP k := k + 1; END LOOP;
        r := r || CASE c
            WHEN 'y' THEN CASE WHEN k <= 2 THEN to_char(d, 'YY') ELSE to_char(d, 'YYYY') END
            WHEN 'M' THEN to_char(d, 'MM')
            WHEN 'd' THEN to_char(d, 'DD')
            WHEN 'H' THEN to_char(d, 'HH24')
            WHEN 'h' THEN to_char(d, 'HH12')
            WHEN 'm' THEN to_char(d, 'MI')
            WHEN 's' THEN to_char(d, 'SS')
            ELSE repeat(c, k) END;
        i := i + k;
    END LOOP;
    RETURN r;
END $$;

-- The pattern is read under collation "C" (the stand-in's text collation would make 'M' = 'm').
-- The pattern and culture are polymorphic, as in PostgreSQL's own format(text, VARIADIC "any"),
-- so that format('%s ...', ...) with a string first argument still resolves to PostgreSQL's.
CREATE OR REPLACE FUNCTION format(d timestamp, f anycompatible) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT sys.net_date_format(d, f::text COLLATE "C") $$;
CREATE OR REPLACE FUNCTION format(d timestamp, f anycompatible, culture anycompatible) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT sys.net_date_format(d, f::text COLLATE "C") $$;
CREATE OR REPLACE FUNCTION format(v integer, f anycompatible) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN v < 0 THEN '-' ELSE '' END || lpad(abs(v)::text, length(f::text), '0') $$;

-- CONVERT(varchar, date, style) for the styles the project passes: 23 (yyyy-mm-dd), 103
-- (dd/mm/yyyy) and 120 (yyyy-mm-dd hh:mi:ss); any other style gives the ODBC form (120).
CREATE OR REPLACE FUNCTION sys.convert_date_text(d timestamp, style integer) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE style
        WHEN 23 THEN to_char(d, 'YYYY-MM-DD')
        WHEN 103 THEN to_char(d, 'DD/MM/YYYY')
        ELSE to_char(d, 'YYYY-MM-DD HH24:MI:SS')
    END $$;

-- ROUND(float, n): PostgreSQL has ROUND(numeric, n) only.
CREATE OR REPLACE FUNCTION round(v double precision, n integer) RETURNS double precision
    LANGUAGE sql IMMUTABLE AS $$ SELECT round(v::numeric, n)::double precision $$;

-- ---------------------------------------------------------------------------------------------
-- A string compared with a number (TipoCxP = 10 on a varchar column, SAINSTA_10.CodInst = @ID):
-- SQL Server converts the string to the number, and so do these; a string that is no number
-- raises an error there and here.
-- ---------------------------------------------------------------------------------------------
CREATE OR REPLACE FUNCTION sys.text_eq_int(a text, b integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT trim(a)::numeric = b $$;
CREATE OR REPLACE FUNCTION sys.int_eq_text(a integer, b text) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT a = trim(b)::numeric $$;
CREATE OR REPLACE FUNCTION sys.text_ne_int(a text, b integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT trim(a)::numeric <> b $$;
CREATE OR REPLACE FUNCTION sys.int_ne_text(a integer, b text) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT a <> trim(b)::numeric $$;
DO $$ BEGIN
    IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '=' AND oprleft = 'text'::regtype AND oprright = 'integer'::regtype) THEN
        CREATE OPERATOR = (LEFTARG = text, RIGHTARG = integer, FUNCTION = sys.text_eq_int, COMMUTATOR = =, NEGATOR = <>);
        CREATE OPERATOR = (LEFTARG = integer, RIGHTARG = text, FUNCTION = sys.int_eq_text, COMMUTATOR = =, NEGATOR = <>);
        CREATE OPERATOR <> (LEFTARG = text, RIGHTARG = integer, FUNCTION = sys.text_ne_int, COMMUTATOR = <>, NEGATOR = =);
        CREATE OPERATOR <> (LEFTARG = integer, RIGHTARG = text, FUNCTION = sys.int_ne_text, COMMUTATOR = <>, NEGATOR = =);
    END IF;
END $$;

-- ---------------------------------------------------------------------------------------------
-- A date compared with a string (FechaE >= CONCAT(...), or a date against an nvarchar parameter):
-- SQL Server converts the string to a date, and so do these.
-- ---------------------------------------------------------------------------------------------
DO $$
DECLARE
    op text;
    fn text;
BEGIN
    FOR op, fn IN VALUES ('=', 'eq'), ('<>', 'ne'), ('<', 'lt'), ('<=', 'le'), ('>', 'gt'), ('>=', 'ge') LOOP
        EXECUTE pg_catalog.format('CREATE OR REPLACE FUNCTION sys.ts_%s_text(a timestamp, b text) RETURNS boolean LANGUAGE sql STABLE AS $f$ SELECT a %s b::timestamp $f$', fn, op);
        EXECUTE pg_catalog.format('CREATE OR REPLACE FUNCTION sys.text_%s_ts(a text, b timestamp) RETURNS boolean LANGUAGE sql STABLE AS $f$ SELECT a::timestamp %s b $f$', fn, op);
        IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = op AND oprleft = 'timestamp'::regtype AND oprright = 'text'::regtype) THEN
            EXECUTE pg_catalog.format('CREATE OPERATOR %s (LEFTARG = timestamp, RIGHTARG = text, FUNCTION = sys.ts_%s_text)', op, fn);
            EXECUTE pg_catalog.format('CREATE OPERATOR %s (LEFTARG = text, RIGHTARG = timestamp, FUNCTION = sys.text_%s_ts)', op, fn);
        END IF;
    END LOOP;
END $$;

-- ---------------------------------------------------------------------------------------------
-- Strings stored into number and date columns (INSERT ... SELECT @v where @v is nvarchar, SET
-- Precio1 = @p with a string parameter): SQL Server converts them implicitly, so these casts are
-- allowed on assignment. Needs the superuser the stand-in connects as; a string that is no
-- number or date raises an error, as in SQL Server.
-- ---------------------------------------------------------------------------------------------
DO $$
DECLARE
    src text;
    dst text;
BEGIN
    IF (SELECT rolsuper FROM pg_roles WHERE rolname = current_user) THEN
        FOREACH src IN ARRAY ARRAY['text', 'varchar'] LOOP
            FOREACH dst IN ARRAY ARRAY['smallint', 'integer', 'numeric', 'timestamp'] LOOP
                IF NOT EXISTS (SELECT 1 FROM pg_cast WHERE castsource = src::regtype AND casttarget = dst::regtype) THEN
                    EXECUTE pg_catalog.format('CREATE CAST (%s AS %s) WITH INOUT AS ASSIGNMENT', src, dst);
                END IF;
            END LOOP;
        END LOOP;
    END IF;
END $$;

-- ---------------------------------------------------------------------------------------------
-- Catalog: sys.objects, sys.columns, sysobjects, OBJECT_ID, IDENT_CURRENT.
-- Tables and views come from pg_class (schema public and this session's temp schema).
-- Procedures and triggers, which the stand-in keeps as T-SQL text, come from sys.tsql_modules.
-- ---------------------------------------------------------------------------------------------

-- Procedures ('P') and triggers ('TR') that the stand-in stores; parent_table names a trigger's
-- table. The id column gives them object ids apart from pg_class oids (negative numbers).
CREATE TABLE IF NOT EXISTS sys.tsql_modules (
    id          serial PRIMARY KEY,
    name        citext NOT NULL UNIQUE,
    type        citext NOT NULL,            -- 'P' procedure, 'TR' trigger
    parent_table citext NULL,               -- for triggers: the table it is on
    definition  text NOT NULL               -- the CREATE statement as sent
);

-- Strips a leading database/schema qualifier and brackets: '[dbo].[SAPROD_10]' -> 'SAPROD_10',
-- 'tempdb..#t' -> '#t'.
CREATE OR REPLACE FUNCTION sys.bare_name(n text) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$
    SELECT replace(replace(regexp_replace(n COLLATE "C", '^.*\.', ''), '[', ''), ']', '') $$;

CREATE OR REPLACE VIEW sys.objects AS
    SELECT c.relname::text COLLATE ci AS name,
           c.oid::bigint::integer AS object_id,
           (CASE WHEN c.relkind = 'v' THEN 'V' ELSE 'U' END)::text COLLATE ci AS type
      FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
     WHERE c.relkind IN ('r', 'p', 'v', 'm')
       AND (s.nspname = 'public' OR s.oid = pg_my_temp_schema())
    UNION ALL
    SELECT m.name::text COLLATE ci, -m.id, m.type::text COLLATE ci
      FROM sys.tsql_modules m;

CREATE OR REPLACE VIEW sys.columns AS
    SELECT a.attrelid::bigint::integer AS object_id,
           a.attname::text COLLATE ci AS name
      FROM pg_attribute a
      JOIN pg_class c ON c.oid = a.attrelid
      JOIN pg_namespace s ON s.oid = c.relnamespace
     WHERE a.attnum > 0 AND NOT a.attisdropped
       AND c.relkind IN ('r', 'p', 'v', 'm')
       AND (s.nspname = 'public' OR s.oid = pg_my_temp_schema());

-- Old-style catalog, read as "sysobjects WHERE name='...' and type='tr'".
CREATE OR REPLACE VIEW public.sysobjects AS
    SELECT name, type FROM sys.objects;

-- OBJECT_ID('dbo.X') and OBJECT_ID('X', 'U'): the object id, or NULL when there is none.
-- '#x' names a temporary table of this session.
CREATE OR REPLACE FUNCTION object_id(n text, t text DEFAULT NULL) RETURNS integer
    LANGUAGE sql STABLE AS $$
    SELECT o.object_id FROM sys.objects o
     WHERE lower(o.name) = lower(sys.bare_name(n))
       AND (t IS NULL OR upper(o.type) = upper(trim(t))
            OR (upper(trim(t)) = 'U' AND upper(o.type) = 'U'))
     ORDER BY o.object_id LIMIT 1 $$;

-- IDENT_CURRENT('table'): the last identity value handed out for the table in any session (the
-- seed value before the first insert), or NULL when the table has no identity column.
CREATE OR REPLACE FUNCTION ident_current(n text) RETURNS numeric
    LANGUAGE plpgsql STABLE AS $$
DECLARE
    seq text;
    v bigint;
    called boolean;
BEGIN
    SELECT pg_get_serial_sequence(quote_ident(c.relname), a.attname) INTO seq
      FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
      JOIN pg_attribute a ON a.attrelid = c.oid AND a.attnum > 0 AND NOT a.attisdropped
     WHERE lower(c.relname) = lower(sys.bare_name(n)) AND c.relkind IN ('r', 'p')
       AND (s.nspname = 'public' OR s.oid = pg_my_temp_schema())
       AND pg_get_serial_sequence(quote_ident(c.relname), a.attname) IS NOT NULL
     LIMIT 1;
    IF seq IS NULL THEN RETURN NULL; END IF;
    EXECUTE 'SELECT last_value, is_called FROM ' || seq INTO v, called;
    RETURN v;
END $$;
