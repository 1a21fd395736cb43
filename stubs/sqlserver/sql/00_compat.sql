-- Stand-in for SQL Server's built-in functions and catalog views, written for PostgreSQL 15.
--
-- The SQL Server stand-in (stubs/sqlserver) runs this file, as plain PostgreSQL SQL, in every new
-- PostgreSQL database it creates for a CREATE DATABASE. It holds what PostgreSQL can carry by
-- itself of the T-SQL that SolreRel sends: the functions the project's SQL calls (GETDATE, ISNULL,
-- IIF, LEN, FORMAT, YEAR, MONTH, DAY, DATEPART, REPLICATE, IDENT_CURRENT, OBJECT_ID, ...), a "+"
-- operator that joins strings, and a "sys" schema whose views answer from pg_catalog. Names are
-- compared without regard to case, as SQL Server's default collation does.
--
-- Send it whole (one simple-query message): the function bodies hold semicolons.

CREATE EXTENSION IF NOT EXISTS citext;
CREATE SCHEMA IF NOT EXISTS sys;
-- Case-insensitive comparison for catalog names (the stand-in gives text columns the same one).
CREATE COLLATION IF NOT EXISTS ci (provider = icu, locale = 'und-u-ks-level2', deterministic = false);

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
CREATE OR REPLACE FUNCTION day(d timestamp) RETURNS integer
    LANGUAGE sql IMMUTABLE AS $$ SELECT extract(day FROM d)::integer $$;

-- The date part names of DATEADD, DATEDIFF and DATEPART (the stand-in passes the part as text,
-- for example DATEPART(HH, x) arrives as datepart('HH', x)), mapped to one canonical name.
CREATE OR REPLACE FUNCTION sys.datepart_name(part text) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE lower(part)
        WHEN 'year' THEN 'year' WHEN 'yy' THEN 'year' WHEN 'yyyy' THEN 'year'
        WHEN 'quarter' THEN 'quarter' WHEN 'qq' THEN 'quarter' WHEN 'q' THEN 'quarter'
        WHEN 'month' THEN 'month' WHEN 'mm' THEN 'month' WHEN 'm' THEN 'month'
        WHEN 'dayofyear' THEN 'doy' WHEN 'dy' THEN 'doy' WHEN 'y' THEN 'doy'
        WHEN 'day' THEN 'day' WHEN 'dd' THEN 'day' WHEN 'd' THEN 'day'
        WHEN 'week' THEN 'week' WHEN 'wk' THEN 'week' WHEN 'ww' THEN 'week'
        WHEN 'weekday' THEN 'weekday' WHEN 'dw' THEN 'weekday' WHEN 'w' THEN 'weekday'
        WHEN 'hour' THEN 'hour' WHEN 'hh' THEN 'hour'
        WHEN 'minute' THEN 'minute' WHEN 'mi' THEN 'minute' WHEN 'n' THEN 'minute'
        WHEN 'second' THEN 'second' WHEN 'ss' THEN 'second' WHEN 's' THEN 'second'
        WHEN 'millisecond' THEN 'millisecond' WHEN 'ms' THEN 'millisecond'
    END $$;

CREATE OR REPLACE FUNCTION datepart(part text, d timestamp) RETURNS integer
    LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE p text := sys.datepart_name(part);
BEGIN
    IF p IS NULL THEN RAISE EXCEPTION '% is not a recognized datepart option.', part; END IF;
    IF p = 'weekday' THEN RETURN extract(dow FROM d)::integer + 1; END IF;      -- Sunday = 1
    IF p = 'millisecond' THEN RETURN (extract(milliseconds FROM d)::integer) % 1000; END IF;
    IF p = 'second' THEN RETURN floor(extract(second FROM d))::integer; END IF;
    RETURN date_part(p, d)::integer;
END $$;

CREATE OR REPLACE FUNCTION dateadd(part text, n integer, d timestamp) RETURNS timestamp
    LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE p text := sys.datepart_name(part);
BEGIN
    RETURN d + CASE p
        WHEN 'year' THEN make_interval(years => n)
        WHEN 'quarter' THEN make_interval(months => 3 * n)
        WHEN 'month' THEN make_interval(months => n)
        WHEN 'week' THEN make_interval(weeks => n)
        WHEN 'day' THEN make_interval(days => n)
        WHEN 'doy' THEN make_interval(days => n)
        WHEN 'weekday' THEN make_interval(days => n)
        WHEN 'hour' THEN make_interval(hours => n)
        WHEN 'minute' THEN make_interval(mins => n)
        WHEN 'second' THEN make_interval(secs => n)
        WHEN 'millisecond' THEN make_interval(secs => n / 1000.0)
    END;
