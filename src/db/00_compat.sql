-- T-SQL compatibility for the EVREREX database in PostgreSQL 15: the generic pieces that let the
-- program's T-SQL, handed over by the SQL Server stand-in, behave as SQL Server would. Applied
-- first, as the database owner (a superuser, for the casts on built-in types).

-- 1. SQL Server converts text to a number or a date where the other side needs it. The program
--    sends most values as text (AddWithValue of a String, dates as 'yyyy-mm-dd'), also into
--    integer, numeric and datetime columns, so text is stored into them by assignment ...
CREATE CAST (text AS integer) WITH INOUT AS ASSIGNMENT;
CREATE CAST (varchar AS integer) WITH INOUT AS ASSIGNMENT;
CREATE CAST (text AS numeric) WITH INOUT AS ASSIGNMENT;
CREATE CAST (varchar AS numeric) WITH INOUT AS ASSIGNMENT;
CREATE CAST (text AS timestamp) WITH INOUT AS ASSIGNMENT;
CREATE CAST (varchar AS timestamp) WITH INOUT AS ASSIGNMENT;

-- ... and compared with them: the text side is converted to the other side's type, as SQL
--    Server does (integer, numeric and datetime rank above varchar there).
CREATE FUNCTION tsql_cmp(a integer, b text) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT btint4cmp(a, b::integer) $$;
CREATE FUNCTION tsql_cmp(a text, b integer) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT btint4cmp(a::integer, b) $$;
CREATE FUNCTION tsql_cmp(a numeric, b text) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT numeric_cmp(a, b::numeric) $$;
CREATE FUNCTION tsql_cmp(a text, b numeric) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT numeric_cmp(a::numeric, b) $$;
CREATE FUNCTION tsql_cmp(a timestamp, b text) RETURNS integer LANGUAGE sql STABLE STRICT
    AS $$ SELECT timestamp_cmp(a, b::timestamp) $$;
CREATE FUNCTION tsql_cmp(a text, b timestamp) RETURNS integer LANGUAGE sql STABLE STRICT
    AS $$ SELECT timestamp_cmp(a::timestamp, b) $$;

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
            EXECUTE format('CREATE FUNCTION tsql_%s(a %s, b %s) RETURNS boolean LANGUAGE sql %s STRICT '
                           'AS $f$ SELECT tsql_cmp(a, b) %s $f$',
                           op[1], pair[1], pair[2],
                           CASE WHEN 'timestamp' = ANY (pair) THEN 'STABLE' ELSE 'IMMUTABLE' END, op[3]);
            EXECUTE format('CREATE OPERATOR %s (LEFTARG = %s, RIGHTARG = %s, FUNCTION = tsql_%s)',
                           op[2], pair[1], pair[2], op[1]);
        END LOOP;
    END LOOP;
END
$$;

-- 2. '+' joins strings in T-SQL (NULL + 'x' is NULL, as with ||).
CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = textcat);

-- 3. The T-SQL functions the program's SQL uses that PostgreSQL lacks.
CREATE FUNCTION isnull(a anycompatible, b anycompatible) RETURNS anycompatible
    LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, b) $$;

CREATE FUNCTION getdate() RETURNS timestamp LANGUAGE sql STABLE
    AS $$ SELECT localtimestamp(3) $$;

-- YEAR(), MONTH(), DAY() of a datetime, or of a date sent as text.
CREATE FUNCTION year(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT extract(year FROM d)::integer $$;
CREATE FUNCTION month(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT extract(month FROM d)::integer $$;
CREATE FUNCTION day(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT extract(day FROM d)::integer $$;
CREATE FUNCTION year(d text) RETURNS integer LANGUAGE sql STABLE STRICT
    AS $$ SELECT year(CASE WHEN d ~ '^\s*\d{4}\s*$' THEN trim(d) || '-01-01' ELSE d END::timestamp) $$;
CREATE FUNCTION month(d text) RETURNS integer LANGUAGE sql STABLE STRICT
    AS $$ SELECT month(CASE WHEN d ~ '^\s*\d{4}\s*$' THEN trim(d) || '-01-01' ELSE d END::timestamp) $$;
CREATE FUNCTION day(d text) RETURNS integer LANGUAGE sql STABLE STRICT
    AS $$ SELECT day(CASE WHEN d ~ '^\s*\d{4}\s*$' THEN trim(d) || '-01-01' ELSE d END::timestamp) $$;

-- STR(number[, length]): the number rounded to a whole number, right-aligned in length
-- characters (10 by default); '*' x length when it does not fit.
CREATE FUNCTION str(x numeric, len integer DEFAULT 10) RETURNS varchar LANGUAGE sql IMMUTABLE STRICT
    AS $$ SELECT CASE WHEN length(round(x)::text) > len THEN repeat('*', len)
                      ELSE lpad(round(x)::text, len) END $$;
