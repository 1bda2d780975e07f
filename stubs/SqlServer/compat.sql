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
-- an empty string is 1900-01-01 and a bare year its 1 January, as in SQL Server; dates stay dates.
CREATE OR REPLACE FUNCTION tds.to_datetime(x text, style integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE
    WHEN btrim(x) = '' THEN timestamp '1900-01-01'
    WHEN style IN (103, 3) THEN to_timestamp(x, 'DD/MM/YYYY HH24:MI:SS')::timestamp
    WHEN btrim(x) ~ '^[0-9]{4}$' THEN make_timestamp(btrim(x)::integer, 1, 1, 0, 0, 0)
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

-- SQL Server converts text to a number or a date where the other side needs it. The program
--    sends most values as text (AddWithValue of a String, dates as 'yyyy-mm-dd'), also into
--    integer, numeric and datetime columns, so text is stored into them by assignment; an empty
--    string is 0, or 1900-01-01 for a date, as in SQL Server ...
CREATE FUNCTION tds.tsql_num(x text) RETURNS text LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT CASE WHEN btrim(x) = '' THEN '0' ELSE x END $$;
CREATE FUNCTION tds.text_integer(x text) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT int4in(textout(tds.tsql_num(x))) $$;
CREATE FUNCTION tds.text_numeric(x text) RETURNS numeric LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT numeric_in(textout(tds.tsql_num(x)), 0, -1) $$;
CREATE FUNCTION tds.text_timestamp(x text) RETURNS timestamp LANGUAGE sql STABLE STRICT
    AS $$ SELECT CASE WHEN btrim(x) = '' THEN timestamp '1900-01-01' ELSE timestamp_in(textout(x), 0, -1) END $$;
CREATE CAST (text AS integer) WITH FUNCTION tds.text_integer(text) AS ASSIGNMENT;
CREATE CAST (varchar AS integer) WITH FUNCTION tds.text_integer(text) AS ASSIGNMENT;
CREATE CAST (text AS numeric) WITH FUNCTION tds.text_numeric(text) AS ASSIGNMENT;
CREATE CAST (varchar AS numeric) WITH FUNCTION tds.text_numeric(text) AS ASSIGNMENT;
CREATE CAST (text AS timestamp) WITH FUNCTION tds.text_timestamp(text) AS ASSIGNMENT;
CREATE CAST (varchar AS timestamp) WITH FUNCTION tds.text_timestamp(text) AS ASSIGNMENT;

-- ... and compared with them: the text side is converted to the other side's type, as SQL
--    Server does (integer, numeric and datetime rank above varchar there).
CREATE FUNCTION tds.tsql_cmp(a integer, b text) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT btint4cmp(a, tds.tsql_num(b)::integer) $$;
CREATE FUNCTION tds.tsql_cmp(a text, b integer) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT btint4cmp(tds.tsql_num(a)::integer, b) $$;
CREATE FUNCTION tds.tsql_cmp(a numeric, b text) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT numeric_cmp(a, tds.tsql_num(b)::numeric) $$;
CREATE FUNCTION tds.tsql_cmp(a text, b numeric) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT numeric_cmp(tds.tsql_num(a)::numeric, b) $$;
CREATE FUNCTION tds.tsql_cmp(a timestamp, b text) RETURNS integer LANGUAGE sql STABLE STRICT
    AS $$ SELECT timestamp_cmp(a, tds.to_datetime(b, 0)) $$;
CREATE FUNCTION tds.tsql_cmp(a text, b timestamp) RETURNS integer LANGUAGE sql STABLE STRICT
    AS $$ SELECT timestamp_cmp(tds.to_datetime(a, 0), b) $$;

DO $$
DECLARE
    pair text[];
    op text[];
BEGIN
    FOREACH pair SLICE 1 IN ARRAY ARRAY[['integer','text'],['text','integer'],
                                        ['numeric','text'],['text','numeric'],
                                        ['timestamp','text'],['text','timestamp']] LOOP
        FOREACH op SLICE 1 IN ARRAY ARRAY[['eq','=','= 0'],['ne','<>','<> 0'],['lt','<','< 0'],
                                          ['gt','>','> 0'],['le','<=','<= 0'],['ge','>=','>= 0']] LOOP
            EXECUTE format('CREATE FUNCTION tds.tsql_%s(a %s, b %s) RETURNS boolean LANGUAGE sql %s STRICT '
                           'AS $f$ SELECT tds.tsql_cmp(a, b) %s $f$',
                           op[1], pair[1], pair[2],
                           CASE WHEN 'timestamp' = ANY (pair) THEN 'STABLE' ELSE 'IMMUTABLE' END, op[3]);
            EXECUTE format('CREATE OPERATOR tds.%s (LEFTARG = %s, RIGHTARG = %s, FUNCTION = tds.tsql_%s)',
                           op[2], pair[1], pair[2], op[1]);
        END LOOP;
    END LOOP;
END
$$;