END $$;

-- DATEDIFF counts the boundaries crossed, as SQL Server does: DATEDIFF(day, '2024-01-01 23:59',
-- '2024-01-02 00:01') is 1, and DATEDIFF(year, '2023-12-31', '2024-01-01') is 1.
CREATE OR REPLACE FUNCTION datediff(part text, a timestamp, b timestamp) RETURNS integer
    LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE p text := sys.datepart_name(part);
BEGIN
    RETURN CASE p
        WHEN 'year' THEN extract(year FROM b)::integer - extract(year FROM a)::integer
        WHEN 'quarter' THEN (extract(year FROM b)::integer * 4 + extract(quarter FROM b)::integer)
                          - (extract(year FROM a)::integer * 4 + extract(quarter FROM a)::integer)
        WHEN 'month' THEN (extract(year FROM b)::integer * 12 + extract(month FROM b)::integer)
                        - (extract(year FROM a)::integer * 12 + extract(month FROM a)::integer)
        WHEN 'week' THEN ((b::date - extract(dow FROM b)::integer) - (a::date - extract(dow FROM a)::integer)) / 7
        WHEN 'hour' THEN floor(extract(epoch FROM date_trunc('hour', b)) / 3600 - extract(epoch FROM date_trunc('hour', a)) / 3600)::integer
        WHEN 'minute' THEN floor(extract(epoch FROM date_trunc('minute', b)) / 60 - extract(epoch FROM date_trunc('minute', a)) / 60)::integer
        WHEN 'second' THEN floor(extract(epoch FROM date_trunc('second', b)) - extract(epoch FROM date_trunc('second', a)))::integer
        WHEN 'millisecond' THEN floor(extract(epoch FROM b - a) * 1000)::integer
        ELSE b::date - a::date    -- day, dayofyear, weekday
    END;
END $$;

-- ---------------------------------------------------------------------------------------------
-- NULL handling and conditions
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

-- IIF(condition, a, b): the condition is an ordinary boolean expression in PostgreSQL.
CREATE OR REPLACE FUNCTION iif(c boolean, a anycompatible, b anycompatible) RETURNS anycompatible
    LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN c THEN a ELSE b END $$;

-- ---------------------------------------------------------------------------------------------
-- Strings
-- ---------------------------------------------------------------------------------------------

-- LEN ignores trailing blanks, as in SQL Server.
CREATE OR REPLACE FUNCTION len(s text) RETURNS integer
    LANGUAGE sql IMMUTABLE AS $$ SELECT length(rtrim(s, ' ')) $$;

CREATE OR REPLACE FUNCTION replicate(s text, n integer) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN n < 0 THEN NULL ELSE repeat(s, n) END $$;

