-- Stored procedures of the store-transaction screens (STP01, STP02, STP03, STP06, STP07, STP08S,
-- STP11, STP11_1, STP13, STP16, and the hidden STP04, STP05, STP07_OLD) as PostgreSQL functions
-- under the callers' names and parameter names (called in named notation; every parameter DEFAULT
-- NULL; OUTPUT parameters are INOUT). Values the forms send as text are converted here: blank is
-- NULL, dates come as 'yyyy-mm-dd' (ThDate2DBDate), numbers may carry thousands separators. Flags
-- hold '*' or NULL. An error raises, so a caller inside a SqlTransaction rolls the whole save back.
-- The store month lock is checked by the forms themselves, not here.
--
-- How the store flow hangs together (worked out from the forms):
--   STP01  goods receipt: PS_RECEIVE lines under REFNO = MMDD + three digits within a YEAR; a line
--          taken against a purchase request (IP_NO + IP_ITEM) adds its PQTY to PS_REQUEST.RCV_QTY.
--   STP02  gives receipt lines their product code (PCODE, and its account code).
--   STP03  posts a day's receipts to stock itself (SQL in the form); STP03_EXEC_1 records the run
--          in PS_CALENDAR (three run slots per process date, shown by STP03 and CALENDAR).
--   STP06  general supplies issued from stock (PS_WITHDRAW, ISSUE_TYPE '3'): each line takes its
--          ISSUE_QTY off PS_STOCK_REMAIN.STOCK_QTY of the year; deleting a line gives it back.
--   STP07  personal items (PS_PERSON_STUFF, one row per piece, GCODE '1300' = in the store):
--          a withdrawal is a PS_WITHDRAW row (ISSUE_TYPE '4') plus a PS_WITHDRAW_TRACKING row
--          (STATUS WITHDRAW -> RETURN / DAMAGE / LOSS, or CANCEL); the piece goes to the employee
--          and comes back to GCODE '1300' on return. STP08S returns / un-returns the same way.
--   Withdrawal numbers (PS_WITHDRAW.REFNO) are MMDD of the issue date + the issue type digit +
--   three digits, unique within the YEAR over all types (the forms' mask [A-Z0-9][0-9]{6,7}).

------------------------------------------------------------------------------------------------
-- Conversions of the text the forms send.

CREATE FUNCTION stp56_int(p text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
    SELECT round(param_num(p))::integer;
$$;

-- The order of a receipt line's ITEM: '1'..'9', then 'A' for the tenth (STP01's numbering), then
-- '11', '12' ...
CREATE FUNCTION stp56_item_no(p text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN trim(p) = 'A' THEN 10 WHEN trim(p) ~ '^[0-9]{1,6}$' THEN trim(p)::integer END;
$$;

-- The next withdrawal number of a year and issue date for an issue type (see the top).
CREATE FUNCTION stp56_next_withdraw_no(p_year integer, p_date timestamp, p_type text)
RETURNS varchar LANGUAGE plpgsql AS $$
DECLARE
    v_pre text := to_char(p_date, 'MMDD') || coalesce(param_txt(p_type), '0');
    v_last integer;
BEGIN
    IF p_year IS NULL OR p_date IS NULL THEN
        RAISE EXCEPTION 'A withdrawal number needs the year and the issue date';
    END IF;
    PERFORM pg_advisory_xact_lock(hashtext('STP56_WITHDRAW_NO'));
    SELECT max(substr(REFNO, 6)::integer) INTO v_last
      FROM (SELECT REFNO FROM PS_WITHDRAW WHERE YEAR = p_year
            UNION ALL
            SELECT REFNO FROM PS_WITHDRAW_TRACKING WHERE YEAR = p_year) W
     WHERE REFNO LIKE v_pre || '%' AND substr(REFNO, 6) ~ '^[0-9]{3}$';
    IF coalesce(v_last, 0) >= 999 THEN
        RAISE EXCEPTION 'No withdrawal number left for % in %', v_pre, p_year;
    END IF;
    RETURN v_pre || lpad((coalesce(v_last, 0) + 1)::text, 3, '0');
END
$$;

-- The next return number (PS_WITHDRAW_TRACKING.RETURN_NO): yymmdd of the return date + three
-- digits, so that the highest number is the latest (STP07 shows the top one).
CREATE FUNCTION stp56_next_return_no(p_date timestamp) RETURNS varchar LANGUAGE plpgsql AS $$
DECLARE
    v_pre text := to_char(coalesce(p_date, localtimestamp), 'YYMMDD');
    v_last integer;
BEGIN
    PERFORM pg_advisory_xact_lock(hashtext('STP56_RETURN_NO'));
    SELECT max(substr(RETURN_NO, 7)::integer) INTO v_last FROM PS_WITHDRAW_TRACKING
     WHERE RETURN_NO LIKE v_pre || '%' AND substr(RETURN_NO, 7) ~ '^[0-9]{3}$';
    IF coalesce(v_last, 0) >= 999 THEN
        RAISE EXCEPTION 'No return number left for %', v_pre;
    END IF;
    RETURN v_pre || lpad((coalesce(v_last, 0) + 1)::text, 3, '0');
END
$$;

-- A stock line's quantity of a year goes down by p_qty (up when negative).
CREATE FUNCTION stp56_stock_take(p_pcode text, p_year integer, p_qty numeric, p_user_id text)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF coalesce(p_qty, 0) = 0 OR p_pcode IS NULL THEN
        RETURN;
    END IF;
    UPDATE PS_STOCK_REMAIN
       SET STOCK_QTY = coalesce(STOCK_QTY, 0) - p_qty, USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE PCODE = p_pcode AND YEAR = p_year;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Product % has no stock record for %', p_pcode, p_year;
    END IF;
END
$$;

-- A purchase-request line's received quantity goes up by p_qty (down when negative).
CREATE FUNCTION stp56_request_receive(p_ip_no text, p_item text, p_qty numeric) RETURNS void
LANGUAGE sql AS $$
    UPDATE PS_REQUEST SET RCV_QTY = coalesce(RCV_QTY, 0) + p_qty
     WHERE IP_NO = param_txt(p_ip_no) AND ITEM = stp56_int(p_item) AND coalesce(p_qty, 0) <> 0;
$$;

-- Closes a personal item's open withdrawal (tracking row) as returned: STATUS RETURN, DAMAGE or
-- LOSS, with the return date and a new return number. p_refno NULL = its latest open one.
CREATE FUNCTION stp56_close_tracking(p_object_no text, p_refno text, p_year integer,
    p_damage_flag text, p_loss_flag text, p_return_date timestamp, p_user_id text)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE
    v_count integer;
BEGIN
    UPDATE PS_WITHDRAW_TRACKING T
       SET STATUS = CASE WHEN param_txt(p_damage_flag) = '*' THEN 'DAMAGE'
                         WHEN param_txt(p_loss_flag) = '*' THEN 'LOSS' ELSE 'RETURN' END,
           RETURN_DATE = coalesce(p_return_date, localtimestamp(0)),
           RETURN_NO = stp56_next_return_no(p_return_date),
           USER_ID = p_user_id, UPDATE_TIME = localtimestamp
     WHERE T.OBJECT_NO = p_object_no AND T.STATUS = 'WITHDRAW'
       AND (p_refno IS NULL OR (T.REFNO = p_refno AND T.YEAR = p_year));
    GET DIAGNOSTICS v_count = ROW_COUNT;
    RETURN v_count;
END
$$;

------------------------------------------------------------------------------------------------
-- STP01: goods receipt (PS_RECEIVE).

-- STP01_GEN_SEQUENCE: the next receipt number of a day: MMDD + three digits, unique in the year
-- (the form's mask; STP01 shows the highest one of the day as the last number).
CREATE FUNCTION stp01_gen_sequence(p_date text DEFAULT NULL, p_month text DEFAULT NULL,
    p_year text DEFAULT NULL, INOUT o_refno text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := stp56_int(p_year);
    v_pre text := lpad(trim(p_month), 2, '0') || lpad(trim(p_date), 2, '0');
    v_last integer;
BEGIN
    IF v_year IS NULL OR stp56_int(p_month) IS NULL OR stp56_int(p_date) IS NULL THEN
        RAISE EXCEPTION 'STP01_GEN_SEQUENCE: the receipt date is required';
    END IF;
    PERFORM pg_advisory_xact_lock(hashtext('STP01_GEN_SEQUENCE'));
    SELECT max(substr(REFNO, 5)::integer) INTO v_last FROM PS_RECEIVE
     WHERE YEAR = v_year AND REFNO LIKE v_pre || '%' AND substr(REFNO, 5) ~ '^[0-9]{3}$';
    IF coalesce(v_last, 0) >= 999 THEN
        RAISE EXCEPTION 'STP01_GEN_SEQUENCE: no receipt number left for %/%', p_date, p_month;
    END IF;
    o_refno := v_pre || lpad((coalesce(v_last, 0) + 1)::text, 3, '0');
END
$$;

-- STP01_SAVE: one receipt line with the receipt's header values. The form numbers its lines 1..n
-- again after removing one (whose row STP01_CANCEL deleted first), so line n is the stored row n,
-- else the next stored row above n (renumbered to n), else a new row. A line taken against a
-- request moves its quantity from the request line it had (if any) to the one it has now.
CREATE FUNCTION stp01_save(p_year text DEFAULT NULL, p_refno text DEFAULT NULL,
    p_item text DEFAULT NULL, p_invdate text DEFAULT NULL, p_invno text DEFAULT NULL,
    p_vcode text DEFAULT NULL, p_pname text DEFAULT NULL, p_psize text DEFAULT NULL,
    p_pqty text DEFAULT NULL, p_bamt text DEFAULT NULL, p_percent text DEFAULT NULL,
    p_gcode text DEFAULT NULL, p_punit text DEFAULT NULL, p_orderno text DEFAULT NULL,
    p_order_item text DEFAULT NULL, p_month text DEFAULT NULL, p_cash_flag text DEFAULT NULL,
    p_pamt text DEFAULT NULL, p_pprc text DEFAULT NULL, p_remain_qty text DEFAULT NULL,
    p_stamp_no text DEFAULT NULL, p_trans_no text DEFAULT NULL, p_oldorder text DEFAULT NULL,
    p_oldorderitem text DEFAULT NULL, p_oldpqty text DEFAULT NULL, p_ip_no text DEFAULT NULL,
    p_old_ip_no text DEFAULT NULL, p_pcode text DEFAULT NULL, p_serial text DEFAULT NULL,
    p_user_id text DEFAULT NULL, INOUT out_ref_no text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := stp56_int(p_year);
    v_refno varchar := param_txt(p_refno);
    v_item varchar := param_txt(p_item);
    v_pqty numeric := coalesce(param_num(p_pqty), 0);
    v_ip_no varchar := param_txt(p_ip_no);
    v_ip_item integer := stp56_int(p_order_item);
    v_old PS_RECEIVE%ROWTYPE;
BEGIN
    IF v_year IS NULL OR v_refno IS NULL OR v_item IS NULL THEN
        RAISE EXCEPTION 'STP01_SAVE: YEAR, REFNO and ITEM are required';
    END IF;
    IF v_ip_no IS NULL THEN
        v_ip_item := NULL;
    END IF;
    SELECT * INTO v_old FROM PS_RECEIVE WHERE YEAR = v_year AND REFNO = v_refno AND ITEM = v_item;
    IF NOT FOUND THEN
        SELECT * INTO v_old FROM PS_RECEIVE
         WHERE YEAR = v_year AND REFNO = v_refno
           AND stp56_item_no(ITEM) > stp56_item_no(v_item)
         ORDER BY stp56_item_no(ITEM) LIMIT 1;
    END IF;
    IF v_old.RECORD_NUMBER IS NOT NULL THEN
        PERFORM stp56_request_receive(v_old.IP_NO, v_old.IP_ITEM::text, -coalesce(v_old.PQTY, 0));
        UPDATE PS_RECEIVE
           SET ITEM = v_item, MONTH = stp56_int(p_month), INVDATE = param_date(p_invdate),
               INVNO = param_txt(p_invno), VCODE = param_txt(p_vcode), PNAME = p_pname,
               PSIZE = p_psize, PQTY = v_pqty, BAMT = param_num(p_bamt),
               PERCENT = param_num(p_percent), GCODE = param_txt(p_gcode), PUNIT = p_punit,
               ORDERNO = param_txt(p_orderno), IP_NO = v_ip_no, IP_ITEM = v_ip_item,
               CASH_FLAG = param_txt(p_cash_flag), PAMT = param_num(p_pamt),
               PPRC = param_num(p_pprc), REMAIN_QTY = param_num(p_remain_qty),
               STAMP_NO = param_txt(p_stamp_no), TRANS_NO = param_txt(p_trans_no),
               PCODE = param_txt(p_pcode), SERIAL = param_txt(p_serial),
               USER_ID = p_user_id, UPDATE_DATE = localtimestamp
         WHERE RECORD_NUMBER = v_old.RECORD_NUMBER;
    ELSE
        INSERT INTO PS_RECEIVE (YEAR, MONTH, REFNO, ITEM, INVDATE, INVNO, VCODE, PNAME, PSIZE, PQTY,
                                BAMT, PERCENT, GCODE, PUNIT, ORDERNO, IP_NO, IP_ITEM, CASH_FLAG,
                                PAMT, PPRC, REMAIN_QTY, STAMP_NO, TRANS_NO, PCODE, SERIAL, USER_ID,
                                UPDATE_DATE)
        VALUES (v_year, stp56_int(p_month), v_refno, v_item, param_date(p_invdate),
                param_txt(p_invno), param_txt(p_vcode), p_pname, p_psize, v_pqty,
                param_num(p_bamt), param_num(p_percent), param_txt(p_gcode), p_punit,
                param_txt(p_orderno), v_ip_no, v_ip_item, param_txt(p_cash_flag),
                param_num(p_pamt), param_num(p_pprc), coalesce(param_num(p_remain_qty), v_pqty),
                param_txt(p_stamp_no), param_txt(p_trans_no), param_txt(p_pcode),
                param_txt(p_serial), p_user_id, localtimestamp);
    END IF;
    PERFORM stp56_request_receive(v_ip_no, v_ip_item::text, v_pqty);
    out_ref_no := v_refno;
END
$$;

-- STP01_CANCEL: removes one receipt line and gives its quantity back to the request line it was
-- taken against. A line already posted to stock (COMPLETE_FLAG '*') cannot be removed.
CREATE FUNCTION stp01_cancel(p_year text DEFAULT NULL, p_refno text DEFAULT NULL,
    p_item text DEFAULT NULL, p_oldorder text DEFAULT NULL, p_oldorderitem text DEFAULT NULL,
    p_oldpqty text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_old PS_RECEIVE%ROWTYPE;
BEGIN
    SELECT * INTO v_old FROM PS_RECEIVE
     WHERE YEAR = stp56_int(p_year) AND REFNO = param_txt(p_refno) AND ITEM = param_txt(p_item);
    IF NOT FOUND THEN
        RETURN;
    END IF;
    IF v_old.COMPLETE_FLAG = '*' THEN
        RAISE EXCEPTION 'Receipt % item % is already in stock and cannot be cancelled', p_refno, p_item;
    END IF;
    PERFORM stp56_request_receive(v_old.IP_NO, v_old.IP_ITEM::text, -coalesce(v_old.PQTY, 0));
    DELETE FROM PS_RECEIVE WHERE RECORD_NUMBER = v_old.RECORD_NUMBER;
END
$$;

------------------------------------------------------------------------------------------------
-- STP02: product codes of receipt lines. A line already posted to stock keeps its code.

CREATE FUNCTION stp02_proc001(p_year integer DEFAULT NULL, p_refno text DEFAULT NULL,
    p_item text DEFAULT NULL, p_pcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_pcode varchar := param_txt(p_pcode);
BEGIN
    IF EXISTS (SELECT 1 FROM PS_RECEIVE
               WHERE YEAR = p_year AND REFNO = param_txt(p_refno) AND ITEM = param_txt(p_item)
                 AND COMPLETE_FLAG = '*' AND PCODE IS DISTINCT FROM v_pcode) THEN
        RAISE EXCEPTION 'Receipt % item % is already in stock; its product code cannot change', p_refno, p_item;
    END IF;
    UPDATE PS_RECEIVE R
       SET PCODE = v_pcode,
           ACODE = (SELECT P.ACODE FROM PS_PRODUCT_CODE P WHERE P.PCODE = v_pcode),
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE R.YEAR = p_year AND R.REFNO = param_txt(p_refno) AND R.ITEM = param_txt(p_item)
       AND R.COMPLETE_FLAG IS DISTINCT FROM '*';
END
$$;

CREATE FUNCTION stp02_proc002(p_year integer DEFAULT NULL, p_refno text DEFAULT NULL,
    p_item text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT stp02_proc001(p_year => p_year, p_refno => p_refno, p_item => p_item, p_pcode => NULL,
                         p_user_id => p_user_id);
$$;

------------------------------------------------------------------------------------------------
-- STP03_EXEC_1: records a posting run of a process date in PS_CALENDAR: the first run fills
-- WORK_DATE1 (today), USER_ID1 and UPDATE_DATE1, later runs the next free slot, then slot 3 again.
-- STP03 warns "already posted since WORK_DATE1"; CALENDAR shows the three slots.
CREATE FUNCTION stp03_exec_1(p_process_date text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := date_trunc('day', param_date(p_process_date));
    v_today timestamp := current_date::timestamp;
BEGIN
    IF v_date IS NULL THEN
        RAISE EXCEPTION 'STP03_EXEC_1: the process date is required';
    END IF;
    INSERT INTO PS_CALENDAR (PROCESS_DATE, WORK_DATE1, USER_ID1, UPDATE_DATE1)
    VALUES (v_date, v_today, p_user_id, localtimestamp)
    ON CONFLICT (PROCESS_DATE) DO UPDATE
       SET WORK_DATE1 = coalesce(PS_CALENDAR.WORK_DATE1, v_today),
           USER_ID1 = CASE WHEN PS_CALENDAR.WORK_DATE1 IS NULL THEN p_user_id ELSE PS_CALENDAR.USER_ID1 END,
           UPDATE_DATE1 = CASE WHEN PS_CALENDAR.WORK_DATE1 IS NULL THEN localtimestamp ELSE PS_CALENDAR.UPDATE_DATE1 END,
           WORK_DATE2 = CASE WHEN PS_CALENDAR.WORK_DATE1 IS NOT NULL AND PS_CALENDAR.WORK_DATE2 IS NULL
                             THEN v_today ELSE PS_CALENDAR.WORK_DATE2 END,
           USER_ID2 = CASE WHEN PS_CALENDAR.WORK_DATE1 IS NOT NULL AND PS_CALENDAR.WORK_DATE2 IS NULL
                           THEN p_user_id ELSE PS_CALENDAR.USER_ID2 END,
           UPDATE_DATE2 = CASE WHEN PS_CALENDAR.WORK_DATE1 IS NOT NULL AND PS_CALENDAR.WORK_DATE2 IS NULL
                               THEN localtimestamp ELSE PS_CALENDAR.UPDATE_DATE2 END,
           WORK_DATE3 = CASE WHEN PS_CALENDAR.WORK_DATE2 IS NOT NULL THEN v_today ELSE PS_CALENDAR.WORK_DATE3 END,
           USER_ID3 = CASE WHEN PS_CALENDAR.WORK_DATE2 IS NOT NULL THEN p_user_id ELSE PS_CALENDAR.USER_ID3 END,
           UPDATE_DATE3 = CASE WHEN PS_CALENDAR.WORK_DATE2 IS NOT NULL THEN localtimestamp ELSE PS_CALENDAR.UPDATE_DATE3 END;
END
$$;

------------------------------------------------------------------------------------------------
-- STP06: general supplies issued from stock (PS_WITHDRAW, ISSUE_TYPE '3').

-- STP06_SAVE: one slip line with the slip's header values. A new slip's first line (p_action 'A',
-- no p_refno) draws the slip number, which the form passes on to the other lines. A line with
-- p_record_no is the stored line to update; without, a new line. The stock of the year goes down
-- by the issued quantity (by the difference on an update).
CREATE FUNCTION stp06_save(p_issue_date text DEFAULT NULL, p_employee text DEFAULT NULL,
    p_mccode text DEFAULT NULL, p_stf_type text DEFAULT NULL, p_job_no text DEFAULT NULL,
    p_gcode text DEFAULT NULL, p_sec_flag text DEFAULT NULL, p_submaker_flag text DEFAULT NULL,
    p_issue_type text DEFAULT NULL, p_month numeric DEFAULT NULL, p_year numeric DEFAULT NULL,
    p_refno2 text DEFAULT NULL, p_realdate text DEFAULT NULL, p_action text DEFAULT NULL,
    p_refno text DEFAULT NULL, p_pcode text DEFAULT NULL, p_item text DEFAULT NULL,
    p_issue_qty text DEFAULT NULL, p_pqty text DEFAULT NULL, p_object_prc text DEFAULT NULL,
    p_acode text DEFAULT NULL, p_record_no text DEFAULT NULL, p_user_id text DEFAULT NULL,
    INOUT out_ref_no text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := p_year::integer;
    v_date timestamp := param_date(p_issue_date);
    v_type varchar := coalesce(param_txt(p_issue_type), '3');
    v_refno varchar := param_txt(p_refno);
    v_pcode varchar := param_txt(p_pcode);
    v_qty numeric := coalesce(param_num(p_issue_qty), 0);
    v_old PS_WITHDRAW%ROWTYPE;
BEGIN
    IF v_year IS NULL OR v_date IS NULL OR v_pcode IS NULL THEN
        RAISE EXCEPTION 'STP06_SAVE: YEAR, ISSUE_DATE and PCODE are required';
    END IF;
    IF v_refno IS NULL THEN
        v_refno := stp56_next_withdraw_no(v_year, v_date, v_type);
    END IF;
    SELECT * INTO v_old FROM PS_WITHDRAW
     WHERE RECORD_NUMBER = stp56_int(p_record_no) AND REFNO = v_refno AND YEAR = v_year;
    IF FOUND THEN
        PERFORM stp56_stock_take(v_old.PCODE, v_old.YEAR, -coalesce(v_old.ISSUE_QTY, 0), p_user_id);
        UPDATE PS_WITHDRAW
           SET ITEM = stp56_int(p_item), ISSUE_DATE = v_date, MONTH = p_month::integer,
               PCODE = v_pcode, ISSUE_QTY = v_qty, OBJECT_PRC = param_num(p_object_prc),
               ISSUE_ACODE = param_txt(p_acode), EMPLOYEE = param_txt(p_employee),
               GCODE = param_txt(p_gcode), MCCODE = param_txt(p_mccode),
               STF_TYPE = param_txt(p_stf_type), JOB_NO = param_txt(p_job_no),
               SEC_FLAG = param_txt(p_sec_flag), SUBMAKER_FLAG = param_txt(p_submaker_flag),
               ISSUE_TYPE = v_type, REFNO2 = param_txt(p_refno2),
               REALDATE = param_date(p_realdate), USER_ID = p_user_id,
               UPDATE_DATE = localtimestamp, UPDATE_TIME = time_of_day()
         WHERE RECORD_NUMBER = v_old.RECORD_NUMBER;
    ELSE
        INSERT INTO PS_WITHDRAW (REFNO, YEAR, MONTH, ITEM, ISSUE_DATE, PCODE, ISSUE_QTY, OBJECT_PRC,
                                 ISSUE_ACODE, EMPLOYEE, GCODE, MCCODE, STF_TYPE, JOB_NO, SEC_FLAG,
                                 SUBMAKER_FLAG, ISSUE_TYPE, REFNO2, REALDATE, USER_ID, UPDATE_DATE,
                                 UPDATE_TIME)
        VALUES (v_refno, v_year, p_month::integer, stp56_int(p_item), v_date, v_pcode, v_qty,
                param_num(p_object_prc), param_txt(p_acode), param_txt(p_employee),
                param_txt(p_gcode), param_txt(p_mccode), param_txt(p_stf_type),
                param_txt(p_job_no), param_txt(p_sec_flag), param_txt(p_submaker_flag), v_type,
                param_txt(p_refno2), param_date(p_realdate), p_user_id, localtimestamp, time_of_day());
    END IF;
    PERFORM stp56_stock_take(v_pcode, v_year, v_qty, p_user_id);
    out_ref_no := v_refno;
END
$$;

-- STP06_DELETE: removes a slip's line of one product and gives its quantity back to stock.
CREATE FUNCTION stp06_delete(p_refno text DEFAULT NULL, p_year numeric DEFAULT NULL,
    p_pcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    r record;
BEGIN
    FOR r IN DELETE FROM PS_WITHDRAW
              WHERE REFNO = param_txt(p_refno) AND YEAR = p_year::integer
                AND PCODE = param_txt(p_pcode)
             RETURNING PCODE, YEAR, ISSUE_QTY LOOP
        PERFORM stp56_stock_take(r.PCODE, r.YEAR, -coalesce(r.ISSUE_QTY, 0), p_user_id);
    END LOOP;
END
$$;

------------------------------------------------------------------------------------------------
-- STP07: personal items withdrawn by and returned from employees.

-- STP07_WITHDRAW: lends a piece in the store (GCODE '1300', not damaged or lost) to an employee:
-- a new withdrawal number, its PS_WITHDRAW line (ISSUE_TYPE '4', one piece) and its tracking row
-- (STATUS 'WITHDRAW'); the piece now belongs to the employee and his department.
CREATE FUNCTION stp07_withdraw(INOUT p_refno text DEFAULT NULL, p_issue_no text DEFAULT NULL,
    p_issue_date text DEFAULT NULL, p_pcode text DEFAULT NULL, p_object_no text DEFAULT NULL,
    p_employee text DEFAULT NULL, p_gcode text DEFAULT NULL, p_object_prc text DEFAULT NULL,
    p_sec_flag text DEFAULT NULL, p_acode text DEFAULT NULL, p_month text DEFAULT NULL,
    p_year text DEFAULT NULL, p_remark text DEFAULT NULL, p_realdate text DEFAULT NULL,
    p_serial_no text DEFAULT NULL, p_user_id text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_object varchar := param_txt(p_object_no);
    v_year integer := stp56_int(p_year);
    v_date timestamp := coalesce(param_date(p_issue_date), current_date::timestamp);
    v_stuff PS_PERSON_STUFF%ROWTYPE;
BEGIN
    IF v_object IS NULL OR param_txt(p_employee) IS NULL OR v_year IS NULL THEN
        RAISE EXCEPTION 'STP07_WITHDRAW: OBJECT_NO, EMPLOYEE and YEAR are required';
    END IF;
    SELECT * INTO v_stuff FROM PS_PERSON_STUFF WHERE OBJECT_NO = v_object FOR UPDATE;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Personal item % does not exist', v_object;
    ELSIF v_stuff.DAMAGE_FLAG = '*' OR v_stuff.LOSS_FLAG = '*' THEN
        RAISE EXCEPTION 'Personal item % is damaged or lost', v_object;
    ELSIF v_stuff.GCODE IS DISTINCT FROM '1300' THEN
        RAISE EXCEPTION 'Personal item % is not in the store', v_object;
    END IF;
    p_refno := stp56_next_withdraw_no(v_year, v_date, '4');
    INSERT INTO PS_WITHDRAW (REFNO, YEAR, MONTH, ITEM, ISSUE_DATE, ISSUE_NO, PCODE, OBJECT_NO,
                             EMPLOYEE, GCODE, ISSUE_QTY, OBJECT_PRC, SEC_FLAG, ISSUE_ACODE,
                             ISSUE_TYPE, REALDATE, USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES (p_refno, v_year, stp56_int(p_month), 1, v_date, param_txt(p_issue_no),
            coalesce(param_txt(p_pcode), v_stuff.PCODE), v_object, param_txt(p_employee),
            param_txt(p_gcode), 1, param_num(p_object_prc), param_txt(p_sec_flag),
            param_txt(p_acode), '4', param_date(p_realdate), p_user_id, localtimestamp, time_of_day());
    INSERT INTO PS_WITHDRAW_TRACKING (REFNO, YEAR, EMP_CODE, STATUS, WITHDRAW_DATE, PCODE,
                                      OBJECT_NO, ISSUE_NO, ISSUE_ACODE, SEC_FLAG, CURRENT_PRC,
                                      USER_ID, UPDATE_TIME)
    VALUES (p_refno, v_year, param_txt(p_employee), 'WITHDRAW', v_date,
            coalesce(param_txt(p_pcode), v_stuff.PCODE), v_object, param_txt(p_issue_no),
            param_txt(p_acode), param_txt(p_sec_flag), param_num(p_object_prc), p_user_id,
            localtimestamp);
    UPDATE PS_PERSON_STUFF
       SET EMPLOYEE = param_txt(p_employee), GCODE = param_txt(p_gcode),
           ISSUE_NO = param_txt(p_issue_no), ISSUE_DATE = v_date,
           SEC_FLAG = param_txt(p_sec_flag), REMARK = param_txt(p_remark),
           SERIAL_NO = param_txt(p_serial_no), RETURN_DATE = NULL, RETURN_BY = NULL,
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE OBJECT_NO = v_object;
END
$$;

-- STP07_RETURN: an employee gives a piece back (normal, damaged or lost): its open tracking row is
-- closed with a return number, and the piece is back in the store (GCODE '1300', no holder) with
-- its damage / loss flag; the remark is replaced only when one is sent.
CREATE FUNCTION stp07_return(p_refno text DEFAULT NULL, p_year text DEFAULT NULL,
    p_object_no text DEFAULT NULL, p_employee text DEFAULT NULL, p_gcode text DEFAULT NULL,
    p_damage_flag text DEFAULT NULL, p_loss_flag text DEFAULT NULL,
    p_return_date text DEFAULT NULL, p_remark text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_object varchar := param_txt(p_object_no);
    v_date timestamp := coalesce(param_date(p_return_date), current_date::timestamp);
BEGIN
    IF stp56_close_tracking(v_object, param_txt(p_refno), stp56_int(p_year), p_damage_flag,
                            p_loss_flag, v_date, p_user_id) = 0 THEN
        RAISE EXCEPTION 'Withdrawal % of item % is not open', p_refno, v_object;
    END IF;
    UPDATE PS_PERSON_STUFF
       SET GCODE = '1300', EMPLOYEE = NULL,
           DAMAGE_FLAG = param_txt(p_damage_flag), LOSS_FLAG = param_txt(p_loss_flag),
           RETURN_DATE = v_date, RETURN_BY = param_txt(p_employee),
           REMARK = coalesce(param_txt(p_remark), REMARK),
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE OBJECT_NO = v_object;
END
$$;

-- STP07_CANCEL_WITHDRAW: undoes a withdrawal made by mistake: the tracking row becomes 'CANCEL',
-- its PS_WITHDRAW line goes, and the piece is back in the store with no holder.
CREATE FUNCTION stp07_cancel_withdraw(p_refno text DEFAULT NULL, p_year text DEFAULT NULL,
    p_object_no text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_object varchar := param_txt(p_object_no);
    v_refno varchar := param_txt(p_refno);
    v_year integer := stp56_int(p_year);
BEGIN
    UPDATE PS_WITHDRAW_TRACKING
       SET STATUS = 'CANCEL', USER_ID = p_user_id, UPDATE_TIME = localtimestamp
     WHERE REFNO = v_refno AND YEAR = v_year AND OBJECT_NO = v_object AND STATUS = 'WITHDRAW';
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Withdrawal % of item % is not open', v_refno, v_object;
    END IF;
    DELETE FROM PS_WITHDRAW WHERE REFNO = v_refno AND YEAR = v_year AND OBJECT_NO = v_object;
    UPDATE PS_PERSON_STUFF
       SET GCODE = '1300', EMPLOYEE = NULL, ISSUE_NO = NULL, ISSUE_DATE = NULL,
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE OBJECT_NO = v_object;
END
$$;

------------------------------------------------------------------------------------------------
-- STP08S: personal items returned to the store (rdoType 0) or a return undone (rdoType 1).

-- STP08S_PROC001: the piece comes back from its holder (normal, damaged or lost), as STP07_RETURN
-- does; an open withdrawal of the piece is closed with it. A piece already back in the store is
-- refused in the form's own words for a returned piece (its checks let such a piece through).
CREATE FUNCTION stp08s_proc001(p_object_no text DEFAULT NULL, p_issue_no text DEFAULT NULL,
    p_issue_date text DEFAULT NULL, p_employee text DEFAULT NULL, p_gcode text DEFAULT NULL,
    p_damage_flag text DEFAULT NULL, p_loss_flag text DEFAULT NULL,
    p_return_date text DEFAULT NULL, p_remark text DEFAULT NULL, p_serial_no text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_object varchar := param_txt(p_object_no);
    v_date timestamp := coalesce(param_date(p_return_date), current_date::timestamp);
    v_stuff PS_PERSON_STUFF%ROWTYPE;
BEGIN
    SELECT * INTO v_stuff FROM PS_PERSON_STUFF WHERE OBJECT_NO = v_object FOR UPDATE;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Personal item % does not exist', v_object;
    ELSIF v_stuff.GCODE = '1300' AND v_stuff.EMPLOYEE IS NULL THEN
        RAISE EXCEPTION 'เลขที่นี้ได้คืนของเรียบร้อยแล้ว';
    END IF;
    PERFORM stp56_close_tracking(v_object, NULL, NULL, p_damage_flag, p_loss_flag, v_date, p_user_id);
    UPDATE PS_PERSON_STUFF
       SET GCODE = '1300', EMPLOYEE = NULL,
           DAMAGE_FLAG = param_txt(p_damage_flag), LOSS_FLAG = param_txt(p_loss_flag),
           RETURN_DATE = v_date, RETURN_BY = coalesce(param_txt(p_employee), v_stuff.EMPLOYEE),
           REMARK = param_txt(p_remark), SERIAL_NO = param_txt(p_serial_no),
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE OBJECT_NO = v_object;
END
$$;

-- STP08S_PROC002: undoes the return: the piece is with its last holder again (the employee and
-- department of its last withdrawal, as the form shows them), without return date or flags, and
-- its last closed withdrawal is open again.
CREATE FUNCTION stp08s_proc002(p_object_no text DEFAULT NULL, p_issue_no text DEFAULT NULL,
    p_issue_date text DEFAULT NULL, p_employee text DEFAULT NULL, p_gcode text DEFAULT NULL,
    p_sec_flag text DEFAULT NULL, p_current_prc text DEFAULT NULL,
    p_damage_flag text DEFAULT NULL, p_loss_flag text DEFAULT NULL,
    p_return_date text DEFAULT NULL, p_remark text DEFAULT NULL, p_serial_no text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_object varchar := param_txt(p_object_no);
BEGIN
    UPDATE PS_PERSON_STUFF
       SET EMPLOYEE = coalesce(param_txt(p_employee), RETURN_BY),
           GCODE = coalesce(param_txt(p_gcode), GCODE),
           ISSUE_NO = param_txt(p_issue_no), SEC_FLAG = param_txt(p_sec_flag),
           CURRENT_PRC = coalesce(param_num(p_current_prc), CURRENT_PRC),
           DAMAGE_FLAG = param_txt(p_damage_flag), LOSS_FLAG = param_txt(p_loss_flag),
           RETURN_DATE = param_date(p_return_date), RETURN_BY = NULL,
           REMARK = param_txt(p_remark), SERIAL_NO = param_txt(p_serial_no),
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE OBJECT_NO = v_object;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Personal item % does not exist', v_object;
    END IF;
    UPDATE PS_WITHDRAW_TRACKING T
       SET STATUS = 'WITHDRAW', RETURN_DATE = NULL, RETURN_NO = NULL,
           USER_ID = p_user_id, UPDATE_TIME = localtimestamp
     WHERE T.OBJECT_NO = v_object AND T.STATUS IN ('RETURN', 'DAMAGE', 'LOSS')
       AND T.RETURN_NO = (SELECT max(RETURN_NO) FROM PS_WITHDRAW_TRACKING
                          WHERE OBJECT_NO = v_object AND STATUS IN ('RETURN', 'DAMAGE', 'LOSS'))
       AND NOT EXISTS (SELECT 1 FROM PS_WITHDRAW_TRACKING
                       WHERE OBJECT_NO = v_object AND STATUS = 'WITHDRAW');
END
$$;

------------------------------------------------------------------------------------------------
-- STP11 / STP11_1: stock balances (PS_STOCK_REMAIN, one row per PCODE and YEAR). A month's
-- <MON>_QTY / <MON>_PRC columns hold the balance brought into that month (STR29 writes them).

-- STP11_PROC001: the balance brought into a year: the stock and January's opening quantity (with
-- the average price as January's price when it has none).
CREATE FUNCTION stp11_proc001(p_pcode text DEFAULT NULL, p_stockqty text DEFAULT NULL,
    p_year text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_qty numeric := coalesce(param_num(p_stockqty), 0);
BEGIN
    UPDATE PS_STOCK_REMAIN
       SET STOCK_QTY = v_qty, JAN_QTY = v_qty, JAN_PRC = coalesce(JAN_PRC, AVR_PRC),
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE PCODE = param_txt(p_pcode) AND YEAR = stp56_int(p_year);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Product % has no stock record for %', p_pcode, p_year;
    END IF;
END
$$;

-- STP11_1_PROC001: a stock count: the stock becomes the counted quantity, the count is kept in
-- PS_STOCK_HISTORY per count date (with the quantity before the first count of that date), and,
-- when a month is given (p_monthbf, not 'N'), the count is also that month's brought-forward
-- balance at the average price, in the row of year p_yearbf.
CREATE FUNCTION stp11_1_proc001(p_pcode text DEFAULT NULL, p_old_st_qty text DEFAULT NULL,
    p_st_qty text DEFAULT NULL, p_year text DEFAULT NULL, p_pprc text DEFAULT NULL,
    p_sdate text DEFAULT NULL, p_monthbf text DEFAULT NULL, p_yearbf text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_pcode varchar := param_txt(p_pcode);
    v_year integer := stp56_int(p_year);
    v_qty numeric := coalesce(param_num(p_st_qty), 0);
    v_date timestamp := date_trunc('day', param_date(p_sdate));
    v_month integer;
    v_col text;
BEGIN
    IF v_pcode IS NULL OR v_year IS NULL OR v_date IS NULL THEN
        RAISE EXCEPTION 'STP11_1_PROC001: PCODE, YEAR and the count date are required';
    END IF;
    UPDATE PS_STOCK_REMAIN SET STOCK_QTY = v_qty, USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE PCODE = v_pcode AND YEAR = v_year;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Product % has no stock record for %', v_pcode, v_year;
    END IF;
    UPDATE PS_STOCK_HISTORY SET ST_QTY = v_qty
     WHERE PCODE = v_pcode AND YEAR = v_year AND ST_DATE = v_date;
    IF NOT FOUND THEN
        INSERT INTO PS_STOCK_HISTORY (PCODE, YEAR, ST_DATE, OLD_QTY, ST_QTY)
        VALUES (v_pcode, v_year, v_date, param_num(p_old_st_qty), v_qty);
    END IF;
    IF coalesce(upper(trim(p_monthbf)), 'N') NOT IN ('N', '') THEN
        v_month := stp56_int(p_monthbf);
        IF v_month NOT BETWEEN 1 AND 12 THEN
            RAISE EXCEPTION 'STP11_1_PROC001: month % is not a month', p_monthbf;
        END IF;
        v_col := (ARRAY['jan','feb','mar','apr','may','jun','jul','aug','sep','oct','nov','dec'])[v_month];
        EXECUTE format('UPDATE PS_STOCK_REMAIN SET %I = $1, %I = $2, USER_ID2 = $3, UPDATE_DATE2 = localtimestamp '
                       'WHERE PCODE = $4 AND YEAR = $5', v_col || '_qty', v_col || '_prc')
          USING v_qty, param_num(p_pprc), p_user_id, v_pcode,
                coalesce(nullif(stp56_int(nullif(upper(trim(p_yearbf)), 'N')), 0), v_year);
    END IF;
END
$$;

------------------------------------------------------------------------------------------------
-- STP13_PROC001: personal items held by the employees of a code range follow their holder to his
-- present department (PS_EMPLOYEE / PS_SUBCONTRACT.GCODE). '0' (a blank box) leaves that end of
-- the range open.
CREATE FUNCTION stp13_proc001(p_begincode text DEFAULT NULL, p_endcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_from varchar := nullif(param_txt(p_begincode), '0');
    v_to varchar := nullif(param_txt(p_endcode), '0');
BEGIN
    UPDATE PS_PERSON_STUFF S
       SET GCODE = E.GCODE, USER_ID = p_user_id, UPDATE_DATE = localtimestamp
      FROM (SELECT PCODE, GCODE FROM PS_EMPLOYEE
            UNION ALL
            SELECT PCODE, GCODE FROM PS_SUBCONTRACT WHERE PCODE NOT IN (SELECT PCODE FROM PS_EMPLOYEE)) E
     WHERE S.EMPLOYEE = E.PCODE AND E.GCODE IS NOT NULL
       AND S.GCODE IS DISTINCT FROM E.GCODE AND S.GCODE IS DISTINCT FROM '1300'
       AND (v_from IS NULL OR S.EMPLOYEE >= v_from)
       AND (v_to IS NULL OR S.EMPLOYEE <= v_to);
END
$$;

------------------------------------------------------------------------------------------------
-- STP16: purchase requests (PS_REQUEST, one row per IP_NO + ITEM; the header values repeat on
-- each row; the warehouse is kept in NO_A, which STP16 reads back, and in WH_CODE).

-- STP16_GEN_IP_NO_SEQUENCE: the next request number of a warehouse and date: Thai-year yy + mm +
-- dd + warehouse code + three digits (the prefix STP16 looks up for its last number).
CREATE FUNCTION stp16_gen_ip_no_sequence(p_wh_code text DEFAULT NULL, p_ip_date text DEFAULT NULL,
    INOUT out_seq text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := coalesce(param_date(p_ip_date), current_date::timestamp);
    v_pre text := right((extract(year FROM v_date)::integer + 543)::text, 2) || to_char(v_date, 'MMDD')
                  || coalesce(param_txt(p_wh_code), '');
    v_last integer;
BEGIN
    PERFORM pg_advisory_xact_lock(hashtext('STP16_GEN_IP_NO_SEQUENCE'));
    SELECT max(substr(IP_NO, length(v_pre) + 1)::integer) INTO v_last FROM PS_REQUEST
     WHERE IP_NO LIKE v_pre || '%' AND substr(IP_NO, length(v_pre) + 1) ~ '^[0-9]{3}$';
    IF coalesce(v_last, 0) >= 999 THEN
        RAISE EXCEPTION 'STP16_GEN_IP_NO_SEQUENCE: no request number left for %', v_pre;
    END IF;
    out_seq := v_pre || lpad((coalesce(v_last, 0) + 1)::text, 3, '0');
END
$$;

-- STP16_GEN_PO_NO_SEQUENCE: the next booked P/O number (PO_REQ_NO) of a department and month:
-- department code + Thai-year yy + mm + three digits.
CREATE FUNCTION stp16_gen_po_no_sequence(p_dep_code text DEFAULT NULL, p_ip_date text DEFAULT NULL,
    INOUT out_seq text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := coalesce(param_date(p_ip_date), current_date::timestamp);
    v_pre text := coalesce(param_txt(p_dep_code), '')
                  || right((extract(year FROM v_date)::integer + 543)::text, 2) || to_char(v_date, 'MM');
    v_last integer;
BEGIN
    PERFORM pg_advisory_xact_lock(hashtext('STP16_GEN_PO_NO_SEQUENCE'));
    SELECT max(substr(PO_REQ_NO, length(v_pre) + 1)::integer) INTO v_last FROM PS_REQUEST
     WHERE PO_REQ_NO LIKE v_pre || '%' AND substr(PO_REQ_NO, length(v_pre) + 1) ~ '^[0-9]{3}$';
    IF coalesce(v_last, 0) >= 999 THEN
        RAISE EXCEPTION 'STP16_GEN_PO_NO_SEQUENCE: no P/O number left for %', v_pre;
    END IF;
    out_seq := v_pre || lpad((coalesce(v_last, 0) + 1)::text, 3, '0');
END
$$;

-- STP16_SAVE: one request line with the header values; p_action 'A' adds it, 'U' updates the row
-- stored under p_old_item (renumbered to p_item). p_po_no is the booked P/O number (PO_REQ_NO).
CREATE FUNCTION stp16_save(p_action text DEFAULT NULL, p_ip_no text DEFAULT NULL,
    p_po_no text DEFAULT NULL, p_ip_date text DEFAULT NULL, p_del_date text DEFAULT NULL,
    p_wh_code text DEFAULT NULL, p_dep_code text DEFAULT NULL, p_remark text DEFAULT NULL,
    p_vcode text DEFAULT NULL, p_month integer DEFAULT NULL, p_year integer DEFAULT NULL,
    p_item text DEFAULT NULL, p_old_item text DEFAULT NULL, p_pcode text DEFAULT NULL,
    p_pname text DEFAULT NULL, p_psize text DEFAULT NULL, p_stock_qty text DEFAULT NULL,
    p_order_qty text DEFAULT NULL, p_order_pack_qty text DEFAULT NULL,
    p_order_unit text DEFAULT NULL, p_last_prc text DEFAULT NULL, p_last_date text DEFAULT NULL,
    p_last_vcode text DEFAULT NULL, p_rem text DEFAULT NULL, p_rcv_qty2 text DEFAULT NULL,
    p_inv_no text DEFAULT NULL, p_rcv_date text DEFAULT NULL, p_order_flag text DEFAULT NULL,
    p_cancel_order_flag text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_ip_no varchar := param_txt(p_ip_no);
    v_item integer := stp56_int(p_item);
BEGIN
    IF v_ip_no IS NULL OR v_item IS NULL THEN
        RAISE EXCEPTION 'STP16_SAVE: IP_NO and ITEM are required';
    END IF;
    IF upper(trim(p_action)) = 'U' THEN
        UPDATE PS_REQUEST
           SET ITEM = v_item, PO_REQ_NO = param_txt(p_po_no), IP_DATE = param_date(p_ip_date),
               DEL_DATE = param_date(p_del_date), WH_CODE = param_txt(p_wh_code),
               NO_A = param_txt(p_wh_code), DEP_CODE = param_txt(p_dep_code),
               REMARK = param_txt(p_remark), VCODE = param_txt(p_vcode), MONTH = p_month,
               YEAR = p_year, PCODE = param_txt(p_pcode), PNAME = p_pname, PSIZE = p_psize,
               STOCK_QTY = param_num(p_stock_qty), ORDER_QTY = param_num(p_order_qty),
               ORDER_PACK_QTY = param_num(p_order_pack_qty), ORDER_UNIT = param_txt(p_order_unit),
               LAST_PRC = param_num(p_last_prc), LAST_DATE = param_date(p_last_date),
               LAST_VCODE = param_txt(p_last_vcode), REM = p_rem,
               ORDER_FLAG = param_txt(p_order_flag),
               CANCEL_ORDER_FLAG = param_txt(p_cancel_order_flag),
               USER_ID = p_user_id, UPDATE_DATE = localtimestamp
         WHERE IP_NO = v_ip_no AND ITEM = coalesce(stp56_int(p_old_item), v_item);
        IF FOUND THEN
            RETURN;
        END IF;
    END IF;
    INSERT INTO PS_REQUEST (IP_NO, ITEM, PO_REQ_NO, IP_DATE, DEL_DATE, WH_CODE, NO_A, DEP_CODE,
                            REMARK, VCODE, MONTH, YEAR, PCODE, PNAME, PSIZE, STOCK_QTY, ORDER_QTY,
                            ORDER_PACK_QTY, ORDER_UNIT, LAST_PRC, LAST_DATE, LAST_VCODE, REM,
                            ORDER_FLAG, CANCEL_ORDER_FLAG, USER_ID, UPDATE_DATE)
    VALUES (v_ip_no, v_item, param_txt(p_po_no), param_date(p_ip_date), param_date(p_del_date),
            param_txt(p_wh_code), param_txt(p_wh_code), param_txt(p_dep_code),
            param_txt(p_remark), param_txt(p_vcode), p_month, p_year, param_txt(p_pcode),
            p_pname, p_psize, param_num(p_stock_qty), param_num(p_order_qty),
            param_num(p_order_pack_qty), param_txt(p_order_unit), param_num(p_last_prc),
            param_date(p_last_date), param_txt(p_last_vcode), p_rem, param_txt(p_order_flag),
            param_txt(p_cancel_order_flag), p_user_id, localtimestamp);
END
$$;

-- STP16_DELETE: removes a request line (and the receipts noted under it in PS_REQUEST_ITEM).
CREATE FUNCTION stp16_delete(p_ip_no text DEFAULT NULL, p_item text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_REQUEST_ITEM WHERE IP_NO = param_txt(p_ip_no) AND ITEM = stp56_int(p_item);
    DELETE FROM PS_REQUEST WHERE IP_NO = param_txt(p_ip_no) AND ITEM = stp56_int(p_item);
$$;

------------------------------------------------------------------------------------------------
-- Hidden screens: STP04 (general supplies issued straight from receipts, ISSUE_TYPE '1'), STP05
-- (personal items issued straight from receipts, ISSUE_TYPE '2') and STP07_OLD (personal items
-- issued from the store, ISSUE_TYPE '4'). Their lines name the receipt line by OBJECT_NO, which
-- these forms cut apart as below; an issue takes its quantity off the receipt's REMAIN_QTY, and a
-- receipt line with nothing left is complete (COMPLETE_FLAG '*').

-- The receipt line of an STP04 object number: Thai-year yy + REFNO + '-' + the item in two
-- places (an extra leading letter belongs to the REFNO), as STP04 reads it.
CREATE FUNCTION stp56_receipt_of_type1(p text, OUT r_year integer, OUT r_refno text, OUT r_item text)
LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN is_char(p) = '0' THEN substr(p, 1, 2) ELSE substr(p, 2, 2) END::integer + 2500 - 543,
           CASE WHEN is_char(p) = '0' THEN substr(p, 3, 7) ELSE substr(p, 1, 1) || substr(p, 4, 7) END,
           CASE WHEN is_char(p) = '0' THEN CASE WHEN substr(p, 11, 1) = '0' THEN substr(p, 12, 1)
                                                ELSE substr(p, 11, 2) END
                ELSE substr(p, 12, 1) END;
$$;

-- The receipt line of an STP05 object number: Thai-year yy + REFNO + one character + the item.
CREATE FUNCTION stp56_receipt_of_type2(p text, OUT r_year integer, OUT r_refno text, OUT r_item text)
LANGUAGE sql IMMUTABLE AS $$
    SELECT substr(p, 1, 2)::integer + 2500 - 543, substr(p, 3, 7), substr(p, 11, 1);
$$;

-- A receipt line's remaining quantity goes down by p_qty (up when negative).
CREATE FUNCTION stp56_receipt_take(p_year integer, p_refno text, p_item text, p_qty numeric)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF coalesce(p_qty, 0) = 0 THEN
        RETURN;
    END IF;
    UPDATE PS_RECEIVE
       SET REMAIN_QTY = coalesce(REMAIN_QTY, PQTY, 0) - p_qty,
           COMPLETE_FLAG = CASE WHEN coalesce(REMAIN_QTY, PQTY, 0) - p_qty <= 0 THEN '*' END,
           COMPLETE_DATE = CASE WHEN coalesce(REMAIN_QTY, PQTY, 0) - p_qty <= 0 THEN localtimestamp END
     WHERE YEAR = p_year AND REFNO = p_refno AND ITEM = p_item;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Receipt % item % of % does not exist', p_refno, p_item, p_year;
    END IF;
END
$$;

-- A personal item goes back to the store; its open withdrawal under p_refno / p_year is cancelled.
CREATE FUNCTION stp56_release_stuff(p_object_no text, p_refno text, p_year integer, p_user_id text)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_WITHDRAW_TRACKING SET STATUS = 'CANCEL', USER_ID = p_user_id, UPDATE_TIME = localtimestamp
     WHERE OBJECT_NO = p_object_no AND REFNO = p_refno AND YEAR = p_year AND STATUS = 'WITHDRAW';
    UPDATE PS_PERSON_STUFF
       SET GCODE = '1300', EMPLOYEE = NULL, ISSUE_NO = NULL, ISSUE_DATE = NULL,
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE OBJECT_NO = p_object_no;
$$;

-- STP04_GEN_SEQUENCE / STP05_GEN_SEQUENCE / STP07_GEN_SEQUENCE: the next withdrawal number of the
-- date for the issue type.
CREATE FUNCTION stp04_gen_sequence(p_date integer DEFAULT NULL, p_month integer DEFAULT NULL,
    p_year integer DEFAULT NULL, p_issue_type text DEFAULT NULL, INOUT o_refno text DEFAULT NULL)
LANGUAGE plpgsql AS $$
BEGIN
    o_refno := stp56_next_withdraw_no(p_year, make_date(p_year, p_month, p_date)::timestamp,
                                      coalesce(param_txt(p_issue_type), '1'));
END
$$;

CREATE FUNCTION stp05_gen_sequence(p_date integer DEFAULT NULL, p_month integer DEFAULT NULL,
    p_year integer DEFAULT NULL, p_issue_type text DEFAULT NULL, INOUT o_refno text DEFAULT NULL)
LANGUAGE plpgsql AS $$
BEGIN
    o_refno := stp56_next_withdraw_no(p_year, make_date(p_year, p_month, p_date)::timestamp,
                                      coalesce(param_txt(p_issue_type), '2'));
END
$$;

CREATE FUNCTION stp07_gen_sequence(p_date integer DEFAULT NULL, p_month integer DEFAULT NULL,
    p_year integer DEFAULT NULL, p_issue_type text DEFAULT NULL, INOUT o_refno text DEFAULT NULL)
LANGUAGE plpgsql AS $$
BEGIN
    o_refno := stp56_next_withdraw_no(p_year, make_date(p_year, p_month, p_date)::timestamp,
                                      coalesce(param_txt(p_issue_type), '4'));
END
$$;

-- STP04_SAVE: one slip line (p_record_no = the stored line, else a new one); the receipt line
-- named by p_object_no gives the issued quantity (the difference on an update).
CREATE FUNCTION stp04_save(p_refno text DEFAULT NULL, p_issue_date text DEFAULT NULL,
    p_pcode text DEFAULT NULL, p_item text DEFAULT NULL, p_record_no text DEFAULT NULL,
    p_object_no text DEFAULT NULL, p_employee text DEFAULT NULL, p_gcode text DEFAULT NULL,
    p_issue_qty text DEFAULT NULL, p_object_prc text DEFAULT NULL, p_sec_flag text DEFAULT NULL,
    p_submaker_flag text DEFAULT NULL, p_acode text DEFAULT NULL, p_issue_type text DEFAULT NULL,
    p_month integer DEFAULT NULL, p_year integer DEFAULT NULL, p_mccode text DEFAULT NULL,
    p_stf_type text DEFAULT NULL, p_job_no text DEFAULT NULL, p_remain text DEFAULT NULL,
    p_user_id text DEFAULT NULL, INOUT out_ref_no text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_refno varchar := param_txt(p_refno);
    v_object varchar := param_txt(p_object_no);
    v_qty numeric := coalesce(param_num(p_issue_qty), 0);
    v_old PS_WITHDRAW%ROWTYPE;
    r record;
BEGIN
    IF v_refno IS NULL OR p_year IS NULL OR v_object IS NULL THEN
        RAISE EXCEPTION 'STP04_SAVE: REFNO, YEAR and OBJECT_NO are required';
    END IF;
    SELECT * INTO v_old FROM PS_WITHDRAW
     WHERE RECORD_NUMBER = stp56_int(p_record_no) AND REFNO = v_refno AND YEAR = p_year;
    IF FOUND THEN
        r := stp56_receipt_of_type1(v_old.OBJECT_NO);
        PERFORM stp56_receipt_take(r.r_year, r.r_refno, r.r_item, -coalesce(v_old.ISSUE_QTY, 0));
    ELSE
        INSERT INTO PS_WITHDRAW (REFNO, YEAR, OBJECT_NO) VALUES (v_refno, p_year, v_object)
        RETURNING RECORD_NUMBER INTO v_old.RECORD_NUMBER;
    END IF;
    UPDATE PS_WITHDRAW
       SET MONTH = p_month, ITEM = stp56_int(p_item), ISSUE_DATE = param_date(p_issue_date),
           PCODE = param_txt(p_pcode), OBJECT_NO = v_object, ISSUE_QTY = v_qty,
           OBJECT_PRC = param_num(p_object_prc), ISSUE_ACODE = param_txt(p_acode),
           EMPLOYEE = param_txt(p_employee), GCODE = param_txt(p_gcode),
           MCCODE = param_txt(p_mccode), STF_TYPE = param_txt(p_stf_type),
           JOB_NO = param_txt(p_job_no), SEC_FLAG = param_txt(p_sec_flag),
           SUBMAKER_FLAG = param_txt(p_submaker_flag),
           ISSUE_TYPE = coalesce(param_txt(p_issue_type), '1'), USER_ID = p_user_id,
           UPDATE_DATE = localtimestamp, UPDATE_TIME = time_of_day()
     WHERE RECORD_NUMBER = v_old.RECORD_NUMBER;
    r := stp56_receipt_of_type1(v_object);
    PERFORM stp56_receipt_take(r.r_year, r.r_refno, r.r_item, v_qty);
    out_ref_no := v_refno;
END
$$;

-- STP04_DELETE: removes a slip's line of one receipt line (p_object_no) and gives the quantity
-- back to the receipt.
CREATE FUNCTION stp04_delete(p_refno text DEFAULT NULL, p_year text DEFAULT NULL,
    p_item text DEFAULT NULL, p_object_no text DEFAULT NULL, p_issue_date text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    w record;
    r record;
BEGIN
    FOR w IN DELETE FROM PS_WITHDRAW
              WHERE REFNO = param_txt(p_refno) AND YEAR = stp56_int(p_year)
                AND OBJECT_NO = param_txt(p_object_no)
             RETURNING OBJECT_NO, ISSUE_QTY LOOP
        r := stp56_receipt_of_type1(w.OBJECT_NO);
        PERFORM stp56_receipt_take(r.r_year, r.r_refno, r.r_item, -coalesce(w.ISSUE_QTY, 0));
    END LOOP;
END
$$;

-- STP05_SAVE: one piece of a receipt line of personal items (p_main_object_no) issued to an
-- employee: its PS_WITHDRAW line and its PS_PERSON_STUFF row (made on first issue); the receipt
-- line gives one piece.
CREATE FUNCTION stp05_save(p_refno text DEFAULT NULL, p_main_object_no text DEFAULT NULL,
    p_issue_no text DEFAULT NULL, p_issue_date text DEFAULT NULL, p_pcode text DEFAULT NULL,
    p_issue_qty text DEFAULT NULL, p_acode text DEFAULT NULL, p_issue_type text DEFAULT NULL,
    p_month integer DEFAULT NULL, p_object_name text DEFAULT NULL, p_object_size text DEFAULT NULL,
    p_object_prc text DEFAULT NULL, p_year integer DEFAULT NULL, p_item text DEFAULT NULL,
    p_record_no text DEFAULT NULL, p_object_no text DEFAULT NULL, p_employee text DEFAULT NULL,
    p_gcode text DEFAULT NULL, p_sec_flag text DEFAULT NULL, gsec text DEFAULT NULL,
    p_user_id text DEFAULT NULL, INOUT out_ref_no text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_refno varchar := param_txt(p_refno);
    v_object varchar := param_txt(p_object_no);
    v_date timestamp := param_date(p_issue_date);
    v_sec varchar := param_txt(coalesce(p_sec_flag, gsec));
    v_rec integer;
    r record;
BEGIN
    IF v_refno IS NULL OR p_year IS NULL OR v_object IS NULL THEN
        RAISE EXCEPTION 'STP05_SAVE: REFNO, YEAR and OBJECT_NO are required';
    END IF;
    SELECT RECORD_NUMBER INTO v_rec FROM PS_WITHDRAW
     WHERE REFNO = v_refno AND YEAR = p_year
       AND (RECORD_NUMBER = stp56_int(p_record_no) OR OBJECT_NO = v_object)
     ORDER BY (RECORD_NUMBER = stp56_int(p_record_no)) DESC LIMIT 1;
    IF v_rec IS NULL THEN
        r := stp56_receipt_of_type2(coalesce(param_txt(p_main_object_no), v_object));
        PERFORM stp56_receipt_take(r.r_year, r.r_refno, r.r_item, 1);
        INSERT INTO PS_WITHDRAW (REFNO, YEAR, ISSUE_TYPE, ISSUE_QTY, OBJECT_NO)
        VALUES (v_refno, p_year, coalesce(param_txt(p_issue_type), '2'), 1, v_object)
        RETURNING RECORD_NUMBER INTO v_rec;
    END IF;
    UPDATE PS_WITHDRAW
       SET MONTH = p_month, ITEM = stp56_int(p_item), ISSUE_DATE = v_date,
           ISSUE_NO = param_txt(p_issue_no), PCODE = param_txt(p_pcode), OBJECT_NO = v_object,
           ISSUE_QTY = coalesce(param_num(p_issue_qty), 1), OBJECT_PRC = param_num(p_object_prc),
           ISSUE_ACODE = param_txt(p_acode), EMPLOYEE = param_txt(p_employee),
           GCODE = param_txt(p_gcode), SEC_FLAG = v_sec, USER_ID = p_user_id,
           UPDATE_DATE = localtimestamp, UPDATE_TIME = time_of_day()
     WHERE RECORD_NUMBER = v_rec;
    INSERT INTO PS_PERSON_STUFF (OBJECT_NO, PCODE, OBJECT_NAME, OBJECT_SIZE, FIRST_PRC, CURRENT_PRC,
                                 OBJECT_DATE, EMPLOYEE, GCODE, ISSUE_NO, ISSUE_DATE, SEC_FLAG,
                                 USER_ID, UPDATE_DATE)
    VALUES (v_object, param_txt(p_pcode), p_object_name, p_object_size, param_num(p_object_prc),
            param_num(p_object_prc), v_date, param_txt(p_employee), param_txt(p_gcode),
            param_txt(p_issue_no), v_date, v_sec, p_user_id, localtimestamp)
    ON CONFLICT (OBJECT_NO) DO UPDATE
       SET EMPLOYEE = excluded.EMPLOYEE, GCODE = excluded.GCODE, ISSUE_NO = excluded.ISSUE_NO,
           ISSUE_DATE = excluded.ISSUE_DATE, SEC_FLAG = excluded.SEC_FLAG,
           USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
    out_ref_no := v_refno;
END
$$;

-- STP05_DELETE: takes back one issued piece: its PS_WITHDRAW line and its PS_PERSON_STUFF row go,
-- and the receipt line has the piece again.
CREATE FUNCTION stp05_delete(p_refno text DEFAULT NULL, p_year integer DEFAULT NULL,
    p_object_no text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    w record;
    r record;
BEGIN
    FOR w IN DELETE FROM PS_WITHDRAW
              WHERE REFNO = param_txt(p_refno) AND YEAR = p_year AND OBJECT_NO = param_txt(p_object_no)
             RETURNING OBJECT_NO LOOP
        r := stp56_receipt_of_type2(w.OBJECT_NO);
        PERFORM stp56_receipt_take(r.r_year, r.r_refno, r.r_item, -1);
        DELETE FROM PS_PERSON_STUFF WHERE OBJECT_NO = w.OBJECT_NO;
    END LOOP;
END
$$;

-- STP07_SAVE: the slip of STP07_OLD: one personal piece from the store (GCODE '1300', not damaged
-- or lost) lent to an employee, as STP07_WITHDRAW does but under the number the form drew; on an
-- update (p_record_no) a piece that was changed goes back to the store.
CREATE FUNCTION stp07_save(p_refno text DEFAULT NULL, p_issue_no text DEFAULT NULL,
    p_issue_date text DEFAULT NULL, p_employee text DEFAULT NULL, p_gcode text DEFAULT NULL,
    p_issue_qty text DEFAULT NULL, p_sec_flag text DEFAULT NULL, p_issue_type text DEFAULT NULL,
    p_submaker_flag text DEFAULT NULL, p_month integer DEFAULT NULL, p_year integer DEFAULT NULL,
    p_remark text DEFAULT NULL, p_serial_no text DEFAULT NULL, p_pcode text DEFAULT NULL,
    p_item text DEFAULT NULL, p_object_no text DEFAULT NULL, p_object_prc text DEFAULT NULL,
    p_acode text DEFAULT NULL, p_record_no text DEFAULT NULL, p_user_id text DEFAULT NULL,
    INOUT out_ref_no text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_refno varchar := param_txt(p_refno);
    v_object varchar := param_txt(p_object_no);
    v_date timestamp := param_date(p_issue_date);
    v_old PS_WITHDRAW%ROWTYPE;
    v_stuff PS_PERSON_STUFF%ROWTYPE;
BEGIN
    IF v_refno IS NULL OR p_year IS NULL OR v_object IS NULL THEN
        RAISE EXCEPTION 'STP07_SAVE: REFNO, YEAR and OBJECT_NO are required';
    END IF;
    SELECT * INTO v_old FROM PS_WITHDRAW
     WHERE REFNO = v_refno AND YEAR = p_year
       AND (RECORD_NUMBER = stp56_int(p_record_no) OR OBJECT_NO = v_object)
     ORDER BY (RECORD_NUMBER = stp56_int(p_record_no)) DESC LIMIT 1;
    IF v_old.OBJECT_NO IS DISTINCT FROM v_object THEN
        IF v_old.OBJECT_NO IS NOT NULL THEN
            PERFORM stp56_release_stuff(v_old.OBJECT_NO, v_refno, p_year, p_user_id);
        END IF;
        SELECT * INTO v_stuff FROM PS_PERSON_STUFF WHERE OBJECT_NO = v_object FOR UPDATE;
        IF NOT FOUND THEN
            RAISE EXCEPTION 'Personal item % does not exist', v_object;
        ELSIF v_stuff.DAMAGE_FLAG = '*' OR v_stuff.LOSS_FLAG = '*' THEN
            RAISE EXCEPTION 'Personal item % is damaged or lost', v_object;
        ELSIF v_stuff.GCODE IS DISTINCT FROM '1300' THEN
            RAISE EXCEPTION 'Personal item % is not in the store', v_object;
        END IF;
    END IF;
    IF v_old.RECORD_NUMBER IS NULL THEN
        INSERT INTO PS_WITHDRAW (REFNO, YEAR, ISSUE_TYPE, OBJECT_NO)
        VALUES (v_refno, p_year, coalesce(param_txt(p_issue_type), '4'), v_object)
        RETURNING RECORD_NUMBER INTO v_old.RECORD_NUMBER;
    END IF;
    UPDATE PS_WITHDRAW
       SET MONTH = p_month, ITEM = coalesce(stp56_int(p_item), 1), ISSUE_DATE = v_date,
           ISSUE_NO = param_txt(p_issue_no), PCODE = param_txt(p_pcode), OBJECT_NO = v_object,
           ISSUE_QTY = coalesce(param_num(p_issue_qty), 1), OBJECT_PRC = param_num(p_object_prc),
           ISSUE_ACODE = param_txt(p_acode), EMPLOYEE = param_txt(p_employee),
           GCODE = param_txt(p_gcode), SEC_FLAG = param_txt(p_sec_flag),
           SUBMAKER_FLAG = param_txt(p_submaker_flag), USER_ID = p_user_id,
           UPDATE_DATE = localtimestamp, UPDATE_TIME = time_of_day()
     WHERE RECORD_NUMBER = v_old.RECORD_NUMBER;
    UPDATE PS_WITHDRAW_TRACKING
       SET EMP_CODE = param_txt(p_employee), WITHDRAW_DATE = v_date, PCODE = param_txt(p_pcode),
           ISSUE_NO = param_txt(p_issue_no), ISSUE_ACODE = param_txt(p_acode),
           SEC_FLAG = param_txt(p_sec_flag), CURRENT_PRC = param_num(p_object_prc),
           USER_ID = p_user_id, UPDATE_TIME = localtimestamp
     WHERE REFNO = v_refno AND YEAR = p_year AND OBJECT_NO = v_object AND STATUS = 'WITHDRAW';
    IF NOT FOUND THEN
        INSERT INTO PS_WITHDRAW_TRACKING (REFNO, YEAR, EMP_CODE, STATUS, WITHDRAW_DATE, PCODE,
                                          OBJECT_NO, ISSUE_NO, ISSUE_ACODE, SEC_FLAG, CURRENT_PRC,
                                          USER_ID, UPDATE_TIME)
        VALUES (v_refno, p_year, param_txt(p_employee), 'WITHDRAW', v_date, param_txt(p_pcode),
                v_object, param_txt(p_issue_no), param_txt(p_acode), param_txt(p_sec_flag),
                param_num(p_object_prc), p_user_id, localtimestamp);
    END IF;
    UPDATE PS_PERSON_STUFF
       SET EMPLOYEE = param_txt(p_employee), GCODE = param_txt(p_gcode),
           ISSUE_NO = param_txt(p_issue_no), ISSUE_DATE = v_date,
           SEC_FLAG = param_txt(p_sec_flag), REMARK = param_txt(p_remark),
           SERIAL_NO = param_txt(p_serial_no), RETURN_DATE = NULL, RETURN_BY = NULL,
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE OBJECT_NO = v_object;
    out_ref_no := v_refno;
END
$$;

-- STP07_DELETE: removes the STP07_OLD slip's line of a piece; the piece goes back to the store.
CREATE FUNCTION stp07_delete(p_refno text DEFAULT NULL, p_year numeric DEFAULT NULL,
    p_object_no text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    w record;
BEGIN
    FOR w IN DELETE FROM PS_WITHDRAW
              WHERE REFNO = param_txt(p_refno) AND YEAR = p_year::integer
                AND OBJECT_NO = param_txt(p_object_no)
             RETURNING OBJECT_NO, REFNO, YEAR LOOP
        PERFORM stp56_release_stuff(w.OBJECT_NO, w.REFNO, w.YEAR, p_user_id);
    END LOOP;
END
$$;
