-- Stored procedures of the payables and costing screens (APD04, APD05/APD0501, APP02, APP03, APP04,
-- APP05, APP07, APP11, APP12, COST, COST01, COST10, COSTX), written as PostgreSQL functions under the callers'
-- names and parameter names (called in named notation; every parameter DEFAULT NULL; OUTPUT parameters are
-- INOUT).
--
-- How the payables flow hangs together (worked out from the forms):
--   APP03_PROCESS  bill placement for a pay date: one payment header per vendor in PS_PURCHASE
--                  (ACTYPE '8', PS_NO = 'P' + yymmdd + VCODE, PAY_DATE = the pay date, DO_NO = the
--                  vendor's bank, PS_AMT = the bills' total, VAT_AMT = withholding tax, 0 at first)
--                  and one PS_PAYMENT row (PAY_TYPE '8') per unpaid bill due by that date.
--   APP02_SAVE / APP05_SAVE_*  edit a payment (bank, paid amount, withholding tax, the bills).
--   APP05_VOUCHER_* build the payment vouchers of a pay date in PS_VOUCHER; *_TO_GL post a
--                  payment's vouchers to GL_VOUCHER / GL_VOUCHER_DETAIL and keep the GL
--                  transaction numbers on the payment header (GL_TRANS_NO / GL_EV_TRANS_NO).
--   APP04_PROCESS  records the bills of a pay date's payments as paid (their PAY_DATE).
--   APP11_PROCESS  the month's A/P ledger (PS_DEBIT_LEDGER) per vendor; APP12 carries balances.
-- A bill's amount is computed as APP05 computes it (ap_doc_amount).

-- An amount sent as text; a blank box is 0.
CREATE OR REPLACE FUNCTION ap_amt(p text) RETURNS numeric LANGUAGE sql IMMUTABLE AS $$
    SELECT coalesce(param_num(p), 0)
$$;

-- APD04 totals the amounts of a ledger row with Val(), which refuses NULL: the ledger's amounts
-- start at 0 (rows made by APP11 / APP12) and a blank box is saved as 0 (APD04_SAVE).
DO $$
DECLARE
    c record;
BEGIN
    FOR c IN SELECT column_name FROM information_schema.columns
             WHERE table_name = 'ps_debit_ledger' AND data_type = 'numeric' LOOP
        EXECUTE format('ALTER TABLE PS_DEBIT_LEDGER ALTER COLUMN %I SET DEFAULT 0', c.column_name);
    END LOOP;
END
$$;

-- A vendor code within a From/To range; a blank bound is open.
CREATE OR REPLACE FUNCTION ap_in_range(p_vcode text, p_from text, p_to text) RETURNS boolean
LANGUAGE sql IMMUTABLE AS $$
    SELECT (nullif(trim(p_from), '') IS NULL OR p_vcode >= trim(p_from))
       AND (nullif(trim(p_to), '') IS NULL OR p_vcode <= trim(p_to))
$$;

-- The amount of a bill (ACTYPE 0/1/3/5) as APP05 shows it: its item lines after PERCENT and
-- DISCOUNT (without account 11640 when TAX_ONLY_FLAG is set), plus its VAT when VAT_FLAG is '*',
-- less DISCOUNT_BF_VAT. NULL when it has neither.
CREATE OR REPLACE FUNCTION ap_doc_amount(p_ps_no text, p_actype text) RETURNS numeric
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN i.amt IS NULL AND v.amt IS NULL THEN NULL
                ELSE coalesce(i.amt, 0) + coalesce(v.amt, 0) - coalesce(P.DISCOUNT_BF_VAT, 0) END
    FROM PS_PURCHASE P
    LEFT JOIN LATERAL (
        SELECT sum((I.BAMT * (100 - coalesce(I.PERCENT, 0)) / 100) - coalesce(I.DISCOUNT, 0)) amt
        FROM PS_PURCHASE_ITEM I
        WHERE I.PS_NO = P.PS_NO AND I.ACTYPE = P.ACTYPE
          AND I.ACODE <> CASE WHEN P.TAX_ONLY_FLAG IS NOT NULL THEN '11640' ELSE '' END) i ON true
    LEFT JOIN LATERAL (
        SELECT coalesce(P.VAT_AMT, 0) amt
        WHERE P.VAT_FLAG = '*' AND (P.REFUND_FLAG = '*' OR P.REFUND_FLAG IS NULL)) v ON true
    WHERE P.PS_NO = p_ps_no AND P.ACTYPE = p_actype
$$;

-------------------------------------------------------------------------------------------------
-- APD04: the creditor ledger file (PS_DEBIT_LEDGER, one row per vendor and year).

