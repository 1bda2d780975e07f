-- Stored procedures of the procurement screens (PSD04, PSF01-06, PSP01-09, PSP_07, PSAP) as
-- PostgreSQL functions under the callers' names and parameter names (without '@'). Every
-- parameter has DEFAULT NULL, since a caller may leave one out. Values the forms send as text
-- are converted here: blank is NULL, dates come as 'yyyy-mm-dd' (ThDate2DBDate). Flags hold '*'
-- or NULL. An error raises, so a caller inside a SqlTransaction rolls the whole save back.

-- Conversions of the text the forms send.
CREATE FUNCTION ps52_int(p text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
    SELECT round(nullif(trim(p), '')::numeric)::integer;
$$;

-- The next purchase VAT number of an accounting month: branch + yy + mm + '/' + four digits,
-- the series PSP02, PSP08 and PSP09 show (e.g. '2403/0042').
CREATE FUNCTION ps52_next_vat_no(p_year integer, p_month integer, p_branch text) RETURNS varchar
LANGUAGE sql STABLE AS $$
    SELECT pre || lpad((coalesce(max(nullif(substr(P.VAT_NO, length(pre) + 1, 4), '')::integer), 0) + 1)::text, 4, '0')
    FROM (SELECT coalesce(p_branch, '') || right(lpad(p_year::text, 4, '0'), 2) || lpad(p_month::text, 2, '0') || '/' AS pre) X
         LEFT JOIN PS_PURCHASE P ON P.YEAR = p_year AND P.MONTH = p_month AND P.VAT_NO LIKE X.pre || '%'
                                AND substr(P.VAT_NO, length(X.pre) + 1) ~ '^[0-9]{4}$'
    GROUP BY pre;
$$;

-- The header of a purchase document counts as store-flagged while one of its lines is.
CREATE FUNCTION ps52_refresh_store_flag(p_actype text, p_ps_no text) RETURNS void
LANGUAGE sql AS $$
    UPDATE PS_PURCHASE P
       SET STORE_FLAG = CASE WHEN EXISTS (SELECT 1 FROM PS_PURCHASE_ITEM I
                                          WHERE I.ACTYPE = P.ACTYPE AND I.PS_NO = P.PS_NO
                                            AND I.STORE_FLAG = '*') THEN '*' END
     WHERE P.ACTYPE = p_actype AND P.PS_NO = p_ps_no;
$$;

-- The received quantity of a purchase-order line goes up (or down) by p_qty.
CREATE FUNCTION ps52_po_receive(p_po_no text, p_po_item text, p_qty numeric) RETURNS void
LANGUAGE sql AS $$
    UPDATE PS_PURCHASE_ORDER
       SET RCV_QTY = coalesce(RCV_QTY, 0) + coalesce(p_qty, 0)
     WHERE PO_NO = param_txt(p_po_no) AND ITEM = ps52_int(p_po_item);
$$;

------------------------------------------------------------------------------------------------
-- A line of a note or adjustment (PSP08, PSP09) names its order line as 'PO_NO-ITEM' in PO_NO (the
-- grid's PO column); a bill line (PSP02) in PO_NO and PO_ITEM. Its quantity counts in that order
-- line's RCV_QTY, as the forms' quantity checks take it.
CREATE FUNCTION ps52_line_receive(p_po_no text, p_po_item text, p_qty numeric) RETURNS void
LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_po_item) IS NOT NULL THEN
        PERFORM ps52_po_receive(p_po_no, p_po_item, p_qty);
    ELSIF trim(p_po_no) ~ '-[0-9]+$' THEN
        PERFORM ps52_po_receive(substring(trim(p_po_no) FROM '^(.*)-[0-9]+$'),
                                substring(trim(p_po_no) FROM '-([0-9]+)$'), p_qty);
    END IF;
END
$$;

------------------------------------------------------------------------------------------------
-- PSD04: purchase totals of a vendor and year (PS_PSTOTAL, one row per YEAR + VCODE).

-- PSD04_SAVE: adds or replaces the vendor's row for the year with its twelve month amounts.
CREATE FUNCTION psd04_save(p_year text DEFAULT NULL, p_vcode text DEFAULT NULL,
    p_group_pcode text DEFAULT NULL, p_jan_amt text DEFAULT NULL, p_feb_amt text DEFAULT NULL,
    p_mar_amt text DEFAULT NULL, p_apr_amt text DEFAULT NULL, p_may_amt text DEFAULT NULL,
    p_jun_amt text DEFAULT NULL, p_jul_amt text DEFAULT NULL, p_aug_amt text DEFAULT NULL,
    p_sep_amt text DEFAULT NULL, p_oct_amt text DEFAULT NULL, p_nov_amt text DEFAULT NULL,
    p_dec_amt text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := ps52_int(p_year);
    v_vcode varchar := param_txt(p_vcode);
BEGIN
    IF v_year IS NULL OR v_vcode IS NULL THEN
        RAISE EXCEPTION 'PSD04_SAVE: YEAR and VCODE are required';
    END IF;
    UPDATE PS_PSTOTAL
       SET GROUP_PCODE = param_txt(p_group_pcode),
           JAN_AMT = param_num(p_jan_amt), FEB_AMT = param_num(p_feb_amt), MAR_AMT = param_num(p_mar_amt),
           APR_AMT = param_num(p_apr_amt), MAY_AMT = param_num(p_may_amt), JUN_AMT = param_num(p_jun_amt),
           JUL_AMT = param_num(p_jul_amt), AUG_AMT = param_num(p_aug_amt), SEP_AMT = param_num(p_sep_amt),
           OCT_AMT = param_num(p_oct_amt), NOV_AMT = param_num(p_nov_amt), DEC_AMT = param_num(p_dec_amt),
           USER_ID = p_user_id, UPDATE_DATE = localtimestamp, UPDATE_TIME = time_of_day()
     WHERE YEAR = v_year AND VCODE = v_vcode;
    IF NOT FOUND THEN
        INSERT INTO PS_PSTOTAL (YEAR, VCODE, GROUP_PCODE, JAN_AMT, FEB_AMT, MAR_AMT, APR_AMT,
                                MAY_AMT, JUN_AMT, JUL_AMT, AUG_AMT, SEP_AMT, OCT_AMT, NOV_AMT,
                                DEC_AMT, USER_ID, UPDATE_DATE, UPDATE_TIME)
        VALUES (v_year, v_vcode, param_txt(p_group_pcode), param_num(p_jan_amt), param_num(p_feb_amt),
                param_num(p_mar_amt), param_num(p_apr_amt), param_num(p_may_amt), param_num(p_jun_amt),
                param_num(p_jul_amt), param_num(p_aug_amt), param_num(p_sep_amt), param_num(p_oct_amt),
                param_num(p_nov_amt), param_num(p_dec_amt), p_user_id, localtimestamp, time_of_day());
    END IF;
END
$$;

-- PSD04_DELETE: removes the vendor's row for the year (the table has no cancel flag).
CREATE FUNCTION psd04_delete(p_year text DEFAULT NULL, p_vcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_PSTOTAL WHERE YEAR = ps52_int(p_year) AND VCODE = param_txt(p_vcode);
$$;

------------------------------------------------------------------------------------------------
-- PSF01: purchase types (PS_PSTYPE). DELETE marks the row cancelled, REUSE clears the mark.

CREATE FUNCTION psf01_save(p_ps_code text DEFAULT NULL, p_ps_name text DEFAULT NULL,
    p_ps_flag text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_ps_code) IS NULL THEN
        RAISE EXCEPTION 'PSF01_SAVE: PS_CODE is required';
    END IF;
    INSERT INTO PS_PSTYPE (PS_CODE, PS_NAME, PS_FLAG, USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES (trim(p_ps_code), p_ps_name, param_txt(p_ps_flag), p_user_id, localtimestamp, time_of_day())
    ON CONFLICT (PS_CODE) DO UPDATE
       SET PS_NAME = excluded.PS_NAME, PS_FLAG = excluded.PS_FLAG, USER_ID = excluded.USER_ID,
           UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

CREATE FUNCTION psf01_delete(p_ps_code text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_PSTYPE SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp,
                         UPDATE_TIME = time_of_day()
     WHERE PS_CODE = trim(p_ps_code);
$$;

CREATE FUNCTION psf01_reuse(p_ps_code text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_PSTYPE SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp,
                         UPDATE_TIME = time_of_day()
     WHERE PS_CODE = trim(p_ps_code);
$$;

------------------------------------------------------------------------------------------------
-- PSF02: vendors (PS_VENDER). DELETE marks the vendor cancelled with the date, REUSE clears both.

CREATE FUNCTION psf02_save(p_vcode text DEFAULT NULL, p_ps_bank_code text DEFAULT NULL,
    p_temp_name_flag text DEFAULT NULL, p_vabv text DEFAULT NULL, p_group_pcode text DEFAULT NULL,
    p_vname text DEFAULT NULL, p_vadr1 text DEFAULT NULL, p_vadr2 text DEFAULT NULL,
    p_vzip text DEFAULT NULL, p_vphone text DEFAULT NULL, p_vfax text DEFAULT NULL,
    p_vperson text DEFAULT NULL, p_vcredit text DEFAULT NULL, p_payee_flag text DEFAULT NULL,
    p_vat_flag text DEFAULT NULL, p_vat_pct text DEFAULT NULL, p_cash_flag text DEFAULT NULL,
    p_vender_type text DEFAULT NULL, p_domestic_im text DEFAULT NULL, p_vname_eng text DEFAULT NULL,
    p_tax_id text DEFAULT NULL, p_branch_id text DEFAULT NULL, p_person_type text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_vcode) IS NULL THEN
        RAISE EXCEPTION 'PSF02_SAVE: VCODE is required';
    END IF;
    INSERT INTO PS_VENDER (VCODE, PS_BANK_CODE, TEMP_NAME_FLAG, VABV, GROUP_PCODE, VNAME, VADR1,
                           VADR2, VZIP, VPHONE, VFAX, VPERSON, VCREDIT, PAYEE_FLAG, VAT_FLAG,
                           VAT_PCT, CASH_FLAG, VENDER_TYPE, DOMESTIC_IMPORT, VNAME_ENG, TAX_ID,
                           BRANCH_ID, PERSON_TYPE, USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES (trim(p_vcode), param_txt(p_ps_bank_code), param_txt(p_temp_name_flag), param_txt(p_vabv),
            param_txt(p_group_pcode), param_txt(p_vname), param_txt(p_vadr1), param_txt(p_vadr2),
            param_txt(p_vzip), param_txt(p_vphone), param_txt(p_vfax), param_txt(p_vperson),
            param_num(p_vcredit), param_txt(p_payee_flag), param_txt(p_vat_flag), param_num(p_vat_pct),
            param_txt(p_cash_flag), param_txt(p_vender_type), param_txt(p_domestic_im),
            param_txt(p_vname_eng), param_txt(p_tax_id), param_txt(p_branch_id),
            param_txt(p_person_type), p_user_id, localtimestamp, time_of_day())
    ON CONFLICT (VCODE) DO UPDATE
       SET PS_BANK_CODE = excluded.PS_BANK_CODE, TEMP_NAME_FLAG = excluded.TEMP_NAME_FLAG,
           VABV = excluded.VABV, GROUP_PCODE = excluded.GROUP_PCODE, VNAME = excluded.VNAME,
           VADR1 = excluded.VADR1, VADR2 = excluded.VADR2, VZIP = excluded.VZIP,
           VPHONE = excluded.VPHONE, VFAX = excluded.VFAX, VPERSON = excluded.VPERSON,
           VCREDIT = excluded.VCREDIT, PAYEE_FLAG = excluded.PAYEE_FLAG,
           VAT_FLAG = excluded.VAT_FLAG, VAT_PCT = excluded.VAT_PCT, CASH_FLAG = excluded.CASH_FLAG,
           VENDER_TYPE = excluded.VENDER_TYPE, DOMESTIC_IMPORT = excluded.DOMESTIC_IMPORT,
           VNAME_ENG = excluded.VNAME_ENG, TAX_ID = excluded.TAX_ID, BRANCH_ID = excluded.BRANCH_ID,
           PERSON_TYPE = excluded.PERSON_TYPE, USER_ID = excluded.USER_ID,
           UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

CREATE FUNCTION psf02_delete(p_vcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_VENDER SET CANCEL_FLAG = '*', CANCEL_DATE = localtimestamp, USER_ID = p_user_id,
                         UPDATE_DATE = localtimestamp, UPDATE_TIME = time_of_day()
     WHERE VCODE = trim(p_vcode);
$$;

CREATE FUNCTION psf02_reuse(p_vcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_VENDER SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_user_id,
                         UPDATE_DATE = localtimestamp, UPDATE_TIME = time_of_day()
     WHERE VCODE = trim(p_vcode);
$$;

------------------------------------------------------------------------------------------------
-- PSF03: account codes (PS_ACCCODE, no cancel flag: the form lists every row, so DELETE removes).

CREATE FUNCTION psf03_save(p_acode text DEFAULT NULL, p_aname text DEFAULT NULL,
    p_percent_depre text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_acode) IS NULL THEN
        RAISE EXCEPTION 'PSF03_SAVE: ACODE is required';
    END IF;
    INSERT INTO PS_ACCCODE (ACODE, ANAME, PERCENT_DEPRE)
    VALUES (trim(p_acode), param_txt(p_aname), param_num(p_percent_depre))
    ON CONFLICT (ACODE) DO UPDATE
       SET ANAME = excluded.ANAME, PERCENT_DEPRE = excluded.PERCENT_DEPRE;
END
$$;

CREATE FUNCTION psf03_delete(p_acode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_ACCCODE WHERE ACODE = trim(p_acode);
$$;

------------------------------------------------------------------------------------------------
-- PSF05: departments (PS_DEPARTMENT). DELETE marks cancelled with the date, REUSE clears both.

CREATE FUNCTION psf05_save(p_gcode text DEFAULT NULL, p_gname text DEFAULT NULL,
    p_gposition text DEFAULT NULL, p_gname_eng text DEFAULT NULL, p_gposit_eng text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_gcode) IS NULL THEN
        RAISE EXCEPTION 'PSF05_SAVE: GCODE is required';
    END IF;
    INSERT INTO PS_DEPARTMENT (GCODE, GNAME, GPOSITION, GNAME_ENG, GPOSIT_ENG, USER_ID,
                               UPDATE_DATE, UPDATE_TIME)
    VALUES (trim(p_gcode), p_gname, p_gposition, param_txt(p_gname_eng), param_txt(p_gposit_eng),
            p_user_id, localtimestamp, localtimestamp)
    ON CONFLICT (GCODE) DO UPDATE
       SET GNAME = excluded.GNAME, GPOSITION = excluded.GPOSITION, GNAME_ENG = excluded.GNAME_ENG,
           GPOSIT_ENG = excluded.GPOSIT_ENG, USER_ID = excluded.USER_ID,
           UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

CREATE FUNCTION psf05_delete(p_gcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_DEPARTMENT SET CANCEL_FLAG = '*', CANCEL_DATE = localtimestamp, USER_ID = p_user_id,
                             UPDATE_DATE = localtimestamp, UPDATE_TIME = localtimestamp
     WHERE GCODE = trim(p_gcode);
$$;

CREATE FUNCTION psf05_reuse(p_gcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_DEPARTMENT SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_user_id,
                             UPDATE_DATE = localtimestamp, UPDATE_TIME = localtimestamp
     WHERE GCODE = trim(p_gcode);
$$;

------------------------------------------------------------------------------------------------
-- PSF06: product groups (PS_GR_PRODUCT_CODE). DELETE marks cancelled with the date, REUSE clears.

CREATE FUNCTION psf06_save(p_group_pcode text DEFAULT NULL, p_group_pname text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_group_pcode) IS NULL THEN
        RAISE EXCEPTION 'PSF06_SAVE: GROUP_PCODE is required';
    END IF;
    INSERT INTO PS_GR_PRODUCT_CODE (GROUP_PCODE, GROUP_PNAME, USER_ID, UPDATE_DATE)
    VALUES (trim(p_group_pcode), param_txt(p_group_pname), p_user_id, localtimestamp)
    ON CONFLICT (GROUP_PCODE) DO UPDATE
       SET GROUP_PNAME = excluded.GROUP_PNAME, USER_ID = excluded.USER_ID,
           UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

CREATE FUNCTION psf06_delete(p_group_pcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_GR_PRODUCT_CODE SET CANCEL_FLAG = '*', CANCEL_DATE = localtimestamp,
                                  USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE GROUP_PCODE = trim(p_group_pcode);
$$;

CREATE FUNCTION psf06_reuse(p_group_pcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_GR_PRODUCT_CODE SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL,
                                  USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE GROUP_PCODE = trim(p_group_pcode);
$$;

------------------------------------------------------------------------------------------------
-- PSP01: purchase orders (PS_PURCHASE_ORDER, one row per PO_NO + ITEM, header values repeated).

-- PSP01_GEN_PO_NO_SEQUENCE: the next PO number for the PO date (today when none): 'D' (THB,
-- domestic) gives yymm + five digits, 9 digits (the '\d{9}-\d' mask of the PO column of PSP08 and
-- PSP09); 'I' (other currencies, import) gives 'PI' + yyyymm + three digits, 11 characters - the
-- two lengths PSP08 and PSP09 check a "PO_NO-ITEM" reference by (VAT / no VAT).
CREATE FUNCTION psp01_gen_po_no_sequence(p_po_date text DEFAULT NULL,
    p_unit_price text DEFAULT NULL, INOUT out_seq text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := coalesce(param_date(p_po_date), localtimestamp);
    v_pre text;
    v_last integer;
    v_digits integer := 3;
BEGIN
    IF param_txt(p_unit_price) = 'D' THEN
        v_pre := to_char(v_date, 'YYMM');
        v_digits := 5;
    ELSE
        v_pre := 'PI' || to_char(v_date, 'YYYYMM');
    END IF;
    PERFORM pg_advisory_xact_lock(hashtext('PSP01_GEN_PO_NO_SEQUENCE'));
    SELECT max(substr(PO_NO, length(v_pre) + 1)::integer) INTO v_last
      FROM PS_PURCHASE_ORDER
     WHERE PO_NO LIKE v_pre || '%'
       AND substr(PO_NO, length(v_pre) + 1) ~ ('^[0-9]{' || v_digits || '}$');
    IF coalesce(v_last, 0) >= 10 ^ v_digits - 1 THEN
        RAISE EXCEPTION 'PSP01_GEN_PO_NO_SEQUENCE: no PO number left for %', v_pre;
    END IF;
    out_seq := v_pre || lpad((coalesce(v_last, 0) + 1)::text, v_digits, '0');
END
$$;

-- PSP01_SAVE: one PO line with the order's header values. SaveData deletes the order's rows
-- first in the same transaction, so each call inserts.
CREATE FUNCTION psp01_save(p_po_no text DEFAULT NULL, p_month integer DEFAULT NULL,
    p_year integer DEFAULT NULL, p_input_date text DEFAULT NULL, p_po_date text DEFAULT NULL,
    p_ps_code text DEFAULT NULL, p_emp_code text DEFAULT NULL, p_gcode text DEFAULT NULL,
    p_po_ref_no text DEFAULT NULL, p_need_date text DEFAULT NULL, p_vcode text DEFAULT NULL,
    p_unit_price text DEFAULT NULL, p_payment_term text DEFAULT NULL,
    p_delivery_place text DEFAULT NULL, p_discount_bf_vat double precision DEFAULT NULL,
    p_vat_pct double precision DEFAULT NULL, p_vat_amt double precision DEFAULT NULL,
    p_special_discount double precision DEFAULT NULL, p_remark text DEFAULT NULL,
    p_mccode text DEFAULT NULL, p_ev_flag text DEFAULT NULL, p_item text DEFAULT NULL,
    p_pcode text DEFAULT NULL, p_pname text DEFAULT NULL, p_psize text DEFAULT NULL,
    p_punit text DEFAULT NULL, p_pqty numeric DEFAULT NULL, p_pprc numeric DEFAULT NULL,
    p_job_no text DEFAULT NULL, p_mc_no text DEFAULT NULL, p_allow_flag text DEFAULT NULL,
    p_order_flag text DEFAULT NULL, p_rcv_qty numeric DEFAULT NULL,
    p_cancel_flag text DEFAULT NULL, p_rem text DEFAULT NULL, p_req_item text DEFAULT NULL,
    p_ip_no text DEFAULT NULL, p_amt numeric DEFAULT NULL, p_discount numeric DEFAULT NULL,
    p_order_unit text DEFAULT NULL, p_order_pack_qty numeric DEFAULT NULL,
    p_price_per_pack text DEFAULT NULL, p_approve_flag text DEFAULT NULL,
    p_approve_by text DEFAULT NULL, p_approve_date text DEFAULT NULL,
    p_approve_flag2 text DEFAULT NULL, p_approve_by2 text DEFAULT NULL,
    p_approve_date2 text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_po_no) IS NULL THEN
        RAISE EXCEPTION 'PSP01_SAVE: PO_NO is required';
    END IF;
    INSERT INTO PS_PURCHASE_ORDER (PO_NO, MONTH, YEAR, INPUT_DATE, PO_DATE, PS_CODE, EMP_CODE,
        GCODE, PO_REF_NO, NEED_DATE, VCODE, UNIT_PRICE, PAYMENT_TERM, DELIVERY_PLACE,
        DISCOUNT_BF_VAT, VAT_PCT, VAT_AMT, SPECIAL_DISCOUNT, REMARK, MC_CODE, EV_FLAG, ITEM, PCODE,
        PNAME, PSIZE, PUNIT, PQTY, PPRC, JOB_NO, MC_NO, ALLOW_FLAG, ORDER_FLAG, RCV_QTY,
        CANCEL_FLAG, REM, REQ_ITEM, IP_NO, PAMT, DISCOUNT, ORDER_UNIT, ORDER_PACK_QTY,
        PRICE_PER_PACK, APPROVE_FLAG, APPROVE_BY, APPROVE_DATE, APPROVE_FLAG2, APPROVE_BY2,
        APPROVE_DATE2, USER_ID, UPDATE_DATE)
    VALUES (trim(p_po_no), p_month, p_year, param_date(p_input_date), param_date(p_po_date),
        param_txt(p_ps_code), param_txt(p_emp_code), param_txt(p_gcode), param_txt(p_po_ref_no),
        param_date(p_need_date), param_txt(p_vcode), param_txt(p_unit_price),
        param_txt(p_payment_term), param_txt(p_delivery_place), p_discount_bf_vat, p_vat_pct,
        p_vat_amt, p_special_discount, p_remark, coalesce(param_txt(p_mccode), 'GENERAL'),
        param_txt(p_ev_flag), ps52_int(p_item), param_txt(p_pcode), p_pname, p_psize, p_punit,
        p_pqty, p_pprc, param_txt(p_job_no), param_txt(p_mc_no), param_txt(p_allow_flag),
        param_txt(p_order_flag), p_rcv_qty, param_txt(p_cancel_flag), p_rem, ps52_int(p_req_item),
        param_txt(p_ip_no), p_amt, p_discount, param_txt(p_order_unit), p_order_pack_qty,
        param_num(p_price_per_pack), param_txt(p_approve_flag), param_txt(p_approve_by),
        param_date(p_approve_date), param_txt(p_approve_flag2), param_txt(p_approve_by2),
        param_date(p_approve_date2), p_user_id, localtimestamp);
END
$$;

-- PSP01_PRINT: marks the order printed (after the print-out), with the time and the user.
CREATE FUNCTION psp01_print(po_no text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
#variable_conflict use_column
BEGIN
    UPDATE PS_PURCHASE_ORDER SET PRINT_FLAG = '*', PRINT_DATE = localtimestamp,
                                 PRINT_BY = psp01_print.p_user_id
     WHERE PO_NO = trim(psp01_print.po_no);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'PSP01_PRINT: no purchase order %', psp01_print.po_no;
    END IF;
END
$$;

-- PSP01_CANCEL: deletes the order ("ลบข้อมูลเรียบร้อยแล้ว"); the form allows it only while no
-- purchase line (PSP02) refers to it, and that is checked here again.
CREATE FUNCTION psp01_cancel(p_po_no text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF EXISTS (SELECT 1 FROM PS_PURCHASE_ITEM WHERE PO_NO = trim(p_po_no)) THEN
        RAISE EXCEPTION 'PSP01_CANCEL: purchase order % has been received (PSP02)', p_po_no;
    END IF;
    DELETE FROM PS_PURCHASE_ORDER WHERE PO_NO = trim(p_po_no);
END
$$;

------------------------------------------------------------------------------------------------
-- PSAP_LIST: the purchase orders of an accounting year and month for the approval grid, one row
-- per PO_NO, under the grid's upper-case column names. STATUS: '1' approved, '2' approved once and waiting for the second approval (the
-- order's amount is over the APPROVE_<currency> limit in CS_LOV_MASTER, judged as PSP01 judges
-- it), '3' not approved. NOT_APPROVE_ONLY '*' keeps the orders that still need an approval.
CREATE FUNCTION psap_list(approve_id text DEFAULT NULL, year text DEFAULT NULL,
    month text DEFAULT NULL, not_approve_only text DEFAULT NULL)
RETURNS TABLE ("PO_NO" varchar, "PURCHASE_AMOUNT" numeric, "CURRENCY_TYPE" varchar,
    "UNIT_PRICE" varchar, "STATUS" varchar, "APPROVE_ABLE" varchar, "APPROVE_FLAG" varchar,
    "APPROVE_USER_ID" varchar, "APPROVE_DATE" timestamp, "APPROVE_NAME" varchar,
    "APPROVE_FLAG2" varchar, "APPROVE_USER_ID2" varchar, "APPROVE_DATE2" timestamp,
    "APPROVE_NAME2" varchar)
LANGUAGE plpgsql STABLE AS $$
#variable_conflict use_column
BEGIN
    RETURN QUERY
    SELECT L.PO_NO::varchar, L.AMT, L.CUR::varchar, L.CUR::varchar,
           (CASE WHEN L.F1 IS NULL THEN '3'
                 WHEN L.F2 IS NULL AND L.LIMIT_AMT IS NOT NULL AND L.PPRC_SUM > L.LIMIT_AMT THEN '2'
                 ELSE '1' END)::varchar,
           'Y'::varchar, L.F1::varchar, L.BY1::varchar, L.D1, U1.USER_NAME::varchar,
           L.F2::varchar, L.BY2::varchar, L.D2, U2.USER_NAME::varchar
      FROM (SELECT O.PO_NO, sum(coalesce(O.PAMT, 0) - coalesce(O.DISCOUNT, 0)) AS AMT,
                   sum(O.PPRC) AS PPRC_SUM, max(O.UNIT_PRICE) AS CUR,
                   max(O.APPROVE_FLAG) AS F1, max(O.APPROVE_BY) AS BY1, max(O.APPROVE_DATE) AS D1,
                   max(O.APPROVE_FLAG2) AS F2, max(O.APPROVE_BY2) AS BY2,
                   max(O.APPROVE_DATE2) AS D2,
                   (SELECT nullif(trim(M.VALUE), '')::numeric FROM CS_LOV_MASTER M
                     WHERE M.PARAM = CASE max(O.UNIT_PRICE) WHEN 'THB' THEN 'APPROVE_THB'
                                         WHEN 'USD' THEN 'APPROVE_USD'
                                         WHEN 'JPY' THEN 'APPROVE_JPY' END) AS LIMIT_AMT
              FROM PS_PURCHASE_ORDER O
             WHERE O.YEAR = ps52_int(psap_list.year) AND O.MONTH = ps52_int(psap_list.month)
               AND O.CANCEL_FLAG IS DISTINCT FROM '*'
             GROUP BY O.PO_NO) L
           LEFT JOIN SYS_USER U1 ON U1.USER_ID = L.BY1
           LEFT JOIN SYS_USER U2 ON U2.USER_ID = L.BY2
     WHERE param_txt(psap_list.not_approve_only) IS NULL
        OR L.F1 IS NULL
        OR (L.F2 IS NULL AND L.LIMIT_AMT IS NOT NULL AND L.PPRC_SUM > L.LIMIT_AMT)
     ORDER BY L.PO_NO;
END
$$;

------------------------------------------------------------------------------------------------
-- PSP02: purchase bills from orders (PS_PURCHASE header, PS_PURCHASE_ITEM lines, PS_PSVENDER
-- the name on the bill). A line's quantity counts in its order line's RCV_QTY.

-- PSP02_HSAVE: adds or updates the header. A blank PS_NO draws the next number of the PS date:
-- branch + yymmdd + three digits (the form's PS_NO mask). Returns the number in OUT_REF_NO.
CREATE FUNCTION psp02_hsave(p_actype text DEFAULT NULL, p_ps_no text DEFAULT NULL,
    p_vat_no text DEFAULT NULL, p_ps_date text DEFAULT NULL, p_due_date text DEFAULT NULL,
    p_credit_term text DEFAULT NULL, p_bl_date text DEFAULT NULL, p_do_no text DEFAULT NULL,
    p_vcode text DEFAULT NULL, p_vname text DEFAULT NULL, p_vat_flag text DEFAULT NULL,
    p_vat_pct double precision DEFAULT NULL, p_refund_flag text DEFAULT NULL,
    p_report_flag text DEFAULT NULL, p_cash_flag text DEFAULT NULL, p_ps_code text DEFAULT NULL,
    p_ps_amt numeric DEFAULT NULL, p_discount_bf_vat numeric DEFAULT NULL,
    p_vat_amt numeric DEFAULT NULL, p_special_discount numeric DEFAULT NULL,
    p_month integer DEFAULT NULL, p_year integer DEFAULT NULL, p_rem text DEFAULT NULL,
    p_vat_refno text DEFAULT NULL, p_service_flag text DEFAULT NULL, p_inv_date text DEFAULT NULL,
    p_inv_month text DEFAULT NULL, p_inv_year text DEFAULT NULL, p_stamp_no text DEFAULT NULL,
    p_tax_only_flag text DEFAULT NULL, p_branch_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL, INOUT out_ref_no text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_actype varchar := coalesce(param_txt(p_actype), '0');
    v_ps_no varchar := param_txt(p_ps_no);
    v_date timestamp := param_date(p_ps_date);
    v_pre text;
    v_last integer;
BEGIN
    IF v_ps_no IS NULL THEN
        IF v_date IS NULL THEN
            RAISE EXCEPTION 'PSP02_HSAVE: PS_DATE is required for a new number';
        END IF;
        v_pre := coalesce(p_branch_code, '') || to_char(v_date, 'YYMMDD');
        PERFORM pg_advisory_xact_lock(hashtext('PSP02_HSAVE'));
        SELECT max(substr(PS_NO, length(v_pre) + 1)::integer) INTO v_last
          FROM PS_PURCHASE
         WHERE ACTYPE = v_actype AND PS_NO LIKE v_pre || '%'
           AND substr(PS_NO, length(v_pre) + 1) ~ '^[0-9]{3}$';
        IF coalesce(v_last, 0) >= 999 THEN
            RAISE EXCEPTION 'PSP02_HSAVE: no number left for %', v_pre;
        END IF;
        v_ps_no := v_pre || lpad((coalesce(v_last, 0) + 1)::text, 3, '0');
    END IF;

    INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, VAT_NO, PS_DATE, DUE_DATE, CREDIT_TERM, BL_DATE, DO_NO,
        VCODE, VAT_FLAG, VAT_PCT, REFUND_FLAG, REPORT_FLAG, CASH_FLAG, PS_CODE, PS_AMT,
        DISCOUNT_BF_VAT, VAT_AMT, SPECIAL_DISCOUNT, MONTH, YEAR, REM, VAT_REFNO, SERVICE_FLAG,
        INV_DATE, INV_MONTH, INV_YEAR, STAMP_NO, TAX_ONLY_FLAG, BRANCH_CODE, USER_ID, UPDATE_DATE,
        UPDATE_TIME)
    VALUES (v_actype, v_ps_no, param_txt(p_vat_no), v_date, param_date(p_due_date),
        ps52_int(p_credit_term), param_date(p_bl_date), param_txt(p_do_no), param_txt(p_vcode),
        param_txt(p_vat_flag), p_vat_pct, param_txt(p_refund_flag), param_txt(p_report_flag),
        param_txt(p_cash_flag), param_txt(p_ps_code), p_ps_amt, p_discount_bf_vat, p_vat_amt,
        p_special_discount, p_month, p_year, p_rem, param_txt(p_vat_refno),
        param_txt(p_service_flag), param_date(p_inv_date), ps52_int(p_inv_month),
        ps52_int(p_inv_year), param_txt(p_stamp_no), param_txt(p_tax_only_flag), p_branch_code,
        p_user_id, localtimestamp, time_of_day())
    ON CONFLICT (ACTYPE, PS_NO) DO UPDATE
       SET VAT_NO = excluded.VAT_NO, PS_DATE = excluded.PS_DATE, DUE_DATE = excluded.DUE_DATE,
           CREDIT_TERM = excluded.CREDIT_TERM, BL_DATE = excluded.BL_DATE, DO_NO = excluded.DO_NO,
           VCODE = excluded.VCODE, VAT_FLAG = excluded.VAT_FLAG, VAT_PCT = excluded.VAT_PCT,
           REFUND_FLAG = excluded.REFUND_FLAG, REPORT_FLAG = excluded.REPORT_FLAG,
           CASH_FLAG = excluded.CASH_FLAG, PS_CODE = excluded.PS_CODE, PS_AMT = excluded.PS_AMT,
           DISCOUNT_BF_VAT = excluded.DISCOUNT_BF_VAT, VAT_AMT = excluded.VAT_AMT,
           SPECIAL_DISCOUNT = excluded.SPECIAL_DISCOUNT, MONTH = excluded.MONTH,
           YEAR = excluded.YEAR, REM = excluded.REM, VAT_REFNO = excluded.VAT_REFNO,
           SERVICE_FLAG = excluded.SERVICE_FLAG, INV_DATE = excluded.INV_DATE,
           INV_MONTH = excluded.INV_MONTH, INV_YEAR = excluded.INV_YEAR,
           STAMP_NO = excluded.STAMP_NO, TAX_ONLY_FLAG = excluded.TAX_ONLY_FLAG,
           BRANCH_CODE = excluded.BRANCH_CODE, USER_ID = excluded.USER_ID,
           UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;

    DELETE FROM PS_PSVENDER WHERE ACTYPE = v_actype AND PS_NO = v_ps_no;
    INSERT INTO PS_PSVENDER (ACTYPE, PS_NO, VCODE, VNAME, VREF, USER_ID, UPDATE_DATE)
    VALUES (v_actype, v_ps_no, param_txt(p_vcode), param_txt(p_vname), param_txt(p_vat_refno),
            p_user_id, localtimestamp);

    out_ref_no := v_ps_no;
END
$$;

-- PSP02_DSAVE: one line of the bill. A line loaded from the database (OLDITEM set) first gives
-- back its old quantity to its old order line and is removed; then the line is written under
-- ITEM and its quantity counts on its order line.
CREATE FUNCTION psp02_dsave(p_actype text DEFAULT NULL, p_ps_no text DEFAULT NULL,
    p_ps_date text DEFAULT NULL, p_due_date text DEFAULT NULL, p_bl_date text DEFAULT NULL,
    p_do_no text DEFAULT NULL, p_vcode text DEFAULT NULL, p_vat_flag text DEFAULT NULL,
    p_vat_pct double precision DEFAULT NULL, p_cash_flag text DEFAULT NULL,
    p_ps_code text DEFAULT NULL, p_month integer DEFAULT NULL, p_year integer DEFAULT NULL,
    p_inv_date text DEFAULT NULL, p_inv_month text DEFAULT NULL, p_inv_year text DEFAULT NULL,
    p_branch_code text DEFAULT NULL, p_item text DEFAULT NULL, p_olditem text DEFAULT NULL,
    p_acode text DEFAULT NULL, p_pname text DEFAULT NULL, p_psize text DEFAULT NULL,
    p_punit text DEFAULT NULL, p_pqty text DEFAULT NULL, p_oldpqty text DEFAULT NULL,
    p_bamt numeric DEFAULT NULL, p_percent numeric DEFAULT NULL, p_pprc numeric DEFAULT NULL,
    p_po_no text DEFAULT NULL, p_old_po_no text DEFAULT NULL, p_gcode text DEFAULT NULL,
    p_po_item text DEFAULT NULL, p_ip_no text DEFAULT NULL, p_req_item text DEFAULT NULL,
    p_old_po_item text DEFAULT NULL, p_store_flag text DEFAULT NULL, p_pcode text DEFAULT NULL,
    p_discount numeric DEFAULT NULL, p_not_amt_flag text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_actype varchar := coalesce(param_txt(p_actype), '0');
    v_ps_no varchar := param_txt(p_ps_no);
BEGIN
    IF v_ps_no IS NULL OR ps52_int(p_item) IS NULL THEN
        RAISE EXCEPTION 'PSP02_DSAVE: PS_NO and ITEM are required';
    END IF;
    IF ps52_int(p_olditem) IS NOT NULL THEN
        PERFORM ps52_po_receive(p_old_po_no, p_old_po_item, -param_num(p_oldpqty));
        DELETE FROM PS_PURCHASE_ITEM
         WHERE ACTYPE = v_actype AND PS_NO = v_ps_no AND ITEM = ps52_int(p_olditem);
    END IF;
    IF EXISTS (SELECT 1 FROM PS_PURCHASE_ITEM
                WHERE ACTYPE = v_actype AND PS_NO = v_ps_no AND ITEM = ps52_int(p_item)) THEN
        RAISE EXCEPTION 'PSP02_DSAVE: item % of % is already saved', p_item, v_ps_no;
    END IF;
    INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, ACTYPE_PS_NO, PS_DATE, DUE_DATE, BL_DATE,
        DO_NO, VCODE, VAT_FLAG, VAT_PCT, CASH_FLAG, PS_CODE, MONTH, YEAR, INV_DATE, INV_MONTH,
        INV_YEAR, BRANCH_CODE, ACODE, PNAME, PSIZE, PUNIT, PQTY, BAMT, PERCENT, PPRC, PO_NO,
        GCODE, PO_ITEM, IP_NO, REQ_ITEM, STORE_FLAG, PCODE, DISCOUNT, NOT_AMT_FLAG, USER_ID,
        UPDATE_DATE)
    VALUES (v_actype, v_ps_no, ps52_int(p_item), v_actype || v_ps_no, param_date(p_ps_date),
        param_date(p_due_date), param_date(p_bl_date), param_txt(p_do_no), param_txt(p_vcode),
        param_txt(p_vat_flag), p_vat_pct, param_txt(p_cash_flag), param_txt(p_ps_code), p_month,
        p_year, param_date(p_inv_date), ps52_int(p_inv_month), ps52_int(p_inv_year), p_branch_code,
        param_txt(p_acode), p_pname, p_psize, p_punit, param_num(p_pqty), p_bamt, p_percent, p_pprc,
        param_txt(p_po_no), param_txt(p_gcode), param_txt(p_po_item), param_txt(p_ip_no),
        ps52_int(p_req_item), param_txt(p_store_flag), param_txt(p_pcode), p_discount,
        param_txt(p_not_amt_flag), p_user_id, localtimestamp);
    PERFORM ps52_po_receive(p_po_no, p_po_item, param_num(p_pqty));
    PERFORM ps52_refresh_store_flag(v_actype, v_ps_no);
END
$$;

-- PSP02_CANCEL: takes back one saved line (OLD values): its quantity leaves its order line's
-- RCV_QTY and the line is deleted. Lines never saved (no ITEM) are left alone.
CREATE FUNCTION psp02_cancel(p_actype text DEFAULT NULL, p_ps_no text DEFAULT NULL,
    p_po text DEFAULT NULL, p_po_item text DEFAULT NULL, p_qty text DEFAULT NULL,
    p_item text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_actype varchar := coalesce(param_txt(p_actype), '0');
BEGIN
    IF ps52_int(p_item) IS NULL THEN
        RETURN;
    END IF;
    PERFORM ps52_po_receive(p_po, p_po_item, -param_num(p_qty));
    DELETE FROM PS_PURCHASE_ITEM
     WHERE ACTYPE = v_actype AND PS_NO = trim(p_ps_no) AND ITEM = ps52_int(p_item);
    PERFORM ps52_refresh_store_flag(v_actype, trim(p_ps_no));
END
$$;

------------------------------------------------------------------------------------------------
-- PSP02A: product description -> account code (PS_ACODE_DESC; PSP02 looks a line's ACODE up
-- by its PNAME, so a description has one account code).

CREATE FUNCTION psp02a_save(p_acode text DEFAULT NULL, p_pname text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_acode) IS NULL OR param_txt(p_pname) IS NULL THEN
        RAISE EXCEPTION 'PSP02A_SAVE: ACODE and PNAME are required';
    END IF;
    UPDATE PS_ACODE_DESC SET ACODE = trim(p_acode), USER_ID = p_user_id,
                             UPDATE_DATE = localtimestamp
     WHERE PNAME = trim(p_pname);
    IF NOT FOUND THEN
        INSERT INTO PS_ACODE_DESC (ACODE, PNAME, USER_ID, UPDATE_DATE)
        VALUES (trim(p_acode), trim(p_pname), p_user_id, localtimestamp);
    END IF;
END
$$;

CREATE FUNCTION psp02a_delete(p_acode text DEFAULT NULL, p_pname text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_ACODE_DESC WHERE ACODE = trim(p_acode) AND PNAME = trim(p_pname);
$$;

------------------------------------------------------------------------------------------------
-- PSP03_PROCESS: renumbers the purchase VAT numbers of an accounting year and month: the
-- documents that claim VAT back (REFUND_FLAG '*') or carry a VAT number, by invoice date, PS
-- date and number, get branch + yy + mm + '/0001', '/0002' ...
CREATE FUNCTION psp03_process(p_year text DEFAULT NULL, p_month text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := ps52_int(p_year);
    v_month integer := ps52_int(p_month);
BEGIN
    IF v_year IS NULL OR v_month IS NULL THEN
        RAISE EXCEPTION 'PSP03_PROCESS: YEAR and MONTH are required';
    END IF;
    UPDATE PS_PURCHASE P
       SET VAT_NO = N.NEW_NO, USER_ID = p_user_id, UPDATE_DATE = localtimestamp,
           UPDATE_TIME = time_of_day()
      FROM (SELECT ACTYPE, PS_NO,
                   coalesce(BRANCH_CODE, '') || right(lpad(v_year::text, 4, '0'), 2)
                   || lpad(v_month::text, 2, '0') || '/'
                   || lpad(row_number() OVER (PARTITION BY coalesce(BRANCH_CODE, '')
                                              ORDER BY INV_DATE, PS_DATE, PS_NO, ACTYPE)::text,
                           4, '0') AS NEW_NO
              FROM PS_PURCHASE
             WHERE YEAR = v_year AND MONTH = v_month
               AND (REFUND_FLAG = '*' OR nullif(trim(VAT_NO), '') IS NOT NULL)) N
     WHERE P.ACTYPE = N.ACTYPE AND P.PS_NO = N.PS_NO;
END
$$;

------------------------------------------------------------------------------------------------
-- PSP04: product codes of purchase lines (the store takes the lines with a code, PSP05).

-- PSP04_PROC001: sets the line's product code and store flag (NULL for a blank code).
CREATE FUNCTION psp04_proc001(p_ps_no text DEFAULT NULL, p_actype text DEFAULT NULL,
    p_item text DEFAULT NULL, p_pcode text DEFAULT NULL, p_storeflag text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_actype varchar := coalesce(param_txt(p_actype), '0');
BEGIN
    UPDATE PS_PURCHASE_ITEM
       SET PCODE = param_txt(p_pcode), STORE_FLAG = param_txt(p_storeflag), USER_ID = p_user_id,
           UPDATE_DATE = localtimestamp
     WHERE ACTYPE = v_actype AND PS_NO = trim(p_ps_no) AND ITEM = ps52_int(p_item);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'PSP04_PROC001: no purchase line % item %', p_ps_no, p_item;
    END IF;
    PERFORM ps52_refresh_store_flag(v_actype, trim(p_ps_no));
END
$$;

-- PSP04_PROC002: clears the line's product code and store flag.
CREATE FUNCTION psp04_proc002(p_actype text DEFAULT NULL, p_ps_no text DEFAULT NULL,
    p_item text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_actype varchar := coalesce(param_txt(p_actype), '0');
BEGIN
    UPDATE PS_PURCHASE_ITEM
       SET PCODE = NULL, STORE_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE ACTYPE = v_actype AND PS_NO = trim(p_ps_no) AND ITEM = ps52_int(p_item);
    PERFORM ps52_refresh_store_flag(v_actype, trim(p_ps_no));
END
$$;

------------------------------------------------------------------------------------------------
-- PSP05_PROCESS: copies one store-flagged purchase line into the store's receipts (PS_RECEIVE,
-- REFNO = characters 3-9 of PS_NO, ITEM, YEAR - the key PSP05 lists them by), with the whole
-- quantity remaining. A receipt line already there (partly withdrawn, so the form kept it) takes
-- the new values and its remaining quantity moves by the change in quantity. The tenth line is
-- ITEM 'A', as receipts number it.
CREATE FUNCTION psp05_process(p_ref_no text DEFAULT NULL, p_item text DEFAULT NULL,
    p_inv_date text DEFAULT NULL, p_do_no text DEFAULT NULL, p_vcode text DEFAULT NULL,
    p_pname text DEFAULT NULL, p_psize text DEFAULT NULL, p_pqty text DEFAULT NULL,
    p_bamt text DEFAULT NULL, p_percent text DEFAULT NULL, p_pprc text DEFAULT NULL,
    p_gcode text DEFAULT NULL, p_punit text DEFAULT NULL, p_pcode text DEFAULT NULL,
    p_acode text DEFAULT NULL, p_month integer DEFAULT NULL, p_year integer DEFAULT NULL,
    p_cash_flag text DEFAULT NULL, p_po_no text DEFAULT NULL, p_pamt text DEFAULT NULL,
    p_due_date text DEFAULT NULL, p_actype text DEFAULT NULL, p_ps_no text DEFAULT NULL,
    p_ps_item text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_ref varchar := param_txt(p_ref_no);
    v_item varchar := CASE param_txt(p_item) WHEN '10' THEN 'A' ELSE param_txt(p_item) END;
    v_ip_no varchar;
    v_ip_item integer;
BEGIN
    IF v_ref IS NULL OR v_item IS NULL OR p_year IS NULL THEN
        RAISE EXCEPTION 'PSP05_PROCESS: REF_NO, ITEM and YEAR are required';
    END IF;
    SELECT I.IP_NO, I.REQ_ITEM INTO v_ip_no, v_ip_item
      FROM PS_PURCHASE_ITEM I
     WHERE I.ACTYPE = param_txt(p_actype) AND I.PS_NO = param_txt(p_ps_no)
       AND I.ITEM = ps52_int(p_ps_item);

    UPDATE PS_RECEIVE
       SET INVDATE = param_date(p_inv_date), INVNO = param_txt(p_do_no), VCODE = param_txt(p_vcode),
           PNAME = p_pname, PSIZE = p_psize,
           REMAIN_QTY = coalesce(REMAIN_QTY, 0) + coalesce(param_num(p_pqty), 0) - coalesce(PQTY, 0),
           PQTY = param_num(p_pqty), BAMT = param_num(p_bamt), PERCENT = param_num(p_percent),
           PPRC = param_num(p_pprc), GCODE = param_txt(p_gcode), PUNIT = p_punit,
           PCODE = param_txt(p_pcode), ACODE = param_txt(p_acode), MONTH = p_month,
           CASH_FLAG = param_txt(p_cash_flag), ORDERNO = param_txt(p_po_no),
           PAMT = param_num(p_pamt), DUEDATE = param_date(p_due_date), IP_NO = v_ip_no,
           IP_ITEM = v_ip_item, USER_ID = p_user_id, UPDATE_DATE = localtimestamp
     WHERE REFNO = v_ref AND ITEM = v_item AND YEAR = p_year;
    IF NOT FOUND THEN
        INSERT INTO PS_RECEIVE (REFNO, ITEM, YEAR, MONTH, INVDATE, INVNO, VCODE, PNAME, PSIZE,
            PQTY, REMAIN_QTY, BAMT, PERCENT, PPRC, GCODE, PUNIT, PCODE, ACODE, CASH_FLAG, ORDERNO,
            PAMT, DUEDATE, IP_NO, IP_ITEM, USER_ID, UPDATE_DATE)
        VALUES (v_ref, v_item, p_year, p_month, param_date(p_inv_date), param_txt(p_do_no),
            param_txt(p_vcode), p_pname, p_psize, param_num(p_pqty), param_num(p_pqty),
            param_num(p_bamt), param_num(p_percent), param_num(p_pprc), param_txt(p_gcode), p_punit,
            param_txt(p_pcode), param_txt(p_acode), param_txt(p_cash_flag), param_txt(p_po_no),
            param_num(p_pamt), param_date(p_due_date), v_ip_no, v_ip_item, p_user_id,
            localtimestamp);
    END IF;
END
$$;

------------------------------------------------------------------------------------------------
-- PSP07_PROCESS: stores each vendor's purchases of an accounting month (sum of PS_AMT of its
-- documents) into that month's column of its PS_PSTOTAL row for the year (PSD04 shows it), for
-- one vendor or, with none given, for every vendor with purchases or a row that year.
CREATE FUNCTION psp07_process(p_year text DEFAULT NULL, p_month text DEFAULT NULL,
    p_vcode text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := ps52_int(p_year);
    v_month integer := ps52_int(p_month);
    v_vcode varchar := param_txt(p_vcode);
    v_col text;
    v_rows integer;
    r record;
BEGIN
    IF v_year IS NULL OR v_month IS NULL OR v_month NOT BETWEEN 1 AND 12 THEN
        RAISE EXCEPTION 'PSP07_PROCESS: YEAR and MONTH (1-12) are required';
    END IF;
    v_col := (ARRAY['jan_amt', 'feb_amt', 'mar_amt', 'apr_amt', 'may_amt', 'jun_amt', 'jul_amt',
                    'aug_amt', 'sep_amt', 'oct_amt', 'nov_amt', 'dec_amt'])[v_month];
    FOR r IN
        SELECT K.VCODE, V.GROUP_PCODE,
               coalesce((SELECT sum(P.PS_AMT) FROM PS_PURCHASE P
                          WHERE P.VCODE = K.VCODE AND P.YEAR = v_year AND P.MONTH = v_month), 0) AS AMT
          FROM (SELECT VCODE FROM PS_PURCHASE WHERE YEAR = v_year AND MONTH = v_month
                UNION SELECT VCODE FROM PS_PSTOTAL WHERE YEAR = v_year
                UNION SELECT v_vcode) K
               LEFT JOIN PS_VENDER V ON V.VCODE = K.VCODE
         WHERE K.VCODE IS NOT NULL AND (v_vcode IS NULL OR K.VCODE = v_vcode)
    LOOP
        EXECUTE format('UPDATE PS_PSTOTAL SET %I = $1, GROUP_PCODE = coalesce($2, GROUP_PCODE), '
                       'USER_ID = $3, UPDATE_DATE = localtimestamp, UPDATE_TIME = $4 '
                       'WHERE YEAR = $5 AND VCODE = $6', v_col)
            USING r.AMT, r.GROUP_PCODE, p_user_id, time_of_day(), v_year, r.VCODE;
        GET DIAGNOSTICS v_rows = ROW_COUNT;
        IF v_rows = 0 THEN
            EXECUTE format('INSERT INTO PS_PSTOTAL (YEAR, VCODE, GROUP_PCODE, %I, USER_ID, '
                           'UPDATE_DATE, UPDATE_TIME) VALUES ($1, $2, $3, $4, $5, localtimestamp, $6)',
                           v_col)
                USING v_year, r.VCODE, r.GROUP_PCODE, r.AMT, p_user_id, time_of_day();
        END IF;
    END LOOP;
END
$$;

------------------------------------------------------------------------------------------------
-- PSP08 / PSP09 share the header and line writing of a purchase document of type p_actype
-- (0 bill, 1 credit note, 3 debit note): the header is added or replaced together with the
-- name on it, and its lines are removed, for the line calls that follow.
CREATE FUNCTION ps52_doc_header(p_branch_code text, p_date text, p_month integer, p_year integer,
    p_actype text, p_ps_no text, p_do_no text, p_vat_refno text, p_inv_date text, p_vcode text,
    p_vname2 text, p_due_date text, p_vat_flag text, p_vat_pct text, p_refund_flag text,
    p_vat_no text, p_cash_flag text, p_ps_code text, p_service_flag text, p_rem text,
    p_ps_amt text, p_vat_amt text, p_user_id text)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_inv timestamp := param_date(p_inv_date);
BEGIN
    IF param_txt(p_actype) IS NULL OR param_txt(p_ps_no) IS NULL THEN
        RAISE EXCEPTION 'ACTYPE and PS_NO are required';
    END IF;
    INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, BRANCH_CODE, PS_DATE, MONTH, YEAR, DO_NO, VAT_REFNO,
        INV_DATE, INV_MONTH, INV_YEAR, VCODE, DUE_DATE, VAT_FLAG, VAT_PCT, REFUND_FLAG,
        REPORT_FLAG, VAT_NO, CASH_FLAG, PS_CODE, SERVICE_FLAG, REM, PS_AMT, VAT_AMT, USER_ID,
        UPDATE_DATE, UPDATE_TIME)
    VALUES (trim(p_actype), trim(p_ps_no), p_branch_code, param_date(p_date), p_month, p_year,
        param_txt(p_do_no), param_txt(p_vat_refno), v_inv, extract(month FROM v_inv),
        extract(year FROM v_inv), param_txt(p_vcode), param_date(p_due_date), param_txt(p_vat_flag),
        param_num(p_vat_pct), param_txt(p_refund_flag), param_txt(p_vat_flag), param_txt(p_vat_no),
        param_txt(p_cash_flag), param_txt(p_ps_code), param_txt(p_service_flag), param_txt(p_rem),
        param_num(p_ps_amt), param_num(p_vat_amt), p_user_id, localtimestamp, time_of_day())
    ON CONFLICT (ACTYPE, PS_NO) DO UPDATE
       SET BRANCH_CODE = excluded.BRANCH_CODE, PS_DATE = excluded.PS_DATE, MONTH = excluded.MONTH,
           YEAR = excluded.YEAR, DO_NO = excluded.DO_NO, VAT_REFNO = excluded.VAT_REFNO,
           INV_DATE = excluded.INV_DATE, INV_MONTH = excluded.INV_MONTH,
           INV_YEAR = excluded.INV_YEAR, VCODE = excluded.VCODE, DUE_DATE = excluded.DUE_DATE,
           VAT_FLAG = excluded.VAT_FLAG, VAT_PCT = excluded.VAT_PCT,
           REFUND_FLAG = excluded.REFUND_FLAG, REPORT_FLAG = excluded.REPORT_FLAG,
           VAT_NO = excluded.VAT_NO, CASH_FLAG = excluded.CASH_FLAG, PS_CODE = excluded.PS_CODE,
           SERVICE_FLAG = excluded.SERVICE_FLAG, REM = excluded.REM, PS_AMT = excluded.PS_AMT,
           VAT_AMT = excluded.VAT_AMT, USER_ID = excluded.USER_ID,
           UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
    DELETE FROM PS_PSVENDER WHERE ACTYPE = trim(p_actype) AND PS_NO = trim(p_ps_no);
    INSERT INTO PS_PSVENDER (ACTYPE, PS_NO, VCODE, VNAME, VREF, USER_ID, UPDATE_DATE)
    VALUES (trim(p_actype), trim(p_ps_no), param_txt(p_vcode), param_txt(p_vname2),
            param_txt(p_vat_refno), p_user_id, localtimestamp);
    PERFORM ps52_line_receive(PO_NO, PO_ITEM, -PQTY)
       FROM PS_PURCHASE_ITEM WHERE ACTYPE = trim(p_actype) AND PS_NO = trim(p_ps_no);
    DELETE FROM PS_PURCHASE_ITEM WHERE ACTYPE = trim(p_actype) AND PS_NO = trim(p_ps_no);
END
$$;

CREATE FUNCTION ps52_doc_line(p_branch_code text, p_actype text, p_ps_no text, p_ps_date text,
    p_due_date text, p_do_no text, p_vcode text, p_vat_flag text, p_vat_pct text,
    p_cash_flag text, p_ps_code text, p_month integer, p_year integer, p_inv_date text,
    p_user_id text, p_item text, p_acode text, p_pname text, p_psize text, p_punit text,
    p_pqty text, p_bamt text, p_percent text, p_pprc text, p_po_no text, p_gcode text)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_inv timestamp := param_date(p_inv_date);
BEGIN
    IF NOT EXISTS (SELECT 1 FROM PS_PURCHASE WHERE ACTYPE = trim(p_actype) AND PS_NO = trim(p_ps_no)) THEN
        RAISE EXCEPTION 'no document % of type % for its line', p_ps_no, p_actype;
    END IF;
    INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, ACTYPE_PS_NO, BRANCH_CODE, PS_DATE,
        DUE_DATE, DO_NO, VCODE, VAT_FLAG, VAT_PCT, CASH_FLAG, PS_CODE, MONTH, YEAR, INV_DATE,
        INV_MONTH, INV_YEAR, ACODE, PNAME, PSIZE, PUNIT, PQTY, BAMT, PERCENT, PPRC, PO_NO, GCODE,
        USER_ID, UPDATE_DATE)
    VALUES (trim(p_actype), trim(p_ps_no), ps52_int(p_item), trim(p_actype) || trim(p_ps_no),
        p_branch_code, param_date(p_ps_date), param_date(p_due_date), param_txt(p_do_no),
        param_txt(p_vcode), param_txt(p_vat_flag), param_num(p_vat_pct), param_txt(p_cash_flag),
        param_txt(p_ps_code), p_month, p_year, v_inv, extract(month FROM v_inv),
        extract(year FROM v_inv), param_txt(p_acode), p_pname, p_psize, p_punit, param_num(p_pqty),
        param_num(p_bamt), coalesce(param_num(p_percent), 0), param_num(p_pprc), param_txt(p_po_no),
        param_txt(p_gcode), p_user_id, localtimestamp);
    PERFORM ps52_line_receive(p_po_no, NULL, param_num(p_pqty));
END
$$;

------------------------------------------------------------------------------------------------
-- PSP08: supplier credit (ACTYPE 1) and debit (ACTYPE 3) notes.

-- PSP08_HEADER: adds or replaces the note's header and name, and clears its lines (their
-- quantities leave their order lines).
CREATE FUNCTION psp08_header(p_branch_code text DEFAULT NULL, p_date text DEFAULT NULL,
    p_month integer DEFAULT NULL, p_year integer DEFAULT NULL, p_actype integer DEFAULT NULL,
    p_ps_no text DEFAULT NULL, p_do_no text DEFAULT NULL, p_vat_refno text DEFAULT NULL,
    p_inv_date text DEFAULT NULL, p_vcode text DEFAULT NULL, p_vname2 text DEFAULT NULL,
    p_due_date text DEFAULT NULL, p_vat_flag text DEFAULT NULL, p_vat_pct text DEFAULT NULL,
    p_refund_flag text DEFAULT NULL, p_vat_no text DEFAULT NULL, p_cash_flag text DEFAULT NULL,
    p_ps_code text DEFAULT NULL, p_service_flag text DEFAULT NULL, p_rem text DEFAULT NULL,
    p_ps_amt text DEFAULT NULL, p_vat_amt text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT ps52_doc_header(p_branch_code, p_date, p_month, p_year, p_actype::text, p_ps_no,
        p_do_no, p_vat_refno, p_inv_date, p_vcode, p_vname2, p_due_date, p_vat_flag, p_vat_pct,
        p_refund_flag, p_vat_no, p_cash_flag, p_ps_code, p_service_flag, p_rem, p_ps_amt,
        p_vat_amt, p_user_id);
$$;

-- PSP08_DETAIL: one line of the note; its quantity counts on its order line.
CREATE FUNCTION psp08_detail(p_branch_code text DEFAULT NULL, p_actype integer DEFAULT NULL,
    p_ps_no text DEFAULT NULL, p_ps_date text DEFAULT NULL, p_due_date text DEFAULT NULL,
    p_do_no text DEFAULT NULL, p_vcode text DEFAULT NULL, p_vat_flag text DEFAULT NULL,
    p_vat_pct text DEFAULT NULL, p_cash_flag text DEFAULT NULL, p_ps_code text DEFAULT NULL,
    p_month integer DEFAULT NULL, p_year integer DEFAULT NULL, p_inv_date text DEFAULT NULL,
    p_user_id text DEFAULT NULL, p_item text DEFAULT NULL, p_acode text DEFAULT NULL,
    p_pname text DEFAULT NULL, p_psize text DEFAULT NULL, p_punit text DEFAULT NULL,
    p_pqty text DEFAULT NULL, p_bamt text DEFAULT NULL, p_percent text DEFAULT NULL,
    p_pprc text DEFAULT NULL, p_po_no text DEFAULT NULL, p_gcode text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT ps52_doc_line(p_branch_code, p_actype::text, p_ps_no, p_ps_date, p_due_date, p_do_no,
        p_vcode, p_vat_flag, p_vat_pct, p_cash_flag, p_ps_code, p_month, p_year, p_inv_date,
        p_user_id, p_item, p_acode, p_pname, p_psize, p_punit, p_pqty, p_bamt, p_percent, p_pprc,
        p_po_no, p_gcode);
$$;

-- PSP08_CANCEL: deletes the note: its lines (their quantities leave their order lines), its name
-- and its header.
CREATE FUNCTION psp08_cancel(p_actype integer DEFAULT NULL, p_ps_no text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    PERFORM ps52_line_receive(PO_NO, PO_ITEM, -PQTY)
       FROM PS_PURCHASE_ITEM WHERE ACTYPE = p_actype::text AND PS_NO = trim(p_ps_no);
    DELETE FROM PS_PURCHASE_ITEM WHERE ACTYPE = p_actype::text AND PS_NO = trim(p_ps_no);
    DELETE FROM PS_PSVENDER WHERE ACTYPE = p_actype::text AND PS_NO = trim(p_ps_no);
    DELETE FROM PS_PURCHASE WHERE ACTYPE = p_actype::text AND PS_NO = trim(p_ps_no);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'PSP08_CANCEL: no document % of type %', p_ps_no, p_actype;
    END IF;
END
$$;

------------------------------------------------------------------------------------------------
-- PSP09: account adjustments. An adjustment number ('P' + yymm + four digits) is kept in
-- PS_DEBIT_CREDIT with ACTYPE '5' (where PSP09 reads the last one), REF_TYPE / REF_NO naming the
-- document it reverses (IsDeleted), and is itself a purchase document of the chosen type.

-- PSP09_DEL_OLDPS: reverses document PS_NO_DEL by an offsetting document PS_NO_UPDATE dated
-- PS_DATE in the accounting month: the same header and lines with quantities and amounts
-- negated (their quantities leave their order lines). A VAT-numbered original gets a new VAT
-- number for the reversal; returns NEW_VAT_NO.
CREATE FUNCTION psp09_del_oldps(p_branch_code text DEFAULT NULL, p_actype integer DEFAULT NULL,
    p_ps_no_update text DEFAULT NULL, p_ps_no_del text DEFAULT NULL, p_ps_date text DEFAULT NULL,
    p_month integer DEFAULT NULL, p_year integer DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS TABLE ("NEW_VAT_NO" varchar) LANGUAGE plpgsql AS $$
DECLARE
    v_actype varchar := p_actype::text;
    v_new varchar := param_txt(p_ps_no_update);
    v_del varchar := param_txt(p_ps_no_del);
    v_old PS_PURCHASE%ROWTYPE;
    v_vat varchar;
BEGIN
    IF v_actype IS NULL OR v_new IS NULL OR v_del IS NULL THEN
        RAISE EXCEPTION 'PSP09_DEL_OLDPS: ACTYPE, the adjustment number and the number to reverse are required';
    END IF;
    SELECT * INTO v_old FROM PS_PURCHASE WHERE ACTYPE = v_actype AND PS_NO = v_del;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'PSP09_DEL_OLDPS: no document % of type %', v_del, v_actype;
    END IF;
    IF EXISTS (SELECT 1 FROM PS_DEBIT_CREDIT WHERE ACTYPE = '5' AND REF_TYPE = v_actype
                                              AND REF_NO = v_del) THEN
        RAISE EXCEPTION 'PSP09_DEL_OLDPS: document % has already been reversed', v_del;
    END IF;
    IF EXISTS (SELECT 1 FROM PS_DEBIT_CREDIT WHERE ACTYPE = '5' AND PS_NO = v_new)
       OR EXISTS (SELECT 1 FROM PS_PURCHASE WHERE ACTYPE = v_actype AND PS_NO = v_new) THEN
        RAISE EXCEPTION 'PSP09_DEL_OLDPS: adjustment number % is already used', v_new;
    END IF;
    IF nullif(trim(v_old.VAT_NO), '') IS NOT NULL THEN
        v_vat := ps52_next_vat_no(p_year, p_month, p_branch_code);
    END IF;

    INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, BL_DATE, BRANCH_CODE, CASH_FLAG, CREDIT_TERM,
        DISCOUNT_BF_VAT, DO_NO, DUE_DATE, INV_DATE, INV_MONTH, INV_YEAR, MONTH, PS_AMT, PS_CODE,
        PS_DATE, REFUND_FLAG, REM, REPORT_FLAG, SERVICE_FLAG, SPECIAL_DISCOUNT, STAMP_NO,
        STORE_FLAG, TAX_ONLY_FLAG, VAT_AMT, VAT_FLAG, VAT_NO, VAT_PCT, VAT_REFNO, VCODE, YEAR,
        USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES (v_actype, v_new, v_old.BL_DATE, p_branch_code, v_old.CASH_FLAG, v_old.CREDIT_TERM,
        -v_old.DISCOUNT_BF_VAT, v_old.DO_NO, v_old.DUE_DATE, v_old.INV_DATE, v_old.INV_MONTH,
        v_old.INV_YEAR, p_month, -v_old.PS_AMT, v_old.PS_CODE, param_date(p_ps_date),
        v_old.REFUND_FLAG, v_old.REM, v_old.REPORT_FLAG, v_old.SERVICE_FLAG,
        -v_old.SPECIAL_DISCOUNT, v_old.STAMP_NO, v_old.STORE_FLAG, v_old.TAX_ONLY_FLAG,
        -v_old.VAT_AMT, v_old.VAT_FLAG, v_vat, v_old.VAT_PCT, v_old.VAT_REFNO, v_old.VCODE,
        p_year, p_user_id, localtimestamp, time_of_day());

    INSERT INTO PS_PSVENDER (ACTYPE, PS_NO, VCODE, VNAME, VREF, USER_ID, UPDATE_DATE)
    SELECT v_actype, v_new, VCODE, VNAME, VREF, p_user_id, localtimestamp
      FROM PS_PSVENDER WHERE ACTYPE = v_actype AND PS_NO = v_del;

    INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, ACTYPE_PS_NO, ACODE, BAMT, BL_DATE,
        BRANCH_CODE, CASH_FLAG, DISCOUNT, DO_NO, DUE_DATE, GCODE, INV_DATE, INV_MONTH, INV_YEAR,
        IP_NO, MONTH, NOT_AMT_FLAG, PCODE, PERCENT, PNAME, PO_ITEM, PO_NO, PPRC, PQTY, PSIZE,
        PS_CODE, PS_DATE, PUNIT, REQ_ITEM, STORE_FLAG, SUB_PO, VAT_FLAG, VAT_PCT, VCODE, YEAR,
        USER_ID, UPDATE_DATE)
    SELECT v_actype, v_new, ITEM, v_actype || v_new, ACODE, -BAMT, BL_DATE, p_branch_code,
        CASH_FLAG, -DISCOUNT, DO_NO, DUE_DATE, GCODE, INV_DATE, INV_MONTH, INV_YEAR, IP_NO,
        p_month, NOT_AMT_FLAG, PCODE, PERCENT, PNAME, PO_ITEM, PO_NO, PPRC, -PQTY, PSIZE, PS_CODE,
        param_date(p_ps_date), PUNIT, REQ_ITEM, STORE_FLAG, SUB_PO, VAT_FLAG, VAT_PCT, VCODE,
        p_year, p_user_id, localtimestamp
      FROM PS_PURCHASE_ITEM WHERE ACTYPE = v_actype AND PS_NO = v_del;
    PERFORM ps52_line_receive(PO_NO, PO_ITEM, -PQTY)
       FROM PS_PURCHASE_ITEM WHERE ACTYPE = v_actype AND PS_NO = v_del;

    INSERT INTO PS_DEBIT_CREDIT (ACTYPE, PS_NO, PS_DATE, POST_TYPE, REF_TYPE, REF_NO, REF_DATE,
                                 USER_ID, UPDATE_DATE)
    VALUES ('5', v_new, param_date(p_ps_date), '1', v_actype, v_del, v_old.PS_DATE, p_user_id,
            localtimestamp);

    RETURN QUERY SELECT v_vat;
END
$$;

-- PSP09_HEADER: adds or replaces the new adjustment document's header (its lines follow through
-- PSP09_DETAIL) and records its number. Its VAT number is the one sent unless another document
-- of the month holds it already; a VAT-claiming document sent without one gets the next.
-- Returns NEW_VAT_NO.
CREATE FUNCTION psp09_header(p_branch_code text DEFAULT NULL, p_date text DEFAULT NULL,
    p_month integer DEFAULT NULL, p_year integer DEFAULT NULL, p_actype integer DEFAULT NULL,
    p_ps_no text DEFAULT NULL, p_do_no text DEFAULT NULL, p_vat_refno text DEFAULT NULL,
    p_inv_date text DEFAULT NULL, p_vcode text DEFAULT NULL, p_vname2 text DEFAULT NULL,
    p_due_date text DEFAULT NULL, p_vat_flag text DEFAULT NULL, p_vat_pct text DEFAULT NULL,
    p_refund_flag text DEFAULT NULL, p_vat_no text DEFAULT NULL, p_cash_flag text DEFAULT NULL,
    p_ps_code text DEFAULT NULL, p_service_flag text DEFAULT NULL, p_rem text DEFAULT NULL,
    p_ps_amt text DEFAULT NULL, p_vat_amt text DEFAULT NULL, p_user_id text DEFAULT NULL)
RETURNS TABLE ("NEW_VAT_NO" varchar) LANGUAGE plpgsql AS $$
DECLARE
    v_actype varchar := p_actype::text;
    v_ps_no varchar := param_txt(p_ps_no);
    v_vat varchar := param_txt(p_vat_no);
BEGIN
    IF v_vat IS NOT NULL AND EXISTS (SELECT 1 FROM PS_PURCHASE
                                      WHERE VAT_NO = v_vat AND YEAR = p_year AND MONTH = p_month
                                        AND NOT (ACTYPE = v_actype AND PS_NO = v_ps_no)) THEN
        v_vat := ps52_next_vat_no(p_year, p_month, p_branch_code);
    ELSIF v_vat IS NULL AND param_txt(p_refund_flag) = '*' THEN
        v_vat := ps52_next_vat_no(p_year, p_month, p_branch_code);
    END IF;
    PERFORM ps52_doc_header(p_branch_code, p_date, p_month, p_year, v_actype, v_ps_no, p_do_no,
        p_vat_refno, p_inv_date, p_vcode, p_vname2, p_due_date, p_vat_flag, p_vat_pct,
        p_refund_flag, v_vat, p_cash_flag, p_ps_code, p_service_flag, p_rem, p_ps_amt, p_vat_amt,
        p_user_id);
    DELETE FROM PS_DEBIT_CREDIT WHERE ACTYPE = '5' AND PS_NO = v_ps_no;
    INSERT INTO PS_DEBIT_CREDIT (ACTYPE, PS_NO, PS_DATE, POST_TYPE, REF_TYPE, USER_ID, UPDATE_DATE)
    VALUES ('5', v_ps_no, param_date(p_date), '2', v_actype, p_user_id, localtimestamp);
    RETURN QUERY SELECT v_vat;
END
$$;

-- PSP09_DETAIL: one line of the new adjustment document.
CREATE FUNCTION psp09_detail(p_branch_code text DEFAULT NULL, p_actype integer DEFAULT NULL,
    p_ps_no text DEFAULT NULL, p_ps_date text DEFAULT NULL, p_due_date text DEFAULT NULL,
    p_do_no text DEFAULT NULL, p_vcode text DEFAULT NULL, p_vat_flag text DEFAULT NULL,
    p_vat_pct text DEFAULT NULL, p_cash_flag text DEFAULT NULL, p_ps_code text DEFAULT NULL,
    p_month integer DEFAULT NULL, p_year integer DEFAULT NULL, p_inv_date text DEFAULT NULL,
    p_user_id text DEFAULT NULL, p_item text DEFAULT NULL, p_acode text DEFAULT NULL,
    p_pname text DEFAULT NULL, p_psize text DEFAULT NULL, p_punit text DEFAULT NULL,
    p_pqty text DEFAULT NULL, p_bamt text DEFAULT NULL, p_percent text DEFAULT NULL,
    p_pprc text DEFAULT NULL, p_po_no text DEFAULT NULL, p_gcode text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT ps52_doc_line(p_branch_code, p_actype::text, p_ps_no, p_ps_date, p_due_date, p_do_no,
        p_vcode, p_vat_flag, p_vat_pct, p_cash_flag, p_ps_code, p_month, p_year, p_inv_date,
        p_user_id, p_item, p_acode, p_pname, p_psize, p_punit, p_pqty, p_bamt, p_percent, p_pprc,
        p_po_no, p_gcode);
$$;
