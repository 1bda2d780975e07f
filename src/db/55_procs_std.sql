-- Stored procedures of the store master-file screens (STD00, STD01, STD01A, STD02, STD03, STD04,
-- STD05, STD07, STD08, STD10, STD11, STD13, STD14), written as PostgreSQL functions under the
-- callers' names and parameter names (called in named notation; every parameter DEFAULT NULL).
--
-- The common pattern, worked out from the forms:
--   *_PROC001 / *_SAVE  saves the record on screen. p_ACTION is 'A' when the form's ISDATAEXIST
--                       (or the search box's IsDataExist) found no row, else 'U': 'A' adds the row
--                       (refused when it exists after all), 'U' updates it (and adds it when it is
--                       gone). Procedures called without p_ACTION add or update by their key.
--   *_PROC002 / *_DELETE  where the form reads the row's CANCEL_FLAG back and offers RE-USE, marks
--                       the row cancelled (CANCEL_FLAG '*'); where it has no such flag, deletes it.
--   *_PROC003 / *_REUSE clears CANCEL_FLAG again.
-- Every write records the user (p_USER_ID) and the time in the table's USER_ID / UPDATE_DATE.
-- Values come as text (numbers as typed, dates as 'yyyy-mm-dd' from ThDate2DBDate, flags '*' or
-- NULL); a blank text is NULL.

-------------------------------------------------------------------------------------------------
-- STD00: ledger types (PS_ACCCODE_LEDGER).

-- STD00_PROC001: adds ('A') or updates ('U') the ledger type and its name.
CREATE OR REPLACE FUNCTION std00_proc001(
    p_action text DEFAULT NULL,
    p_actype text DEFAULT NULL,
    p_acname text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_actype) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รหัสบัญชีแยกประเภท] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_ACCCODE_LEDGER WHERE ACTYPE = trim(p_actype)) THEN
            RAISE EXCEPTION 'Ledger type [%] already exists.', trim(p_actype);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    UPDATE PS_ACCCODE_LEDGER SET ACNAME = param_txt(p_acname), USER_ID = p_user_id,
                                 UPDATE_DATE = localtimestamp(0)
    WHERE ACTYPE = trim(p_actype);
    IF NOT FOUND THEN
        INSERT INTO PS_ACCCODE_LEDGER (ACTYPE, ACNAME, USER_ID, UPDATE_DATE)
        VALUES (trim(p_actype), param_txt(p_acname), p_user_id, localtimestamp(0));
    END IF;
END
$$;