-- APD04_SAVE: adds or replaces the vendor's row of the year with the values on screen.
CREATE OR REPLACE FUNCTION apd04_save(
    p_year text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_boy_bal text DEFAULT NULL,
    p_jan_bamt text DEFAULT NULL,
    p_jan_camt text DEFAULT NULL,
    p_jan_pamt text DEFAULT NULL,
    p_jan_bal text DEFAULT NULL,
    p_feb_bamt text DEFAULT NULL,
    p_feb_camt text DEFAULT NULL,
    p_feb_pamt text DEFAULT NULL,
    p_feb_bal text DEFAULT NULL,
    p_mar_bamt text DEFAULT NULL,
    p_mar_camt text DEFAULT NULL,
    p_mar_pamt text DEFAULT NULL,
    p_mar_bal text DEFAULT NULL,
    p_apr_bamt text DEFAULT NULL,
    p_apr_camt text DEFAULT NULL,
    p_apr_pamt text DEFAULT NULL,
    p_apr_bal text DEFAULT NULL,
    p_may_bamt text DEFAULT NULL,
    p_may_camt text DEFAULT NULL,
    p_may_pamt text DEFAULT NULL,
    p_may_bal text DEFAULT NULL,
    p_jun_bamt text DEFAULT NULL,
    p_jun_camt text DEFAULT NULL,
    p_jun_pamt text DEFAULT NULL,
    p_jun_bal text DEFAULT NULL,
    p_jul_bamt text DEFAULT NULL,
    p_jul_camt text DEFAULT NULL,
    p_jul_pamt text DEFAULT NULL,
    p_jul_bal text DEFAULT NULL,
    p_aug_bamt text DEFAULT NULL,
    p_aug_camt text DEFAULT NULL,
    p_aug_pamt text DEFAULT NULL,
    p_aug_bal text DEFAULT NULL,
    p_sep_bamt text DEFAULT NULL,
    p_sep_camt text DEFAULT NULL,
    p_sep_pamt text DEFAULT NULL,
    p_sep_bal text DEFAULT NULL,
    p_oct_bamt text DEFAULT NULL,
    p_oct_camt text DEFAULT NULL,
    p_oct_pamt text DEFAULT NULL,
    p_oct_bal text DEFAULT NULL,
    p_nov_bamt text DEFAULT NULL,
    p_nov_camt text DEFAULT NULL,
    p_nov_pamt text DEFAULT NULL,
    p_nov_bal text DEFAULT NULL,
    p_dec_bamt text DEFAULT NULL,
    p_dec_camt text DEFAULT NULL,
    p_dec_pamt text DEFAULT NULL,
    p_dec_bal text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF nullif(trim(p_year), '') IS NULL OR nullif(trim(p_vcode), '') IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [ปี] และ [รหัสเจ้าหนี้] ก่อนบันทึกข้อมูล';
    END IF;
    INSERT INTO PS_DEBIT_LEDGER (
        YEAR, VCODE, BOY_BAL,
        JAN_BAMT, JAN_CAMT, JAN_PAMT, JAN_BAL,
        FEB_BAMT, FEB_CAMT, FEB_PAMT, FEB_BAL,
        MAR_BAMT, MAR_CAMT, MAR_PAMT, MAR_BAL,
        APR_BAMT, APR_CAMT, APR_PAMT, APR_BAL,
        MAY_BAMT, MAY_CAMT, MAY_PAMT, MAY_BAL,
        JUN_BAMT, JUN_CAMT, JUN_PAMT, JUN_BAL,
        JUL_BAMT, JUL_CAMT, JUL_PAMT, JUL_BAL,
        AUG_BAMT, AUG_CAMT, AUG_PAMT, AUG_BAL,
        SEP_BAMT, SEP_CAMT, SEP_PAMT, SEP_BAL,
        OCT_BAMT, OCT_CAMT, OCT_PAMT, OCT_BAL,
        NOV_BAMT, NOV_CAMT, NOV_PAMT, NOV_BAL,
        DEC_BAMT, DEC_CAMT, DEC_PAMT, DEC_BAL,
        USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES (
        trim(p_year)::integer, trim(p_vcode), ap_amt(p_boy_bal),
        ap_amt(p_jan_bamt), ap_amt(p_jan_camt), ap_amt(p_jan_pamt), ap_amt(p_jan_bal),
        ap_amt(p_feb_bamt), ap_amt(p_feb_camt), ap_amt(p_feb_pamt), ap_amt(p_feb_bal),
        ap_amt(p_mar_bamt), ap_amt(p_mar_camt), ap_amt(p_mar_pamt), ap_amt(p_mar_bal),
        ap_amt(p_apr_bamt), ap_amt(p_apr_camt), ap_amt(p_apr_pamt), ap_amt(p_apr_bal),
        ap_amt(p_may_bamt), ap_amt(p_may_camt), ap_amt(p_may_pamt), ap_amt(p_may_bal),
        ap_amt(p_jun_bamt), ap_amt(p_jun_camt), ap_amt(p_jun_pamt), ap_amt(p_jun_bal),
        ap_amt(p_jul_bamt), ap_amt(p_jul_camt), ap_amt(p_jul_pamt), ap_amt(p_jul_bal),
        ap_amt(p_aug_bamt), ap_amt(p_aug_camt), ap_amt(p_aug_pamt), ap_amt(p_aug_bal),
        ap_amt(p_sep_bamt), ap_amt(p_sep_camt), ap_amt(p_sep_pamt), ap_amt(p_sep_bal),
        ap_amt(p_oct_bamt), ap_amt(p_oct_camt), ap_amt(p_oct_pamt), ap_amt(p_oct_bal),
        ap_amt(p_nov_bamt), ap_amt(p_nov_camt), ap_amt(p_nov_pamt), ap_amt(p_nov_bal),
        ap_amt(p_dec_bamt), ap_amt(p_dec_camt), ap_amt(p_dec_pamt), ap_amt(p_dec_bal),
        p_user_id, localtimestamp(0), to_char(localtimestamp, 'HH24:MI:SS'))
    ON CONFLICT (VCODE, YEAR) DO UPDATE SET
        BOY_BAL = excluded.BOY_BAL,
        JAN_BAMT = excluded.JAN_BAMT, JAN_CAMT = excluded.JAN_CAMT, JAN_PAMT = excluded.JAN_PAMT, JAN_BAL = excluded.JAN_BAL,
        FEB_BAMT = excluded.FEB_BAMT, FEB_CAMT = excluded.FEB_CAMT, FEB_PAMT = excluded.FEB_PAMT, FEB_BAL = excluded.FEB_BAL,
        MAR_BAMT = excluded.MAR_BAMT, MAR_CAMT = excluded.MAR_CAMT, MAR_PAMT = excluded.MAR_PAMT, MAR_BAL = excluded.MAR_BAL,
        APR_BAMT = excluded.APR_BAMT, APR_CAMT = excluded.APR_CAMT, APR_PAMT = excluded.APR_PAMT, APR_BAL = excluded.APR_BAL,
        MAY_BAMT = excluded.MAY_BAMT, MAY_CAMT = excluded.MAY_CAMT, MAY_PAMT = excluded.MAY_PAMT, MAY_BAL = excluded.MAY_BAL,
        JUN_BAMT = excluded.JUN_BAMT, JUN_CAMT = excluded.JUN_CAMT, JUN_PAMT = excluded.JUN_PAMT, JUN_BAL = excluded.JUN_BAL,
        JUL_BAMT = excluded.JUL_BAMT, JUL_CAMT = excluded.JUL_CAMT, JUL_PAMT = excluded.JUL_PAMT, JUL_BAL = excluded.JUL_BAL,
        AUG_BAMT = excluded.AUG_BAMT, AUG_CAMT = excluded.AUG_CAMT, AUG_PAMT = excluded.AUG_PAMT, AUG_BAL = excluded.AUG_BAL,
        SEP_BAMT = excluded.SEP_BAMT, SEP_CAMT = excluded.SEP_CAMT, SEP_PAMT = excluded.SEP_PAMT, SEP_BAL = excluded.SEP_BAL,
        OCT_BAMT = excluded.OCT_BAMT, OCT_CAMT = excluded.OCT_CAMT, OCT_PAMT = excluded.OCT_PAMT, OCT_BAL = excluded.OCT_BAL,
        NOV_BAMT = excluded.NOV_BAMT, NOV_CAMT = excluded.NOV_CAMT, NOV_PAMT = excluded.NOV_PAMT, NOV_BAL = excluded.NOV_BAL,
        DEC_BAMT = excluded.DEC_BAMT, DEC_CAMT = excluded.DEC_CAMT, DEC_PAMT = excluded.DEC_PAMT, DEC_BAL = excluded.DEC_BAL,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

-- APD04_DELETE: deletes the vendor's row of the year (the form reads the table unfiltered).
CREATE OR REPLACE FUNCTION apd04_delete(
    p_year text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_DEBIT_LEDGER
    WHERE YEAR = nullif(trim(p_year), '')::integer AND VCODE = trim(p_vcode);
END
$$;

-------------------------------------------------------------------------------------------------
-- APD05 / APD0501 (and APP05): the withholding-tax certificate (PS_WITHHOLDING_TAX).

-- APD05_SAVE: saves a certificate; p_WH_NO (InputOutput) comes back with its number. A blank
-- number is a new certificate (APP05 sends its payment's) and takes the next number:
-- @BRANCH + @YM (two-digit Buddhist year) + a 5-digit running number, e.g. '16700001'.
CREATE OR REPLACE FUNCTION apd05_save(
    INOUT p_wh_no text DEFAULT NULL,
    p_pay_no text DEFAULT NULL,
    ym text DEFAULT NULL,
    branch text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_ps_date text DEFAULT NULL,
    p_total_amt double precision DEFAULT NULL,
    p_tax_amt double precision DEFAULT NULL,
    p_total_amt_5 double precision DEFAULT NULL,
    p_tax_amt_5 double precision DEFAULT NULL,
    p_total_amt_1 double precision DEFAULT NULL,
    p_tax_amt_1 double precision DEFAULT NULL,
    p_total_amt_2 double precision DEFAULT NULL,
    p_tax_amt_2 double precision DEFAULT NULL,
    p_total_amt_10 double precision DEFAULT NULL,
    p_tax_amt_10 double precision DEFAULT NULL,
    p_total_amt_15 double precision DEFAULT NULL,
    p_tax_amt_15 double precision DEFAULT NULL,
    p_desc text DEFAULT NULL,
    p_name text DEFAULT NULL,
    p_vname text DEFAULT NULL,
    p_vadr1 text DEFAULT NULL,
    p_taxid text DEFAULT NULL,
    p_tax1desc text DEFAULT NULL,
    p_tax2desc text DEFAULT NULL,
    p_tax3desc text DEFAULT NULL,
    p_tax5desc text DEFAULT NULL,
    p_tax10desc text DEFAULT NULL,
    p_tax15desc text DEFAULT NULL,
    p_person_type text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
LANGUAGE plpgsql AS $$
DECLARE
    v_prefix text;
    v_seq integer;
BEGIN
    IF nullif(trim(p_vcode), '') IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รหัสผู้ขาย] ก่อนบันทึกข้อมูล';
    END IF;
    IF nullif(trim(p_ps_date), '') IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [วันที่หักภาษี ณ ที่จ่าย] ก่อนบันทึกข้อมูล';
    END IF;
    p_wh_no := nullif(trim(p_wh_no), '');
    IF p_wh_no IS NULL THEN
        v_prefix := coalesce(trim(branch), '') || coalesce(trim(ym), '');
        SELECT coalesce(max(substr(WH_NO, length(v_prefix) + 1)::integer), 0) + 1 INTO v_seq
        FROM PS_WITHHOLDING_TAX
        WHERE WH_NO LIKE v_prefix || '%' AND substr(WH_NO, length(v_prefix) + 1) ~ '^[0-9]{5}$';
        p_wh_no := v_prefix || lpad(v_seq::text, 5, '0');
    END IF;

    INSERT INTO PS_WITHHOLDING_TAX (
        WH_NO, PAY_NO, VCODE, PS_DATE,
        TOTAL_AMT, TAX_AMT, TOTAL_AMT_5, TAX_AMT_5, TOTAL_AMT_1, TAX_AMT_1,
        TOTAL_AMT_2, TAX_AMT_2, TOTAL_AMT_10, TAX_AMT_10, TOTAL_AMT_15, TAX_AMT_15,
        "desc", NAME, VNAME, VADR1, TAX_ID,
        TAX1_DESC, TAX2_DESC, TAX3_DESC, TAX5_DESC, TAX10_DESC, TAX15_DESC,
        PERSON_TYPE, USER_ID, UPDATE_DATE)
    VALUES (
        p_wh_no, nullif(trim(p_pay_no), ''), trim(p_vcode), trim(p_ps_date)::timestamp,
        p_total_amt, p_tax_amt, p_total_amt_5, p_tax_amt_5, p_total_amt_1, p_tax_amt_1,
        p_total_amt_2, p_tax_amt_2, p_total_amt_10, p_tax_amt_10, p_total_amt_15, p_tax_amt_15,
        p_desc, p_name, p_vname, p_vadr1, p_taxid,
        p_tax1desc, p_tax2desc, p_tax3desc, p_tax5desc, p_tax10desc, p_tax15desc,
        p_person_type, p_user_id, localtimestamp(0))
    ON CONFLICT (WH_NO) DO UPDATE SET
        PAY_NO = excluded.PAY_NO, VCODE = excluded.VCODE, PS_DATE = excluded.PS_DATE,
        TOTAL_AMT = excluded.TOTAL_AMT, TAX_AMT = excluded.TAX_AMT,
        TOTAL_AMT_5 = excluded.TOTAL_AMT_5, TAX_AMT_5 = excluded.TAX_AMT_5,
        TOTAL_AMT_1 = excluded.TOTAL_AMT_1, TAX_AMT_1 = excluded.TAX_AMT_1,
        TOTAL_AMT_2 = excluded.TOTAL_AMT_2, TAX_AMT_2 = excluded.TAX_AMT_2,
        TOTAL_AMT_10 = excluded.TOTAL_AMT_10, TAX_AMT_10 = excluded.TAX_AMT_10,
        TOTAL_AMT_15 = excluded.TOTAL_AMT_15, TAX_AMT_15 = excluded.TAX_AMT_15,
        "desc" = excluded."desc", NAME = excluded.NAME, VNAME = excluded.VNAME,
        VADR1 = excluded.VADR1, TAX_ID = excluded.TAX_ID,
        TAX1_DESC = excluded.TAX1_DESC, TAX2_DESC = excluded.TAX2_DESC, TAX3_DESC = excluded.TAX3_DESC,
        TAX5_DESC = excluded.TAX5_DESC, TAX10_DESC = excluded.TAX10_DESC, TAX15_DESC = excluded.TAX15_DESC,
        PERSON_TYPE = excluded.PERSON_TYPE, USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- APD05 sends @BRANCH as text ('1', '2' or ''), APP05 as an Integer: the same procedure for both.
CREATE OR REPLACE FUNCTION apd05_save(
    INOUT p_wh_no text DEFAULT NULL,
    p_pay_no text DEFAULT NULL,
    ym text DEFAULT NULL,
    branch integer DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_ps_date text DEFAULT NULL,
    p_total_amt double precision DEFAULT NULL,
    p_tax_amt double precision DEFAULT NULL,
    p_total_amt_5 double precision DEFAULT NULL,
    p_tax_amt_5 double precision DEFAULT NULL,
    p_total_amt_1 double precision DEFAULT NULL,
    p_tax_amt_1 double precision DEFAULT NULL,
    p_total_amt_2 double precision DEFAULT NULL,
    p_tax_amt_2 double precision DEFAULT NULL,
    p_total_amt_10 double precision DEFAULT NULL,
    p_tax_amt_10 double precision DEFAULT NULL,
    p_total_amt_15 double precision DEFAULT NULL,
    p_tax_amt_15 double precision DEFAULT NULL,
    p_desc text DEFAULT NULL,
    p_name text DEFAULT NULL,
    p_vname text DEFAULT NULL,
    p_vadr1 text DEFAULT NULL,
    p_taxid text DEFAULT NULL,
    p_tax1desc text DEFAULT NULL,
    p_tax2desc text DEFAULT NULL,
    p_tax3desc text DEFAULT NULL,
    p_tax5desc text DEFAULT NULL,
    p_tax10desc text DEFAULT NULL,
    p_tax15desc text DEFAULT NULL,
    p_person_type text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
LANGUAGE sql AS $$
    SELECT apd05_save(p_wh_no => p_wh_no, p_pay_no => p_pay_no, ym => ym, branch => branch::text,
        p_vcode => p_vcode, p_ps_date => p_ps_date,
        p_total_amt => p_total_amt, p_tax_amt => p_tax_amt,
        p_total_amt_5 => p_total_amt_5, p_tax_amt_5 => p_tax_amt_5,
        p_total_amt_1 => p_total_amt_1, p_tax_amt_1 => p_tax_amt_1,
        p_total_amt_2 => p_total_amt_2, p_tax_amt_2 => p_tax_amt_2,
        p_total_amt_10 => p_total_amt_10, p_tax_amt_10 => p_tax_amt_10,
        p_total_amt_15 => p_total_amt_15, p_tax_amt_15 => p_tax_amt_15,
        p_desc => p_desc, p_name => p_name, p_vname => p_vname, p_vadr1 => p_vadr1,
        p_taxid => p_taxid, p_tax1desc => p_tax1desc, p_tax2desc => p_tax2desc,
        p_tax3desc => p_tax3desc, p_tax5desc => p_tax5desc, p_tax10desc => p_tax10desc,
        p_tax15desc => p_tax15desc, p_person_type => p_person_type, p_user_id => p_user_id)
$$;

-- APD05_DELETE: deletes the certificate (APD05 "cancel", APP05 delete); a blank number, as APP05
-- sends for a payment without one, deletes nothing.
CREATE OR REPLACE FUNCTION apd05_delete(
    p_wh_no text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_WITHHOLDING_TAX WHERE WH_NO = trim(p_wh_no);
END
$$;

-------------------------------------------------------------------------------------------------
-- APP02: withholding tax / bank of a payment made by APP03.

-- APP02_SAVE: stores the bank (DO_NO), paid amount and withholding tax of the payment header.
CREATE OR REPLACE FUNCTION app02_save(
    p_ps_no text DEFAULT NULL,
    p_do_no text DEFAULT NULL,
    p_ps_amt text DEFAULT NULL,
    p_vat_amt text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PURCHASE
    SET DO_NO = nullif(trim(p_do_no), ''), PS_AMT = param_num(p_ps_amt), VAT_AMT = param_num(p_vat_amt),
        USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0), UPDATE_TIME = to_char(localtimestamp, 'HH24:MI:SS')
    WHERE ACTYPE = '8' AND PS_NO = trim(p_ps_no);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'ไม่พบเลขที่จ่าย %', coalesce(p_ps_no, '');
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- APP03 / APP04: bill placement and paid bills of a pay date.

-- APP03_PROCESS: (re)builds the pay date's payments. The date's earlier payments (headers and
-- their PS_PAYMENT rows) are removed first, their bills' paid date cleared. Then every unpaid bill
-- (ACTYPE 0/1/3/5, not cash, on no payment) due by the pay date - only those due in the pay date's
-- month unless @PVS_FLAG is '*' (take last months' outstanding bills too) - goes on its vendor's
-- payment 'P' + yymmdd + VCODE.
CREATE OR REPLACE FUNCTION app03_process(
    date text DEFAULT NULL,
    pvs_flag text DEFAULT NULL,
    user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := nullif(trim(app03_process.date), '')::timestamp;
BEGIN
    IF v_date IS NULL THEN
        RAISE EXCEPTION 'ไม่มีงวดวันที่จ่าย (PAY_DATE)';
    END IF;

    UPDATE PS_PURCHASE P SET PAY_DATE = NULL
    FROM PS_PAYMENT Y, PS_PURCHASE H
    WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date AND Y.PAY_TYPE = '8' AND Y.PAY_NO = H.PS_NO
      AND P.PS_NO = Y.PS_NO AND P.ACTYPE = Y.ACTYPE;
    UPDATE PS_PURCHASE_ITEM I SET PAY_DATE = NULL
    FROM PS_PAYMENT Y, PS_PURCHASE H
    WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date AND Y.PAY_TYPE = '8' AND Y.PAY_NO = H.PS_NO
      AND I.PS_NO = Y.PS_NO AND I.ACTYPE = Y.ACTYPE;
    DELETE FROM PS_PAYMENT Y USING PS_PURCHASE H
    WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date AND Y.PAY_TYPE = '8' AND Y.PAY_NO = H.PS_NO;
    DELETE FROM PS_PURCHASE WHERE ACTYPE = '8' AND PAY_DATE = v_date;

    INSERT INTO PS_PAYMENT (PAY_TYPE, PAY_NO, PAY_ITEM, PAY_DATE, ACTYPE, PS_NO, VCODE, USER_ID, UPDATE_DATE)
    SELECT '8', 'P' || to_char(v_date, 'YYMMDD') || P.VCODE,
           row_number() OVER (PARTITION BY P.VCODE ORDER BY P.ACTYPE, P.PS_NO),
           v_date, P.ACTYPE, P.PS_NO, P.VCODE, app03_process.user_id, localtimestamp(0)
    FROM PS_PURCHASE P
    WHERE P.ACTYPE IN ('0', '1', '3', '5') AND P.CASH_FLAG IS NULL AND P.VCODE IS NOT NULL
      AND P.DUE_DATE < v_date + interval '1 day'
      AND (app03_process.pvs_flag = '*' OR P.DUE_DATE >= date_trunc('month', v_date))
      AND NOT EXISTS (SELECT 1 FROM PS_PAYMENT Y WHERE Y.PS_NO = P.PS_NO AND Y.ACTYPE = P.ACTYPE);

    INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, PS_DATE, PAY_DATE, VCODE, DO_NO, PS_AMT, VAT_AMT,
                             YEAR, MONTH, USER_ID, UPDATE_DATE, UPDATE_TIME)
    SELECT '8', Y.PAY_NO, v_date, v_date, Y.VCODE, V.PS_BANK_CODE,
           sum(coalesce(ap_doc_amount(Y.PS_NO, Y.ACTYPE), 0)), 0,
           extract(year FROM v_date)::integer, extract(month FROM v_date)::integer,
           app03_process.user_id, localtimestamp(0), to_char(localtimestamp, 'HH24:MI:SS')
    FROM PS_PAYMENT Y LEFT JOIN PS_VENDER V ON V.VCODE = Y.VCODE
    WHERE Y.PAY_TYPE = '8' AND Y.PAY_DATE = v_date
    GROUP BY Y.PAY_NO, Y.VCODE, V.PS_BANK_CODE;
END
$$;

-- APP04_PROCESS: records the bills on the pay date's payments (vendors From-To, blank = all) as
-- paid on that date (PAY_DATE of the bill and of its items).
CREATE OR REPLACE FUNCTION app04_process(
    p_pay_date text DEFAULT NULL,
    p_vcode_from text DEFAULT NULL,
    p_vcode_to text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := nullif(trim(p_pay_date), '')::timestamp;
BEGIN
    IF v_date IS NULL THEN
        RAISE EXCEPTION 'ไม่มีงวดวันที่จ่าย (PAY_DATE)';
    END IF;
    IF NOT EXISTS (SELECT 1 FROM PS_PURCHASE H
                   WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date
                     AND ap_in_range(H.VCODE, p_vcode_from, p_vcode_to)) THEN
        RAISE EXCEPTION 'ไม่พบรายการวางบิลของงวดวันที่ % (ประมวลผล APP03 ก่อน)', to_char(v_date, 'DD/MM/YYYY');
    END IF;

    UPDATE PS_PURCHASE P
    SET PAY_DATE = v_date, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0),
        UPDATE_TIME = to_char(localtimestamp, 'HH24:MI:SS')
    FROM PS_PAYMENT Y, PS_PURCHASE H
    WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date AND ap_in_range(H.VCODE, p_vcode_from, p_vcode_to)
      AND Y.PAY_TYPE = '8' AND Y.PAY_NO = H.PS_NO AND P.PS_NO = Y.PS_NO AND P.ACTYPE = Y.ACTYPE;
    UPDATE PS_PURCHASE_ITEM I
    SET PAY_DATE = v_date
    FROM PS_PAYMENT Y, PS_PURCHASE H
    WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date AND ap_in_range(H.VCODE, p_vcode_from, p_vcode_to)
      AND Y.PAY_TYPE = '8' AND Y.PAY_NO = H.PS_NO AND I.PS_NO = Y.PS_NO AND I.ACTYPE = Y.ACTYPE;
END
$$;

-------------------------------------------------------------------------------------------------
-- APP05: a vendor's payment (header in PS_PURCHASE ACTYPE '8', paid bills in PS_PAYMENT
-- PAY_TYPE '8'), its withholding tax (APD05_SAVE) and its vouchers.

-- APP05_SAVE_HEADER: adds or updates the payment header; its bill rows are removed, since the form
-- sends every bill on the grid again through APP05_SAVE_ITEM. Without GL_FLAG the header keeps no
-- GL numbers (the vouchers are not posted again).
CREATE OR REPLACE FUNCTION app05_save_header(
    p_pay_no text DEFAULT NULL,
    p_ps_date text DEFAULT NULL,
    p_do_no text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_ps_amt text DEFAULT NULL,
    p_vat_amt text DEFAULT NULL,
    p_current_flag text DEFAULT NULL,
    p_gl_flag text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := nullif(trim(p_ps_date), '')::timestamp;
BEGIN
    IF nullif(trim(p_pay_no), '') IS NULL OR nullif(trim(p_vcode), '') IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก ผู้ขาย ก่อนสั่งบันทึก';
    END IF;
    IF v_date IS NULL THEN
        RAISE EXCEPTION 'ไม่มีงวดวันที่จ่าย (PAY_DATE)';
    END IF;
    INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, PS_DATE, PAY_DATE, DO_NO, VCODE, PS_AMT, VAT_AMT,
                             CURRENT_FLAG, GL_FLAG, YEAR, MONTH, USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES ('8', trim(p_pay_no), v_date, v_date, nullif(trim(p_do_no), ''), trim(p_vcode),
            param_num(p_ps_amt), param_num(p_vat_amt), nullif(p_current_flag, ''), nullif(p_gl_flag, ''),
            extract(year FROM v_date)::integer, extract(month FROM v_date)::integer,
            p_user_id, localtimestamp(0), to_char(localtimestamp, 'HH24:MI:SS'))
    ON CONFLICT (ACTYPE, PS_NO) DO UPDATE SET
        PS_DATE = excluded.PS_DATE, PAY_DATE = excluded.PAY_DATE, DO_NO = excluded.DO_NO,
        VCODE = excluded.VCODE, PS_AMT = excluded.PS_AMT, VAT_AMT = excluded.VAT_AMT,
        DISCOUNT_BF_VAT = NULL, CURRENT_FLAG = excluded.CURRENT_FLAG, GL_FLAG = excluded.GL_FLAG,
        GL_TRANS_NO = CASE WHEN excluded.GL_FLAG IS NULL THEN NULL ELSE PS_PURCHASE.GL_TRANS_NO END,
        GL_EV_TRANS_NO = CASE WHEN excluded.GL_FLAG IS NULL THEN NULL ELSE PS_PURCHASE.GL_EV_TRANS_NO END,
        YEAR = excluded.YEAR, MONTH = excluded.MONTH, USER_ID = excluded.USER_ID,
        UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
    DELETE FROM PS_PAYMENT WHERE PAY_TYPE = '8' AND PAY_NO = trim(p_pay_no);
END
$$;

-- APP05_SAVE_ITEM: adds one bill of the grid to the payment. A blank grid row is skipped; a bill
-- that does not exist, belongs to another vendor or is already on another payment is refused.
CREATE OR REPLACE FUNCTION app05_save_item(
    p_pay_no text DEFAULT NULL,
    p_pay_date text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_pay_item text DEFAULT NULL,
    p_actype text DEFAULT NULL,
    p_ps_no text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_ps_no text := nullif(trim(p_ps_no), '');
    v_actype text := nullif(trim(p_actype), '');
    v_vcode text;
    v_other text;
BEGIN
    IF v_ps_no IS NULL THEN
        RETURN;
    END IF;
    SELECT P.ACTYPE, P.VCODE INTO v_actype, v_vcode
    FROM PS_PURCHASE P
    WHERE P.PS_NO = v_ps_no AND P.ACTYPE IN ('0', '1', '3', '5') AND P.CASH_FLAG IS NULL
      AND (v_actype IS NULL OR P.ACTYPE = v_actype)
    ORDER BY P.ACTYPE LIMIT 1;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'ไม่พบเลขที่เอกสาร %', v_ps_no;
    END IF;
    IF v_vcode IS DISTINCT FROM trim(p_vcode) THEN
        RAISE EXCEPTION 'เอกสาร % เป็นของผู้ขาย % ไม่ใช่ %', v_ps_no, v_vcode, trim(p_vcode);
    END IF;
    SELECT PAY_NO INTO v_other FROM PS_PAYMENT
    WHERE PAY_TYPE = '8' AND PS_NO = v_ps_no AND ACTYPE = v_actype LIMIT 1;
    IF FOUND THEN
        RAISE EXCEPTION 'เอกสาร % อยู่ในเลขที่จ่าย % แล้ว', v_ps_no, v_other;
    END IF;
    INSERT INTO PS_PAYMENT (PAY_TYPE, PAY_NO, PAY_ITEM, PAY_DATE, ACTYPE, PS_NO, VCODE, USER_ID, UPDATE_DATE)
    VALUES ('8', trim(p_pay_no), nullif(trim(p_pay_item), '')::integer, nullif(trim(p_pay_date), '')::timestamp,
            v_actype, v_ps_no, trim(p_vcode), p_user_id, localtimestamp(0));
END
$$;

-- APP05_DELETE: deletes the payment: its bill rows and its header; bills recorded as paid by it
-- (APP04) are unpaid again.
CREATE OR REPLACE FUNCTION app05_delete(
    p_pay_no text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PURCHASE P SET PAY_DATE = NULL
    FROM PS_PAYMENT Y
    WHERE Y.PAY_TYPE = '8' AND Y.PAY_NO = trim(p_pay_no) AND P.PS_NO = Y.PS_NO AND P.ACTYPE = Y.ACTYPE;
    UPDATE PS_PURCHASE_ITEM I SET PAY_DATE = NULL
    FROM PS_PAYMENT Y
    WHERE Y.PAY_TYPE = '8' AND Y.PAY_NO = trim(p_pay_no) AND I.PS_NO = Y.PS_NO AND I.ACTYPE = Y.ACTYPE;
    DELETE FROM PS_PAYMENT WHERE PAY_TYPE = '8' AND PAY_NO = trim(p_pay_no);
    DELETE FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = trim(p_pay_no);
END
$$;

-- Builds the vouchers of one type for the payments of a pay date (vendors From-To, blank = all)
-- in one branch, replacing that type's earlier vouchers of those payments:
--   'D' combined: Dr AP per bill / Cr BANK paid amount / Cr WHT withholding tax
--   'M' main:     Dr CURRENT paid amount + tax / Cr BANK paid amount / Cr WHT withholding tax
--   'E' EV:       Dr AP per bill / Cr CURRENT the bills' total
CREATE OR REPLACE FUNCTION ap_build_vouchers(p_date text, p_vcode_from text, p_vcode_to text,
                                             p_branch integer, p_type text, p_user_id text)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_date timestamp := nullif(trim(p_date), '')::timestamp;
BEGIN
    IF v_date IS NULL THEN
        RAISE EXCEPTION 'ไม่มีงวดวันที่จ่าย (PAY_DATE)';
    END IF;
    DELETE FROM PS_VOUCHER X USING PS_PURCHASE H
    WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date AND ap_in_range(H.VCODE, p_vcode_from, p_vcode_to)
      AND X.PS_NO = H.PS_NO AND X.BRANCH_CODE = p_branch::text AND X.VOUCHER_TYPE = p_type;

    INSERT INTO PS_VOUCHER (BRANCH_CODE, VOUCHER_TYPE, PS_NO, ITEM, PAY_DATE, VCODE, LINE_TYPE, REF_NO,
                            ACTYPE, DR_AMT, CR_AMT, USER_ID, UPDATE_DATE)
    WITH h AS (
        SELECT H.PS_NO, H.VCODE, H.PAY_DATE, H.DO_NO,
               coalesce(H.PS_AMT, 0) - coalesce(H.DISCOUNT_BF_VAT, 0) PAY_AMT, coalesce(H.VAT_AMT, 0) WHT
        FROM PS_PURCHASE H
        WHERE H.ACTYPE = '8' AND H.PAY_DATE = v_date AND ap_in_range(H.VCODE, p_vcode_from, p_vcode_to)),
    d AS (
        SELECT h.PS_NO, Y.ACTYPE, Y.PS_NO DOC_NO, Y.PAY_ITEM,
               coalesce(ap_doc_amount(Y.PS_NO, Y.ACTYPE), 0) AMT
        FROM h JOIN PS_PAYMENT Y ON Y.PAY_TYPE = '8' AND Y.PAY_NO = h.PS_NO),
    l AS (
        SELECT PS_NO, 1 ORD, PAY_ITEM SUB, 'AP' LINE_TYPE, DOC_NO REF_NO, ACTYPE, AMT DR, 0 CR
        FROM d WHERE p_type IN ('D', 'E')
        UNION ALL
        SELECT PS_NO, 2, 0, 'CURRENT', NULL, NULL, PAY_AMT + WHT, 0 FROM h WHERE p_type = 'M'
        UNION ALL
        SELECT PS_NO, 2, 0, 'CURRENT', NULL, NULL, 0,
               (SELECT coalesce(sum(d.AMT), 0) FROM d WHERE d.PS_NO = h.PS_NO)
        FROM h WHERE p_type = 'E'
        UNION ALL
        SELECT PS_NO, 3, 0, 'BANK', DO_NO, NULL, 0, PAY_AMT FROM h WHERE p_type IN ('D', 'M')
        UNION ALL
        SELECT PS_NO, 4, 0, 'WHT', NULL, NULL, 0, WHT FROM h WHERE p_type IN ('D', 'M') AND WHT <> 0)
    SELECT p_branch::text, p_type, l.PS_NO,
           row_number() OVER (PARTITION BY l.PS_NO ORDER BY l.ORD, l.SUB, l.REF_NO),
           h.PAY_DATE, h.VCODE, l.LINE_TYPE, l.REF_NO, l.ACTYPE, l.DR, l.CR, p_user_id, localtimestamp(0)
    FROM l JOIN h ON h.PS_NO = l.PS_NO;
END
$$;

-- APP05_VOUCHER_DATA: the combined vouchers (baht and foreign currency together) of the pay
-- date's payments.
CREATE OR REPLACE FUNCTION app05_voucher_data(
    date text DEFAULT NULL,
    vcode_from text DEFAULT NULL,
    vcode_to text DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT ap_build_vouchers(app05_voucher_data.date, vcode_from, vcode_to, branch_code, 'D', p_user_id)
$$;

-- APP05_VOUCHER_MAIN: the main vouchers of payments made through the current account (APP03 and
-- APP05 call it only on that path); the payments are marked CURRENT_FLAG '*'.
CREATE OR REPLACE FUNCTION app05_voucher_main(
    date text DEFAULT NULL,
    vcode_from text DEFAULT NULL,
    vcode_to text DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    p_user_id text DEFAULT NULL,
    p_current_flag text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PURCHASE H SET CURRENT_FLAG = '*'
    WHERE H.ACTYPE = '8' AND H.PAY_DATE = nullif(trim(app05_voucher_main.date), '')::timestamp
      AND ap_in_range(H.VCODE, app05_voucher_main.vcode_from, app05_voucher_main.vcode_to);
    PERFORM ap_build_vouchers(app05_voucher_main.date, vcode_from, vcode_to, branch_code, 'M', p_user_id);
END
$$;

-- APP05_VOUCHER_EV: the EV (partial current account) vouchers of the same payments.
CREATE OR REPLACE FUNCTION app05_voucher_ev(
    date text DEFAULT NULL,
    vcode_from text DEFAULT NULL,
    vcode_to text DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    p_user_id text DEFAULT NULL,
    p_current_flag text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT ap_build_vouchers(app05_voucher_ev.date, vcode_from, vcode_to, branch_code, 'E', p_user_id)
$$;

-- APP03_VOUCHER_DELETE: removes the branch's vouchers of the pay date before APP03 rebuilds them.
CREATE OR REPLACE FUNCTION app03_voucher_delete(
    date text DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_VOUCHER X
    WHERE X.PAY_DATE = nullif(trim(app03_voucher_delete.date), '')::timestamp
      AND X.BRANCH_CODE = app03_voucher_delete.branch_code::text;
END
$$;

-- APP05_VOUCHER_DELETE: removes a payment's vouchers in the branch and its GL posting (the GL
-- transactions @TRANS_NO / @EV_TRANS_NO of that payment). The *_TO_GL procedures post them again
-- under the same numbers, which the form sends back.
CREATE OR REPLACE FUNCTION app05_voucher_delete(
    ps_no text DEFAULT NULL,
    trans_no text DEFAULT NULL,
    ev_trans_no text DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    acc_month integer DEFAULT NULL,
    acc_year integer DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_ps_no text := trim(app05_voucher_delete.ps_no);
    v_no text := nullif(trim(app05_voucher_delete.trans_no), '');
    v_ev_no text := nullif(trim(app05_voucher_delete.ev_trans_no), '');
    v_branch text := app05_voucher_delete.branch_code::text;
BEGIN
    DELETE FROM PS_VOUCHER X WHERE X.PS_NO = v_ps_no AND X.BRANCH_CODE = v_branch;
    DELETE FROM GL_VOUCHER_DETAIL G
    WHERE G.BRANCH_CODE = v_branch AND G.PS_NO = v_ps_no AND G.TRANS_NO IN (v_no, v_ev_no);
    DELETE FROM GL_VOUCHER G
    WHERE G.BRANCH_CODE = v_branch AND G.PS_NO = v_ps_no AND G.TRANS_NO IN (v_no, v_ev_no);
END
$$;

-- APP05_VOUCHER_MAIN_EV_DELETE: the same for a payment made through the current account.
CREATE OR REPLACE FUNCTION app05_voucher_main_ev_delete(
    ps_no text DEFAULT NULL,
    trans_no text DEFAULT NULL,
    ev_trans_no text DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    acc_month integer DEFAULT NULL,
    acc_year integer DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT app05_voucher_delete(ps_no => ps_no, trans_no => trans_no, ev_trans_no => ev_trans_no,
                                branch_code => branch_code, acc_month => acc_month,
                                acc_year => acc_year, p_user_id => p_user_id)
$$;

-- Posts a payment's vouchers of one type to GL_VOUCHER / GL_VOUCHER_DETAIL under the given GL
-- transaction number, or under the next number of the branch and month (yymm + 4 digits, past the
-- numbers posted and the numbers payments still hold) when none is given; returns the number.
-- AP lines post to the vendor's account code, BANK lines to the bank.
CREATE OR REPLACE FUNCTION ap_post_vouchers_to_gl(p_ps_no text, p_type text, p_trans_no text,
                                                  p_year integer, p_month integer, p_day integer,
                                                  p_branch integer, p_bank text, p_user_id text)
RETURNS text LANGUAGE plpgsql AS $$
DECLARE
    v_ps_no text := trim(p_ps_no);
    v_no text := nullif(trim(p_trans_no), '');
    v_prefix text;
BEGIN
    IF p_year IS NULL OR p_month IS NULL OR p_branch IS NULL THEN
        RAISE EXCEPTION 'ไม่มีงวดบัญชี (ปี/เดือน/สาขา) สำหรับลงบัญชีแยกประเภท';
    END IF;
    IF NOT EXISTS (SELECT 1 FROM PS_VOUCHER
                   WHERE PS_NO = v_ps_no AND BRANCH_CODE = p_branch::text AND VOUCHER_TYPE = p_type) THEN
        RAISE EXCEPTION 'ไม่พบ voucher ของเลขที่จ่าย %', v_ps_no;
    END IF;
    IF v_no IS NULL THEN
        v_prefix := lpad((p_year % 100)::text, 2, '0') || lpad(p_month::text, 2, '0');
        SELECT v_prefix || lpad((coalesce(max(right(N.NO, 4)::integer), 0) + 1)::text, 4, '0')
        INTO v_no
        FROM (SELECT G.TRANS_NO NO FROM GL_VOUCHER G
              WHERE G.BRANCH_CODE = p_branch::text AND G.ACC_YEAR = p_year AND G.ACC_MONTH = p_month
              UNION ALL
              SELECT H.GL_TRANS_NO FROM PS_PURCHASE H WHERE H.ACTYPE = '8'
              UNION ALL
              SELECT H.GL_EV_TRANS_NO FROM PS_PURCHASE H WHERE H.ACTYPE = '8') N
        WHERE N.NO ~ ('^' || v_prefix || '[0-9]{4}$');
    END IF;

    DELETE FROM GL_VOUCHER_DETAIL
    WHERE BRANCH_CODE = p_branch::text AND ACC_YEAR = p_year AND ACC_MONTH = p_month AND TRANS_NO = v_no;
    DELETE FROM GL_VOUCHER
    WHERE BRANCH_CODE = p_branch::text AND ACC_YEAR = p_year AND ACC_MONTH = p_month AND TRANS_NO = v_no;

    INSERT INTO GL_VOUCHER (TRANS_NO, BRANCH_CODE, ACC_YEAR, ACC_MONTH, ACC_DAY, VOUCHER_TYPE, PS_NO,
                            VCODE, BANK, AMOUNT, USER_ID, UPDATE_DATE)
    SELECT v_no, p_branch::text, p_year, p_month, p_day, p_type, v_ps_no, max(X.VCODE),
           nullif(trim(p_bank), ''), sum(coalesce(X.DR_AMT, 0)), p_user_id, localtimestamp(0)
    FROM PS_VOUCHER X
    WHERE X.PS_NO = v_ps_no AND X.BRANCH_CODE = p_branch::text AND X.VOUCHER_TYPE = p_type;

    INSERT INTO GL_VOUCHER_DETAIL (TRANS_NO, BRANCH_CODE, ACC_YEAR, ACC_MONTH, ITEM, ACODE, DESCRIPTION,
                                   DR_AMT, CR_AMT, PS_NO, VCODE)
    SELECT v_no, p_branch::text, p_year, p_month, X.ITEM,
           CASE X.LINE_TYPE WHEN 'AP' THEN V.ACODE
                            WHEN 'BANK' THEN coalesce(nullif(trim(p_bank), ''), X.REF_NO) END,
           X.LINE_TYPE || coalesce(' ' || X.REF_NO, ''), X.DR_AMT, X.CR_AMT, v_ps_no, X.VCODE
    FROM PS_VOUCHER X LEFT JOIN PS_VENDER V ON V.VCODE = X.VCODE
    WHERE X.PS_NO = v_ps_no AND X.BRANCH_CODE = p_branch::text AND X.VOUCHER_TYPE = p_type;
    RETURN v_no;
END
$$;

-- APP05_VOUCHER_DATA_TO_GL: posts the payment's combined voucher; the GL number goes to the
-- header's GL_TRANS_NO (the combined case has no EV number).
CREATE OR REPLACE FUNCTION app05_voucher_data_to_gl(
    ps_no text DEFAULT NULL,
    main_trans_no text DEFAULT NULL,
    ev_trans_no text DEFAULT NULL,
    acc_month integer DEFAULT NULL,
    acc_year integer DEFAULT NULL,
    acc_day integer DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    bank text DEFAULT NULL,
    user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_no text;
BEGIN
    v_no := ap_post_vouchers_to_gl(app05_voucher_data_to_gl.ps_no, 'D', main_trans_no, acc_year, acc_month,
                                   acc_day, branch_code, bank, app05_voucher_data_to_gl.user_id);
    UPDATE PS_PURCHASE H SET GL_TRANS_NO = v_no, GL_EV_TRANS_NO = NULL, GL_FLAG = '*'
    WHERE H.ACTYPE = '8' AND H.PS_NO = trim(app05_voucher_data_to_gl.ps_no);
END
$$;

-- APP05_VOUCHER_EV_TO_GL: posts the payment's EV voucher; the number goes to GL_EV_TRANS_NO.
CREATE OR REPLACE FUNCTION app05_voucher_ev_to_gl(
    ps_no text DEFAULT NULL,
    ev_trans_no text DEFAULT NULL,
    acc_month integer DEFAULT NULL,
    acc_year integer DEFAULT NULL,
    acc_day integer DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_no text;
BEGIN
    v_no := ap_post_vouchers_to_gl(app05_voucher_ev_to_gl.ps_no, 'E', ev_trans_no, acc_year, acc_month,
                                   acc_day, branch_code, NULL, app05_voucher_ev_to_gl.user_id);
    UPDATE PS_PURCHASE H SET GL_EV_TRANS_NO = v_no, GL_FLAG = '*'
    WHERE H.ACTYPE = '8' AND H.PS_NO = trim(app05_voucher_ev_to_gl.ps_no);
END
$$;

-- APP05_VOUCHER_MAIN_TO_GL: posts the payment's main voucher; the number goes to GL_TRANS_NO.
CREATE OR REPLACE FUNCTION app05_voucher_main_to_gl(
    ps_no text DEFAULT NULL,
    main_trans_no text DEFAULT NULL,
    acc_month integer DEFAULT NULL,
    acc_year integer DEFAULT NULL,
    acc_day integer DEFAULT NULL,
    branch_code integer DEFAULT NULL,
    bank text DEFAULT NULL,
    user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_no text;
BEGIN
    v_no := ap_post_vouchers_to_gl(app05_voucher_main_to_gl.ps_no, 'M', main_trans_no, acc_year, acc_month,
                                   acc_day, branch_code, bank, app05_voucher_main_to_gl.user_id);
    UPDATE PS_PURCHASE H SET GL_TRANS_NO = v_no, GL_FLAG = '*'
    WHERE H.ACTYPE = '8' AND H.PS_NO = trim(app05_voucher_main_to_gl.ps_no);
END
$$;

-------------------------------------------------------------------------------------------------
-- APP11 / APP12: the A/P ledger (PS_DEBIT_LEDGER) that APD04 shows.

-- APP11_PROCESS: the month's figures per vendor (From-To, blank = all): <MON>_BAMT = bills and debit
-- notes of the month (ACTYPE 0/3), <MON>_CAMT = credit notes and adjustments (ACTYPE 1/5),
-- <MON>_PAMT = bills paid in the month (APP04), <MON>_BAL = the balance before the month (the
-- month before's balance; BOY_BAL for January) + BAMT + CAMT (credit notes are negative) - PAMT;
-- amounts as APP05 computes them. The months are processed in turn.
-- Vendors with no ledger row and nothing to book are skipped.
CREATE OR REPLACE FUNCTION app11_process(
    year text DEFAULT NULL,
    month text DEFAULT NULL,
    vcode_from text DEFAULT NULL,
    vcode_to text DEFAULT NULL,
    user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_mon text[] := ARRAY['jan', 'feb', 'mar', 'apr', 'may', 'jun', 'jul', 'aug', 'sep', 'oct', 'nov', 'dec'];
    v_year integer;
    v_month integer;
    v_from timestamp;
    r record;
    v_led jsonb;
    v_prev numeric;
BEGIN
    IF coalesce(trim(app11_process.year), '') !~ '^[0-9]{1,4}$'
       OR coalesce(trim(app11_process.month), '') !~ '^[0-9]{1,2}$'
       OR trim(app11_process.month)::integer NOT BETWEEN 1 AND 12 THEN
        RAISE EXCEPTION 'กรุณากรอก ปี และ เดือน (1-12) ให้ถูกต้อง';
    END IF;
    v_year := trim(app11_process.year)::integer;
    v_month := trim(app11_process.month)::integer;
    v_from := make_timestamp(v_year, v_month, 1, 0, 0, 0);

    FOR r IN
        SELECT V.VCODE,
               (SELECT coalesce(sum(ap_doc_amount(P.PS_NO, P.ACTYPE)), 0) FROM PS_PURCHASE P
                WHERE P.VCODE = V.VCODE AND P.ACTYPE IN ('0', '3') AND P.CASH_FLAG IS NULL
                  AND P.YEAR = v_year AND P.MONTH = v_month) BAMT,
               (SELECT coalesce(sum(ap_doc_amount(P.PS_NO, P.ACTYPE)), 0) FROM PS_PURCHASE P
                WHERE P.VCODE = V.VCODE AND P.ACTYPE IN ('1', '5') AND P.CASH_FLAG IS NULL
                  AND P.YEAR = v_year AND P.MONTH = v_month) CAMT,
               (SELECT coalesce(sum(ap_doc_amount(P.PS_NO, P.ACTYPE)), 0) FROM PS_PURCHASE P
                WHERE P.VCODE = V.VCODE AND P.ACTYPE IN ('0', '1', '3', '5') AND P.CASH_FLAG IS NULL
                  AND P.PAY_DATE >= v_from AND P.PAY_DATE < v_from + interval '1 month') PAMT
        FROM PS_VENDER V
        WHERE ap_in_range(V.VCODE, app11_process.vcode_from, app11_process.vcode_to)
        ORDER BY V.VCODE
    LOOP
        SELECT to_jsonb(L) INTO v_led FROM PS_DEBIT_LEDGER L WHERE L.VCODE = r.VCODE AND L.YEAR = v_year;
        v_prev := coalesce((v_led ->> CASE WHEN v_month = 1 THEN 'boy_bal' ELSE v_mon[v_month - 1] || '_bal' END)::numeric, 0);
        CONTINUE WHEN v_led IS NULL AND r.BAMT = 0 AND r.CAMT = 0 AND r.PAMT = 0 AND v_prev = 0;

        IF v_led IS NULL THEN
            INSERT INTO PS_DEBIT_LEDGER (VCODE, YEAR) VALUES (r.VCODE, v_year);
        END IF;
        EXECUTE format('UPDATE PS_DEBIT_LEDGER SET %1$s_BAMT = $1, %1$s_CAMT = $2, %1$s_PAMT = $3, %1$s_BAL = $4,'
                       ' USER_ID = $5, UPDATE_DATE = localtimestamp(0), UPDATE_TIME = to_char(localtimestamp, ''HH24:MI:SS'')'
                       ' WHERE VCODE = $6 AND YEAR = $7', v_mon[v_month])
        USING r.BAMT, r.CAMT, r.PAMT, v_prev + r.BAMT + r.CAMT - r.PAMT, app11_process.user_id, r.VCODE, v_year;
    END LOOP;
END
$$;

-- APP12_PROCESS: carries each vendor's (From-To, blank = all) closing balance of the last year (its
-- December balance, APP11 having processed the year's months) into BOY_BAL of the current year.
CREATE OR REPLACE FUNCTION app12_process(
    p_year text DEFAULT NULL,
    p_last_year text DEFAULT NULL,
    p_vcode_from text DEFAULT NULL,
    p_vcode_to text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_year integer;
    v_last integer;
BEGIN
    IF coalesce(trim(p_year), '') !~ '^[0-9]{1,4}$' OR coalesce(trim(p_last_year), '') !~ '^[0-9]{1,4}$' THEN
        RAISE EXCEPTION 'กรุณากรอก ปีก่อน และ ปีปัจจุบัน ให้ถูกต้อง';
    END IF;
    v_year := trim(p_year)::integer;
    v_last := trim(p_last_year)::integer;
    IF v_year <= v_last THEN
        RAISE EXCEPTION 'ปีปัจจุบัน (%) ต้องมากกว่าปีก่อน (%)', v_year, v_last;
    END IF;
    INSERT INTO PS_DEBIT_LEDGER (VCODE, YEAR, BOY_BAL, USER_ID, UPDATE_DATE, UPDATE_TIME)
    SELECT L.VCODE, v_year,
           coalesce(L.DEC_BAL, 0),
           p_user_id, localtimestamp(0), to_char(localtimestamp, 'HH24:MI:SS')
    FROM PS_DEBIT_LEDGER L
    WHERE L.YEAR = v_last AND ap_in_range(L.VCODE, p_vcode_from, p_vcode_to)
    ON CONFLICT (VCODE, YEAR) DO UPDATE SET
        BOY_BAL = excluded.BOY_BAL, USER_ID = excluded.USER_ID,
        UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'ไม่พบยอดเจ้าหนี้ของปี %', v_last;
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- COST01: store withdrawals (PS_WITHDRAW, STD06) into the COST file (PS_COST).

-- COST01_EXEC: for the year and months From-To, deletes the COST rows already there and copies the
-- withdrawals again, one row per month, department, material and issue type (QTY = issued quantity,
-- AMT = CVT_AMT = quantity x price, PRC = AMT / QTY), so it can run again and again.
CREATE OR REPLACE FUNCTION cost01_exec(
    p_year text DEFAULT NULL,
    p_bmonth text DEFAULT NULL,
    p_emonth text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_year integer;
    v_b integer;
    v_e integer;
BEGIN
    IF coalesce(trim(p_year), '') !~ '^[0-9]{1,4}$' OR coalesce(trim(p_bmonth), '') !~ '^[0-9]{1,2}$'
       OR coalesce(trim(p_emonth), '') !~ '^[0-9]{1,2}$' THEN
        RAISE EXCEPTION 'กรุณากรอก ปี และ เดือน ให้ถูกต้อง';
    END IF;
    v_year := trim(p_year)::integer;
    v_b := trim(p_bmonth)::integer;
    v_e := trim(p_emonth)::integer;
    IF v_b NOT BETWEEN 1 AND 12 OR v_e NOT BETWEEN 1 AND 12 OR v_b > v_e THEN
        RAISE EXCEPTION 'เดือนเริ่มต้น (%) ถึงเดือนสิ้นสุด (%) ไม่ถูกต้อง', v_b, v_e;
    END IF;

    DELETE FROM PS_COST C WHERE C.YEAR = v_year AND C.MONTH BETWEEN v_b AND v_e;
    INSERT INTO PS_COST (YEAR, MONTH, GCODE, PCODE, QTY, PRC, AMT, CVT_AMT, ISSUE_TYPE,
                         GROUP_PCODE, GROUP_DEP, USER_ID, UPDATE_DATE)
    SELECT W.YEAR, W.MONTH, W.GCODE, W.PCODE, sum(coalesce(W.ISSUE_QTY, 0)),
           CASE WHEN sum(coalesce(W.ISSUE_QTY, 0)) <> 0
                THEN round(sum(coalesce(W.ISSUE_QTY, 0) * coalesce(W.OBJECT_PRC, 0)) / sum(coalesce(W.ISSUE_QTY, 0)), 2) END,
           sum(coalesce(W.ISSUE_QTY, 0) * coalesce(W.OBJECT_PRC, 0)),
           sum(coalesce(W.ISSUE_QTY, 0) * coalesce(W.OBJECT_PRC, 0)),
           W.ISSUE_TYPE, coalesce(max(W.P2DIGIT), left(W.PCODE, 2)), left(W.GCODE, 2),
           p_user_id, localtimestamp(0)
    FROM PS_WITHDRAW W
    WHERE W.YEAR = v_year AND W.MONTH BETWEEN v_b AND v_e
    GROUP BY W.YEAR, W.MONTH, W.GCODE, W.PCODE, W.ISSUE_TYPE;
END
$$;

-------------------------------------------------------------------------------------------------
-- APP07: the cheque file (PS_CHEQUE, one row per cheque number).

-- APP07_SAVE: adds the cheque, or replaces the one of that number; dates come as 'yyyy-mm-dd'.
CREATE OR REPLACE FUNCTION app07_save(
    p_cheque_no text DEFAULT NULL,
    p_pay_date text DEFAULT NULL,
    p_cheque_date text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_vname text DEFAULT NULL,
    p_amount text DEFAULT NULL,
    p_cheque_type text DEFAULT NULL,
    p_bank_code text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_cheque_no) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [หมายเลขใน Cheque] ก่อนบันทึกข้อมูล';
    END IF;
    DELETE FROM PS_CHEQUE WHERE CHEQUE_NO = trim(p_cheque_no);
    INSERT INTO PS_CHEQUE (CHEQUE_NO, PAY_DATE, CHEQUE_DATE, VCODE, VNAME, AMOUNT, CHEQUE_TYPE, BANK_CODE)
    VALUES (trim(p_cheque_no), param_date(p_pay_date), param_date(p_cheque_date), param_txt(p_vcode),
            param_txt(p_vname), param_num(p_amount), param_txt(p_cheque_type), param_txt(p_bank_code));
END
$$;

-- APP07_DELETE: deletes the cheque of that number.
CREATE OR REPLACE FUNCTION app07_delete(
    p_cheque_no text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_CHEQUE WHERE CHEQUE_NO = trim(p_cheque_no);
END
$$;

-------------------------------------------------------------------------------------------------
-- COST: one row of the COST file (PS_COST) by year, month, GCODE, PCODE and ISSUE_TYPE.

-- COST_SAVE: updates the row of those keys with the values on screen, or adds it.
CREATE OR REPLACE FUNCTION cost_save(
    p_year text DEFAULT NULL,
    p_month text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_issue_type text DEFAULT NULL,
    p_qty text DEFAULT NULL,
    p_prc text DEFAULT NULL,
    p_amt text DEFAULT NULL,
    p_cvt_amt text DEFAULT NULL,
    p_group_pcode text DEFAULT NULL,
    p_group_dep text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_int(p_year) IS NULL OR param_int(p_month) IS NULL OR param_txt(p_gcode) IS NULL
       OR param_txt(p_pcode) IS NULL OR param_txt(p_issue_type) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [ปี], [เดือน], [GCODE], [PCODE] และ [ISSUE-TYPE] ก่อนบันทึกข้อมูล';
    END IF;
    UPDATE PS_COST SET QTY = param_num(p_qty), PRC = param_num(p_prc), AMT = param_num(p_amt),
           CVT_AMT = param_num(p_cvt_amt), GROUP_PCODE = param_txt(p_group_pcode),
           GROUP_DEP = param_txt(p_group_dep), USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE YEAR = param_int(p_year) AND MONTH = param_int(p_month) AND GCODE = trim(p_gcode)
      AND PCODE = trim(p_pcode) AND ISSUE_TYPE = trim(p_issue_type);
    IF NOT FOUND THEN
        INSERT INTO PS_COST (YEAR, MONTH, GCODE, PCODE, ISSUE_TYPE, QTY, PRC, AMT, CVT_AMT,
                             GROUP_PCODE, GROUP_DEP, USER_ID, UPDATE_DATE)
        VALUES (param_int(p_year), param_int(p_month), trim(p_gcode), trim(p_pcode), trim(p_issue_type),
                param_num(p_qty), param_num(p_prc), param_num(p_amt), param_num(p_cvt_amt),
                param_txt(p_group_pcode), param_txt(p_group_dep), p_user_id, localtimestamp(0));
    END IF;
END
$$;

-- COST_DELETE: deletes the row of those keys.
CREATE OR REPLACE FUNCTION cost_delete(
    p_year text DEFAULT NULL,
    p_month text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_issue_type text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_COST
    WHERE YEAR = param_int(p_year) AND MONTH = param_int(p_month) AND GCODE = trim(p_gcode)
      AND PCODE = trim(p_pcode) AND ISSUE_TYPE = trim(p_issue_type);
END
$$;

-------------------------------------------------------------------------------------------------
-- COST10: employees who damaged goods (PS_COST_DAMAGE, one row per year, GCODE and employee).

-- COST10_SAVE: adds or replaces the employee's row with the amounts on screen.
CREATE OR REPLACE FUNCTION cost10_save(
    p_year text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_employee text DEFAULT NULL,
    p_amt text DEFAULT NULL,
    p_cvt_amt text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_int(p_year) IS NULL OR param_txt(p_gcode) IS NULL OR param_txt(p_employee) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [ปี], [EMPLOYEE] และ [GCODE] ก่อนบันทึกข้อมูล';
    END IF;
    INSERT INTO PS_COST_DAMAGE (YEAR, GCODE, EMPLOYEE, AMT, CVT_AMT, USER_ID, UPDATE_DATE)
    VALUES (param_int(p_year), trim(p_gcode), trim(p_employee), param_num(p_amt), param_num(p_cvt_amt),
            p_user_id, localtimestamp(0))
    ON CONFLICT (YEAR, GCODE, EMPLOYEE) DO UPDATE SET
        AMT = excluded.AMT, CVT_AMT = excluded.CVT_AMT,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- COST10_DELETE: deletes the employee's row.
CREATE OR REPLACE FUNCTION cost10_delete(
    p_year text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_employee text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_COST_DAMAGE
    WHERE YEAR = param_int(p_year) AND GCODE = trim(p_gcode) AND EMPLOYEE = trim(p_employee);
END
$$;

-------------------------------------------------------------------------------------------------
-- COSTX: temporary cost material codes (PS_COST_TEMP, one row per year, month and code).

-- COSTX_SAVE: adds the code's row of the year and month, or replaces it with the values on screen.
CREATE OR REPLACE FUNCTION costx_save(
    p_year text DEFAULT NULL,
    p_month text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_unit text DEFAULT NULL,
    p_group_code text DEFAULT NULL,
    p_qty text DEFAULT NULL,
    p_amt text DEFAULT NULL,
    p_prc text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    INSERT INTO PS_COST_TEMP (YEAR, MONTH, GCODE, UNIT, GROUP_CODE, QTY, AMT, PRC, USER_ID, UPDATE_DATE)
    VALUES (param_int(p_year), param_int(p_month), param_txt(p_gcode), param_txt(p_unit),
            param_txt(p_group_code), param_num(p_qty), param_num(p_amt), param_num(p_prc),
            p_user_id, localtimestamp(0))
    ON CONFLICT (YEAR, MONTH, GCODE) DO UPDATE SET
        UNIT = excluded.UNIT, GROUP_CODE = excluded.GROUP_CODE, QTY = excluded.QTY, AMT = excluded.AMT,
        PRC = excluded.PRC, USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- COSTX_DELETE: deletes the code's row of the year and month; with no code (Cancel), all the
-- year and month's rows.
CREATE OR REPLACE FUNCTION costx_delete(
    p_year text DEFAULT NULL,
    p_month text DEFAULT NULL,
    p_gcode text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_COST_TEMP
    WHERE YEAR = param_int(p_year) AND MONTH = param_int(p_month)
      AND (param_txt(p_gcode) IS NULL OR GCODE = param_txt(p_gcode));
END
$$;
