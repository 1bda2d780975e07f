-- Tables of the EVREREX database (PostgreSQL 15), worked out from the SQL in src/*.vb and the
-- parameters of the stored procedures the forms call. Names are unquoted, so PostgreSQL folds them
-- to lower case. Flags hold '*' or NULL; YEAR/MONTH columns are integers; amounts numeric(18,2).
-- The one reserved word among the columns, PS_WITHHOLDING_TAX.[DESC], is created as "desc".

-- settings as PARAM/VALUE text pairs: PAY_DATE (dd/mm/yyyy), CURRENT_MONTH, CURRENT_YEAR, APPROVE_THB/USD/JPY.
-- BEGIN.vb inserts without a column list: exactly PARAM, VALUE in this order.
CREATE TABLE CS_LOV_MASTER (
    PARAM varchar,
    VALUE varchar,
    PRIMARY KEY (PARAM)
);

CREATE TABLE CS_MACHINE_CODE (
    MC_CODE varchar,
    MC_NAME varchar
);

-- read only by DateFunction.IsYearMonthLocked (factory database; no caller).
CREATE TABLE CS_YEARMONTH_LOCK (
    LOCK_YEAR integer,
    LOCK_MONTH integer,
    LOCK_FLAG varchar(10),
    PRIMARY KEY (LOCK_YEAR, LOCK_MONTH)
);

CREATE TABLE PS_ACCCODE (
    ACODE varchar,
    ANAME varchar,
    PERCENT_DEPRE numeric(18,2),
    PRIMARY KEY (ACODE)
);

CREATE TABLE PS_ACCCODE_LEDGER (
    ACTYPE varchar,
    ACNAME varchar,
    CANCEL_FLAG varchar(10),
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (ACTYPE)
);

CREATE TABLE PS_ACODE_DESC (
    ACODE varchar,
    PNAME varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar
);

CREATE TABLE PS_BANK (
    PS_BANK_CODE varchar,
    BANK_AC varchar,
    BANK_NAME varchar,
    PRIMARY KEY (PS_BANK_CODE)
);

CREATE TABLE PS_CALENDAR (
    PROCESS_DATE timestamp,
    UPDATE_DATE1 timestamp,
    UPDATE_DATE2 timestamp,
    UPDATE_DATE3 timestamp,
    USER_ID1 varchar,
    USER_ID2 varchar,
    USER_ID3 varchar,
    WORK_DATE1 timestamp,
    WORK_DATE2 timestamp,
    WORK_DATE3 timestamp,
    PRIMARY KEY (PROCESS_DATE)
);

CREATE TABLE PS_CHEQUE (
    AMOUNT numeric(18,2),
    BANK_CODE varchar,
    CHEQUE_DATE timestamp,
    CHEQUE_NO varchar,
    CHEQUE_TYPE varchar,
    PAY_DATE timestamp,
    VCODE varchar,
    VNAME varchar
);

CREATE TABLE PS_COF02 (
    GCODE varchar,
    ITEM integer,
    PCODE varchar
);

CREATE TABLE PS_CUSTOMER (
    CCODE varchar,
    CANCEL varchar(10),
    CNAME varchar,
    PRIMARY KEY (CCODE)
);

CREATE TABLE PS_DEBIT_CREDIT (
    ACTYPE varchar,
    POST_TYPE varchar,
    PS_DATE timestamp,
    PS_NO varchar,
    REF_DATE timestamp,
    REF_NO varchar,
    REF_TYPE varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar
);

CREATE TABLE PS_DEBIT_LEDGER (
    VCODE varchar,
    YEAR integer,
    APR_BAL numeric(18,2),
    APR_BAMT numeric(18,2),
    APR_CAMT numeric(18,2),
    APR_PAMT numeric(18,2),
    AUG_BAL numeric(18,2),
    AUG_BAMT numeric(18,2),
    AUG_CAMT numeric(18,2),
    AUG_PAMT numeric(18,2),
    BOY_BAL numeric(18,2),
    DEC_BAL numeric(18,2),
    DEC_BAMT numeric(18,2),
    DEC_CAMT numeric(18,2),
    DEC_PAMT numeric(18,2),
    FEB_BAL numeric(18,2),
    FEB_BAMT numeric(18,2),
    FEB_CAMT numeric(18,2),
    FEB_PAMT numeric(18,2),
    JAN_BAL numeric(18,2),
    JAN_BAMT numeric(18,2),
    JAN_CAMT numeric(18,2),
    JAN_PAMT numeric(18,2),
    JUL_BAL numeric(18,2),
    JUL_BAMT numeric(18,2),
    JUL_CAMT numeric(18,2),
    JUL_PAMT numeric(18,2),
    JUN_BAL numeric(18,2),
    JUN_BAMT numeric(18,2),
    JUN_CAMT numeric(18,2),
    JUN_PAMT numeric(18,2),
    MAR_BAL numeric(18,2),
    MAR_BAMT numeric(18,2),
    MAR_CAMT numeric(18,2),
    MAR_PAMT numeric(18,2),
    MAY_BAL numeric(18,2),
    MAY_BAMT numeric(18,2),
    MAY_CAMT numeric(18,2),
    MAY_PAMT numeric(18,2),
    NOV_BAL numeric(18,2),
    NOV_BAMT numeric(18,2),
    NOV_CAMT numeric(18,2),
    NOV_PAMT numeric(18,2),
    OCT_BAL numeric(18,2),
    OCT_BAMT numeric(18,2),
    OCT_CAMT numeric(18,2),
    OCT_PAMT numeric(18,2),
    SEP_BAL numeric(18,2),
    SEP_BAMT numeric(18,2),
    SEP_CAMT numeric(18,2),
    SEP_PAMT numeric(18,2),
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar,
    USER_ID varchar,
    PRIMARY KEY (VCODE, YEAR)
);

CREATE TABLE PS_DEPARTMENT (
    GCODE varchar,
    CANCEL_DATE timestamp,
    CANCEL_FLAG varchar(10),
    GNAME varchar,
    GNAME_ENG varchar,
    GPOSITION varchar,
    GPOSIT_ENG varchar,
    UPDATE_DATE timestamp,
    UPDATE_TIME timestamp,
    USER_ID varchar,
    PRIMARY KEY (GCODE)
);

CREATE TABLE PS_EMPLOYEE (
    PCODE varchar,
    ACCT_NO varchar,
    ADDRESS varchar,
    ADDRESS2 varchar,
    AGE numeric(18,2),
    ATM_AMT numeric(18,2),
    ATM_FLAG varchar(10),
    BIRTHDAY timestamp,
    BIRTH_DAY integer,
    BIRTH_MONTH integer,
    BIRTH_YEAR integer,
    CANCEL_FLAG varchar(10),
    CITIZEN_ID varchar,
    DATE_HIRE1 timestamp,
    DATE_HIRE2 timestamp,
    DEP_GCODE varchar,
    ED_CODE varchar,
    ED_NAME varchar,
    EMPLOYEE_BRANCH varchar,
    EMPLOYEE_CLASS varchar,
    EMPLOYEE_TYPE varchar,
    ENG_AMT numeric(18,2),
    ENG_NAME varchar,
    ENG_TITLE varchar,
    FIRST_NAME varchar,
    FOREIGN_FLAG varchar(10),
    FUND_DATE timestamp,
    FUND_DAY integer,
    FUND_FLAG varchar(10),
    FUND_MONTH integer,
    FUND_YEAR integer,
    GCODE varchar,
    GNAME varchar,
    GPOSITION varchar,
    HEAD_FLAG varchar(10),
    HIRE1_DAY integer,
    HIRE1_MONTH integer,
    HIRE1_YEAR integer,
    HIRE2_DAY integer,
    HIRE2_MONTH integer,
    HIRE2_YEAR integer,
    MB_FLAG varchar(10),
    MB_OK_FLAG varchar(10),
    NUMBER varchar,
    OFFICE_FLAG varchar(10),
    OUT_DATE timestamp,
    OUT_DAY integer,
    OUT_MONTH integer,
    OUT_YEAR integer,
    OWN_FLAG varchar(10),
    PNAME varchar,
    POS_AMT numeric(18,2),
    RELIGION varchar,
    SALARY numeric(18,2),
    SALARY_FLAG varchar(10),
    SEC_GCODE varchar,
    SEX_FLAG varchar(10),
    SUB_ED varchar,
    SUB_GCODE varchar,
    SW_FLAG varchar(10),
    SW_ID varchar,
    TAX_ID varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    YEAR integer,
    PRIMARY KEY (PCODE)
);

CREATE TABLE PS_GOODS (
    GOODS_CODE varchar,
    CANCEL_DATE timestamp,
    CANCEL_FLAG varchar(10),
    CUST_CODE varchar,
    GOODS_NAME varchar,
    GOODS_TYPE varchar,
    GROUP_DO varchar,
    GROUP_GOODS varchar,
    GROUP_PROJECT varchar,
    GROUP_SERIES varchar,
    ITEM varchar,
    LOT_LEADER varchar,
    ORDER_QTY integer,
    OUTSIZE_FLAG varchar(10),
    PART_NO varchar,
    PCS_CAR integer,
    PROJECT varchar,
    RECORD_NUMBER integer GENERATED BY DEFAULT AS IDENTITY,
    REORDER numeric,
    SELLER_CODE varchar,
    ST_AREA varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (GOODS_CODE)
);

CREATE TABLE PS_GR_PRODUCT_CODE (
    GROUP_PCODE varchar,
    CANCEL_DATE timestamp,
    CANCEL_FLAG varchar(10),
    GROUP_PNAME varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (GROUP_PCODE)
);

CREATE TABLE PS_LOCKDATE (
    LOCKDATE varchar(10),
    SYS05 varchar
);

CREATE TABLE PS_MACHINE (
    CANCEL_FLAG varchar(10),
    GCODE varchar,
    MCCODE varchar,
    MCNAME varchar
);

CREATE TABLE PS_MASTER (
    EP_NAME_ENG varchar,
    USE_FLAG varchar(10)
);

CREATE TABLE PS_MC_GROUP (
    MCGROUP varchar,
    CANCEL_FLAG varchar(10),
    MCGROUP_NAME varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (MCGROUP)
);

CREATE TABLE PS_MODEL (
    MODEL varchar,
    CANCEL varchar(10),
    CANCEL_DATE timestamp,
    CAR_NAME varchar,
    CCODE varchar,
    CHG_DATE timestamp,
    CODE_GROUP varchar,
    LOT_CHR varchar,
    MAX_PRO integer,
    MIN_PRO integer,
    PROJECT varchar,
    RE_ORDER integer,
    SAFETY_ST integer,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (MODEL)
);

CREATE TABLE PS_PAYMENT (
    ACTYPE varchar,
    OLD_NO varchar,
    OLD_TYPE varchar,
    PAY_DATE timestamp,
    PAY_ITEM integer,
    PAY_NO varchar,
    PAY_TYPE varchar,
    PS_NO varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VCODE varchar
);

CREATE TABLE PS_PAYTABLE (
    PS_YEAR integer,
    PS_MONTH integer,
    DUE120 timestamp,
    DUE150 timestamp,
    DUE30 timestamp,
    DUE60 timestamp,
    DUE90 timestamp,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (PS_YEAR, PS_MONTH)
);

-- PERIOD.vb inserts NULL into RECORD_NUMBER, so it is a plain nullable column here.
CREATE TABLE PS_PERIOD (
    PAY_DATE timestamp,
    MONTH integer,
    RECORD_NUMBER integer,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    YEAR integer,
    PRIMARY KEY (PAY_DATE)
);

CREATE TABLE PS_PERSON_INOUT (
    ACODE varchar,
    GCODE varchar,
    ITEM varchar,
    MONTH integer,
    OBJECT_NO varchar,
    PCODE varchar,
    QTY numeric(18,2),
    REFERENCE varchar,
    REFNO varchar,
    REF_DATE timestamp,
    SEC_FLAG varchar(10),
    TRANS_TYPE varchar,
    UNIT_PRC numeric(18,2),
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VEMP_CODE varchar,
    YEAR integer
);

CREATE TABLE PS_PERSON_PROCESS_LOG (
    UPDATE_MONTH integer,
    UPDATE_YEAR integer
);

CREATE TABLE PS_PERSON_STUFF (
    OBJECT_NO varchar,
    CURRENT_PRC numeric(18,2),
    DAMAGE_FLAG varchar(10),
    EMPLOYEE varchar,
    FIRST_PRC numeric(18,2),
    GCODE varchar,
    ISSUE_DATE timestamp,
    ISSUE_NO varchar,
    LOSS_FLAG varchar(10),
    OBJECT_DATE timestamp,
    OBJECT_NAME varchar,
    OBJECT_SIZE varchar,
    OBJECT_VCODE varchar,
    PCODE varchar,
    REM varchar,
    REMARK varchar,
    RETURN_BY varchar,
    RETURN_DATE timestamp,
    SEC_FLAG varchar(10),
    SERIAL_NO varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (OBJECT_NO)
);

CREATE TABLE PS_PERSON_STUFF_LEDGER (
    APR_PRC numeric(18,2),
    APR_QTY numeric(18,2),
    AUG_PRC numeric(18,2),
    AUG_QTY numeric(18,2),
    AVR_PRC numeric(18,2),
    DEC_PRC numeric(18,2),
    DEC_QTY numeric(18,2),
    EOY_PRC numeric(18,2),
    EOY_QTY numeric(18,2),
    FEB_PRC numeric(18,2),
    FEB_QTY numeric(18,2),
    JAN_PRC numeric(18,2),
    JAN_QTY numeric(18,2),
    JUL_PRC numeric(18,2),
    JUL_QTY numeric(18,2),
    JUN_PRC numeric(18,2),
    JUN_QTY numeric(18,2),
    LAST_DATE timestamp,
    LAST_PRC numeric(18,2),
    LAST_VCODE varchar,
    MAR_PRC numeric(18,2),
    MAR_QTY numeric(18,2),
    MAY_PRC numeric(18,2),
    MAY_QTY numeric(18,2),
    MONTH integer,
    NOV_PRC numeric(18,2),
    NOV_QTY numeric(18,2),
    OCT_PRC numeric(18,2),
    OCT_QTY numeric(18,2),
    ORDER_QTY numeric(18,2),
    PCODE varchar,
    REORDER numeric(18,2),
    SEP_PRC numeric(18,2),
    SEP_QTY numeric(18,2),
    STD_PRC numeric(18,2),
    STOCK_QTY numeric(18,2),
    UPDATE_DATE timestamp,
    UPDATE_DATE2 timestamp,
    UPDATE_TIME varchar,
    UPDATE_TIME2 varchar,
    USER_ID varchar,
    USER_ID2 varchar
);

CREATE TABLE PS_PGROUP (
    PGROUP varchar,
    CANCEL_FLAG varchar(10),
    PGROUP_NAME varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (PGROUP)
);

CREATE TABLE PS_PRICE_HISTORY (
    PCODE varchar,
    LAST_DATE1 timestamp,
    LAST_DATE2 timestamp,
    LAST_DATE3 timestamp,
    LAST_DATE4 timestamp,
    LAST_DATE5 timestamp,
    LAST_PRC1 numeric(18,2),
    LAST_PRC2 numeric(18,2),
    LAST_PRC3 numeric(18,2),
    LAST_PRC4 numeric(18,2),
    LAST_PRC5 numeric(18,2),
    LAST_REFNO1 varchar,
    LAST_REFNO2 varchar,
    LAST_REFNO3 varchar,
    LAST_REFNO4 varchar,
    LAST_REFNO5 varchar,
    LAST_VCODE1 varchar,
    LAST_VCODE2 varchar,
    LAST_VCODE3 varchar,
    LAST_VCODE4 varchar,
    LAST_VCODE5 varchar,
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar(5),
    USER_ID varchar,
    PRIMARY KEY (PCODE)
);

CREATE TABLE PS_PRODUCT_CODE (
    PCODE varchar,
    ACODE varchar,
    ACTYPE varchar,
    ASSET_CODE varchar,
    CANCEL_DATE timestamp,
    CANCEL_FLAG varchar(10),
    CODE_NOSIZE varchar,
    EQUIPMENT_FLAG varchar(10),
    GROUP_PCODE varchar,
    PGROUP varchar,
    PNAME varchar,
    PNAME_ENG varchar,
    PSHELF varchar,
    PSHELF_ENG varchar,
    PSIZE varchar,
    PSIZE_ENG varchar,
    PUNIT varchar,
    PUNIT_ENG varchar,
    REFER_PRC numeric(18,2),
    SUB_ACODE varchar,
    UNIT_TYPE varchar,
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar,
    USER_ID varchar,
    PRIMARY KEY (PCODE)
);

CREATE TABLE PS_PROJECT (
    PROJECT varchar,
    CANCEL_DATE timestamp,
    CANCEL_FLAG varchar(10),
    CCODE varchar,
    MAX_PRO numeric(18,2),
    MIN_PRO numeric(18,2),
    PROJECT_NAME varchar,
    RECORD_NUMBER integer GENERATED BY DEFAULT AS IDENTITY,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (PROJECT)
);

CREATE TABLE PS_PSTOTAL (
    APR_AMT numeric(18,2),
    AUG_AMT numeric(18,2),
    DEC_AMT numeric(18,2),
    FEB_AMT numeric(18,2),
    GROUP_PCODE varchar,
    JAN_AMT numeric(18,2),
    JUL_AMT numeric(18,2),
    JUN_AMT numeric(18,2),
    MAR_AMT numeric(18,2),
    MAY_AMT numeric(18,2),
    NOV_AMT numeric(18,2),
    OCT_AMT numeric(18,2),
    SEP_AMT numeric(18,2),
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar,
    USER_ID varchar,
    VCODE varchar,
    YEAR integer
);

CREATE TABLE PS_PSTYPE (
    PS_CODE varchar,
    CANCEL_FLAG varchar(10),
    PS_FLAG varchar(10),
    PS_NAME varchar,
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar,
    USER_ID varchar,
    PRIMARY KEY (PS_CODE)
);

CREATE TABLE PS_PSVENDER (
    ACTYPE varchar,
    PS_NO varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VCODE varchar,
    VNAME varchar,
    VREF varchar
);

CREATE TABLE PS_PURCHASE (
    ACTYPE varchar,
    PS_NO varchar,
    BL_DATE timestamp,
    BRANCH_CODE varchar,
    CASH_FLAG varchar(10),
    CREDIT_TERM integer,
    CURRENT_FLAG varchar(10),
    DISCOUNT_BF_VAT numeric(18,2),
    DO_NO varchar,
    DUE_DATE timestamp,
    GL_EV_TRANS_NO varchar,
    GL_FLAG varchar(10),
    GL_TRANS_NO varchar,
    INV_DATE timestamp,
    INV_MONTH integer,
    INV_YEAR integer,
    MONTH integer,
    PAY_DATE timestamp,
    PS_AMT numeric(18,2),
    PS_CODE varchar,
    PS_DATE timestamp,
    REFUND_FLAG varchar(10),
    REM varchar,
    REPORT_FLAG varchar(10),
    SERVICE_FLAG varchar(10),
    SPECIAL_DISCOUNT numeric(18,2),
    STAMP_NO varchar,
    STORE_FLAG varchar(10),
    TAX_ONLY_FLAG varchar(10),
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar,
    USER_ID varchar,
    VAT_AMT numeric(18,2),
    VAT_FLAG varchar(10),
    VAT_NO varchar,
    VAT_PCT numeric(18,2),
    VAT_REFNO varchar,
    VCODE varchar,
    YEAR integer,
    PRIMARY KEY (ACTYPE, PS_NO)
);

CREATE TABLE PS_PURCHASE_ITEM (
    ACODE varchar,
    ACTYPE varchar,
    ACTYPE_PS_NO varchar,
    BAMT numeric(18,2),
    BL_DATE timestamp,
    BRANCH_CODE varchar,
    CASH_FLAG varchar(10),
    DISCOUNT numeric(18,2),
    DO_NO varchar,
    DUE_DATE timestamp,
    GCODE varchar,
    INV_DATE timestamp,
    INV_MONTH integer,
    INV_YEAR integer,
    IP_NO varchar,
    ITEM integer,
    MONTH integer,
    NOT_AMT_FLAG varchar(10),
    PAY_DATE timestamp,
    PCODE varchar,
    PERCENT numeric(18,2),
    PNAME varchar,
    PO_ITEM varchar,
    PO_NO varchar,
    PPRC numeric(18,2),
    PQTY numeric(18,2),
    PSIZE varchar,
    PS_CODE varchar,
    PS_DATE timestamp,
    PS_NO varchar,
    PUNIT varchar,
    REQ_ITEM integer,
    STORE_FLAG varchar(10),
    SUB_PO varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VAT_FLAG varchar(10),
    VAT_PCT numeric(18,2),
    VCODE varchar,
    YEAR integer
);

CREATE TABLE PS_PURCHASE_ORDER (
    ALLOW_FLAG varchar(10),
    APPROVE_BY varchar,
    APPROVE_BY2 varchar,
    APPROVE_DATE timestamp,
    APPROVE_DATE2 timestamp,
    APPROVE_FLAG varchar(10),
    APPROVE_FLAG2 varchar(10),
    CANCEL_FLAG varchar(10),
    CLOSE_FLAG varchar(10),
    DELIVERY_PLACE varchar,
    DISCOUNT numeric(18,2),
    DISCOUNT_BF_VAT numeric(18,2),
    EMP_CODE varchar,
    EV_FLAG varchar(10),
    GCODE varchar,
    INPUT_DATE timestamp,
    IP_NO varchar,
    ITEM integer,
    JOB_NO varchar,
    MC_CODE varchar,
    MC_NO varchar,
    MONTH integer,
    NEED_DATE timestamp,
    ORDER_FLAG varchar(10),
    ORDER_PACK_QTY numeric(18,2),
    ORDER_UNIT varchar,
    PAMT numeric(18,2),
    PAYMENT_TERM varchar,
    PCODE varchar,
    PNAME varchar,
    PO_DATE timestamp,
    PO_NO varchar,
    PO_REF_NO varchar,
    PPRC numeric(18,2),
    PQTY numeric(18,2),
    PRICE_PER_PACK numeric(18,2),
    PSIZE varchar,
    PS_CODE varchar,
    PUNIT varchar,
    RCV_QTY numeric(18,2),
    REM varchar,
    REMARK varchar,
    REQ_ITEM integer,
    SPECIAL_DISCOUNT numeric(18,2),
    UNIT_PRICE varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VAT_AMT numeric(18,2),
    VAT_PCT numeric(18,2),
    VCODE varchar,
    YEAR integer,
    PRINT_FLAG varchar(10),
    PRINT_DATE timestamp,
    PRINT_BY varchar
);

CREATE TABLE PS_RECEIVE (
    ACODE varchar,
    BAMT numeric(18,2),
    CANCEL_FLAG varchar(10),
    CASH_FLAG varchar(10),
    COMPLETE_DATE timestamp,
    COMPLETE_FLAG varchar(10),
    DEP varchar,
    DUEDATE timestamp,
    GCODE varchar,
    INVDATE timestamp,
    INVNO varchar,
    IP_ITEM integer,
    IP_NO varchar,
    ITEM varchar,
    MONTH integer,
    ORDERNO varchar,
    PAMT numeric(18,2),
    PAYOUT_FLAG varchar(10),
    PCODE varchar,
    PERCENT numeric(18,2),
    PNAME varchar,
    PPRC numeric(18,2),
    PQTY numeric(18,2),
    PSIZE varchar,
    PUNIT varchar,
    RECORD_NUMBER integer GENERATED BY DEFAULT AS IDENTITY,
    REFNO varchar,
    REMAIN_QTY numeric(18,2),
    SECTION varchar,
    SERIAL varchar,
    STAMP_NO varchar,
    SUBSEC varchar,
    TRANS_NO varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VCODE varchar,
    YEAR integer
);

CREATE TABLE PS_RECEIVE_HEADER (
    ADJUST_FLAG varchar(10),
    REFNO varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    YEAR integer
);

CREATE TABLE PS_RECEIVE_SPECIAL (
    ACODE varchar,
    BAMT numeric(18,2),
    CANCEL_FLAG varchar(10),
    CASH_FLAG varchar(10),
    COMPLETE_DATE timestamp,
    COMPLETE_FLAG varchar(10),
    DEP varchar,
    DUEDATE timestamp,
    GCODE varchar,
    INVDATE timestamp,
    INVNO varchar,
    ITEM varchar,
    MONTH integer,
    NEW_YEAR integer,
    ORDERNO varchar,
    PAMT numeric(18,2),
    PAYOUT_FLAG varchar(10),
    PCODE varchar,
    PERCENT numeric(18,2),
    PNAME varchar,
    PPRC numeric(18,2),
    PQTY numeric(18,2),
    PSIZE varchar,
    PUNIT varchar,
    RECORD_NUMBER integer GENERATED BY DEFAULT AS IDENTITY,
    REFNO varchar,
    REMAIN_QTY numeric(18,2),
    SECTION varchar,
    SUBSEC varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VCODE varchar,
    YEAR integer
);

CREATE TABLE PS_REQUEST (
    CANCEL_ORDER_FLAG varchar(10),
    DEL_DATE timestamp,
    DEP_CODE varchar,
    IP_DATE timestamp,
    IP_NO varchar,
    ITEM integer,
    LAST_DATE timestamp,
    LAST_PRC numeric(18,2),
    LAST_VCODE varchar,
    MONTH integer,
    NO_A varchar,
    ORDER_FLAG varchar(10),
    ORDER_PACK_QTY numeric(18,2),
    ORDER_QTY numeric(18,2),
    ORDER_UNIT varchar,
    PCODE varchar,
    PNAME varchar,
    PO_NO varchar,
    PO_REQ_NO varchar,
    PSIZE varchar,
    RCV_QTY numeric(18,2),
    REM varchar,
    REMARK varchar,
    STOCK_QTY numeric(18,2),
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VCODE varchar,
    WH_CODE varchar,
    YEAR integer
);

CREATE TABLE PS_REQUEST_ITEM (
    INV_NO varchar,
    IP_NO varchar,
    ITEM integer,
    RCV_DATE timestamp,
    RCV_QTY2 numeric(18,2),
    SUBITEM varchar,
    VCODE varchar
);

CREATE TABLE PS_SPECIAL_ORDER_LEDGER (
    APR_PRC numeric(18,2),
    APR_QTY numeric(18,2),
    AUG_PRC numeric(18,2),
    AUG_QTY numeric(18,2),
    AVR_PRC numeric(18,2),
    DEC_PRC numeric(18,2),
    DEC_QTY numeric(18,2),
    EOY_PRC numeric(18,2),
    EOY_QTY numeric(18,2),
    FEB_PRC numeric(18,2),
    FEB_QTY numeric(18,2),
    JAN_PRC numeric(18,2),
    JAN_QTY numeric(18,2),
    JUL_PRC numeric(18,2),
    JUL_QTY numeric(18,2),
    JUN_PRC numeric(18,2),
    JUN_QTY numeric(18,2),
    LAST_DATE timestamp,
    LAST_PRC numeric(18,2),
    LAST_VCODE varchar,
    MAR_PRC numeric(18,2),
    MAR_QTY numeric(18,2),
    MAY_PRC numeric(18,2),
    MAY_QTY numeric(18,2),
    MONTH integer,
    NOV_PRC numeric(18,2),
    NOV_QTY numeric(18,2),
    OCT_PRC numeric(18,2),
    OCT_QTY numeric(18,2),
    ORDER_QTY numeric(18,2),
    PCODE varchar,
    REORDER numeric(18,2),
    SEP_PRC numeric(18,2),
    SEP_QTY numeric(18,2),
    STD_PRC numeric(18,2),
    STOCK_QTY numeric(18,2),
    UPDATE_DATE timestamp,
    UPDATE_DATE2 timestamp,
    UPDATE_TIME varchar,
    UPDATE_TIME2 varchar,
    USER_ID varchar,
    USER_ID2 varchar
);

CREATE TABLE PS_SPECIAL_STORE (
    STF_CODE varchar,
    CANCEL_FLAG varchar(10),
    STF_GCODE varchar,
    STF_NAME varchar,
    STF_TYPE varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (STF_CODE)
);

CREATE TABLE PS_SPECIAL_STORE_TYPE (
    STF_TYPE varchar,
    CANCEL_FLAG varchar(10),
    TYPE_NAME varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (STF_TYPE)
);

CREATE TABLE PS_STOCK_HISTORY (
    OLD_QTY numeric(18,2),
    PCODE varchar,
    ST_DATE timestamp,
    ST_QTY numeric(18,2),
    YEAR integer
);

CREATE TABLE PS_STOCK_LOG (
    UPDATE_DATE timestamp,
    UPDATE_MONTH integer,
    UPDATE_YEAR integer,
    USER_ID varchar
);

CREATE TABLE PS_STOCK_REMAIN (
    PCODE varchar,
    YEAR integer,
    APR_PRC numeric(18,2),
    APR_QTY numeric(18,2),
    AUG_PRC numeric(18,2),
    AUG_QTY numeric(18,2),
    AVR_PRC numeric(18,2),
    DEC_PRC numeric(18,2),
    DEC_QTY numeric(18,2),
    EOY_PRC numeric(18,2),
    EOY_QTY numeric(18,2),
    FEB_PRC numeric(18,2),
    FEB_QTY numeric(18,2),
    JAN_PRC numeric(18,2),
    JAN_QTY numeric(18,2),
    JUL_PRC numeric(18,2),
    JUL_QTY numeric(18,2),
    JUN_PRC numeric(18,2),
    JUN_QTY numeric(18,2),
    LAST_DATE timestamp,
    LAST_PRC numeric(18,2),
    LAST_VCODE varchar,
    MAR_PRC numeric(18,2),
    MAR_QTY numeric(18,2),
    MAY_PRC numeric(18,2),
    MAY_QTY numeric(18,2),
    MONTH integer,
    NOV_PRC numeric(18,2),
    NOV_QTY numeric(18,2),
    OCT_PRC numeric(18,2),
    OCT_QTY numeric(18,2),
    ORDER_QTY numeric(18,2),
    REORDER numeric(18,2),
    SEP_PRC numeric(18,2),
    SEP_QTY numeric(18,2),
    STD_PRC numeric(18,2),
    STOCK_QTY numeric(18,2),
    UPDATE_DATE timestamp,
    UPDATE_DATE2 timestamp,
    USER_ID varchar,
    USER_ID2 varchar,
    PRIMARY KEY (PCODE, YEAR)
);

-- store month lock; STR29.vb inserts without a column list: exactly YEAR, MONTH, LOCK_FLAG, USER_ID, UPDATE_TIME.
CREATE TABLE PS_STORE_YEARMONTH_LOCK (
    YEAR integer,
    MONTH integer,
    LOCK_FLAG varchar(10),
    USER_ID varchar,
    UPDATE_TIME timestamp,
    PRIMARY KEY (YEAR, MONTH)
);

CREATE TABLE PS_SUBCONTRACT (
    CANCEL_FLAG varchar(10),
    GCODE varchar,
    GNAME varchar,
    PCODE varchar,
    PNAME varchar,
    UPDATE_TIME timestamp,
    USER_ID varchar
);

CREATE TABLE PS_TEMP_STUFF (
    CANCEL_FLAG varchar(10),
    CURRENT_PRC numeric(18,2),
    DAMAGE_FLAG varchar(10),
    EMPLOYEE varchar,
    FIRST_PRC numeric(18,2),
    GCODE varchar,
    ISSUE_DATE timestamp,
    ISSUE_NO varchar,
    LOSS_FLAG varchar(10),
    OBJECT_DATE timestamp,
    OBJECT_NAME varchar,
    OBJECT_NO varchar,
    OBJECT_SIZE varchar,
    OBJECT_VCODE varchar,
    PCODE varchar,
    RETURN_DATE timestamp,
    SEC_FLAG varchar(10),
    SUBSEC varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar
);

CREATE TABLE PS_VENDER (
    VCODE varchar,
    ACODE varchar,
    BRANCH_ID varchar,
    CANCEL_DATE timestamp,
    CANCEL_FLAG varchar(10),
    CASH_FLAG varchar(10),
    DOMESTIC_IMPORT varchar(10),
    GROUP_PCODE varchar,
    PAYEE_FLAG varchar(10),
    PERSON_TYPE varchar,
    PS_BANK_CODE varchar,
    RECORD_NUMBER integer GENERATED BY DEFAULT AS IDENTITY,
    TAX_ID varchar,
    TEMP_NAME_FLAG varchar(10),
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar,
    USER_ID varchar,
    VABV varchar,
    VADR1 varchar,
    VADR2 varchar,
    VAT_FLAG varchar(10),
    VAT_PCT numeric(18,2),
    VBALANCE numeric(18,2),
    VCREDIT numeric(18,2),
    VENDER_TYPE varchar,
    VFAX varchar,
    VNAME varchar,
    VNAME_ENG varchar,
    VPERSON varchar,
    VPHONE varchar,
    VSUM_ALL numeric(18,2),
    VYEAR_TO_DATE timestamp,
    VZIP varchar,
    PRIMARY KEY (VCODE)
);

CREATE TABLE PS_WASTE_PGROUP (
    GROUP_PCODE varchar,
    CANCEL_FLAG varchar(10),
    GROUP_DEP varchar,
    GROUP_PNAME varchar,
    UPDATE_DATE timestamp,
    USER_ID varchar,
    PRIMARY KEY (GROUP_PCODE)
);

CREATE TABLE PS_WHCODE (
    WH_CODE varchar,
    CANCEL_FLAG varchar(10),
    UPDATE_DATE timestamp,
    USER01 varchar,
    USER02 varchar,
    USER03 varchar,
    USER04 varchar,
    USER05 varchar,
    USER06 varchar,
    USER07 varchar,
    USER08 varchar,
    USER_ID varchar,
    WH_NAME varchar,
    PRIMARY KEY (WH_CODE)
);

CREATE TABLE PS_WITHDRAW (
    RECORD_NUMBER integer GENERATED BY DEFAULT AS IDENTITY,
    EMPLOYEE varchar,
    GCODE varchar,
    ISSUE_ACODE varchar,
    ISSUE_DATE timestamp,
    ISSUE_NO varchar,
    ISSUE_QTY numeric(18,2),
    ISSUE_TYPE varchar,
    ITEM integer,
    JOB_NO varchar,
    MCCODE varchar,
    MONTH integer,
    OBJECT_NO varchar,
    OBJECT_PRC numeric(18,2),
    P2DIGIT varchar,
    PCODE varchar,
    REALDATE timestamp,
    REFNO varchar,
    REFNO2 varchar,
    SEC_FLAG varchar(10),
    STF_TYPE varchar,
    SUBMAKER_FLAG varchar(10),
    SUBSEC varchar,
    SUB_DEP varchar,
    UPDATE_DATE timestamp,
    UPDATE_TIME varchar,
    USER_ID varchar,
    YEAR integer,
    PRIMARY KEY (RECORD_NUMBER)
);

CREATE TABLE PS_WITHDRAW_TRACKING (
    CURRENT_PRC numeric(18,2),
    EMP_CODE varchar,
    ISSUE_ACODE varchar,
    ISSUE_NO varchar,
    OBJECT_NO varchar,
    PCODE varchar,
    REFNO varchar,
    RETURN_DATE timestamp,
    RETURN_NO varchar,
    SEC_FLAG varchar(10),
    STATUS varchar,
    UPDATE_TIME timestamp,
    USER_ID varchar,
    WITHDRAW_DATE timestamp,
    YEAR integer
);

CREATE TABLE PS_WITHHOLDING_TAX (
    WH_NO varchar,
    "desc" varchar,
    NAME varchar,
    PAY_NO varchar,
    PERSON_TYPE varchar,
    PS_DATE timestamp,
    TAX10_DESC varchar,
    TAX15_DESC varchar,
    TAX1_DESC varchar,
    TAX2_DESC varchar,
    TAX3_DESC varchar,
    TAX5_DESC varchar,
    TAX_AMT numeric(18,2),
    TAX_AMT_1 numeric(18,2),
    TAX_AMT_10 numeric(18,2),
    TAX_AMT_15 numeric(18,2),
    TAX_AMT_2 numeric(18,2),
    TAX_AMT_5 numeric(18,2),
    TAX_ID varchar,
    TOTAL_AMT numeric(18,2),
    TOTAL_AMT_1 numeric(18,2),
    TOTAL_AMT_10 numeric(18,2),
    TOTAL_AMT_15 numeric(18,2),
    TOTAL_AMT_2 numeric(18,2),
    TOTAL_AMT_5 numeric(18,2),
    UPDATE_DATE timestamp,
    USER_ID varchar,
    VADR1 varchar,
    VCODE varchar,
    VNAME varchar,
    PRIMARY KEY (WH_NO)
);

-- purchase/AP month lock: LOCK_FLAG '*' = locked (dbo.ISYEARMONTH_LOCKED).
CREATE TABLE PS_YEARMONTH_LOCK (
    YEAR integer,
    MONTH integer,
    LOCK_FLAG varchar(10),
    UPDATE_TIME timestamp,
    USER_ID varchar,
    PRIMARY KEY (YEAR, MONTH)
);

-- REF13.vb joins the misspelt PS_CUSTOOMER to read the customer name of a project: it is the
-- customer table under that name.
CREATE VIEW PS_CUSTOOMER AS SELECT CCODE, CNAME FROM PS_CUSTOMER;

-- Users of the sign-in. USER_GROUP '1' and MANAGER_FLAG '*' enable every menu entry
-- (mainMenu.SetUserPermission).
CREATE TABLE SYS_USER (
    USER_ID varchar PRIMARY KEY,
    PASSWORD varchar,
    USER_NAME varchar,
    USER_LEVEL varchar,
    MANAGER_FLAG varchar(10),
    ACCOUNT_FLAG varchar(10),
    USER_GROUP varchar
);

-- General-ledger vouchers that APP05_VOUCHER_MAIN_TO_GL / _EV_TO_GL / _DATA_TO_GL post for a
-- payment (PS_NO = the payment's PAY_NO) and the voucher-delete procedures remove. TRANS_NO is
-- the GL transaction number (main or EV, shown in APP05 as GL_TRANS_NO / GL_EV_TRANS_NO).
CREATE TABLE GL_VOUCHER (
    TRANS_NO varchar NOT NULL,
    BRANCH_CODE varchar NOT NULL,
    ACC_YEAR integer NOT NULL,
    ACC_MONTH integer NOT NULL,
    ACC_DAY integer,
    VOUCHER_TYPE varchar(10),
    PS_NO varchar,
    VCODE varchar,
    BANK varchar,
    AMOUNT numeric(18,2),
    USER_ID varchar,
    UPDATE_DATE timestamp,
    PRIMARY KEY (BRANCH_CODE, ACC_YEAR, ACC_MONTH, TRANS_NO)
);

CREATE TABLE GL_VOUCHER_DETAIL (
    TRANS_NO varchar NOT NULL,
    BRANCH_CODE varchar NOT NULL,
    ACC_YEAR integer NOT NULL,
    ACC_MONTH integer NOT NULL,
    ITEM integer NOT NULL,
    ACODE varchar,
    DESCRIPTION varchar,
    DR_AMT numeric(18,2),
    CR_AMT numeric(18,2),
    PS_NO varchar,
    VCODE varchar,
    PRIMARY KEY (BRANCH_CODE, ACC_YEAR, ACC_MONTH, TRANS_NO, ITEM)
);

-- Voucher lines of the payments (the account side of the GL posting). VOUCHER_TYPE 'D' = the
-- combined voucher (APP05_VOUCHER_DATA), 'M' = the main voucher and 'E' = the EV (current account)
-- voucher (APP05_VOUCHER_MAIN / _EV). LINE_TYPE: AP (a paid bill, REF_NO = its PS_NO), BANK
-- (REF_NO = bank code), WHT (withholding tax), CURRENT (current account).
CREATE TABLE PS_VOUCHER (
    BRANCH_CODE varchar NOT NULL,
    VOUCHER_TYPE varchar(10) NOT NULL,
    PS_NO varchar NOT NULL,
    ITEM integer NOT NULL,
    PAY_DATE timestamp,
    VCODE varchar,
    LINE_TYPE varchar(10),
    REF_NO varchar,
    ACTYPE varchar,
    DR_AMT numeric(18,2),
    CR_AMT numeric(18,2),
    USER_ID varchar,
    UPDATE_DATE timestamp,
    PRIMARY KEY (BRANCH_CODE, VOUCHER_TYPE, PS_NO, ITEM)
);

-- The COST file (the COST screen's fields): store withdrawals per year, month, department, material
-- and issue type, filled by COST01_EXEC.
CREATE TABLE PS_COST (
    YEAR integer,
    MONTH integer,
    GCODE varchar,
    PCODE varchar,
    QTY numeric(18,2),
    PRC numeric(18,2),
    AMT numeric(18,2),
    CVT_AMT numeric(18,2),
    ISSUE_TYPE varchar,
    GROUP_PCODE varchar,
    GROUP_DEP varchar,
    USER_ID varchar,
    UPDATE_DATE timestamp
);

-- Employees who damaged goods (COST10): the amount charged to an employee of a department in a year.
CREATE TABLE PS_COST_DAMAGE (
    YEAR integer NOT NULL,
    GCODE varchar NOT NULL,
    EMPLOYEE varchar NOT NULL,
    AMT numeric(18,2),
    CVT_AMT numeric(18,2),
    USER_ID varchar,
    UPDATE_DATE timestamp,
    PRIMARY KEY (YEAR, GCODE, EMPLOYEE)
);

-- REF03 material codes (XXX-9999); cancelled = CANCEL_FLAG '*' with CANCEL_DATE, as REF05 keeps it.
CREATE TABLE PS_MATERIAL (
    MAT_CODE varchar,
    KIND varchar,
    TYPE varchar,
    SPEC varchar,
    THICKNESS numeric,
    CANCEL_FLAG varchar(10),
    CANCEL_DATE timestamp,
    USER_ID varchar,
    UPDATE_DATE timestamp,
    PRIMARY KEY (MAT_CODE)
);

-- REF06 stamped parts: the part, its steel, cutting steps 1-6 and pressing steps 1-10 (a line each).
CREATE TABLE PS_PART (
    PART_CODE varchar,
    PART_NUMBER varchar,
    PART_NAME1 varchar,
    PART_NAME2 varchar,
    CCODE varchar,
    PROCESS numeric,
    SPEC varchar,
    THICKNESS numeric,
    BASE_SPEC varchar,
    BASE_THICKNESS numeric,
    NONIMAL_WEIGHT numeric,
    FROM_CODE varchar,
    LAST_SIZE varchar,
    LAST_WT numeric,
    LAST_PCS numeric,
    CUT_SIZE1 varchar, CUT_MC1 varchar, CUT_WT1 numeric, CUT_PCS1 numeric, CUT_SPH1 numeric, LOC_TIME1 numeric, CUT_TIME1 numeric,
    CUT_SIZE2 varchar, CUT_MC2 varchar, CUT_WT2 numeric, CUT_PCS2 numeric, CUT_SPH2 numeric, LOC_TIME2 numeric, CUT_TIME2 numeric,
    CUT_SIZE3 varchar, CUT_MC3 varchar, CUT_WT3 numeric, CUT_PCS3 numeric, CUT_SPH3 numeric, LOC_TIME3 numeric, CUT_TIME3 numeric,
    CUT_SIZE4 varchar, CUT_MC4 varchar, CUT_WT4 numeric, CUT_PCS4 numeric, CUT_SPH4 numeric, LOC_TIME4 numeric, CUT_TIME4 numeric,
    CUT_SIZE5 varchar, CUT_MC5 varchar, CUT_WT5 numeric, CUT_PCS5 numeric, CUT_SPH5 numeric, LOC_TIME5 numeric, CUT_TIME5 numeric,
    CUT_SIZE6 varchar, CUT_MC6 varchar, CUT_WT6 numeric, CUT_PCS6 numeric, CUT_SPH6 numeric, LOC_TIME6 numeric, CUT_TIME6 numeric,
    PRO1 varchar, DIE1 varchar, PS_MC1 varchar, PS_SPH1 numeric, SETUP1 numeric, SETDWN1 numeric, PS_TIME1 numeric,
    PRO2 varchar, DIE2 varchar, PS_MC2 varchar, PS_SPH2 numeric, SETUP2 numeric, SETDWN2 numeric, PS_TIME2 numeric,
    PRO3 varchar, DIE3 varchar, PS_MC3 varchar, PS_SPH3 numeric, SETUP3 numeric, SETDWN3 numeric, PS_TIME3 numeric,
    PRO4 varchar, DIE4 varchar, PS_MC4 varchar, PS_SPH4 numeric, SETUP4 numeric, SETDWN4 numeric, PS_TIME4 numeric,
    PRO5 varchar, DIE5 varchar, PS_MC5 varchar, PS_SPH5 numeric, SETUP5 numeric, SETDWN5 numeric, PS_TIME5 numeric,
    PRO6 varchar, DIE6 varchar, PS_MC6 varchar, PS_SPH6 numeric, SETUP6 numeric, SETDWN6 numeric, PS_TIME6 numeric,
    PRO7 varchar, DIE7 varchar, PS_MC7 varchar, PS_SPH7 numeric, SETUP7 numeric, SETDWN7 numeric, PS_TIME7 numeric,
    PRO8 varchar, DIE8 varchar, PS_MC8 varchar, PS_SPH8 numeric, SETUP8 numeric, SETDWN8 numeric, PS_TIME8 numeric,
    PRO9 varchar, DIE9 varchar, PS_MC9 varchar, PS_SPH9 numeric, SETUP9 numeric, SETDWN9 numeric, PS_TIME9 numeric,
    PRO10 varchar, DIE10 varchar, PS_MC10 varchar, PS_SPH10 numeric, SETUP10 numeric, SETDWN10 numeric, PS_TIME10 numeric,
    CANCEL_FLAG varchar(10),
    USER_ID varchar,
    UPDATE_DATE timestamp,
    PRIMARY KEY (PART_CODE)
);

-- REF07 product structure: a REF06 part used in a REF05 model; cancelled = CANCEL_FLAG '*' with CANCEL_DATE.
CREATE TABLE PS_PRODUCT_STRUCTURE (
    MODEL varchar,
    PART_CODE varchar,
    ITEM varchar,
    CCODE varchar,
    PROJECT varchar,
    PCS_CAR integer,
    CANCEL_FLAG varchar(10),
    CANCEL_DATE timestamp,
    USER_ID varchar,
    UPDATE_DATE timestamp,
    PRIMARY KEY (MODEL, PART_CODE)
);

-- Temporary cost material codes of a year and month (COSTX): GCODE = รหัส, AMT = ราคา, PRC = ราคา/หน่วย.
CREATE TABLE PS_COST_TEMP (
    YEAR integer NOT NULL,
    MONTH integer NOT NULL,
    GCODE varchar NOT NULL,
    UNIT varchar,
    GROUP_CODE varchar,
    QTY numeric(18,2),
    AMT numeric(18,2),
    PRC numeric(18,2),
    USER_ID varchar,
    UPDATE_DATE timestamp,
    PRIMARY KEY (YEAR, MONTH, GCODE)
);
