-- Schema and first rows of data.mdb (an SQLite file; see stubs/Jet). The build runs
-- `sqlite3 data.mdb < data.sql` beside the program when data.mdb is not there yet.
-- Whole-number columns are INTEGER (Jet's Long Integer; money is whole rials and the stand-in
-- rounds what is written into them, as Jet does), text columns varchar/TEXT (Jet's Text/Memo).

-- Licence state: login reads Rows(0)(1) (vorood, sign-in count) and Rows(0)(3) (vaziyat).
CREATE TABLE tbl_act (id INTEGER PRIMARY KEY AUTOINCREMENT, vorood INTEGER, cod varchar(50), vaziyat INTEGER);
CREATE TABLE tbl_users (id INTEGER PRIMARY KEY AUTOINCREMENT, pass varchar(50));
CREATE TABLE tbl_sakhteman (id INTEGER PRIMARY KEY AUTOINCREMENT, nam varchar(100), modir varchar(100), vahed INTEGER);

CREATE TABLE tbl_vahed_ha (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    nam varchar(100),
    tabaghe INTEGER,
    vahed_no INTEGER,
    masahat INTEGER,
    tedad INTEGER,
    op1 INTEGER,
    op2 INTEGER,
    noe_tamlik varchar(25),
    vaziyat varchar(25),
    mobile varchar(50),
    tozihat TEXT,
    charge INTEGER,
    block varchar(25));

-- The ledger: vahed_id 999999 is the complex's own account, tbl_bank_name_id 1 the cash box.
CREATE TABLE Tbl_cardex (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    vahed_id INTEGER,
    sarfasl varchar(100),
    hazine INTEGER,
    variz INTEGER,
    tarikh varchar(10),
    tozihat TEXT,
    sh_fish varchar(100),
    tbl_bank_name_id INTEGER,
    TIM varchar(25));

CREATE TABLE tbl_hazine (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    sarfasl varchar(100),
    tarikh varchar(10),
    mablagh INTEGER,
    tozihat TEXT,
    sh_fish varchar(100),
    TIM varchar(25));

CREATE TABLE tbl_sarfasl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    sarfasl varchar(100),
    taghsim varchar(100),
    vahed varchar(100),
    khali INTEGER,
    tozih TEXT);

CREATE TABLE tbl_sarfasl_daramad (id INTEGER PRIMARY KEY AUTOINCREMENT, sarfasl varchar(100));

CREATE TABLE tbl_chk (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    tbl_cardex_id varchar(6),
    tarikh varchar(100),
    bank varchar(100),
    mablagh int,
    sader varchar(100),
    daryaft varchar(100),
    tozih varchar(150));

CREATE TABLE tbl_reminder (id INTEGER PRIMARY KEY AUTOINCREMENT, mozoo TEXT, date_start varchar(10), date_end varchar(10));
CREATE TABLE tbl_jalasat (id INTEGER PRIMARY KEY AUTOINCREMENT, tarikh varchar(10), tozih TEXT, soratjalse TEXT);
CREATE TABLE tbl_heyat_modire (id INTEGER PRIMARY KEY AUTOINCREMENT, nam varchar(100), tahsilat varchar(100), sen varchar(50), phone varchar(50), tozihat TEXT);
CREATE TABLE tbl_bank_name (id INTEGER PRIMARY KEY AUTOINCREMENT, bank_name varchar(100), bank_hesab_no varchar(100));
CREATE TABLE tbl_sms_panel (id INTEGER PRIMARY KEY AUTOINCREMENT, p_user varchar(100), p_pass varchar(100), p_number varchar(50));

-- The saved queries (login drops and makes them again on every start, rep_movaghat for a range).
CREATE VIEW qu_bedehkaran AS SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE (((Tbl_cardex.tarikh)>'0')) GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING (((Sum([variz]-[hazine]))<0)) ORDER BY Sum([variz]-[hazine]);
CREATE VIEW qu_bestankaran AS SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING(((Sum([variz] - [hazine])) > 0)) ORDER BY Sum([variz]-[hazine]);

-- First rows: a free copy with no sign-ins yet, the first password 1234, the complex, the cash
-- box and an empty SMS panel.
INSERT INTO tbl_act (id, vorood, cod, vaziyat) VALUES (1, 0, '', 0);
INSERT INTO tbl_users (id, pass) VALUES (1, '1234');
INSERT INTO tbl_sakhteman (id, nam, modir, vahed) VALUES (1, 'مجتمع نمونه', 'مدیر مجتمع', 10);
INSERT INTO tbl_bank_name (id, bank_name, bank_hesab_no) VALUES (1, 'صندوق', '-');
INSERT INTO tbl_sms_panel (id, p_user, p_pass, p_number) VALUES (1, '', '', '');
