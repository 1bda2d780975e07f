-- SQL Server stand-in over PostgreSQL, written for this program: the T-SQL behaviours its rewritten statements lean
-- on, made in schema tds of each database (./start applies it; the stand-in connects with search_path public, tds).
-- A function here is chosen by the type of its argument, as T-SQL decides by the type of the value.
CREATE SCHEMA IF NOT EXISTS tds;

-- '+' between strings concatenates (a NULL side gives NULL); numbers keep PostgreSQL's own '+'.
DO $$
BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator o JOIN pg_namespace n ON n.oid = o.oprnamespace
                 WHERE n.nspname = 'tds' AND o.oprname = '+' AND o.oprleft = 'text'::regtype AND o.oprright = 'text'::regtype) THEN
    CREATE OPERATOR tds.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = pg_catalog.textcat);
  END IF;
END $$;

-- CONVERT(varchar(n), x, style): dates by style (0 mon dd yyyy hh:miAM, 103 dd/mm/yyyy, 108 hh:mi:ss,
-- 20/120 yyyy-mm-dd hh:mi:ss); a string stays as it is; numbers as text.
CREATE OR REPLACE FUNCTION tds.to_varchar(x timestamp, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE style
    WHEN 103 THEN to_char(x, 'DD/MM/YYYY')
    WHEN 3 THEN to_char(x, 'DD/MM/YY')
    WHEN 108 THEN to_char(x, 'HH24:MI:SS')
    WHEN 8 THEN to_char(x, 'HH24:MI:SS')
    WHEN 120 THEN to_char(x, 'YYYY-MM-DD HH24:MI:SS')
    WHEN 20 THEN to_char(x, 'YYYY-MM-DD HH24:MI:SS')
    WHEN 112 THEN to_char(x, 'YYYYMMDD')
    ELSE to_char(x, 'Mon ') || lpad(to_char(x, 'FMDD'), 2) || to_char(x, ' YYYY ') || lpad(to_char(x, 'FMHH12:MI'), 5) || to_char(x, 'AM')
  END $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x date, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT tds.to_varchar(x::timestamp, style) $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x timestamptz, style integer) RETURNS text LANGUAGE sql STABLE AS $$
  SELECT tds.to_varchar(x::timestamp, style) $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x text, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT x $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x integer, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT x::text $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x bigint, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT x::text $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x numeric, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT x::text $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x double precision, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT x::text $$;
CREATE OR REPLACE FUNCTION tds.to_varchar(x boolean, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN x THEN '1' ELSE '0' END $$;

-- CONVERT(datetime, x, style): text read by style (103 dd/mm/yyyy; others as ISO yyyy-mm-dd [hh:mi:ss]);
-- an empty string is 1900-01-01 as in SQL Server; dates stay dates.
CREATE OR REPLACE FUNCTION tds.to_datetime(x text, style integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE
    WHEN btrim(x) = '' THEN timestamp '1900-01-01'
    WHEN style IN (103, 3) THEN to_timestamp(x, 'DD/MM/YYYY HH24:MI:SS')::timestamp
    ELSE x::timestamp
  END $$;
CREATE OR REPLACE FUNCTION tds.to_datetime(x timestamp, style integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT x $$;
CREATE OR REPLACE FUNCTION tds.to_datetime(x date, style integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT x::timestamp $$;
CREATE OR REPLACE FUNCTION tds.to_datetime(x timestamptz, style integer) RETURNS timestamp LANGUAGE sql STABLE AS $$
  SELECT x::timestamp $$;

-- CONVERT(int, x): text as a whole number ('' is 0), numbers truncated toward zero.
CREATE OR REPLACE FUNCTION tds.to_int(x text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN btrim(x) = '' THEN 0 ELSE btrim(x)::integer END $$;
CREATE OR REPLACE FUNCTION tds.to_int(x integer) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT x $$;
CREATE OR REPLACE FUNCTION tds.to_int(x bigint) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT x::integer $$;
CREATE OR REPLACE FUNCTION tds.to_int(x numeric) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT trunc(x)::integer $$;
CREATE OR REPLACE FUNCTION tds.to_int(x double precision) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT trunc(x)::integer $$;
CREATE OR REPLACE FUNCTION tds.to_int(x boolean) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN x THEN 1 ELSE 0 END $$;

-- STR(x[, length]): x rounded to a whole number, right-aligned in length characters (* when it does not fit).
CREATE OR REPLACE FUNCTION tds.str(x double precision, len integer DEFAULT 10) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN length(round(x)::bigint::text) > len THEN repeat('*', len) ELSE lpad(round(x)::bigint::text, len) END $$;