-- STD00_PROC002: cancels the ledger type (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION std00_proc002(
    p_actype text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_ACCCODE_LEDGER SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE ACTYPE = trim(p_actype);
$$;

-- STD00_PROC003: takes the cancelled ledger type back into use.
CREATE OR REPLACE FUNCTION std00_proc003(
    p_actype text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_ACCCODE_LEDGER SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE ACTYPE = trim(p_actype);
$$;

-------------------------------------------------------------------------------------------------
-- STD01: product codes (PS_PRODUCT_CODE).

-- STD01_SAVE: adds or updates the product code with the values on screen.
CREATE OR REPLACE FUNCTION std01_save(
    p_pcode text DEFAULT NULL,
    p_pname text DEFAULT NULL,
    p_pname_eng text DEFAULT NULL,
    p_psize text DEFAULT NULL,
    p_psize_eng text DEFAULT NULL,
    p_acode text DEFAULT NULL,
    p_actype text DEFAULT NULL,
    p_pshelf text DEFAULT NULL,
    p_pshelf_eng text DEFAULT NULL,
    p_punit text DEFAULT NULL,
    p_punit_eng text DEFAULT NULL,
    p_equipment_flag text DEFAULT NULL,
    p_refer_prc text DEFAULT NULL,
    p_group_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_pcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก รหัสสินค้า ก่อนสั่งบันทึก';
    END IF;
    INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PNAME_ENG, PSIZE, PSIZE_ENG, ACODE, ACTYPE, PSHELF,
                                 PSHELF_ENG, PUNIT, PUNIT_ENG, EQUIPMENT_FLAG, REFER_PRC, GROUP_PCODE,
                                 USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES (trim(p_pcode), param_txt(p_pname), param_txt(p_pname_eng), param_txt(p_psize),
            param_txt(p_psize_eng), param_txt(p_acode), param_txt(p_actype), param_txt(p_pshelf),
            param_txt(p_pshelf_eng), param_txt(p_punit), param_txt(p_punit_eng), param_txt(p_equipment_flag),
            param_num(p_refer_prc), param_txt(p_group_pcode),
            p_user_id, localtimestamp(0), to_char(localtimestamp, 'HH24:MI:SS'))
    ON CONFLICT (PCODE) DO UPDATE SET
        PNAME = excluded.PNAME, PNAME_ENG = excluded.PNAME_ENG, PSIZE = excluded.PSIZE,
        PSIZE_ENG = excluded.PSIZE_ENG, ACODE = excluded.ACODE, ACTYPE = excluded.ACTYPE,
        PSHELF = excluded.PSHELF, PSHELF_ENG = excluded.PSHELF_ENG, PUNIT = excluded.PUNIT,
        PUNIT_ENG = excluded.PUNIT_ENG, EQUIPMENT_FLAG = excluded.EQUIPMENT_FLAG,
        REFER_PRC = excluded.REFER_PRC, GROUP_PCODE = excluded.GROUP_PCODE,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

-- STD01_DELETE: cancels the product code as of today (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION std01_delete(
    p_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_PRODUCT_CODE SET CANCEL_FLAG = '*', CANCEL_DATE = current_date, USER_ID = p_user_id,
                               UPDATE_DATE = localtimestamp(0), UPDATE_TIME = to_char(localtimestamp, 'HH24:MI:SS')
    WHERE PCODE = trim(p_pcode);
$$;

-- STD01_REUSE: takes the cancelled product code back into use.
CREATE OR REPLACE FUNCTION std01_reuse(
    p_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_PRODUCT_CODE SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_user_id,
                               UPDATE_DATE = localtimestamp(0), UPDATE_TIME = to_char(localtimestamp, 'HH24:MI:SS')
    WHERE PCODE = trim(p_pcode);
$$;

-------------------------------------------------------------------------------------------------
-- STD01A: a miscellaneous product group: the header code 'NN-NNNNN-00' and its items
-- 'NN-NNNNN-01' .. '-99', all rows of PS_PRODUCT_CODE.

-- STD01A_SAVE: adds or updates one code (the header or an item). The account type of a new code
-- is its first two characters, as STD01 and STD01A read it; the product group is kept.
CREATE OR REPLACE FUNCTION std01a_save(
    p_pcode text DEFAULT NULL,
    p_pname text DEFAULT NULL,
    p_pname_eng text DEFAULT NULL,
    p_psize text DEFAULT NULL,
    p_psize_eng text DEFAULT NULL,
    p_acode text DEFAULT NULL,
    p_pshelf text DEFAULT NULL,
    p_pshelf_eng text DEFAULT NULL,
    p_punit text DEFAULT NULL,
    p_punit_eng text DEFAULT NULL,
    p_equipment_flag text DEFAULT NULL,
    p_user_id text DEFAULT NULL,
    p_cancel_flag text DEFAULT NULL,
    p_cancel_date text DEFAULT NULL,
    p_refer_prc text DEFAULT NULL,
    p_asset_code text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_pcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก PCODE';
    END IF;
    INSERT INTO PS_PRODUCT_CODE (PCODE, ACTYPE, PNAME, PNAME_ENG, PSIZE, PSIZE_ENG, ACODE, PSHELF,
                                 PSHELF_ENG, PUNIT, PUNIT_ENG, EQUIPMENT_FLAG, CANCEL_FLAG, CANCEL_DATE,
                                 REFER_PRC, ASSET_CODE, USER_ID, UPDATE_DATE, UPDATE_TIME)
    VALUES (trim(p_pcode), left(trim(p_pcode), 2), param_txt(p_pname), param_txt(p_pname_eng),
            param_txt(p_psize), param_txt(p_psize_eng), param_txt(p_acode), param_txt(p_pshelf),
            param_txt(p_pshelf_eng), param_txt(p_punit), param_txt(p_punit_eng), param_txt(p_equipment_flag),
            param_txt(p_cancel_flag), param_date(p_cancel_date), param_num(p_refer_prc), param_txt(p_asset_code),
            p_user_id, localtimestamp(0), to_char(localtimestamp, 'HH24:MI:SS'))
    ON CONFLICT (PCODE) DO UPDATE SET
        PNAME = excluded.PNAME, PNAME_ENG = excluded.PNAME_ENG, PSIZE = excluded.PSIZE,
        PSIZE_ENG = excluded.PSIZE_ENG, ACODE = excluded.ACODE, PSHELF = excluded.PSHELF,
        PSHELF_ENG = excluded.PSHELF_ENG, PUNIT = excluded.PUNIT, PUNIT_ENG = excluded.PUNIT_ENG,
        EQUIPMENT_FLAG = excluded.EQUIPMENT_FLAG, CANCEL_FLAG = excluded.CANCEL_FLAG,
        CANCEL_DATE = excluded.CANCEL_DATE, REFER_PRC = excluded.REFER_PRC,
        ASSET_CODE = excluded.ASSET_CODE, USER_ID = excluded.USER_ID,
        UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

-- STD01A_DELETE_ROW: deletes one code (an item taken off the grid, or the header and every item
-- on DELETE). It checks nothing: the form hides an item's delete button while the code is in use,
-- and its DELETE button asks only for confirmation.
CREATE OR REPLACE FUNCTION std01a_delete_row(
    p_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_PRODUCT_CODE WHERE PCODE = trim(p_pcode);
$$;

-------------------------------------------------------------------------------------------------
-- STD02: product categories (PS_PGROUP).

-- STD02_PROC001: adds ('A') or updates ('U') the category and its name.
CREATE OR REPLACE FUNCTION std02_proc001(
    p_action text DEFAULT NULL,
    p_pgroup text DEFAULT NULL,
    p_pgroupname text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_pgroup) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รหัสหมวด] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_PGROUP WHERE PGROUP = trim(p_pgroup)) THEN
            RAISE EXCEPTION 'Category [%] already exists.', trim(p_pgroup);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    UPDATE PS_PGROUP SET PGROUP_NAME = param_txt(p_pgroupname), USER_ID = p_user_id,
                         UPDATE_DATE = localtimestamp(0)
    WHERE PGROUP = trim(p_pgroup);
    IF NOT FOUND THEN
        INSERT INTO PS_PGROUP (PGROUP, PGROUP_NAME, USER_ID, UPDATE_DATE)
        VALUES (trim(p_pgroup), param_txt(p_pgroupname), p_user_id, localtimestamp(0));
    END IF;
END
$$;

-- STD02_PROC002: cancels the category (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION std02_proc002(
    p_pgroup text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_PGROUP SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PGROUP = trim(p_pgroup);
$$;

-- STD02_PROC003: takes the cancelled category back into use.
CREATE OR REPLACE FUNCTION std02_proc003(
    p_pgroup text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_PGROUP SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PGROUP = trim(p_pgroup);
$$;

-------------------------------------------------------------------------------------------------
-- STD03: goods received from suppliers (PS_RECEIVE, one row per YEAR, REFNO, ITEM).

-- STD03_PROC001: adds ('A') or updates ('U') one receipt line with the values on screen.
CREATE OR REPLACE FUNCTION std03_proc001(
    p_action text DEFAULT NULL,
    p_year text DEFAULT NULL,
    p_refno text DEFAULT NULL,
    p_item text DEFAULT NULL,
    p_invdate text DEFAULT NULL,
    p_invno text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_pname text DEFAULT NULL,
    p_psize text DEFAULT NULL,
    p_pqty text DEFAULT NULL,
    p_remainqty text DEFAULT NULL,
    p_bamt text DEFAULT NULL,
    p_percent text DEFAULT NULL,
    p_pprc text DEFAULT NULL,
    p_payoutflag text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_punit text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_acode text DEFAULT NULL,
    p_month text DEFAULT NULL,
    p_cashflag text DEFAULT NULL,
    p_completeflag text DEFAULT NULL,
    p_completedate text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := param_int(p_year);
BEGIN
    IF v_year IS NULL OR param_txt(p_refno) IS NULL OR param_txt(p_item) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [ปี] [เลขที่รับสินค้า] และ [รายการที่] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_RECEIVE R
                   WHERE R.YEAR = v_year AND R.REFNO = trim(p_refno) AND R.ITEM = trim(p_item)) THEN
            RAISE EXCEPTION 'Receipt % / % item % already exists.', v_year, trim(p_refno), trim(p_item);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    UPDATE PS_RECEIVE R SET
        INVDATE = param_date(p_invdate), INVNO = param_txt(p_invno), VCODE = param_txt(p_vcode),
        PNAME = param_txt(p_pname), PSIZE = param_txt(p_psize), PQTY = param_num(p_pqty),
        REMAIN_QTY = param_num(p_remainqty), BAMT = param_num(p_bamt), PERCENT = param_num(p_percent),
        PPRC = param_num(p_pprc), PAYOUT_FLAG = param_txt(p_payoutflag), GCODE = param_txt(p_gcode),
        PUNIT = param_txt(p_punit), PCODE = param_txt(p_pcode), ACODE = param_txt(p_acode),
        MONTH = param_int(p_month), CASH_FLAG = param_txt(p_cashflag),
        COMPLETE_FLAG = param_txt(p_completeflag), COMPLETE_DATE = param_date(p_completedate),
        USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE R.YEAR = v_year AND R.REFNO = trim(p_refno) AND R.ITEM = trim(p_item);
    IF NOT FOUND THEN
        INSERT INTO PS_RECEIVE (YEAR, REFNO, ITEM, INVDATE, INVNO, VCODE, PNAME, PSIZE, PQTY,
                                REMAIN_QTY, BAMT, PERCENT, PPRC, PAYOUT_FLAG, GCODE, PUNIT, PCODE,
                                ACODE, MONTH, CASH_FLAG, COMPLETE_FLAG, COMPLETE_DATE, USER_ID,
                                UPDATE_DATE)
        VALUES (v_year, trim(p_refno), trim(p_item), param_date(p_invdate), param_txt(p_invno),
                param_txt(p_vcode), param_txt(p_pname), param_txt(p_psize), param_num(p_pqty),
                param_num(p_remainqty), param_num(p_bamt), param_num(p_percent), param_num(p_pprc),
                param_txt(p_payoutflag), param_txt(p_gcode), param_txt(p_punit), param_txt(p_pcode),
                param_txt(p_acode), param_int(p_month), param_txt(p_cashflag), param_txt(p_completeflag),
                param_date(p_completedate), p_user_id, localtimestamp(0));
    END IF;
END
$$;

-- STD03_PROC002: cancels the receipt line (the form then offers RE-USE; the item list leaves it
-- out).
CREATE OR REPLACE FUNCTION std03_proc002(
    year text DEFAULT NULL,
    refno text DEFAULT NULL,
    item text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_RECEIVE R SET CANCEL_FLAG = '*', USER_ID = std03_proc002.p_user_id,
                            UPDATE_DATE = localtimestamp(0)
    WHERE R.YEAR = param_int(std03_proc002.year) AND R.REFNO = trim(std03_proc002.refno)
      AND R.ITEM = trim(std03_proc002.item);
$$;

-- STD03_PROC003: takes the cancelled receipt line back into use.
CREATE OR REPLACE FUNCTION std03_proc003(
    year text DEFAULT NULL,
    refno text DEFAULT NULL,
    item text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_RECEIVE R SET CANCEL_FLAG = NULL, USER_ID = std03_proc003.p_user_id,
                            UPDATE_DATE = localtimestamp(0)
    WHERE R.YEAR = param_int(std03_proc003.year) AND R.REFNO = trim(std03_proc003.refno)
      AND R.ITEM = trim(std03_proc003.item);
$$;

-------------------------------------------------------------------------------------------------
-- STD04: the general stock file (PS_STOCK_REMAIN, one row per PCODE and YEAR).

-- STD04_PROC001: adds or updates the code's row of the year with every month's quantity and
-- price. The form's 'A'/'U' comes from a look-up of the code in any year, so 'U' also adds the
-- row of a year the code does not have yet.
CREATE OR REPLACE FUNCTION std04_proc001(
    p_action text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_month text DEFAULT NULL,
    p_year text DEFAULT NULL,
    p_stockqty text DEFAULT NULL,
    p_avrprc text DEFAULT NULL,
    p_lastprc text DEFAULT NULL,
    p_lastdate text DEFAULT NULL,
    p_lastvcode text DEFAULT NULL,
    p_reorder text DEFAULT NULL,
    p_orderqty text DEFAULT NULL,
    p_stdprc text DEFAULT NULL,
    p_janqty text DEFAULT NULL,
    p_janprc text DEFAULT NULL,
    p_febqty text DEFAULT NULL,
    p_febprc text DEFAULT NULL,
    p_marqty text DEFAULT NULL,
    p_marprc text DEFAULT NULL,
    p_aprqty text DEFAULT NULL,
    p_aprprc text DEFAULT NULL,
    p_mayqty text DEFAULT NULL,
    p_mayprc text DEFAULT NULL,
    p_junqty text DEFAULT NULL,
    p_junprc text DEFAULT NULL,
    p_julqty text DEFAULT NULL,
    p_julprc text DEFAULT NULL,
    p_augqty text DEFAULT NULL,
    p_augprc text DEFAULT NULL,
    p_sepqty text DEFAULT NULL,
    p_sepprc text DEFAULT NULL,
    p_octqty text DEFAULT NULL,
    p_octprc text DEFAULT NULL,
    p_novqty text DEFAULT NULL,
    p_novprc text DEFAULT NULL,
    p_decqty text DEFAULT NULL,
    p_decprc text DEFAULT NULL,
    p_eoyqty text DEFAULT NULL,
    p_eoyprc text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_year integer := param_int(p_year);
BEGIN
    IF param_txt(p_pcode) IS NULL OR v_year IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รหัสแยกประเภท] และ [ปี] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_STOCK_REMAIN WHERE PCODE = trim(p_pcode) AND YEAR = v_year) THEN
            RAISE EXCEPTION 'Stock of [%] for % already exists.', trim(p_pcode), v_year;
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    INSERT INTO PS_STOCK_REMAIN (
        PCODE, YEAR, MONTH, STOCK_QTY, AVR_PRC, LAST_PRC, LAST_DATE, LAST_VCODE, REORDER, ORDER_QTY,
        STD_PRC, JAN_QTY, JAN_PRC, FEB_QTY, FEB_PRC, MAR_QTY, MAR_PRC, APR_QTY, APR_PRC, MAY_QTY,
        MAY_PRC, JUN_QTY, JUN_PRC, JUL_QTY, JUL_PRC, AUG_QTY, AUG_PRC, SEP_QTY, SEP_PRC, OCT_QTY,
        OCT_PRC, NOV_QTY, NOV_PRC, DEC_QTY, DEC_PRC, EOY_QTY, EOY_PRC, USER_ID, UPDATE_DATE)
    VALUES (
        trim(p_pcode), v_year, param_int(p_month), param_num(p_stockqty), param_num(p_avrprc),
        param_num(p_lastprc), param_date(p_lastdate), param_txt(p_lastvcode), param_num(p_reorder),
        param_num(p_orderqty), param_num(p_stdprc),
        param_num(p_janqty), param_num(p_janprc), param_num(p_febqty), param_num(p_febprc),
        param_num(p_marqty), param_num(p_marprc), param_num(p_aprqty), param_num(p_aprprc),
        param_num(p_mayqty), param_num(p_mayprc), param_num(p_junqty), param_num(p_junprc),
        param_num(p_julqty), param_num(p_julprc), param_num(p_augqty), param_num(p_augprc),
        param_num(p_sepqty), param_num(p_sepprc), param_num(p_octqty), param_num(p_octprc),
        param_num(p_novqty), param_num(p_novprc), param_num(p_decqty), param_num(p_decprc),
        param_num(p_eoyqty), param_num(p_eoyprc), p_user_id, localtimestamp(0))
    ON CONFLICT (PCODE, YEAR) DO UPDATE SET
        MONTH = excluded.MONTH, STOCK_QTY = excluded.STOCK_QTY, AVR_PRC = excluded.AVR_PRC,
        LAST_PRC = excluded.LAST_PRC, LAST_DATE = excluded.LAST_DATE, LAST_VCODE = excluded.LAST_VCODE,
        REORDER = excluded.REORDER, ORDER_QTY = excluded.ORDER_QTY, STD_PRC = excluded.STD_PRC,
        JAN_QTY = excluded.JAN_QTY, JAN_PRC = excluded.JAN_PRC, FEB_QTY = excluded.FEB_QTY,
        FEB_PRC = excluded.FEB_PRC, MAR_QTY = excluded.MAR_QTY, MAR_PRC = excluded.MAR_PRC,
        APR_QTY = excluded.APR_QTY, APR_PRC = excluded.APR_PRC, MAY_QTY = excluded.MAY_QTY,
        MAY_PRC = excluded.MAY_PRC, JUN_QTY = excluded.JUN_QTY, JUN_PRC = excluded.JUN_PRC,
        JUL_QTY = excluded.JUL_QTY, JUL_PRC = excluded.JUL_PRC, AUG_QTY = excluded.AUG_QTY,
        AUG_PRC = excluded.AUG_PRC, SEP_QTY = excluded.SEP_QTY, SEP_PRC = excluded.SEP_PRC,
        OCT_QTY = excluded.OCT_QTY, OCT_PRC = excluded.OCT_PRC, NOV_QTY = excluded.NOV_QTY,
        NOV_PRC = excluded.NOV_PRC, DEC_QTY = excluded.DEC_QTY, DEC_PRC = excluded.DEC_PRC,
        EOY_QTY = excluded.EOY_QTY, EOY_PRC = excluded.EOY_PRC,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- STD04_PROC002: deletes the code's row of the year (the table has no cancel flag and the form
-- no RE-USE).
CREATE OR REPLACE FUNCTION std04_proc002(
    pcode text DEFAULT NULL,
    p_year text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_STOCK_REMAIN S
    WHERE S.PCODE = trim(std04_proc002.pcode) AND S.YEAR = param_int(std04_proc002.p_year);
$$;

-------------------------------------------------------------------------------------------------
-- STD05: personal items (PS_PERSON_STUFF, one row per OBJECT_NO).

-- STD05_PROC001: adds ('A') or updates ('U') the item. The form shows REM and REMARK joined in
-- one box and sends the joined text back as p_remark, so REMARK takes it and REM is emptied.
CREATE OR REPLACE FUNCTION std05_proc001(
    p_action text DEFAULT NULL,
    p_objno text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_objname text DEFAULT NULL,
    p_objsize text DEFAULT NULL,
    p_oldprc text DEFAULT NULL,
    p_newprc text DEFAULT NULL,
    p_objdate text DEFAULT NULL,
    p_objvcode text DEFAULT NULL,
    p_issueno text DEFAULT NULL,
    p_issuedate text DEFAULT NULL,
    p_employee text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_secflag text DEFAULT NULL,
    p_returndate text DEFAULT NULL,
    p_damageflag text DEFAULT NULL,
    p_lossflag text DEFAULT NULL,
    p_remark text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_objno) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [เลขที่วัสดุ] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_PERSON_STUFF WHERE OBJECT_NO = trim(p_objno)) THEN
            RAISE EXCEPTION 'Object No [%] already exists.', trim(p_objno);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    INSERT INTO PS_PERSON_STUFF (OBJECT_NO, PCODE, OBJECT_NAME, OBJECT_SIZE, FIRST_PRC, CURRENT_PRC,
                                 OBJECT_DATE, OBJECT_VCODE, ISSUE_NO, ISSUE_DATE, EMPLOYEE, GCODE,
                                 SEC_FLAG, RETURN_DATE, DAMAGE_FLAG, LOSS_FLAG, REM, REMARK, USER_ID,
                                 UPDATE_DATE)
    VALUES (trim(p_objno), param_txt(p_pcode), param_txt(p_objname), param_txt(p_objsize),
            param_num(p_oldprc), param_num(p_newprc), param_date(p_objdate), param_txt(p_objvcode),
            param_txt(p_issueno), param_date(p_issuedate), param_txt(p_employee), param_txt(p_gcode),
            param_txt(p_secflag), param_date(p_returndate), param_txt(p_damageflag), param_txt(p_lossflag),
            NULL, param_txt(p_remark), p_user_id, localtimestamp(0))
    ON CONFLICT (OBJECT_NO) DO UPDATE SET
        PCODE = excluded.PCODE, OBJECT_NAME = excluded.OBJECT_NAME, OBJECT_SIZE = excluded.OBJECT_SIZE,
        FIRST_PRC = excluded.FIRST_PRC, CURRENT_PRC = excluded.CURRENT_PRC,
        OBJECT_DATE = excluded.OBJECT_DATE, OBJECT_VCODE = excluded.OBJECT_VCODE,
        ISSUE_NO = excluded.ISSUE_NO, ISSUE_DATE = excluded.ISSUE_DATE, EMPLOYEE = excluded.EMPLOYEE,
        GCODE = excluded.GCODE, SEC_FLAG = excluded.SEC_FLAG, RETURN_DATE = excluded.RETURN_DATE,
        DAMAGE_FLAG = excluded.DAMAGE_FLAG, LOSS_FLAG = excluded.LOSS_FLAG, REM = NULL,
        REMARK = excluded.REMARK, USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- STD05_PROC002: deletes the item (the table has no cancel flag and the form no RE-USE).
CREATE OR REPLACE FUNCTION std05_proc002(
    objectno text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_PERSON_STUFF WHERE OBJECT_NO = trim(objectno);
$$;

-------------------------------------------------------------------------------------------------
-- STD07: temporary items (PS_TEMP_STUFF, one row per PCODE).

-- STD07_PROC001: adds ('A') or updates ('U') the item.
CREATE OR REPLACE FUNCTION std07_proc001(
    p_action text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_object_no text DEFAULT NULL,
    p_object_name text DEFAULT NULL,
    p_object_size text DEFAULT NULL,
    p_first_prc text DEFAULT NULL,
    p_current_prc text DEFAULT NULL,
    p_damage_flag text DEFAULT NULL,
    p_object_date text DEFAULT NULL,
    p_object_vcode text DEFAULT NULL,
    p_issue_no text DEFAULT NULL,
    p_issue_date text DEFAULT NULL,
    p_employee text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_sec_flag text DEFAULT NULL,
    p_loss_flag text DEFAULT NULL,
    p_return_date text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_pcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [PCODE] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_TEMP_STUFF WHERE PCODE = trim(p_pcode)) THEN
            RAISE EXCEPTION 'PCODE [%] already exists.', trim(p_pcode);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    UPDATE PS_TEMP_STUFF SET
        OBJECT_NO = param_txt(p_object_no), OBJECT_NAME = param_txt(p_object_name),
        OBJECT_SIZE = param_txt(p_object_size), FIRST_PRC = param_num(p_first_prc),
        CURRENT_PRC = param_num(p_current_prc), DAMAGE_FLAG = param_txt(p_damage_flag),
        OBJECT_DATE = param_date(p_object_date), OBJECT_VCODE = param_txt(p_object_vcode),
        ISSUE_NO = param_txt(p_issue_no), ISSUE_DATE = param_date(p_issue_date),
        EMPLOYEE = param_txt(p_employee), GCODE = param_txt(p_gcode), SEC_FLAG = param_txt(p_sec_flag),
        LOSS_FLAG = param_txt(p_loss_flag), RETURN_DATE = param_date(p_return_date),
        USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PCODE = trim(p_pcode);
    IF NOT FOUND THEN
        INSERT INTO PS_TEMP_STUFF (PCODE, OBJECT_NO, OBJECT_NAME, OBJECT_SIZE, FIRST_PRC, CURRENT_PRC,
                                   DAMAGE_FLAG, OBJECT_DATE, OBJECT_VCODE, ISSUE_NO, ISSUE_DATE,
                                   EMPLOYEE, GCODE, SEC_FLAG, LOSS_FLAG, RETURN_DATE, USER_ID,
                                   UPDATE_DATE)
        VALUES (trim(p_pcode), param_txt(p_object_no), param_txt(p_object_name), param_txt(p_object_size),
                param_num(p_first_prc), param_num(p_current_prc), param_txt(p_damage_flag),
                param_date(p_object_date), param_txt(p_object_vcode), param_txt(p_issue_no),
                param_date(p_issue_date), param_txt(p_employee), param_txt(p_gcode), param_txt(p_sec_flag),
                param_txt(p_loss_flag), param_date(p_return_date), p_user_id, localtimestamp(0));
    END IF;
END
$$;

-- STD07_PROC002: cancels the item (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION std07_proc002(
    p_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_TEMP_STUFF SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PCODE = trim(p_pcode);
$$;

-- STD07_PROC003: takes the cancelled item back into use.
CREATE OR REPLACE FUNCTION std07_proc003(
    p_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_TEMP_STUFF SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PCODE = trim(p_pcode);
$$;

-------------------------------------------------------------------------------------------------
-- STD08: subcontractors (PS_SUBCONTRACT, one row per PCODE; its time column is UPDATE_TIME).

-- STD08_PROC001: adds or updates the subcontractor, keeping the cancel flag the form holds.
CREATE OR REPLACE FUNCTION std08_proc001(
    pcode text DEFAULT NULL,
    pname text DEFAULT NULL,
    gcode text DEFAULT NULL,
    gname text DEFAULT NULL,
    cancel_flag text DEFAULT NULL,
    user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
#variable_conflict use_column
BEGIN
    IF param_txt(std08_proc001.pcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก PCODE';
    END IF;
    UPDATE PS_SUBCONTRACT S SET
        PNAME = param_txt(std08_proc001.pname), GCODE = param_txt(std08_proc001.gcode),
        GNAME = param_txt(std08_proc001.gname), CANCEL_FLAG = param_txt(std08_proc001.cancel_flag),
        USER_ID = std08_proc001.user_id, UPDATE_TIME = localtimestamp(0)
    WHERE S.PCODE = trim(std08_proc001.pcode);
    IF NOT FOUND THEN
        INSERT INTO PS_SUBCONTRACT (PCODE, PNAME, GCODE, GNAME, CANCEL_FLAG, USER_ID, UPDATE_TIME)
        VALUES (trim(std08_proc001.pcode), param_txt(std08_proc001.pname), param_txt(std08_proc001.gcode),
                param_txt(std08_proc001.gname), param_txt(std08_proc001.cancel_flag),
                std08_proc001.user_id, localtimestamp(0));
    END IF;
END
$$;

-- STD08_PROC002: cancels the subcontractor (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION std08_proc002(
    pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_SUBCONTRACT S SET CANCEL_FLAG = '*', USER_ID = std08_proc002.p_user_id,
                                UPDATE_TIME = localtimestamp(0)
    WHERE S.PCODE = trim(std08_proc002.pcode);
$$;

-- STD08_PROC003: takes the cancelled subcontractor back into use.
CREATE OR REPLACE FUNCTION std08_proc003(
    pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_SUBCONTRACT S SET CANCEL_FLAG = NULL, USER_ID = std08_proc003.p_user_id,
                                UPDATE_TIME = localtimestamp(0)
    WHERE S.PCODE = trim(std08_proc003.pcode);
$$;

-------------------------------------------------------------------------------------------------
-- STD10: warehouses (PS_WHCODE) and the eight users of each.

-- STD10_PROC001: adds ('A') or updates ('U') the warehouse, its name and users.
CREATE OR REPLACE FUNCTION std10_proc001(
    p_action text DEFAULT NULL,
    p_whcode text DEFAULT NULL,
    p_whname text DEFAULT NULL,
    p_user1 text DEFAULT NULL,
    p_user2 text DEFAULT NULL,
    p_user3 text DEFAULT NULL,
    p_user4 text DEFAULT NULL,
    p_user5 text DEFAULT NULL,
    p_user6 text DEFAULT NULL,
    p_user7 text DEFAULT NULL,
    p_user8 text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_whcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [WH Code] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_WHCODE WHERE WH_CODE = trim(p_whcode)) THEN
            RAISE EXCEPTION 'WH Code [%] already exists.', trim(p_whcode);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    INSERT INTO PS_WHCODE (WH_CODE, WH_NAME, USER01, USER02, USER03, USER04, USER05, USER06, USER07,
                           USER08, USER_ID, UPDATE_DATE)
    VALUES (trim(p_whcode), param_txt(p_whname), param_txt(p_user1), param_txt(p_user2), param_txt(p_user3),
            param_txt(p_user4), param_txt(p_user5), param_txt(p_user6), param_txt(p_user7), param_txt(p_user8),
            p_user_id, localtimestamp(0))
    ON CONFLICT (WH_CODE) DO UPDATE SET
        WH_NAME = excluded.WH_NAME, USER01 = excluded.USER01, USER02 = excluded.USER02,
        USER03 = excluded.USER03, USER04 = excluded.USER04, USER05 = excluded.USER05,
        USER06 = excluded.USER06, USER07 = excluded.USER07, USER08 = excluded.USER08,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- STD10_PROC002: cancels the warehouse (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION std10_proc002(
    p_whcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_WHCODE SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE WH_CODE = trim(p_whcode);
$$;

-- STD10_PROC003: takes the cancelled warehouse back into use.
CREATE OR REPLACE FUNCTION std10_proc003(
    p_whcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_WHCODE SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE WH_CODE = trim(p_whcode);
$$;

-------------------------------------------------------------------------------------------------
-- STD11: the last five purchase prices of a product (PS_PRICE_HISTORY, one row per PCODE).

-- STD11_PROC001: adds ('A') or updates ('U') the code's five last prices (reference number,
-- price, date, vendor of each).
CREATE OR REPLACE FUNCTION std11_proc001(
    p_action text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_pname text DEFAULT NULL,
    p_psize text DEFAULT NULL,
    p_last_refno1 text DEFAULT NULL,
    p_last_prc1 text DEFAULT NULL,
    p_last_date1 text DEFAULT NULL,
    p_last_vcode1 text DEFAULT NULL,
    p_last_refno2 text DEFAULT NULL,
    p_last_prc2 text DEFAULT NULL,
    p_last_date2 text DEFAULT NULL,
    p_last_vcode2 text DEFAULT NULL,
    p_last_refno3 text DEFAULT NULL,
    p_last_prc3 text DEFAULT NULL,
    p_last_date3 text DEFAULT NULL,
    p_last_vcode3 text DEFAULT NULL,
    p_last_refno4 text DEFAULT NULL,
    p_last_prc4 text DEFAULT NULL,
    p_last_date4 text DEFAULT NULL,
    p_last_vcode4 text DEFAULT NULL,
    p_last_refno5 text DEFAULT NULL,
    p_last_prc5 text DEFAULT NULL,
    p_last_date5 text DEFAULT NULL,
    p_last_vcode5 text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_pcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [PCODE] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_PRICE_HISTORY WHERE PCODE = trim(p_pcode)) THEN
            RAISE EXCEPTION 'Price history of [%] already exists.', trim(p_pcode);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    INSERT INTO PS_PRICE_HISTORY (
        PCODE, LAST_REFNO1, LAST_PRC1, LAST_DATE1, LAST_VCODE1, LAST_REFNO2, LAST_PRC2, LAST_DATE2,
        LAST_VCODE2, LAST_REFNO3, LAST_PRC3, LAST_DATE3, LAST_VCODE3, LAST_REFNO4, LAST_PRC4,
        LAST_DATE4, LAST_VCODE4, LAST_REFNO5, LAST_PRC5, LAST_DATE5, LAST_VCODE5, USER_ID,
        UPDATE_DATE, UPDATE_TIME)
    VALUES (
        trim(p_pcode),
        param_txt(p_last_refno1), param_num(p_last_prc1), param_date(p_last_date1), param_txt(p_last_vcode1),
        param_txt(p_last_refno2), param_num(p_last_prc2), param_date(p_last_date2), param_txt(p_last_vcode2),
        param_txt(p_last_refno3), param_num(p_last_prc3), param_date(p_last_date3), param_txt(p_last_vcode3),
        param_txt(p_last_refno4), param_num(p_last_prc4), param_date(p_last_date4), param_txt(p_last_vcode4),
        param_txt(p_last_refno5), param_num(p_last_prc5), param_date(p_last_date5), param_txt(p_last_vcode5),
        p_user_id, localtimestamp(0), to_char(localtimestamp, 'HH24:MI'))
    ON CONFLICT (PCODE) DO UPDATE SET
        LAST_REFNO1 = excluded.LAST_REFNO1, LAST_PRC1 = excluded.LAST_PRC1,
        LAST_DATE1 = excluded.LAST_DATE1, LAST_VCODE1 = excluded.LAST_VCODE1,
        LAST_REFNO2 = excluded.LAST_REFNO2, LAST_PRC2 = excluded.LAST_PRC2,
        LAST_DATE2 = excluded.LAST_DATE2, LAST_VCODE2 = excluded.LAST_VCODE2,
        LAST_REFNO3 = excluded.LAST_REFNO3, LAST_PRC3 = excluded.LAST_PRC3,
        LAST_DATE3 = excluded.LAST_DATE3, LAST_VCODE3 = excluded.LAST_VCODE3,
        LAST_REFNO4 = excluded.LAST_REFNO4, LAST_PRC4 = excluded.LAST_PRC4,
        LAST_DATE4 = excluded.LAST_DATE4, LAST_VCODE4 = excluded.LAST_VCODE4,
        LAST_REFNO5 = excluded.LAST_REFNO5, LAST_PRC5 = excluded.LAST_PRC5,
        LAST_DATE5 = excluded.LAST_DATE5, LAST_VCODE5 = excluded.LAST_VCODE5,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

-- STD11_PROC002: deletes the code's price history (the table has no cancel flag; the form reads
-- none and never turns its button to RE-USE).
CREATE OR REPLACE FUNCTION std11_proc002(
    p_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM PS_PRICE_HISTORY WHERE PCODE = trim(p_pcode);
$$;

-- STD11_PROC003: the form's RE-USE branch, which it never reaches (see STD11_PROC002): a deleted
-- price history is gone, so there is nothing to take back.
CREATE OR REPLACE FUNCTION std11_proc003(
    p_pcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    NULL;
END
$$;

-------------------------------------------------------------------------------------------------
-- STD13: consumables groups (PS_WASTE_PGROUP).

-- STD13_PROC001: adds ('A') or updates ('U') the group, its name and cost group.
CREATE OR REPLACE FUNCTION std13_proc001(
    p_action text DEFAULT NULL,
    p_grouppcode text DEFAULT NULL,
    p_grouppname text DEFAULT NULL,
    p_groupdep text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_grouppcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รหัสกลุ่ม] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_WASTE_PGROUP WHERE GROUP_PCODE = trim(p_grouppcode)) THEN
            RAISE EXCEPTION 'Group [%] already exists.', trim(p_grouppcode);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    INSERT INTO PS_WASTE_PGROUP (GROUP_PCODE, GROUP_PNAME, GROUP_DEP, USER_ID, UPDATE_DATE)
    VALUES (trim(p_grouppcode), param_txt(p_grouppname), param_txt(p_groupdep), p_user_id, localtimestamp(0))
    ON CONFLICT (GROUP_PCODE) DO UPDATE SET
        GROUP_PNAME = excluded.GROUP_PNAME, GROUP_DEP = excluded.GROUP_DEP,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- STD13_PROC002: cancels the group (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION std13_proc002(
    p_grouppcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_WASTE_PGROUP SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE GROUP_PCODE = trim(p_grouppcode);
$$;

-- STD13_PROC003: takes the cancelled group back into use.
CREATE OR REPLACE FUNCTION std13_proc003(
    p_grouppcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_WASTE_PGROUP SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE GROUP_PCODE = trim(p_grouppcode);
$$;

-------------------------------------------------------------------------------------------------
-- STD14: special orders carried forward into a new year (PS_RECEIVE_SPECIAL, one row per
-- NEW_YEAR, REFNO, ITEM; YEAR is the receipt's own year).

-- STD14_PROC001: adds ('A') or updates ('U') one carried-forward line with the values on screen.
CREATE OR REPLACE FUNCTION std14_proc001(
    p_action text DEFAULT NULL,
    p_newyear text DEFAULT NULL,
    p_year text DEFAULT NULL,
    p_refno text DEFAULT NULL,
    p_item text DEFAULT NULL,
    p_invdate text DEFAULT NULL,
    p_invno text DEFAULT NULL,
    p_vcode text DEFAULT NULL,
    p_pname text DEFAULT NULL,
    p_psize text DEFAULT NULL,
    p_pqty text DEFAULT NULL,
    p_remainqty text DEFAULT NULL,
    p_bamt text DEFAULT NULL,
    p_percent text DEFAULT NULL,
    p_pprc text DEFAULT NULL,
    p_payoutflag text DEFAULT NULL,
    p_gcode text DEFAULT NULL,
    p_punit text DEFAULT NULL,
    p_pcode text DEFAULT NULL,
    p_acode text DEFAULT NULL,
    p_month text DEFAULT NULL,
    p_cashflag text DEFAULT NULL,
    p_completeflag text DEFAULT NULL,
    p_completedate text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
DECLARE
    v_newyear integer := param_int(p_newyear);
BEGIN
    IF v_newyear IS NULL OR param_txt(p_refno) IS NULL OR param_txt(p_item) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [ปียกมา ปีใหม่] [เลขที่รับสินค้า] และ [รายการที่] ก่อนกดปุ่ม Save';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_RECEIVE_SPECIAL R
                   WHERE R.NEW_YEAR = v_newyear AND R.REFNO = trim(p_refno) AND R.ITEM = trim(p_item)) THEN
            RAISE EXCEPTION 'Line % / % item % already exists.', v_newyear, trim(p_refno), trim(p_item);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    UPDATE PS_RECEIVE_SPECIAL R SET
        YEAR = param_int(p_year), INVDATE = param_date(p_invdate), INVNO = param_txt(p_invno),
        VCODE = param_txt(p_vcode), PNAME = param_txt(p_pname), PSIZE = param_txt(p_psize),
        PQTY = param_num(p_pqty), REMAIN_QTY = param_num(p_remainqty), BAMT = param_num(p_bamt),
        PERCENT = param_num(p_percent), PPRC = param_num(p_pprc), PAYOUT_FLAG = param_txt(p_payoutflag),
        GCODE = param_txt(p_gcode), PUNIT = param_txt(p_punit), PCODE = param_txt(p_pcode),
        ACODE = param_txt(p_acode), MONTH = param_int(p_month), CASH_FLAG = param_txt(p_cashflag),
        COMPLETE_FLAG = param_txt(p_completeflag), COMPLETE_DATE = param_date(p_completedate),
        USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE R.NEW_YEAR = v_newyear AND R.REFNO = trim(p_refno) AND R.ITEM = trim(p_item);
    IF NOT FOUND THEN
        INSERT INTO PS_RECEIVE_SPECIAL (NEW_YEAR, YEAR, REFNO, ITEM, INVDATE, INVNO, VCODE, PNAME,
                                        PSIZE, PQTY, REMAIN_QTY, BAMT, PERCENT, PPRC, PAYOUT_FLAG,
                                        GCODE, PUNIT, PCODE, ACODE, MONTH, CASH_FLAG, COMPLETE_FLAG,
                                        COMPLETE_DATE, USER_ID, UPDATE_DATE)
        VALUES (v_newyear, param_int(p_year), trim(p_refno), trim(p_item), param_date(p_invdate),
                param_txt(p_invno), param_txt(p_vcode), param_txt(p_pname), param_txt(p_psize),
                param_num(p_pqty), param_num(p_remainqty), param_num(p_bamt), param_num(p_percent),
                param_num(p_pprc), param_txt(p_payoutflag), param_txt(p_gcode), param_txt(p_punit),
                param_txt(p_pcode), param_txt(p_acode), param_int(p_month), param_txt(p_cashflag),
                param_txt(p_completeflag), param_date(p_completedate), p_user_id, localtimestamp(0));
    END IF;
END
$$;

-- STD14_PROC002: cancels the line (the form then offers RE-USE; the item list leaves it out).
CREATE OR REPLACE FUNCTION std14_proc002(
    p_newyear text DEFAULT NULL,
    refno text DEFAULT NULL,
    item text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_RECEIVE_SPECIAL R SET CANCEL_FLAG = '*', USER_ID = std14_proc002.p_user_id,
                                    UPDATE_DATE = localtimestamp(0)
    WHERE R.NEW_YEAR = param_int(std14_proc002.p_newyear) AND R.REFNO = trim(std14_proc002.refno)
      AND R.ITEM = trim(std14_proc002.item);
$$;

-- STD14_PROC003: takes the cancelled line back into use.
CREATE OR REPLACE FUNCTION std14_proc003(
    p_newyear text DEFAULT NULL,
    refno text DEFAULT NULL,
    item text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE PS_RECEIVE_SPECIAL R SET CANCEL_FLAG = NULL, USER_ID = std14_proc003.p_user_id,
                                    UPDATE_DATE = localtimestamp(0)
    WHERE R.NEW_YEAR = param_int(std14_proc003.p_newyear) AND R.REFNO = trim(std14_proc003.refno)
      AND R.ITEM = trim(std14_proc003.item);
$$;
