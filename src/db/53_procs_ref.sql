-- Stored procedures of the reference-data screens (REF05, REF13, REF17, REF22, STF01, STF02, PED00,
-- REF03, REF06, REF07),
-- written as PostgreSQL functions under the callers' names and parameter names (called in named
-- notation; every parameter DEFAULT NULL). Values come as text: a blank text is NULL, numbers as
-- typed, flags '*' or NULL.
--
-- The pattern, worked out from the forms:
--   *_PROC001 (REF05 with p_ACTION 'A' add / 'U' update, the others without: add or update by key)
--       saves the record on screen.
--   *_PROC002 marks the record cancelled ('*', with the date where the table keeps one); the
--       form reads the flag back and offers RE-USE. *_PROC003 clears the flag again.
--   REF13 and REF17 keep the cancel flag as a check box that SAVE stores; their DELETE removes the
--       record (the form then clears and reloads its lookup list without it).
-- Every write records the user (p_USER_ID) and the time in USER_ID / UPDATE_DATE.

-- A flag: '*' when set, else NULL.
CREATE OR REPLACE FUNCTION ref_flag(p text) RETURNS varchar LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN trim(p) = '*' THEN '*' END
$$;

-------------------------------------------------------------------------------------------------
-- REF05: models (PS_MODEL; cancelled = CANCEL '*' with CANCEL_DATE).

-- REF05_PROC001: adds ('A') or updates ('U') the model with the values on screen.
CREATE OR REPLACE FUNCTION ref05_proc001(
    p_action text DEFAULT NULL,
    p_model text DEFAULT NULL,
    p_project text DEFAULT NULL,
    p_ccode text DEFAULT NULL,
    p_lot_chr text DEFAULT NULL,
    p_car_name text DEFAULT NULL,
    p_code_group text DEFAULT NULL,
    p_re_order text DEFAULT NULL,
    p_min_pro text DEFAULT NULL,
    p_max_pro text DEFAULT NULL,
    p_safety_st text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_model) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รุ่น] ก่อนบันทึกข้อมูล';
    END IF;
    IF p_action = 'A' THEN
        IF EXISTS (SELECT 1 FROM PS_MODEL WHERE MODEL = trim(p_model)) THEN
            RAISE EXCEPTION 'Model [%] already exists.', trim(p_model);
        END IF;
    ELSIF p_action IS DISTINCT FROM 'U' THEN
        RAISE EXCEPTION 'Unknown save action [%].', p_action;
    END IF;
    UPDATE PS_MODEL SET PROJECT = param_txt(p_project), CCODE = param_txt(p_ccode),
                        LOT_CHR = param_txt(p_lot_chr), CAR_NAME = param_txt(p_car_name),
                        CODE_GROUP = param_txt(p_code_group), RE_ORDER = param_num(p_re_order),
                        MIN_PRO = param_num(p_min_pro), MAX_PRO = param_num(p_max_pro),
                        SAFETY_ST = param_num(p_safety_st), USER_ID = p_user_id,
                        UPDATE_DATE = localtimestamp(0)
    WHERE MODEL = trim(p_model);
    IF NOT FOUND THEN
        INSERT INTO PS_MODEL (MODEL, PROJECT, CCODE, LOT_CHR, CAR_NAME, CODE_GROUP, RE_ORDER,
                              MIN_PRO, MAX_PRO, SAFETY_ST, USER_ID, UPDATE_DATE)
        VALUES (trim(p_model), param_txt(p_project), param_txt(p_ccode), param_txt(p_lot_chr),
                param_txt(p_car_name), param_txt(p_code_group), param_num(p_re_order), param_num(p_min_pro),
                param_num(p_max_pro), param_num(p_safety_st), p_user_id, localtimestamp(0));
    END IF;
END
$$;

