-- The rows a first start needs: the sign-in user and the settings the program reads from
-- CS_LOV_MASTER. The accounting period (CURRENT_MONTH / CURRENT_YEAR, changed in CHG_MY) and the
-- pay date (PAY_DATE, dd/mm/yyyy as BEGIN stores it) start at the day the database is made.

INSERT INTO SYS_USER (USER_ID, PASSWORD, USER_NAME, USER_LEVEL, MANAGER_FLAG, ACCOUNT_FLAG, USER_GROUP)
VALUES ('ADMIN', 'admin', 'Administrator', '1', '*', '1', '1');

INSERT INTO CS_LOV_MASTER (PARAM, VALUE) VALUES
    ('CURRENT_MONTH', extract(month FROM current_date)::text),
    ('CURRENT_YEAR', extract(year FROM current_date)::text),
    ('PAY_DATE', to_char(current_date, 'DD/MM/YYYY'));