-- CHARINDEX(find, in [, start]): 1-based position, 0 when absent; case-insensitive. The search
-- runs under the deterministic collation "C" on lowered text, since PostgreSQL refuses strpos
-- under the stand-in's nondeterministic collation of text columns.
CREATE OR REPLACE FUNCTION charindex(f text, s text, st integer DEFAULT 1) RETURNS integer
    LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN f IS NULL OR s IS NULL THEN NULL
                WHEN strpos(lower(substr(s, greatest(st, 1))) COLLATE "C", lower(f) COLLATE "C") = 0 THEN 0
                ELSE strpos(lower(substr(s, greatest(st, 1))) COLLATE "C", lower(f) COLLATE "C") + greatest(st, 1) - 1 END $$;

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
-- FORMAT(value, format [, culture]) with .NET format strings. Dates take the custom date and time
-- patterns the project uses (yyyy, yy, MM, dd, HH, hh, mm, ss, tt); numbers take zero-padding
-- patterns such as '00' and the standard N<n> and F<n>. The culture is accepted and not used:
-- the patterns the project passes name every separator themselves.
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
        IF c = 'y' THEN
            r := r || CASE WHEN k <= 2 THEN to_char(d, 'YY') ELSE lpad(to_char(d, 'YYYY'), k, '0') END;
        ELSIF c = 'M' THEN
            r := r || CASE k WHEN 1 THEN to_char(d, 'FMMM') WHEN 2 THEN to_char(d, 'MM')
                             WHEN 3 THEN to_char(d, 'Mon') ELSE to_char(d, 'FMMonth') END;
        ELSIF c = 'd' THEN
            r := r || CASE k WHEN 1 THEN to_char(d, 'FMDD') WHEN 2 THEN to_char(d, 'DD')
                             WHEN 3 THEN to_char(d, 'Dy') ELSE to_char(d, 'FMDay') END;
        ELSIF c = 'H' THEN
            r := r || CASE WHEN k = 1 THEN to_char(d, 'FMHH24') ELSE to_char(d, 'HH24') END;
        ELSIF c = 'h' THEN
            r := r || CASE WHEN k = 1 THEN to_char(d, 'FMHH12') ELSE to_char(d, 'HH12') END;
        ELSIF c = 'm' THEN
            r := r || CASE WHEN k = 1 THEN to_char(d, 'FMMI') ELSE to_char(d, 'MI') END;
        ELSIF c = 's' THEN
            r := r || CASE WHEN k = 1 THEN to_char(d, 'FMSS') ELSE to_char(d, 'SS') END;
        ELSIF c = 'f' THEN
            r := r || substr(to_char(d, 'US'), 1, k);
        ELSIF c = 't' THEN
            r := r || CASE WHEN k = 1 THEN substr(to_char(d, 'AM'), 1, 1) ELSE to_char(d, 'AM') END;
        ELSIF c = '\' AND i < n THEN
            r := r || substr(f, i + 1, 1); k := 2;
        ELSIF c = '''' OR c = '"' THEN
            k := strpos(substr(f, i + 1) COLLATE "C", c COLLATE "C");
            IF k = 0 THEN k := n - i + 1; r := r || substr(f, i + 1);
            ELSE r := r || substr(f, i + 1, k - 1); k := k + 1; END IF;
        ELSE
            r := r || repeat(c, k);
        END IF;
        i := i + k;
    END LOOP;
    RETURN r;
END $$;

CREATE OR REPLACE FUNCTION sys.net_number_format(v numeric, f text) RETURNS text
    LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE d integer;
BEGIN
    IF v IS NULL OR f IS NULL THEN RETURN NULL; END IF;
    IF f ~ '^0+$' THEN
        RETURN CASE WHEN v < 0 THEN '-' ELSE '' END || lpad(abs(round(v))::text, length(f), '0');
    ELSIF f ~ '^0+\.0+$' THEN
        d := length(split_part(f, '.', 2));
        RETURN CASE WHEN v < 0 THEN '-' ELSE '' END
            || lpad(split_part(round(abs(v), d)::text, '.', 1), length(split_part(f, '.', 1)), '0')
            || '.' || split_part(round(abs(v), d)::text, '.', 2);
    ELSIF f ~* '^[NF][0-9]*$' THEN
        d := coalesce(nullif(substr(f, 2), '')::integer, 2);
        IF upper(substr(f, 1, 1)) = 'F' THEN RETURN round(v, d)::text; END IF;
        RETURN trim(to_char(round(v, d), 'FM999G999G999G999G999G990' || CASE WHEN d > 0 THEN 'D' || repeat('0', d) ELSE '' END));
    END IF;
    RETURN v::text;
END $$;

-- The pattern is read under collation "C" (the stand-in's text collation would make 'M' = 'm').
-- The pattern and culture are polymorphic, as in PostgreSQL's own format(text, VARIADIC "any"),
-- so that format('%s ...', ...) with a string first argument still resolves to PostgreSQL's.
CREATE OR REPLACE FUNCTION format(d timestamp, f anycompatible) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT sys.net_date_format(d, f::text COLLATE "C") $$;
CREATE OR REPLACE FUNCTION format(d timestamp, f anycompatible, culture anycompatible) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT sys.net_date_format(d, f::text COLLATE "C") $$;
CREATE OR REPLACE FUNCTION format(v numeric, f anycompatible) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT sys.net_number_format(v, f::text COLLATE "C") $$;
CREATE OR REPLACE FUNCTION format(v integer, f anycompatible) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT sys.net_number_format(v::numeric, f::text COLLATE "C") $$;

-- CONVERT(varchar, date, style) for the styles the project passes: 23 (yyyy-mm-dd), 103
-- (dd/mm/yyyy), 120 (yyyy-mm-dd hh:mi:ss) and 121; any other style gives the ODBC form (120).
CREATE OR REPLACE FUNCTION sys.convert_date_text(d timestamp, style integer) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE style
        WHEN 23 THEN to_char(d, 'YYYY-MM-DD')
        WHEN 103 THEN to_char(d, 'DD/MM/YYYY')
        WHEN 3 THEN to_char(d, 'DD/MM/YY')
        WHEN 112 THEN to_char(d, 'YYYYMMDD')
        WHEN 121 THEN to_char(d, 'YYYY-MM-DD HH24:MI:SS.MS')
        WHEN 108 THEN to_char(d, 'HH24:MI:SS')
        ELSE to_char(d, 'YYYY-MM-DD HH24:MI:SS')
    END $$;

-- ROUND(float, n): PostgreSQL has ROUND(numeric, n) only.
CREATE OR REPLACE FUNCTION round(v double precision, n integer) RETURNS double precision
    LANGUAGE sql IMMUTABLE AS $$ SELECT round(v::numeric, n)::double precision $$;

-- ---------------------------------------------------------------------------------------------
-- bit stored as boolean: comparisons with 0 and 1 (WHERE Activo = 1) as SQL Server allows.
-- ---------------------------------------------------------------------------------------------
CREATE OR REPLACE FUNCTION sys.bool_eq_int(a boolean, b integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT a = (b <> 0) $$;
CREATE OR REPLACE FUNCTION sys.int_eq_bool(a integer, b boolean) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT (a <> 0) = b $$;
CREATE OR REPLACE FUNCTION sys.bool_ne_int(a boolean, b integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT a <> (b <> 0) $$;
CREATE OR REPLACE FUNCTION sys.int_ne_bool(a integer, b boolean) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS $$ SELECT (a <> 0) <> b $$;
DO $$ BEGIN
    IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '=' AND oprleft = 'boolean'::regtype AND oprright = 'integer'::regtype) THEN
        CREATE OPERATOR = (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = sys.bool_eq_int, COMMUTATOR = =, NEGATOR = <>);
        CREATE OPERATOR = (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = sys.int_eq_bool, COMMUTATOR = =, NEGATOR = <>);
        CREATE OPERATOR <> (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = sys.bool_ne_int, COMMUTATOR = <>, NEGATOR = =);
        CREATE OPERATOR <> (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = sys.int_ne_bool, COMMUTATOR = <>, NEGATOR = =);
    END IF;
    -- SET Activo = 0 and VALUES (1) into a bit column: allow integer to boolean on assignment
    -- (PostgreSQL ships this cast as explicit only). pg_cast is per database, so this touches
    -- only the stand-in's own database, and needs the superuser the stand-in connects as.
    IF (SELECT rolsuper FROM pg_roles WHERE rolname = current_user) THEN
        UPDATE pg_cast SET castcontext = 'a'
         WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype;
    END IF;
END $$;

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
            FOREACH dst IN ARRAY ARRAY['smallint', 'integer', 'bigint', 'numeric', 'double precision', 'timestamp', 'date'] LOOP
                IF NOT EXISTS (SELECT 1 FROM pg_cast WHERE castsource = src::regtype AND casttarget = dst::regtype) THEN
                    EXECUTE pg_catalog.format('CREATE CAST (%s AS %s) WITH INOUT AS ASSIGNMENT', src, dst);
                END IF;
            END LOOP;
        END LOOP;
    END IF;
END $$;

-- ---------------------------------------------------------------------------------------------
-- Catalog: sys.objects, sys.tables, sys.columns, sysobjects, OBJECT_ID, IDENT_CURRENT.
-- Tables and views come from pg_class (schema public and this session's temp schema).
-- Procedures and triggers, which the stand-in keeps as T-SQL text, come from sys.tsql_modules.
-- ---------------------------------------------------------------------------------------------

-- Procedures ('P') and triggers ('TR') that the stand-in stores; parent_table names a trigger's
-- table. The id column gives them object ids apart from pg_class oids (negative numbers).
CREATE TABLE IF NOT EXISTS sys.tsql_modules (
    id          serial PRIMARY KEY,
    name        citext NOT NULL UNIQUE,
    type        citext NOT NULL,            -- 'P' procedure, 'TR' trigger, 'FN' function
    parent_table citext NULL,               -- for triggers: the table it is on
    definition  text NOT NULL,              -- the CREATE statement as sent
    is_disabled boolean NOT NULL DEFAULT false,
    created     timestamp NOT NULL DEFAULT localtimestamp
);

-- Strips a leading database/schema qualifier and brackets: '[dbo].[SAPROD_10]' -> 'SAPROD_10',
-- 'tempdb..#t' -> '#t'.
CREATE OR REPLACE FUNCTION sys.bare_name(n text) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$
    SELECT replace(replace(regexp_replace(n COLLATE "C", '^.*\.', ''), '[', ''), ']', '') $$;

CREATE OR REPLACE VIEW sys.objects AS
    SELECT c.relname::text COLLATE ci AS name,
           c.oid::bigint::integer AS object_id,
           (CASE WHEN c.relkind = 'v' THEN 'V' ELSE 'U' END)::text COLLATE ci AS type,
           (CASE WHEN c.relkind = 'v' THEN 'VIEW' ELSE 'USER_TABLE' END)::text COLLATE ci AS type_desc,
           0 AS parent_object_id,
           1 AS schema_id,
           localtimestamp AS create_date,
           localtimestamp AS modify_date
      FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
     WHERE c.relkind IN ('r', 'p', 'v', 'm')
       AND (s.nspname = 'public' OR s.oid = pg_my_temp_schema())
    UNION ALL
    SELECT m.name::text COLLATE ci, -m.id, m.type::text COLLATE ci,
           (CASE upper(m.type) WHEN 'P' THEN 'SQL_STORED_PROCEDURE' WHEN 'TR' THEN 'SQL_TRIGGER' ELSE 'SQL_SCALAR_FUNCTION' END)::text COLLATE ci,
           coalesce((SELECT c.oid::bigint::integer FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
                      WHERE lower(c.relname) = lower(m.parent_table) AND s.nspname = 'public' LIMIT 1), 0),
           1, m.created, m.created
      FROM sys.tsql_modules m;

CREATE OR REPLACE VIEW sys.tables AS
    SELECT name, object_id, type, type_desc, schema_id, create_date, modify_date
      FROM sys.objects WHERE upper(type) = 'U';

CREATE OR REPLACE VIEW sys.views AS
    SELECT name, object_id, type, type_desc, schema_id, create_date, modify_date
      FROM sys.objects WHERE upper(type) = 'V';

CREATE OR REPLACE VIEW sys.columns AS
    SELECT a.attrelid::bigint::integer AS object_id,
           a.attname::text COLLATE ci AS name,
           a.attnum::integer AS column_id,
           a.atttypid::bigint::integer AS system_type_id,
           (NOT a.attnotnull) AS is_nullable,
           (a.attidentity <> '' OR coalesce(pg_get_expr(d.adbin, d.adrelid), '') LIKE 'nextval(%') AS is_identity
      FROM pg_attribute a
      JOIN pg_class c ON c.oid = a.attrelid
      JOIN pg_namespace s ON s.oid = c.relnamespace
      LEFT JOIN pg_attrdef d ON d.adrelid = a.attrelid AND d.adnum = a.attnum
     WHERE a.attnum > 0 AND NOT a.attisdropped
       AND c.relkind IN ('r', 'p', 'v', 'm')
       AND (s.nspname = 'public' OR s.oid = pg_my_temp_schema());

-- Old-style catalog, read as "sysobjects WHERE name='...' and type='tr'".
CREATE OR REPLACE VIEW public.sysobjects AS
    SELECT name, object_id AS id, type AS xtype, type, parent_object_id AS parent_obj, create_date AS crdate
      FROM sys.objects;

-- OBJECT_ID('dbo.X') and OBJECT_ID('X', 'U'): the object id, or NULL when there is none.
-- '#x' names a temporary table of this session.
CREATE OR REPLACE FUNCTION object_id(n text, t text DEFAULT NULL) RETURNS integer
    LANGUAGE sql STABLE AS $$
    SELECT o.object_id FROM sys.objects o
     WHERE lower(o.name) = lower(sys.bare_name(n))
       AND (t IS NULL OR upper(o.type) = upper(trim(t))
            OR (upper(trim(t)) = 'U' AND upper(o.type) = 'U'))
     ORDER BY o.object_id LIMIT 1 $$;

CREATE OR REPLACE FUNCTION sys.object_id(n text, t text DEFAULT NULL) RETURNS integer
    LANGUAGE sql STABLE AS $$ SELECT public.object_id(n, t) $$;

CREATE OR REPLACE FUNCTION object_name(id integer) RETURNS text
    LANGUAGE sql STABLE AS $$ SELECT name::text FROM sys.objects WHERE object_id = id LIMIT 1 $$;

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