-- REF05_PROC002: cancels the model as of today (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION ref05_proc002(
    p_model text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_MODEL SET CANCEL = '*', CANCEL_DATE = current_date, USER_ID = p_user_id,
                        UPDATE_DATE = localtimestamp(0)
    WHERE MODEL = trim(p_model);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Model [%] not found.', trim(p_model);
    END IF;
END
$$;

-- REF05_PROC003: takes the cancelled model back into use.
CREATE OR REPLACE FUNCTION ref05_proc003(
    p_model text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_MODEL SET CANCEL = NULL, CANCEL_DATE = NULL, USER_ID = p_user_id,
                        UPDATE_DATE = localtimestamp(0)
    WHERE MODEL = trim(p_model);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Model [%] not found.', trim(p_model);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- REF13: projects (PS_PROJECT). The cancel check box is saved with the record; CANCEL_DATE is the
-- day it was first ticked and goes when it is cleared.

-- REF13_SAVE: adds or updates the project.
CREATE OR REPLACE FUNCTION ref13_save(
    p_project text DEFAULT NULL,
    p_project_name text DEFAULT NULL,
    p_ccode text DEFAULT NULL,
    p_max_pro text DEFAULT NULL,
    p_min_pro text DEFAULT NULL,
    p_cancel_flag text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_project) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก PROJECT Code';
    END IF;
    INSERT INTO PS_PROJECT (PROJECT, PROJECT_NAME, CCODE, MAX_PRO, MIN_PRO, CANCEL_FLAG, CANCEL_DATE,
                            USER_ID, UPDATE_DATE)
    VALUES (trim(p_project), param_txt(p_project_name), param_txt(p_ccode), param_num(p_max_pro),
            param_num(p_min_pro), ref_flag(p_cancel_flag),
            CASE WHEN ref_flag(p_cancel_flag) = '*' THEN current_date END,
            p_user_id, localtimestamp(0))
    ON CONFLICT (PROJECT) DO UPDATE SET
        PROJECT_NAME = excluded.PROJECT_NAME, CCODE = excluded.CCODE, MAX_PRO = excluded.MAX_PRO,
        MIN_PRO = excluded.MIN_PRO, CANCEL_FLAG = excluded.CANCEL_FLAG,
        CANCEL_DATE = CASE WHEN excluded.CANCEL_FLAG = '*'
                           THEN coalesce(CASE WHEN PS_PROJECT.CANCEL_FLAG = '*' THEN PS_PROJECT.CANCEL_DATE END,
                                         excluded.CANCEL_DATE) END,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- REF13_DELETE: deletes the project.
CREATE OR REPLACE FUNCTION ref13_delete(
    p_project text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_PROJECT WHERE PROJECT = trim(p_project);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'ไม่พบข้อมูล Project %', trim(p_project);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- REF17: goods codes (PS_GOODS). Cancel check box and DELETE as in REF13.

-- REF17_SAVE: adds or updates the goods code.
CREATE OR REPLACE FUNCTION ref17_save(
    p_goods_code text DEFAULT NULL,
    p_goods_type text DEFAULT NULL,
    p_part_no text DEFAULT NULL,
    p_goods_name text DEFAULT NULL,
    p_outsize_flag text DEFAULT NULL,
    p_reorder text DEFAULT NULL,
    p_order_qty text DEFAULT NULL,
    p_cust_code text DEFAULT NULL,
    p_st_area text DEFAULT NULL,
    p_pcs_car text DEFAULT NULL,
    p_project text DEFAULT NULL,
    p_item text DEFAULT NULL,
    p_group_project text DEFAULT NULL,
    p_group_series text DEFAULT NULL,
    p_group_goods text DEFAULT NULL,
    p_lot_leader text DEFAULT NULL,
    p_seller_code text DEFAULT NULL,
    p_cancel_flag text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_goods_code) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก GOODS CODE';
    END IF;
    INSERT INTO PS_GOODS (GOODS_CODE, GOODS_TYPE, PART_NO, GOODS_NAME, OUTSIZE_FLAG, REORDER,
                          ORDER_QTY, CUST_CODE, ST_AREA, PCS_CAR, PROJECT, ITEM, GROUP_PROJECT,
                          GROUP_SERIES, GROUP_GOODS, LOT_LEADER, SELLER_CODE, CANCEL_FLAG,
                          CANCEL_DATE, USER_ID, UPDATE_DATE)
    VALUES (trim(p_goods_code), param_txt(p_goods_type), param_txt(p_part_no), param_txt(p_goods_name),
            ref_flag(p_outsize_flag), param_num(p_reorder), param_num(p_order_qty), param_txt(p_cust_code),
            param_txt(p_st_area), param_num(p_pcs_car), param_txt(p_project), param_txt(p_item),
            param_txt(p_group_project), param_txt(p_group_series), param_txt(p_group_goods),
            param_txt(p_lot_leader), param_txt(p_seller_code), ref_flag(p_cancel_flag),
            CASE WHEN ref_flag(p_cancel_flag) = '*' THEN current_date END,
            p_user_id, localtimestamp(0))
    ON CONFLICT (GOODS_CODE) DO UPDATE SET
        GOODS_TYPE = excluded.GOODS_TYPE, PART_NO = excluded.PART_NO,
        GOODS_NAME = excluded.GOODS_NAME, OUTSIZE_FLAG = excluded.OUTSIZE_FLAG,
        REORDER = excluded.REORDER, ORDER_QTY = excluded.ORDER_QTY, CUST_CODE = excluded.CUST_CODE,
        ST_AREA = excluded.ST_AREA, PCS_CAR = excluded.PCS_CAR, PROJECT = excluded.PROJECT,
        ITEM = excluded.ITEM, GROUP_PROJECT = excluded.GROUP_PROJECT,
        GROUP_SERIES = excluded.GROUP_SERIES, GROUP_GOODS = excluded.GROUP_GOODS,
        LOT_LEADER = excluded.LOT_LEADER, SELLER_CODE = excluded.SELLER_CODE,
        CANCEL_FLAG = excluded.CANCEL_FLAG,
        CANCEL_DATE = CASE WHEN excluded.CANCEL_FLAG = '*'
                           THEN coalesce(CASE WHEN PS_GOODS.CANCEL_FLAG = '*' THEN PS_GOODS.CANCEL_DATE END,
                                         excluded.CANCEL_DATE) END,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- REF17_DELETE: deletes the goods code.
CREATE OR REPLACE FUNCTION ref17_delete(
    p_goods_code text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM PS_GOODS WHERE GOODS_CODE = trim(p_goods_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'ไม่พบข้อมูลสินค้ารหัส %', trim(p_goods_code);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- STF01: special stores (PS_SPECIAL_STORE).

-- STF01_PROC001: adds or updates the special store.
CREATE OR REPLACE FUNCTION stf01_proc001(
    p_stf_code text DEFAULT NULL,
    p_stf_name text DEFAULT NULL,
    p_stf_type text DEFAULT NULL,
    p_stf_gcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_stf_code) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอกรหัสทะเบียน';
    END IF;
    INSERT INTO PS_SPECIAL_STORE (STF_CODE, STF_NAME, STF_TYPE, STF_GCODE, USER_ID, UPDATE_DATE)
    VALUES (trim(p_stf_code), param_txt(p_stf_name), param_txt(p_stf_type), param_txt(p_stf_gcode),
            p_user_id, localtimestamp(0))
    ON CONFLICT (STF_CODE) DO UPDATE SET
        STF_NAME = excluded.STF_NAME, STF_TYPE = excluded.STF_TYPE, STF_GCODE = excluded.STF_GCODE,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- STF01_PROC002: cancels the special store (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION stf01_proc002(
    p_stf_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_SPECIAL_STORE SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE STF_CODE = trim(p_stf_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Special store [%] not found.', trim(p_stf_code);
    END IF;
END
$$;

-- STF01_PROC003: takes the cancelled special store back into use.
CREATE OR REPLACE FUNCTION stf01_proc003(
    p_stf_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_SPECIAL_STORE SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE STF_CODE = trim(p_stf_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Special store [%] not found.', trim(p_stf_code);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- STF02: special store types (PS_SPECIAL_STORE_TYPE).

-- STF02_PROC001: adds or updates the type.
CREATE OR REPLACE FUNCTION stf02_proc001(
    p_stf_type text DEFAULT NULL,
    p_type_name text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_stf_type) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอกรหัสประเภท';
    END IF;
    INSERT INTO PS_SPECIAL_STORE_TYPE (STF_TYPE, TYPE_NAME, USER_ID, UPDATE_DATE)
    VALUES (trim(p_stf_type), param_txt(p_type_name), p_user_id, localtimestamp(0))
    ON CONFLICT (STF_TYPE) DO UPDATE SET
        TYPE_NAME = excluded.TYPE_NAME, USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- STF02_PROC002: cancels the type (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION stf02_proc002(
    p_stf_type text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_SPECIAL_STORE_TYPE SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE STF_TYPE = trim(p_stf_type);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Special store type [%] not found.', trim(p_stf_type);
    END IF;
END
$$;

-- STF02_PROC003: takes the cancelled type back into use.
CREATE OR REPLACE FUNCTION stf02_proc003(
    p_stf_type text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_SPECIAL_STORE_TYPE SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE STF_TYPE = trim(p_stf_type);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Special store type [%] not found.', trim(p_stf_type);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- PED00: departments (PS_DEPARTMENT; the form shows UPDATE_TIME as the update date).

-- PED00_PROC001: adds or updates the department.
CREATE OR REPLACE FUNCTION ped00_proc001(
    p_gcode text DEFAULT NULL,
    p_gname text DEFAULT NULL,
    p_gposition text DEFAULT NULL,
    p_gname_eng text DEFAULT NULL,
    p_gposit_eng text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_gcode) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก GCODE';
    END IF;
    INSERT INTO PS_DEPARTMENT (GCODE, GNAME, GPOSITION, GNAME_ENG, GPOSIT_ENG, USER_ID,
                               UPDATE_DATE, UPDATE_TIME)
    VALUES (trim(p_gcode), param_txt(p_gname), param_txt(p_gposition), param_txt(p_gname_eng),
            param_txt(p_gposit_eng), p_user_id, localtimestamp(0), localtimestamp(0))
    ON CONFLICT (GCODE) DO UPDATE SET
        GNAME = excluded.GNAME, GPOSITION = excluded.GPOSITION, GNAME_ENG = excluded.GNAME_ENG,
        GPOSIT_ENG = excluded.GPOSIT_ENG, USER_ID = excluded.USER_ID,
        UPDATE_DATE = excluded.UPDATE_DATE, UPDATE_TIME = excluded.UPDATE_TIME;
END
$$;

-- PED00_PROC002: cancels the department as of today.
CREATE OR REPLACE FUNCTION ped00_proc002(
    p_gcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_DEPARTMENT SET CANCEL_FLAG = '*', CANCEL_DATE = current_date, USER_ID = p_user_id,
                             UPDATE_DATE = localtimestamp(0), UPDATE_TIME = localtimestamp(0)
    WHERE GCODE = trim(p_gcode);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Department [%] not found.', trim(p_gcode);
    END IF;
END
$$;

-- PED00_PROC003: takes the cancelled department back into use.
CREATE OR REPLACE FUNCTION ped00_proc003(
    p_gcode text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_DEPARTMENT SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_user_id,
                             UPDATE_DATE = localtimestamp(0), UPDATE_TIME = localtimestamp(0)
    WHERE GCODE = trim(p_gcode);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Department [%] not found.', trim(p_gcode);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- REF22: machine groups (PS_MC_GROUP).

-- REF22_PROC001: adds or updates the machine group.
CREATE OR REPLACE FUNCTION ref22_proc001(
    p_mcgroup text DEFAULT NULL,
    p_mcgroup_name text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_mcgroup) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอกรหัสกลุ่มเครื่องจักร';
    END IF;
    INSERT INTO PS_MC_GROUP (MCGROUP, MCGROUP_NAME, USER_ID, UPDATE_DATE)
    VALUES (trim(p_mcgroup), param_txt(p_mcgroup_name), p_user_id, localtimestamp(0))
    ON CONFLICT (MCGROUP) DO UPDATE SET
        MCGROUP_NAME = excluded.MCGROUP_NAME, USER_ID = excluded.USER_ID,
        UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- REF22_PROC002: cancels the machine group (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION ref22_proc002(
    p_mcgroup text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_MC_GROUP SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE MCGROUP = trim(p_mcgroup);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Machine group [%] not found.', trim(p_mcgroup);
    END IF;
END
$$;

-- REF22_PROC003: takes the cancelled machine group back into use.
CREATE OR REPLACE FUNCTION ref22_proc003(
    p_mcgroup text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_MC_GROUP SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE MCGROUP = trim(p_mcgroup);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Machine group [%] not found.', trim(p_mcgroup);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- REF03: material codes (PS_MATERIAL; cancelled = CANCEL_FLAG '*' with CANCEL_DATE, as REF05).

-- REF03_PROC001: adds or updates the material.
CREATE OR REPLACE FUNCTION ref03_proc001(
    p_mat_code text DEFAULT NULL,
    p_kind text DEFAULT NULL,
    p_type text DEFAULT NULL,
    p_spec text DEFAULT NULL,
    p_thickness text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_mat_code) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รหัสวัสดุ] ก่อนบันทึกข้อมูล';
    END IF;
    INSERT INTO PS_MATERIAL (MAT_CODE, KIND, TYPE, SPEC, THICKNESS, USER_ID, UPDATE_DATE)
    VALUES (trim(p_mat_code), param_txt(p_kind), param_txt(p_type), param_txt(p_spec),
            param_num(p_thickness), p_user_id, localtimestamp(0))
    ON CONFLICT (MAT_CODE) DO UPDATE SET
        KIND = excluded.KIND, TYPE = excluded.TYPE, SPEC = excluded.SPEC, THICKNESS = excluded.THICKNESS,
        USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- REF03_PROC002: cancels the material as of today (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION ref03_proc002(
    p_mat_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_MATERIAL SET CANCEL_FLAG = '*', CANCEL_DATE = current_date, USER_ID = p_user_id,
                           UPDATE_DATE = localtimestamp(0)
    WHERE MAT_CODE = trim(p_mat_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Material [%] not found.', trim(p_mat_code);
    END IF;
END
$$;

-- REF03_PROC003: takes the cancelled material back into use.
CREATE OR REPLACE FUNCTION ref03_proc003(
    p_mat_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_MATERIAL SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_user_id,
                           UPDATE_DATE = localtimestamp(0)
    WHERE MAT_CODE = trim(p_mat_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Material [%] not found.', trim(p_mat_code);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- REF06: stamped parts (PS_PART; cancelled = CANCEL_FLAG '*'). The form saves a part with two calls
-- in one transaction, PROC001 (the part and its cutting steps) then PROC004 (its pressing steps):
-- a PostgreSQL function takes at most 100 parameters. Step parameters go a line a step.

-- REF06_PROC001: adds the part or updates it, with its cutting steps.
CREATE OR REPLACE FUNCTION ref06_proc001(
    p_part_code text DEFAULT NULL,
    p_part_number text DEFAULT NULL,
    p_part_name1 text DEFAULT NULL,
    p_part_name2 text DEFAULT NULL,
    p_ccode text DEFAULT NULL,
    p_process text DEFAULT NULL,
    p_spec text DEFAULT NULL,
    p_thickness text DEFAULT NULL,
    p_base_spec text DEFAULT NULL,
    p_base_thickness text DEFAULT NULL,
    p_nonimal_weight text DEFAULT NULL,
    p_from_code text DEFAULT NULL,
    p_last_size text DEFAULT NULL,
    p_last_wt text DEFAULT NULL,
    p_last_pcs text DEFAULT NULL,
    p_cut_size1 text DEFAULT NULL, p_cut_mc1 text DEFAULT NULL, p_cut_wt1 text DEFAULT NULL, p_cut_pcs1 text DEFAULT NULL, p_cut_sph1 text DEFAULT NULL, p_loc_time1 text DEFAULT NULL, p_cut_time1 text DEFAULT NULL,
    p_cut_size2 text DEFAULT NULL, p_cut_mc2 text DEFAULT NULL, p_cut_wt2 text DEFAULT NULL, p_cut_pcs2 text DEFAULT NULL, p_cut_sph2 text DEFAULT NULL, p_loc_time2 text DEFAULT NULL, p_cut_time2 text DEFAULT NULL,
    p_cut_size3 text DEFAULT NULL, p_cut_mc3 text DEFAULT NULL, p_cut_wt3 text DEFAULT NULL, p_cut_pcs3 text DEFAULT NULL, p_cut_sph3 text DEFAULT NULL, p_loc_time3 text DEFAULT NULL, p_cut_time3 text DEFAULT NULL,
    p_cut_size4 text DEFAULT NULL, p_cut_mc4 text DEFAULT NULL, p_cut_wt4 text DEFAULT NULL, p_cut_pcs4 text DEFAULT NULL, p_cut_sph4 text DEFAULT NULL, p_loc_time4 text DEFAULT NULL, p_cut_time4 text DEFAULT NULL,
    p_cut_size5 text DEFAULT NULL, p_cut_mc5 text DEFAULT NULL, p_cut_wt5 text DEFAULT NULL, p_cut_pcs5 text DEFAULT NULL, p_cut_sph5 text DEFAULT NULL, p_loc_time5 text DEFAULT NULL, p_cut_time5 text DEFAULT NULL,
    p_cut_size6 text DEFAULT NULL, p_cut_mc6 text DEFAULT NULL, p_cut_wt6 text DEFAULT NULL, p_cut_pcs6 text DEFAULT NULL, p_cut_sph6 text DEFAULT NULL, p_loc_time6 text DEFAULT NULL, p_cut_time6 text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_part_code) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [PART CODE] ก่อนบันทึกข้อมูล';
    END IF;
    INSERT INTO PS_PART (PART_CODE) VALUES (trim(p_part_code)) ON CONFLICT (PART_CODE) DO NOTHING;
    UPDATE PS_PART SET
        PART_NUMBER = param_txt(p_part_number), PART_NAME1 = param_txt(p_part_name1),
        PART_NAME2 = param_txt(p_part_name2), CCODE = param_txt(p_ccode), PROCESS = param_num(p_process),
        SPEC = param_txt(p_spec), THICKNESS = param_num(p_thickness), BASE_SPEC = param_txt(p_base_spec),
        BASE_THICKNESS = param_num(p_base_thickness), NONIMAL_WEIGHT = param_num(p_nonimal_weight),
        FROM_CODE = param_txt(p_from_code), LAST_SIZE = param_txt(p_last_size),
        LAST_WT = param_num(p_last_wt), LAST_PCS = param_num(p_last_pcs),
        CUT_SIZE1 = param_txt(p_cut_size1), CUT_MC1 = param_txt(p_cut_mc1), CUT_WT1 = param_num(p_cut_wt1), CUT_PCS1 = param_num(p_cut_pcs1), CUT_SPH1 = param_num(p_cut_sph1), LOC_TIME1 = param_num(p_loc_time1), CUT_TIME1 = param_num(p_cut_time1),
        CUT_SIZE2 = param_txt(p_cut_size2), CUT_MC2 = param_txt(p_cut_mc2), CUT_WT2 = param_num(p_cut_wt2), CUT_PCS2 = param_num(p_cut_pcs2), CUT_SPH2 = param_num(p_cut_sph2), LOC_TIME2 = param_num(p_loc_time2), CUT_TIME2 = param_num(p_cut_time2),
        CUT_SIZE3 = param_txt(p_cut_size3), CUT_MC3 = param_txt(p_cut_mc3), CUT_WT3 = param_num(p_cut_wt3), CUT_PCS3 = param_num(p_cut_pcs3), CUT_SPH3 = param_num(p_cut_sph3), LOC_TIME3 = param_num(p_loc_time3), CUT_TIME3 = param_num(p_cut_time3),
        CUT_SIZE4 = param_txt(p_cut_size4), CUT_MC4 = param_txt(p_cut_mc4), CUT_WT4 = param_num(p_cut_wt4), CUT_PCS4 = param_num(p_cut_pcs4), CUT_SPH4 = param_num(p_cut_sph4), LOC_TIME4 = param_num(p_loc_time4), CUT_TIME4 = param_num(p_cut_time4),
        CUT_SIZE5 = param_txt(p_cut_size5), CUT_MC5 = param_txt(p_cut_mc5), CUT_WT5 = param_num(p_cut_wt5), CUT_PCS5 = param_num(p_cut_pcs5), CUT_SPH5 = param_num(p_cut_sph5), LOC_TIME5 = param_num(p_loc_time5), CUT_TIME5 = param_num(p_cut_time5),
        CUT_SIZE6 = param_txt(p_cut_size6), CUT_MC6 = param_txt(p_cut_mc6), CUT_WT6 = param_num(p_cut_wt6), CUT_PCS6 = param_num(p_cut_pcs6), CUT_SPH6 = param_num(p_cut_sph6), LOC_TIME6 = param_num(p_loc_time6), CUT_TIME6 = param_num(p_cut_time6),
        USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PART_CODE = trim(p_part_code);
END
$$;

-- REF06_PROC004: stores the pressing steps of the part PROC001 has just saved.
CREATE OR REPLACE FUNCTION ref06_proc004(
    p_part_code text DEFAULT NULL,
    p_pro1 text DEFAULT NULL, p_die1 text DEFAULT NULL, p_ps_mc1 text DEFAULT NULL, p_ps_sph1 text DEFAULT NULL, p_setup1 text DEFAULT NULL, p_setdwn1 text DEFAULT NULL, p_ps_time1 text DEFAULT NULL,
    p_pro2 text DEFAULT NULL, p_die2 text DEFAULT NULL, p_ps_mc2 text DEFAULT NULL, p_ps_sph2 text DEFAULT NULL, p_setup2 text DEFAULT NULL, p_setdwn2 text DEFAULT NULL, p_ps_time2 text DEFAULT NULL,
    p_pro3 text DEFAULT NULL, p_die3 text DEFAULT NULL, p_ps_mc3 text DEFAULT NULL, p_ps_sph3 text DEFAULT NULL, p_setup3 text DEFAULT NULL, p_setdwn3 text DEFAULT NULL, p_ps_time3 text DEFAULT NULL,
    p_pro4 text DEFAULT NULL, p_die4 text DEFAULT NULL, p_ps_mc4 text DEFAULT NULL, p_ps_sph4 text DEFAULT NULL, p_setup4 text DEFAULT NULL, p_setdwn4 text DEFAULT NULL, p_ps_time4 text DEFAULT NULL,
    p_pro5 text DEFAULT NULL, p_die5 text DEFAULT NULL, p_ps_mc5 text DEFAULT NULL, p_ps_sph5 text DEFAULT NULL, p_setup5 text DEFAULT NULL, p_setdwn5 text DEFAULT NULL, p_ps_time5 text DEFAULT NULL,
    p_pro6 text DEFAULT NULL, p_die6 text DEFAULT NULL, p_ps_mc6 text DEFAULT NULL, p_ps_sph6 text DEFAULT NULL, p_setup6 text DEFAULT NULL, p_setdwn6 text DEFAULT NULL, p_ps_time6 text DEFAULT NULL,
    p_pro7 text DEFAULT NULL, p_die7 text DEFAULT NULL, p_ps_mc7 text DEFAULT NULL, p_ps_sph7 text DEFAULT NULL, p_setup7 text DEFAULT NULL, p_setdwn7 text DEFAULT NULL, p_ps_time7 text DEFAULT NULL,
    p_pro8 text DEFAULT NULL, p_die8 text DEFAULT NULL, p_ps_mc8 text DEFAULT NULL, p_ps_sph8 text DEFAULT NULL, p_setup8 text DEFAULT NULL, p_setdwn8 text DEFAULT NULL, p_ps_time8 text DEFAULT NULL,
    p_pro9 text DEFAULT NULL, p_die9 text DEFAULT NULL, p_ps_mc9 text DEFAULT NULL, p_ps_sph9 text DEFAULT NULL, p_setup9 text DEFAULT NULL, p_setdwn9 text DEFAULT NULL, p_ps_time9 text DEFAULT NULL,
    p_pro10 text DEFAULT NULL, p_die10 text DEFAULT NULL, p_ps_mc10 text DEFAULT NULL, p_ps_sph10 text DEFAULT NULL, p_setup10 text DEFAULT NULL, p_setdwn10 text DEFAULT NULL, p_ps_time10 text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PART SET
        PRO1 = param_txt(p_pro1), DIE1 = param_txt(p_die1), PS_MC1 = param_txt(p_ps_mc1), PS_SPH1 = param_num(p_ps_sph1), SETUP1 = param_num(p_setup1), SETDWN1 = param_num(p_setdwn1), PS_TIME1 = param_num(p_ps_time1),
        PRO2 = param_txt(p_pro2), DIE2 = param_txt(p_die2), PS_MC2 = param_txt(p_ps_mc2), PS_SPH2 = param_num(p_ps_sph2), SETUP2 = param_num(p_setup2), SETDWN2 = param_num(p_setdwn2), PS_TIME2 = param_num(p_ps_time2),
        PRO3 = param_txt(p_pro3), DIE3 = param_txt(p_die3), PS_MC3 = param_txt(p_ps_mc3), PS_SPH3 = param_num(p_ps_sph3), SETUP3 = param_num(p_setup3), SETDWN3 = param_num(p_setdwn3), PS_TIME3 = param_num(p_ps_time3),
        PRO4 = param_txt(p_pro4), DIE4 = param_txt(p_die4), PS_MC4 = param_txt(p_ps_mc4), PS_SPH4 = param_num(p_ps_sph4), SETUP4 = param_num(p_setup4), SETDWN4 = param_num(p_setdwn4), PS_TIME4 = param_num(p_ps_time4),
        PRO5 = param_txt(p_pro5), DIE5 = param_txt(p_die5), PS_MC5 = param_txt(p_ps_mc5), PS_SPH5 = param_num(p_ps_sph5), SETUP5 = param_num(p_setup5), SETDWN5 = param_num(p_setdwn5), PS_TIME5 = param_num(p_ps_time5),
        PRO6 = param_txt(p_pro6), DIE6 = param_txt(p_die6), PS_MC6 = param_txt(p_ps_mc6), PS_SPH6 = param_num(p_ps_sph6), SETUP6 = param_num(p_setup6), SETDWN6 = param_num(p_setdwn6), PS_TIME6 = param_num(p_ps_time6),
        PRO7 = param_txt(p_pro7), DIE7 = param_txt(p_die7), PS_MC7 = param_txt(p_ps_mc7), PS_SPH7 = param_num(p_ps_sph7), SETUP7 = param_num(p_setup7), SETDWN7 = param_num(p_setdwn7), PS_TIME7 = param_num(p_ps_time7),
        PRO8 = param_txt(p_pro8), DIE8 = param_txt(p_die8), PS_MC8 = param_txt(p_ps_mc8), PS_SPH8 = param_num(p_ps_sph8), SETUP8 = param_num(p_setup8), SETDWN8 = param_num(p_setdwn8), PS_TIME8 = param_num(p_ps_time8),
        PRO9 = param_txt(p_pro9), DIE9 = param_txt(p_die9), PS_MC9 = param_txt(p_ps_mc9), PS_SPH9 = param_num(p_ps_sph9), SETUP9 = param_num(p_setup9), SETDWN9 = param_num(p_setdwn9), PS_TIME9 = param_num(p_ps_time9),
        PRO10 = param_txt(p_pro10), DIE10 = param_txt(p_die10), PS_MC10 = param_txt(p_ps_mc10), PS_SPH10 = param_num(p_ps_sph10), SETUP10 = param_num(p_setup10), SETDWN10 = param_num(p_setdwn10), PS_TIME10 = param_num(p_ps_time10),
        USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PART_CODE = trim(p_part_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Part [%] not found.', trim(p_part_code);
    END IF;
END
$$;

-- REF06_PROC002: cancels the part (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION ref06_proc002(
    p_part_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PART SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PART_CODE = trim(p_part_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Part [%] not found.', trim(p_part_code);
    END IF;
END
$$;

-- REF06_PROC003: takes the cancelled part back into use.
CREATE OR REPLACE FUNCTION ref06_proc003(
    p_part_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PART SET CANCEL_FLAG = NULL, USER_ID = p_user_id, UPDATE_DATE = localtimestamp(0)
    WHERE PART_CODE = trim(p_part_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Part [%] not found.', trim(p_part_code);
    END IF;
END
$$;

-------------------------------------------------------------------------------------------------
-- REF07: product structure (PS_PRODUCT_STRUCTURE, a line per model and part; cancelled =
-- CANCEL_FLAG '*' with CANCEL_DATE, as REF05).

-- REF07_PROC001: adds or updates the line of the model and part.
CREATE OR REPLACE FUNCTION ref07_proc001(
    p_model text DEFAULT NULL,
    p_part_code text DEFAULT NULL,
    p_item text DEFAULT NULL,
    p_ccode text DEFAULT NULL,
    p_project text DEFAULT NULL,
    p_pcs_car text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    IF param_txt(p_model) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รุ่น] ก่อนบันทึกข้อมูล';
    END IF;
    IF param_txt(p_part_code) IS NULL THEN
        RAISE EXCEPTION 'กรุณากรอก [รหัสชิ้นส่วนงานปั๊ม] ก่อนบันทึกข้อมูล';
    END IF;
    INSERT INTO PS_PRODUCT_STRUCTURE (MODEL, PART_CODE, ITEM, CCODE, PROJECT, PCS_CAR, USER_ID, UPDATE_DATE)
    VALUES (trim(p_model), trim(p_part_code), param_txt(p_item), param_txt(p_ccode), param_txt(p_project),
            param_num(p_pcs_car), p_user_id, localtimestamp(0))
    ON CONFLICT (MODEL, PART_CODE) DO UPDATE SET
        ITEM = excluded.ITEM, CCODE = excluded.CCODE, PROJECT = excluded.PROJECT,
        PCS_CAR = excluded.PCS_CAR, USER_ID = excluded.USER_ID, UPDATE_DATE = excluded.UPDATE_DATE;
END
$$;

-- REF07_PROC002: cancels the line as of today (the form then offers RE-USE).
CREATE OR REPLACE FUNCTION ref07_proc002(
    p_model text DEFAULT NULL,
    p_part_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PRODUCT_STRUCTURE SET CANCEL_FLAG = '*', CANCEL_DATE = current_date, USER_ID = p_user_id,
                                    UPDATE_DATE = localtimestamp(0)
    WHERE MODEL = trim(p_model) AND PART_CODE = trim(p_part_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Part [%] of model [%] not found.', trim(p_part_code), trim(p_model);
    END IF;
END
$$;

-- REF07_PROC003: takes the cancelled line back into use.
CREATE OR REPLACE FUNCTION ref07_proc003(
    p_model text DEFAULT NULL,
    p_part_code text DEFAULT NULL,
    p_user_id text DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    UPDATE PS_PRODUCT_STRUCTURE SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_user_id,
                                    UPDATE_DATE = localtimestamp(0)
    WHERE MODEL = trim(p_model) AND PART_CODE = trim(p_part_code);
    IF NOT FOUND THEN
        RAISE EXCEPTION 'Part [%] of model [%] not found.', trim(p_part_code), trim(p_model);
    END IF;
END
$$;
