-- The scalar functions the program's SQL calls as dbo.X(...) (the stand-in drops "dbo."), and the
-- procedure UPDATE_PS_LOV_MASTER that CHG_MY uses to store the accounting period they read.

-- UPDATE_PS_LOV_MASTER: CHG_MY saves the current accounting period with it, twice per save:
-- ('SYSDATA', NULL, 'CURRENT_MONTH', month text) and ('SYSDATA', NULL, 'CURRENT_YEAR', year
-- text). The item is kept in CS_LOV_MASTER as PARAM = item name, VALUE = the text as sent.
CREATE FUNCTION update_ps_lov_master(p_type text, p_subtype text, p_item_name text,
                                     p_item_value text, p_user_id text)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO CS_LOV_MASTER (PARAM, VALUE) VALUES (p_item_name, p_item_value)
    ON CONFLICT (PARAM) DO UPDATE SET VALUE = excluded.VALUE;
$$;

-- GET_CURRENT_MONTH() / GET_CURRENT_year(): the accounting month and year that
-- generalModule.GetACCMonthYear reads into the Integer ACC_MONTH / ACC_YEAR. They come from what
-- UPDATE_PS_LOV_MASTER stored; without a stored value, today's month and year.
CREATE FUNCTION get_current_month() RETURNS integer LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT nullif(trim(VALUE), '')::integer FROM CS_LOV_MASTER
                     WHERE PARAM = 'CURRENT_MONTH'),
                    extract(month FROM current_date)::integer);
$$;

CREATE FUNCTION get_current_year() RETURNS integer LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT nullif(trim(VALUE), '')::integer FROM CS_LOV_MASTER
                     WHERE PARAM = 'CURRENT_YEAR'),
                    extract(year FROM current_date)::integer);
$$;

-- ISYEARMONTH_LOCKED(year, month): 'Y' when that purchase/AP month is locked, i.e. its
-- PS_YEARMONTH_LOCK row has LOCK_FLAG '*' (as PSP02 reads it), else 'N'. IsYearMonthLock sends
-- two integers; the text and numeric forms take the same values sent otherwise.
CREATE FUNCTION isyearmonth_locked(p_year integer, p_month integer) RETURNS varchar
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM PS_YEARMONTH_LOCK
                             WHERE YEAR = p_year AND MONTH = p_month AND LOCK_FLAG = '*')
                THEN 'Y' ELSE 'N' END;
$$;

CREATE FUNCTION isyearmonth_locked(p_year text, p_month text) RETURNS varchar
LANGUAGE sql STABLE AS $$
    SELECT isyearmonth_locked(nullif(trim(p_year), '')::integer, nullif(trim(p_month), '')::integer);
$$;

CREATE FUNCTION isyearmonth_locked(p_year numeric, p_month numeric) RETURNS varchar
LANGUAGE sql STABLE AS $$
    SELECT isyearmonth_locked(p_year::integer, p_month::integer);
$$;

-- ISYEARMONTH_LOCKED_STORE(date): 'Y' when the store month of that date is locked, i.e. its
-- PS_STORE_YEARMONTH_LOCK row (written by STR29's month-end run, edited in STP00) has LOCK_FLAG
-- '*', else 'N'. IsYearMonthLock_Store sends the date as 'yyyy-mm-dd' text; blank is no date.
CREATE FUNCTION isyearmonth_locked_store(p_date timestamp) RETURNS varchar
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM PS_STORE_YEARMONTH_LOCK
                             WHERE YEAR = extract(year FROM p_date)
                               AND MONTH = extract(month FROM p_date) AND LOCK_FLAG = '*')
                THEN 'Y' ELSE 'N' END;
$$;

CREATE FUNCTION isyearmonth_locked_store(p_date text) RETURNS varchar
LANGUAGE sql STABLE AS $$
    SELECT isyearmonth_locked_store(nullif(trim(p_date), '')::timestamp);
$$;

-- IS_CHAR(object no): '1' when the withdrawal's OBJECT_NO starts with a letter (a prefix that
-- belongs to the receipt's REFNO, so every later SUBSTRING position shifts by one), '0' when it
-- starts with the year digits (STP04.2.vb, STP04.3.vb).
CREATE FUNCTION is_char(p text) RETURNS varchar LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN left(p, 1) ~ '^[^0-9[:space:]]' THEN '1' ELSE '0' END;
$$;

-- kk_fn_UTIL_IsINT(x): x as an integer when it is one, NULL otherwise. STP16.3.vb keeps the
-- PS_REQUEST_ITEM rows whose SUBITEM (e.g. '3.01') is not a whole number: "... IS NULL".
CREATE FUNCTION kk_fn_util_isint(p text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN p ~ '^\s*[-+]?[0-9]{1,9}\s*$' THEN trim(p)::integer END;
$$;

-- Stored-procedure parameters arrive as text (AddWithValue of a String): these read them.
-- A text value: trimmed, blank = NULL.
CREATE OR REPLACE FUNCTION param_txt(p text) RETURNS varchar LANGUAGE sql IMMUTABLE AS $$
    SELECT nullif(trim(p), '')
$$;

-- A number ('' or NULL = NULL; thousands separators dropped).
CREATE OR REPLACE FUNCTION param_num(p text) RETURNS numeric LANGUAGE sql IMMUTABLE AS $$
    SELECT nullif(replace(trim(p), ',', ''), '')::numeric
$$;

-- A whole number (a year, a month).
CREATE OR REPLACE FUNCTION param_int(p text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
    SELECT nullif(trim(p), '')::integer
$$;

-- A date sent as 'yyyy-mm-dd' text.
CREATE OR REPLACE FUNCTION param_date(p text) RETURNS timestamp LANGUAGE sql STABLE AS $$
    SELECT nullif(trim(p), '')::timestamp
$$;

-- The time of day as the forms show it (HH24:MI:SS), for tables that keep it as text.
CREATE OR REPLACE FUNCTION time_of_day() RETURNS varchar LANGUAGE sql STABLE AS $$
    SELECT to_char(localtimestamp, 'HH24:MI:SS')
$$;
