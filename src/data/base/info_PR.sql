-- The cheque-printing module's database (data\base\info_PR.mdf): the tables of cyvoro2 and cyvoro3 and the cheque
-- layouts the module reads. Types as in main.sql; flags INTEGER 0/1.

-- Cheques written (cyvoro2.info; statuss = the cheque's state, e.g. 'پاس شد', 'در جریان وصول').
CREATE TABLE info (
    num INTEGER PRIMARY KEY,
    check_date VARCHAR(10),
    price DOUBLE,
    dar_vaghe VARCHAR(255),
    [desc] TEXT,
    [current_date] VARCHAR(10),
    current_user VARCHAR(255),
    [current_time] VARCHAR(8),
    havaleh_kard VARCHAR(255),
    posht_nevisi VARCHAR(255),
    nesf INTEGER,
    toman INTEGER,
    perferaj INTEGER,
    alarm_result VARCHAR(255),
    girandeh VARCHAR(255),
    g_tel VARCHAR(255),
    g_add TEXT,
    bank_name VARCHAR(255),
    start VARCHAR(255),
    [end] VARCHAR(255),
    bank_code INTEGER,
    cheq_num VARCHAR(255),
    statuss VARCHAR(255)
);

-- The fund's bank accounts that cheques are written on (cyvoro2.bank_info; column 0 num, 1 bank_name).
CREATE TABLE bank_info (
    num INTEGER PRIMARY KEY,
    bank_name VARCHAR(255),
    shobe VARCHAR(255),
    account_number VARCHAR(255),
    first_mojoodi DOUBLE,
    owner_name VARCHAR(255)
);

-- Payees' address book.
CREATE TABLE archive_info (
    num INTEGER PRIMARY KEY,
    darvagh VARCHAR(255),
    girandeh VARCHAR(255),
    tel VARCHAR(255),
    [add] TEXT,
    [desc] TEXT,
    etcc VARCHAR(255)
);

-- Cheque books.
CREATE TABLE bank_cheque (
    num INTEGER PRIMARY KEY,
    bank_code INTEGER,
    bank_name VARCHAR(255),
    from_num INTEGER,
    to_num INTEGER,
    tedad_barge INTEGER
);

-- The pages of the cheque books: daste_check_code is the book (bank_cheque.num), paper_num the page's number.
CREATE TABLE dase_check_list (
    num INTEGER PRIMARY KEY,
    bank_code INTEGER,
    bank_name VARCHAR(255),
    acc_num VARCHAR(255),
    daste_check_code INTEGER,
    paper_num INTEGER
);

-- Cheques for printing (cyvoro3.info_print): the cheque's columns with the amount and date in words.
CREATE TABLE info_print (
    num INTEGER PRIMARY KEY,
    check_date VARCHAR(10),
    price VARCHAR(255),
    dar_vaghe VARCHAR(255),
    [desc] TEXT,
    [current_date] VARCHAR(10),
    current_user VARCHAR(255),
    [current_time] VARCHAR(8),
    havaleh_kard VARCHAR(255),
    posht_nevisi VARCHAR(255),
    nesf INTEGER,
    toman INTEGER,
    perferaj INTEGER,
    alarm_result VARCHAR(255),
    girandeh VARCHAR(255),
    g_tel VARCHAR(255),
    g_add TEXT,
    bank_name VARCHAR(255),
    start VARCHAR(255),
    [end] VARCHAR(255),
    bank_code INTEGER,
    cheq_num VARCHAR(255),
    date_behoroof VARCHAR(255),
    mablaq_toman_horoof VARCHAR(255),
    havalehkard_text VARCHAR(255),
    mablaq_rial_horoof VARCHAR(255),
    qalam_text VARCHAR(255),
    perferaj_text VARCHAR(255),
    printablee INTEGER,
    acc_owner_name VARCHAR(255),
    statuss VARCHAR(255)
);

-- Letters and customers of the module (cyvoro2.letter, cyvoro2.moshtari).
CREATE TABLE letter (
    num INTEGER PRIMARY KEY,
    girandeh VARCHAR(255),
    g_add TEXT,
    [desc] TEXT,
    [current_date] VARCHAR(10),
    current_user VARCHAR(255),
    [current_time] VARCHAR(8),
    company_name VARCHAR(255),
    manager VARCHAR(255),
    tel VARCHAR(255),
    mobile VARCHAR(255),
    fax VARCHAR(255),
    advertisement TEXT,
    [add] TEXT,
    tolidat TEXT,
    [end] VARCHAR(255),
    start VARCHAR(255),
    g_tel VARCHAR(255)
);

CREATE TABLE moshtari (
    num INTEGER PRIMARY KEY,
    name VARCHAR(255),
    family VARCHAR(255),
    tel VARCHAR(255),
    mobile VARCHAR(255),
    [add] TEXT,
    [desc] TEXT,
    user_name VARCHAR(255),
    edit_date VARCHAR(10),
    edit_time VARCHAR(8),
    fax VARCHAR(255),
    postalcode VARCHAR(255),
    etebar_num INTEGER,
    etebar_name VARCHAR(255),
    etebar_quantity INTEGER,
    bedehi_mablaq INTEGER,
    talab_mablaq INTEGER,
    hesab_status INTEGER
);

-- Column types for the views, no rows (see main.sql).
CREATE TABLE typed_zero (
    i INTEGER,
    m DOUBLE,
    s VARCHAR(255)
);

-- The state of each cheque-book page: 'صادر شده' (issued) when a cheque of that bank has the page's number,
-- else 'صادر نشده'; price is that cheque's amount.
CREATE VIEW check_st_list AS
SELECT d.num AS dase_check_list_num, d.daste_check_code, d.bank_code, d.bank_name, d.acc_num, d.paper_num,
       CASE WHEN i.num IS NULL THEN 'صادر نشده' ELSE 'صادر شده' END AS statuss, IFNULL(i.price, 0.0) AS price
FROM dase_check_list d LEFT JOIN info i ON i.bank_code = d.bank_code AND i.cheq_num = d.paper_num
UNION ALL SELECT i, i, i, s, s, i, s, m FROM typed_zero WHERE 0;

-- Bank names and payees of the cheques written (the report forms' lists).
CREATE VIEW info_bank_name AS
SELECT DISTINCT bank_name FROM info;

CREATE VIEW info_girandeh_rep AS
SELECT DISTINCT girandeh FROM info;

-- The cheque layouts, one row per cheque kind (cheque_name, the names saver.vb knows): per field of the cheque a block
-- <field>_fname (font), _ftype (style code, 3 = regular), _fsize, _location_x, _location_y, _size_x, _size_y; the
-- cheque picture's size and place; path = the cheque picture. cheque_setting is the working layout, cheque_setting_orginal
-- the layout as first set up, cheque_setting_print the layout for printing (without size_temp: its TableAdapter's
-- SELECT in the first commit names the columns); all start alike, but that cheque_setting holds the picture's size as
-- height, width (pic_size_x, pic_size_y), as cheque_setting reads it and saver.a writes it.
CREATE TABLE cheque_setting (
    cheque_name VARCHAR(255) PRIMARY KEY,
    size_temp VARCHAR(255),
    path VARCHAR(255),
    perferaj_fname VARCHAR(255),
    perferaj_ftype VARCHAR(255),
    perferaj_fsize INTEGER,
    perferaj_location_x INTEGER,
    perferaj_location_y INTEGER,
    perferaj_size_x INTEGER,
    perferaj_size_y INTEGER,
    date_adad_fname VARCHAR(255),
    date_adad_ftype VARCHAR(255),
    date_adad_fsize INTEGER,
    date_adad_location_x INTEGER,
    date_adad_location_y INTEGER,
    date_adad_size_x INTEGER,
    date_adad_size_y INTEGER,
    date_horoof_fname VARCHAR(255),
    date_horoof_ftype VARCHAR(255),
    date_horoof_fsize INTEGER,
    date_horoof_location_x INTEGER,
    date_horoof_location_y INTEGER,
    date_horoof_size_x INTEGER,
    date_horoof_size_y INTEGER,
    qalamkhordegi_fname VARCHAR(255),
    qalamkhordegi_ftype VARCHAR(255),
    qalamkhordegi_fsize INTEGER,
    qalamkhordegi_location_x INTEGER,
    qalamkhordegi_location_y INTEGER,
    qalamkhordegi_size_x INTEGER,
    qalamkhordegi_size_y INTEGER,
    darvagh_fname VARCHAR(255),
    darvagh_ftype VARCHAR(255),
    darvagh_fsize INTEGER,
    darvagh_location_x INTEGER,
    darvagh_location_y INTEGER,
    darvagh_size_x INTEGER,
    darvagh_size_y INTEGER,
    mablaq_horoof_fname VARCHAR(255),
    mablaq_horoof_ftype VARCHAR(255),
    mablaq_horoof_fsize INTEGER,
    mablaq_horoof_location_x INTEGER,
    mablaq_horoof_location_y INTEGER,
    mablaq_horoof_size_x INTEGER,
    mablaq_horoof_size_y INTEGER,
    mablaq_adad_fname VARCHAR(255),
    mablaq_adad_ftype VARCHAR(255),
    mablaq_adad_fsize INTEGER,
    mablaq_adad_location_x INTEGER,
    mablaq_adad_location_y INTEGER,
    mablaq_adad_size_x INTEGER,
    mablaq_adad_size_y INTEGER,
    mablaq_toman_fname VARCHAR(255),
    mablaq_toman_ftype VARCHAR(255),
    mablaq_toman_fsize INTEGER,
    mablaq_toman_location_x INTEGER,
    mablaq_toman_location_y INTEGER,
    mablaq_toman_size_x INTEGER,
    mablaq_toman_size_y INTEGER,
    havalehkard_fname VARCHAR(255),
    havalehkard_ftype VARCHAR(255),
    havalehkard_fsize INTEGER,
    havalehkard_location_x INTEGER,
    havalehkard_location_y INTEGER,
    havalehkard_size_x INTEGER,
    havalehkard_size_y INTEGER,
    pic_size_x INTEGER,
    pic_size_y INTEGER,
    pic_location_x INTEGER,
    pic_location_y INTEGER,
    desc_fname VARCHAR(255),
    desc_ftype VARCHAR(255),
    desc_fsize INTEGER,
    desc_location_x INTEGER,
    desc_location_y INTEGER,
    desc_size_x INTEGER,
    desc_size_y INTEGER
);

CREATE TABLE cheque_setting_orginal (
    cheque_name VARCHAR(255) PRIMARY KEY,
    size_temp VARCHAR(255),
    path VARCHAR(255),
    perferaj_fname VARCHAR(255),
    perferaj_ftype VARCHAR(255),
    perferaj_fsize INTEGER,
    perferaj_location_x INTEGER,
    perferaj_location_y INTEGER,
    perferaj_size_x INTEGER,
    perferaj_size_y INTEGER,
    date_adad_fname VARCHAR(255),
    date_adad_ftype VARCHAR(255),
    date_adad_fsize INTEGER,
    date_adad_location_x INTEGER,
    date_adad_location_y INTEGER,
    date_adad_size_x INTEGER,
    date_adad_size_y INTEGER,
    date_horoof_fname VARCHAR(255),
    date_horoof_ftype VARCHAR(255),
    date_horoof_fsize INTEGER,
    date_horoof_location_x INTEGER,
    date_horoof_location_y INTEGER,
    date_horoof_size_x INTEGER,
    date_horoof_size_y INTEGER,
    qalamkhordegi_fname VARCHAR(255),
    qalamkhordegi_ftype VARCHAR(255),
    qalamkhordegi_fsize INTEGER,
    qalamkhordegi_location_x INTEGER,
    qalamkhordegi_location_y INTEGER,
    qalamkhordegi_size_x INTEGER,
    qalamkhordegi_size_y INTEGER,
    darvagh_fname VARCHAR(255),
    darvagh_ftype VARCHAR(255),
    darvagh_fsize INTEGER,
    darvagh_location_x INTEGER,
    darvagh_location_y INTEGER,
    darvagh_size_x INTEGER,
    darvagh_size_y INTEGER,
    mablaq_horoof_fname VARCHAR(255),
    mablaq_horoof_ftype VARCHAR(255),
    mablaq_horoof_fsize INTEGER,
    mablaq_horoof_location_x INTEGER,
    mablaq_horoof_location_y INTEGER,
    mablaq_horoof_size_x INTEGER,
    mablaq_horoof_size_y INTEGER,
    mablaq_adad_fname VARCHAR(255),
    mablaq_adad_ftype VARCHAR(255),
    mablaq_adad_fsize INTEGER,
    mablaq_adad_location_x INTEGER,
    mablaq_adad_location_y INTEGER,
    mablaq_adad_size_x INTEGER,
    mablaq_adad_size_y INTEGER,
    mablaq_toman_fname VARCHAR(255),
    mablaq_toman_ftype VARCHAR(255),
    mablaq_toman_fsize INTEGER,
    mablaq_toman_location_x INTEGER,
    mablaq_toman_location_y INTEGER,
    mablaq_toman_size_x INTEGER,
    mablaq_toman_size_y INTEGER,
    havalehkard_fname VARCHAR(255),
    havalehkard_ftype VARCHAR(255),
    havalehkard_fsize INTEGER,
    havalehkard_location_x INTEGER,
    havalehkard_location_y INTEGER,
    havalehkard_size_x INTEGER,
    havalehkard_size_y INTEGER,
    pic_size_x INTEGER,
    pic_size_y INTEGER,
    pic_location_x INTEGER,
    pic_location_y INTEGER,
    desc_fname VARCHAR(255),
    desc_ftype VARCHAR(255),
    desc_fsize INTEGER,
    desc_location_x INTEGER,
    desc_location_y INTEGER,
    desc_size_x INTEGER,
    desc_size_y INTEGER
);

CREATE TABLE cheque_setting_print (
    cheque_name VARCHAR(255) PRIMARY KEY,
    path VARCHAR(255),
    perferaj_fname VARCHAR(255),
    perferaj_ftype VARCHAR(255),
    perferaj_fsize INTEGER,
    perferaj_location_x INTEGER,
    perferaj_location_y INTEGER,
    perferaj_size_x INTEGER,
    perferaj_size_y INTEGER,
    date_adad_fname VARCHAR(255),
    date_adad_ftype VARCHAR(255),
    date_adad_fsize INTEGER,
    date_adad_location_x INTEGER,
    date_adad_location_y INTEGER,
    date_adad_size_x INTEGER,
    date_adad_size_y INTEGER,
    date_horoof_fname VARCHAR(255),
    date_horoof_ftype VARCHAR(255),
    date_horoof_fsize INTEGER,
    date_horoof_location_x INTEGER,
    date_horoof_location_y INTEGER,
    date_horoof_size_x INTEGER,
    date_horoof_size_y INTEGER,
    qalamkhordegi_fname VARCHAR(255),
    qalamkhordegi_ftype VARCHAR(255),
    qalamkhordegi_fsize INTEGER,
    qalamkhordegi_location_x INTEGER,
    qalamkhordegi_location_y INTEGER,
    qalamkhordegi_size_x INTEGER,
    qalamkhordegi_size_y INTEGER,
    darvagh_fname VARCHAR(255),
    darvagh_ftype VARCHAR(255),
    darvagh_fsize INTEGER,
    darvagh_location_x INTEGER,
    darvagh_location_y INTEGER,
    darvagh_size_x INTEGER,
    darvagh_size_y INTEGER,
    mablaq_horoof_fname VARCHAR(255),
    mablaq_horoof_ftype VARCHAR(255),
    mablaq_horoof_fsize INTEGER,
    mablaq_horoof_location_x INTEGER,
    mablaq_horoof_location_y INTEGER,
    mablaq_horoof_size_x INTEGER,
    mablaq_horoof_size_y INTEGER,
    mablaq_adad_fname VARCHAR(255),
    mablaq_adad_ftype VARCHAR(255),
    mablaq_adad_fsize INTEGER,
    mablaq_adad_location_x INTEGER,
    mablaq_adad_location_y INTEGER,
    mablaq_adad_size_x INTEGER,
    mablaq_adad_size_y INTEGER,
    mablaq_toman_fname VARCHAR(255),
    mablaq_toman_ftype VARCHAR(255),
    mablaq_toman_fsize INTEGER,
    mablaq_toman_location_x INTEGER,
    mablaq_toman_location_y INTEGER,
    mablaq_toman_size_x INTEGER,
    mablaq_toman_size_y INTEGER,
    havalehkard_fname VARCHAR(255),
    havalehkard_ftype VARCHAR(255),
    havalehkard_fsize INTEGER,
    havalehkard_location_x INTEGER,
    havalehkard_location_y INTEGER,
    havalehkard_size_x INTEGER,
    havalehkard_size_y INTEGER,
    pic_size_x INTEGER,
    pic_size_y INTEGER,
    pic_location_x INTEGER,
    pic_location_y INTEGER,
    desc_fname VARCHAR(255),
    desc_ftype VARCHAR(255),
    desc_fsize INTEGER,
    desc_location_x INTEGER,
    desc_location_y INTEGER,
    desc_size_x INTEGER,
    desc_size_y INTEGER
);

INSERT INTO cheque_setting VALUES ('saderat1', '', '\data\pics\dolati\saderat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('saderat2', '', '\data\pics\dolati\saderat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('t_saderat1', '', '\data\pics\dolati\tosee_saderat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('melli1', '', '\data\pics\dolati\melli\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('melli2', '', '\data\pics\dolati\melli\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('melli3', '', '\data\pics\dolati\melli\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('melli4', '', '\data\pics\dolati\melli\4.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('melat1', '', '\data\pics\dolati\mellat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('melat2', '', '\data\pics\dolati\mellat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('melat3', '', '\data\pics\dolati\mellat\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('mehr1', '', '\data\pics\private\mehr\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('mehr2', '', '\data\pics\private\mehr\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('tejarat1', '', '\data\pics\dolati\tejarat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('tejarat2', '', '\data\pics\dolati\tejarat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('sepah1', '', '\data\pics\dolati\sepah\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('sepah2', '', '\data\pics\dolati\sepah\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('sepah3', '', '\data\pics\dolati\sepah\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('sepah4', '', '\data\pics\dolati\sepah\4.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('refah1', '', '\data\pics\dolati\refah\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('refah2', '', '\data\pics\dolati\refah\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('maskan1', '', '\data\pics\dolati\maskan\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('maskan2', '', '\data\pics\dolati\maskan\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('keshavarzi1', '', '\data\pics\dolati\keshavarzi\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('keshavarzi2', '', '\data\pics\dolati\keshavarzi\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('keshavarzi3', '', '\data\pics\dolati\keshavarzi\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('parsian1', '', '\data\pics\private\parsian\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('sanat_va_madan1', '', '\data\pics\private\sanat_madan\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('ansar1', '', '\data\pics\private\ansar\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('miqat1', '', '\data\pics\private\miqat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('pasargad1', '', '\data\pics\private\pasargad\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('pasargad2', '', '\data\pics\private\pasargad\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('postbank1', '', '\data\pics\private\post_bank\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('sepah5', '', '\data\pics\dolati\sepah\5.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('d1', '', '\data\pics\dolati\d1\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('d2', '', '\data\pics\dolati\d2\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('p1', '', '\data\pics\private\p1\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting VALUES ('p2', '', '\data\pics\private\p2\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 354, 827, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);

INSERT INTO cheque_setting_orginal VALUES ('saderat1', '', '\data\pics\dolati\saderat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('saderat2', '', '\data\pics\dolati\saderat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('t_saderat1', '', '\data\pics\dolati\tosee_saderat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('melli1', '', '\data\pics\dolati\melli\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('melli2', '', '\data\pics\dolati\melli\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('melli3', '', '\data\pics\dolati\melli\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('melli4', '', '\data\pics\dolati\melli\4.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('melat1', '', '\data\pics\dolati\mellat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('melat2', '', '\data\pics\dolati\mellat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('melat3', '', '\data\pics\dolati\mellat\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('mehr1', '', '\data\pics\private\mehr\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('mehr2', '', '\data\pics\private\mehr\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('tejarat1', '', '\data\pics\dolati\tejarat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('tejarat2', '', '\data\pics\dolati\tejarat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('sepah1', '', '\data\pics\dolati\sepah\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('sepah2', '', '\data\pics\dolati\sepah\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('sepah3', '', '\data\pics\dolati\sepah\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('sepah4', '', '\data\pics\dolati\sepah\4.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('refah1', '', '\data\pics\dolati\refah\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('refah2', '', '\data\pics\dolati\refah\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('maskan1', '', '\data\pics\dolati\maskan\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('maskan2', '', '\data\pics\dolati\maskan\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('keshavarzi1', '', '\data\pics\dolati\keshavarzi\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('keshavarzi2', '', '\data\pics\dolati\keshavarzi\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('keshavarzi3', '', '\data\pics\dolati\keshavarzi\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('parsian1', '', '\data\pics\private\parsian\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('sanat_va_madan1', '', '\data\pics\private\sanat_madan\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('ansar1', '', '\data\pics\private\ansar\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('miqat1', '', '\data\pics\private\miqat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('pasargad1', '', '\data\pics\private\pasargad\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('pasargad2', '', '\data\pics\private\pasargad\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('postbank1', '', '\data\pics\private\post_bank\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('sepah5', '', '\data\pics\dolati\sepah\5.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('d1', '', '\data\pics\dolati\d1\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('d2', '', '\data\pics\dolati\d2\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('p1', '', '\data\pics\private\p1\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_orginal VALUES ('p2', '', '\data\pics\private\p2\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);

INSERT INTO cheque_setting_print VALUES ('saderat1', '\data\pics\dolati\saderat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('saderat2', '\data\pics\dolati\saderat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('t_saderat1', '\data\pics\dolati\tosee_saderat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('melli1', '\data\pics\dolati\melli\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('melli2', '\data\pics\dolati\melli\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('melli3', '\data\pics\dolati\melli\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('melli4', '\data\pics\dolati\melli\4.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('melat1', '\data\pics\dolati\mellat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('melat2', '\data\pics\dolati\mellat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('melat3', '\data\pics\dolati\mellat\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('mehr1', '\data\pics\private\mehr\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('mehr2', '\data\pics\private\mehr\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('tejarat1', '\data\pics\dolati\tejarat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('tejarat2', '\data\pics\dolati\tejarat\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('sepah1', '\data\pics\dolati\sepah\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('sepah2', '\data\pics\dolati\sepah\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('sepah3', '\data\pics\dolati\sepah\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('sepah4', '\data\pics\dolati\sepah\4.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('refah1', '\data\pics\dolati\refah\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('refah2', '\data\pics\dolati\refah\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('maskan1', '\data\pics\dolati\maskan\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('maskan2', '\data\pics\dolati\maskan\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('keshavarzi1', '\data\pics\dolati\keshavarzi\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('keshavarzi2', '\data\pics\dolati\keshavarzi\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('keshavarzi3', '\data\pics\dolati\keshavarzi\3.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('parsian1', '\data\pics\private\parsian\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('sanat_va_madan1', '\data\pics\private\sanat_madan\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('ansar1', '\data\pics\private\ansar\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('miqat1', '\data\pics\private\miqat\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('pasargad1', '\data\pics\private\pasargad\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('pasargad2', '\data\pics\private\pasargad\2.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('postbank1', '\data\pics\private\post_bank\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('sepah5', '\data\pics\dolati\sepah\5.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('d1', '\data\pics\dolati\d1\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('d2', '\data\pics\dolati\d2\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('p1', '\data\pics\private\p1\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);
INSERT INTO cheque_setting_print VALUES ('p2', '\data\pics\private\p2\1.jpg', 'Tahoma', '3', 12, 20, 20, 120, 30, 'Tahoma', '3', 12, 600, 40, 180, 30, 'Tahoma', '3', 12, 300, 80, 480, 30, 'Tahoma', '3', 12, 20, 300, 200, 30, 'Tahoma', '3', 12, 150, 160, 550, 30, 'Tahoma', '3', 12, 150, 120, 630, 30, 'Tahoma', '3', 12, 600, 200, 180, 30, 'Tahoma', '3', 12, 380, 200, 200, 30, 'Tahoma', '3', 12, 20, 240, 250, 30, 827, 354, 0, 0, 'Tahoma', '3', 12, 20, 270, 400, 30);

