-- The fund's database (data\base\main.mdf): tables.
-- Names are the code's; types: INTEGER (Int32), DOUBLE (money, Double), VARCHAR (text; dates 'yyyy/mm/dd' and
-- times 'HH:mm:ss' too), INTEGER 0/1 for flags; no BLOB (Mono's ODBC reads it back as a String).
-- Keys are `num` (the code numbers its rows itself).
-- current_date, current_time, desc, end and add are quoted.

-- Loan instalments received (cyvoro.aqsat). Column 0 is num.
CREATE TABLE aqsat (
    num INTEGER PRIMARY KEY,
    vam_number INTEGER,
    serial INTEGER,
    saresid_date VARCHAR(10),
    daryaft_date VARCHAR(10),
    qest_amount DOUBLE,
    mandeh DOUBLE,
    tedad_rooz_dirkard INTEGER,
    mablaq_dirkard DOUBLE,
    girandeh_account_num INTEGER,
    name VARCHAR(255),
    descc TEXT,
    sandoq_num INTEGER,
    sandoq_name VARCHAR(255),
    sanad_numm INTEGER,
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

-- Cash taken out of a bank into a cash box.
CREATE TABLE bank_bardasht_naqdi (
    num INTEGER PRIMARY KEY,
    bank_code INTEGER,
    bank_name VARCHAR(255),
    account_number VARCHAR(255),
    bardasht_mblaq DOUBLE,
    bardasht_date VARCHAR(10),
    sandoq_code INTEGER,
    sandoq_name VARCHAR(255),
    [desc] TEXT,
    tavasoot VARCHAR(255),
    fish_number VARCHAR(255),
    sanad_numm INTEGER,
    user_name VARCHAR(255),
    edit_date VARCHAR(10),
    edit_time VARCHAR(8)
);

-- The fund's banks (cyvoro.bank_info; the cheque module's bank_info lives in info_PR.mdf).
CREATE TABLE bank_info (
    num INTEGER PRIMARY KEY,
    bank_name VARCHAR(255),
    shobeh VARCHAR(255),
    hesab_num VARCHAR(255),
    tel VARCHAR(255),
    first_mojoodi DOUBLE,
    first_mojoodi_date VARCHAR(10),
    descc TEXT,
    system_date VARCHAR(10),
    user_name VARCHAR(255),
    system_time VARCHAR(8)
);

-- Cash paid from a cash box into a bank.
CREATE TABLE bank_variz_naqdi (
    num INTEGER PRIMARY KEY,
    bank_code INTEGER,
    bank_name VARCHAR(255),
    account_number VARCHAR(255),
    variz_mblaq DOUBLE,
    variz_date VARCHAR(10),
    sandoq_code INTEGER,
    sandoq_name VARCHAR(255),
    [desc] TEXT,
    tavasoot VARCHAR(255),
    fish_number VARCHAR(255),
    sanad_numm INTEGER,
    user_name VARCHAR(255),
    edit_date VARCHAR(10),
    edit_time VARCHAR(8)
);

-- Financial years.
CREATE TABLE finc_year_list (
    num INTEGER PRIMARY KEY,
    year_num INTEGER,
    start_date VARCHAR(10),
    end_date VARCHAR(10),
    create_date VARCHAR(10),
    [desc] TEXT,
    first_mojoodi DOUBLE,
    user_name VARCHAR(255),
    sys_date VARCHAR(10),
    sys_time VARCHAR(8)
);

-- Members' cash deposits (daryaft_sum) and withdrawals (pardakht_sum). variz/bardasht are the version-4 names that
-- fenbetor_givetake.givtake still uses; s_name, start, end are report columns the code writes into rows.
CREATE TABLE givtake (
    num INTEGER PRIMARY KEY,
    account_num INTEGER,
    info VARCHAR(255),
    date VARCHAR(10),
    amalkard VARCHAR(255),
    give_type VARCHAR(255),
    serial INTEGER,
    daryaft_sum DOUBLE,
    pardakht_sum DOUBLE,
    mandeh_hesab DOUBLE,
    [desc] TEXT,
    sanad_numm INTEGER,
    sandoq_num INTEGER,
    sandoq_name VARCHAR(255),
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8),
    s_name VARCHAR(255),
    start VARCHAR(255),
    [end] VARCHAR(255),
    variz INTEGER,
    bardasht INTEGER
);

-- Member groups (cyvoro.group_register: num, name_group; fenbetor_givetake.group_register: all six).
CREATE TABLE group_register (
    num INTEGER PRIMARY KEY,
    name_group VARCHAR(255),
    darsad_karmozd DOUBLE,
    [desc] TEXT,
    acc_type VARCHAR(255),
    acc_type_code INTEGER
);

-- Expenses, paid from a cash box.
CREATE TABLE hazineh (
    num INTEGER PRIMARY KEY,
    datee VARCHAR(10),
    mablaq DOUBLE,
    descc TEXT,
    hazineh_moeen_code INTEGER,
    hazineh_moeen_name VARCHAR(255),
    hazineh_type_code INTEGER,
    hazineh_type VARCHAR(255),
    sandoq_num INTEGER,
    sandoq_name VARCHAR(255),
    sanad_numm INTEGER,
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

-- Expense and income headings in one table; type 'g' current expense, 's' capital expense, 'd' income.
CREATE TABLE hazineh_moeen (
    num INTEGER PRIMARY KEY,
    vahed VARCHAR(255),
    type VARCHAR(255)
);

-- Income, received into a cash box.
CREATE TABLE income (
    num INTEGER PRIMARY KEY,
    datee VARCHAR(10),
    mablaq DOUBLE,
    descc TEXT,
    hazineh_moeen_code INTEGER,
    hazineh_moeen_name VARCHAR(255),
    sandoq_num INTEGER,
    sandoq_name VARCHAR(255),
    sanad_numm INTEGER,
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

-- Members (cyvoro.info; the cheque module's info lives in info_PR.mdf). email and descc take two of the empty texts
-- importer.vb's Insert passes (arguments 14 and 33). No picture column: search_print_customer adds pic_path (Byte())
-- in memory, and a BLOB would come back through Mono's ODBC as a String.
CREATE TABLE info (
    num INTEGER PRIMARY KEY,
    f_name VARCHAR(255),
    l_name VARCHAR(255),
    fa_name VARCHAR(255),
    id VARCHAR(255),
    open_date VARCHAR(10),
    b_date VARCHAR(10),
    tel VARCHAR(255),
    [add] TEXT,
    mobile VARCHAR(255),
    melli_code VARCHAR(255),
    p_code VARCHAR(255),
    job VARCHAR(255),
    sex VARCHAR(255),
    [desc] TEXT,
    group_code INTEGER,
    group_name VARCHAR(255),
    st_account VARCHAR(255),
    status VARCHAR(255),
    saham_mablaq DOUBLE,
    saham_sarresid VARCHAR(10),
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8),
    date_close VARCHAR(10),
    time_close VARCHAR(8),
    name_user VARCHAR(255),
    ellat_close_acc TEXT,
    sum_vam DOUBLE,
    sum_aqsat DOUBLE,
    acc_balance DOUBLE,
    email VARCHAR(255),
    descc TEXT
);

-- Cheques received from members.
CREATE TABLE new_check (
    num INTEGER PRIMARY KEY,
    factor_type VARCHAR(255),
    pardakht_code INTEGER,
    vagozarandeh_code INTEGER,
    vagozarabdeh_name VARCHAR(255),
    girandeh_name VARCHAR(255),
    account_num VARCHAR(255),
    shomareh_check VARCHAR(255),
    shobeh VARCHAR(255),
    bank_name VARCHAR(255),
    mablaq DOUBLE,
    saresid VARCHAR(10),
    pardakht_date VARCHAR(10),
    babat TEXT,
    status VARCHAR(255),
    sanad_numm INTEGER,
    sandoq_num INTEGER,
    sandoq_name VARCHAR(255),
    user_name VARCHAR(255),
    edit_date VARCHAR(10),
    edit_time VARCHAR(8)
);

-- The fund's own cheques paid to members.
CREATE TABLE out_cheque_khodeman (
    num INTEGER PRIMARY KEY,
    factor_code INTEGER,
    status_code INTEGER,
    moshtari_code INTEGER,
    moshtari_name VARCHAR(255),
    bank_code INTEGER,
    bank_name VARCHAR(255),
    hesab_shomareh VARCHAR(255),
    cheq_paper_serial VARCHAR(255),
    cheq_mablaq DOUBLE,
    sodoor_date VARCHAR(10),
    sarresi_date VARCHAR(10),
    [desc] TEXT,
    status VARCHAR(255),
    sanad_numm INTEGER,
    user_name VARCHAR(255),
    edit_date VARCHAR(10),
    edit_time VARCHAR(8)
);

-- Cash boxes.
CREATE TABLE sandoq (
    num INTEGER PRIMARY KEY,
    sandoq_name VARCHAR(255),
    first_cash DOUBLE,
    first_mojoodi_date VARCHAR(10),
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

-- Loans paid. Column 0 num, 6 aqsat_tedad, 7 first_saresid (vam_paper_print reads them by position).
CREATE TABLE vam (
    num INTEGER PRIMARY KEY,
    customer_account_num INTEGER,
    customer_name VARCHAR(255),
    vam_mablaq DOUBLE,
    varizi_vam_mablaq DOUBLE,
    karmozd_amount DOUBLE,
    aqsat_tedad INTEGER,
    first_saresid VARCHAR(10),
    aqsat_mablaq DOUBLE,
    first_qest_mablaq DOUBLE,
    per_qest_mablaq DOUBLE,
    per_qest_karmozd DOUBLE,
    sarresid_inteval VARCHAR(255),
    sarresid_inteval_days INTEGER,
    karmozd_take_type VARCHAR(255),
    karmozd_take_type_code INTEGER,
    vam_status VARCHAR(255),
    vam_tasvieh_date VARCHAR(10),
    vam_tasvieh_desc TEXT,
    vam_type_code INTEGER,
    vam_type VARCHAR(255),
    request_number INTEGER,
    datee VARCHAR(10),
    sanad_numm INTEGER,
    sanad_numm_variz INTEGER,
    sandoq_num INTEGER,
    sandoq_name VARCHAR(255),
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8),
    descc TEXT,
    s_name VARCHAR(255)
);

-- Loan requests.
CREATE TABLE vam_request (
    num INTEGER PRIMARY KEY,
    account_num INTEGER,
    name VARCHAR(255),
    cash DOUBLE,
    avg_mablaq DOUBLE,
    mandeh DOUBLE,
    paid_status VARCHAR(255),
    request_date VARCHAR(10),
    descc TEXT,
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

-- Loan kinds.
CREATE TABLE vam_type (
    num INTEGER PRIMARY KEY,
    vam_name VARCHAR(255),
    karmozd_percent DOUBLE,
    dirkard_mablaq DOUBLE,
    descc TEXT
);

-- Loan guarantors. Column 0 is num.
CREATE TABLE vam_zamen (
    num INTEGER PRIMARY KEY,
    id_sanad INTEGER,
    acc_num INTEGER,
    zamen_type VARCHAR(255),
    n_zamen VARCHAR(255),
    f_zamen VARCHAR(255),
    p_name VARCHAR(255),
    sh_sh VARCHAR(255),
    c_melli VARCHAR(255),
    tel_h VARCHAR(255),
    tel_m VARCHAR(255),
    address TEXT,
    emzakonandeh VARCHAR(255),
    bank_name VARCHAR(255),
    code_shobeh_bank VARCHAR(255),
    hesab_num VARCHAR(255),
    sanad_num VARCHAR(255),
    check_mablaq DOUBLE,
    check_recive_date VARCHAR(10),
    sefteh_number VARCHAR(255),
    sefteh_mablaq DOUBLE,
    sefteh_recive_date VARCHAR(10),
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

-- The herbal encyclopedia (cyvoro_verbal.herbal).
CREATE TABLE herbal (
    num INTEGER PRIMARY KEY,
    name_farsi VARCHAR(255),
    name_english VARCHAR(255),
    elmi_name VARCHAR(255),
    kolliat TEXT,
    tarz_use TEXT,
    chimi_tarkib TEXT,
    khavas_daru TEXT,
    mozerrat TEXT
);

-- The accounting books (cyvoro1): ledger headings, manual documents and their lines.
CREATE TABLE kol_group (
    num INTEGER PRIMARY KEY,
    g_name VARCHAR(255)
);

CREATE TABLE kol_status (
    num INTEGER PRIMARY KEY,
    statuss VARCHAR(255)
);

CREATE TABLE daftar_kol (
    num INTEGER PRIMARY KEY,
    code_kol INTEGER,
    name VARCHAR(255),
    [desc] TEXT,
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8),
    group_code INTEGER,
    group_name VARCHAR(255),
    status_code INTEGER,
    status_name VARCHAR(255)
);

CREATE TABLE daftar_moeen (
    num INTEGER PRIMARY KEY,
    code_kol INTEGER,
    moeen_code VARCHAR(255),
    name VARCHAR(255),
    [desc] TEXT,
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8),
    kol_name VARCHAR(255)
);

CREATE TABLE daftar_tafsili (
    num INTEGER PRIMARY KEY,
    code_kol INTEGER,
    kol_name VARCHAR(255),
    moeen_code VARCHAR(255),
    moeen_name VARCHAR(255),
    tafsili_code VARCHAR(255),
    tafsili_name VARCHAR(255),
    [desc] TEXT,
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

CREATE TABLE customer_moeen (
    num INTEGER PRIMARY KEY,
    vahed VARCHAR(255)
);

CREATE TABLE sanad_dasti (
    num INTEGER PRIMARY KEY,
    sanad_date VARCHAR(10),
    tavassot VARCHAR(255),
    [desc] TEXT,
    sys_date VARCHAR(10),
    sys_time VARCHAR(8),
    sys_user VARCHAR(255)
);

-- The lines (articles) of the accounting documents: sanad_code is the document's number, code_hesab the account
-- ("101..." cash box, "100..." member, "112..." bank, ...), bed_perice the debit and bes_perice the credit amount of
-- the line (master.sanad_dasti_sum sums them per document).
CREATE TABLE sanad_dasti_goods (
    num INTEGER PRIMARY KEY,
    sanad_code INTEGER,
    kol_name VARCHAR(255),
    kol_code INTEGER,
    moeen_name VARCHAR(255),
    moeen_code VARCHAR(255),
    code_hesab VARCHAR(255),
    sharhe_hesab TEXT,
    status VARCHAR(255),
    bed_perice DOUBLE,
    bes_perice DOUBLE,
    sys_date VARCHAR(10),
    sys_time VARCHAR(8),
    sys_user VARCHAR(255),
    sa_name VARCHAR(255)
);

-- The accounting documents the forms create (sanad_creator): "new" takes MAX(num)+1, "save" writes the row with the
-- document's kind (sanad_type, the title the form passes) and date.
CREATE TABLE sanad_table (
    num INTEGER PRIMARY KEY,
    sanad_type VARCHAR(255),
    [desc] TEXT,
    datee VARCHAR(10),
    user_name VARCHAR(255),
    system_date VARCHAR(10),
    system_time VARCHAR(8)
);

-- The changes the forms save (log_writer): one row per added, edited or deleted record.
CREATE TABLE change_log (
    num INTEGER PRIMARY KEY AUTOINCREMENT,
    log_date VARCHAR(10),
    log_time VARCHAR(8),
    user_name VARCHAR(255),
    form_title VARCHAR(255),
    table_name VARCHAR(255),
    action VARCHAR(255),
    key_caption VARCHAR(255),
    key_value VARCHAR(255),
    [desc] TEXT
);

-- Report lists: the rows of a trial balance / summary (filter_txt = its key: taraz, taraz_asnad_sandoq_sum,
-- taraz_sandoq_sood_rep), each the SUM of field_name ('bedehkar' or 'bestankar') of the view table_name over the
-- dates (and cash box), entered on the side field_type ('bed' or 'bes'); field_index is the row's number, table_desc
-- its title. gh_sandoq_comm_rep lists the view's rows with field_name > 0. The taraz rows stand in the order that
-- gh_traznameh_rep's drill-down maps to gh_common_rep's document types; the cash-box opening balance is money in (bes)
-- among the cash-box documents, as the cash-box report shows it.
CREATE TABLE rep_table_list (
    num INTEGER PRIMARY KEY,
    filter_txt VARCHAR(255),
    table_name VARCHAR(255),
    query_action VARCHAR(255),
    field_name VARCHAR(255),
    field_type VARCHAR(255),
    table_desc VARCHAR(255),
    field_index INTEGER
);

INSERT INTO rep_table_list VALUES (1, 'taraz_sandoq_sood_rep', 'gh_karmozd_yekja', 'SUM', 'bestankar', 'bes', 'جمع کارمزد دریافتی بصورت یکجا', 0);
INSERT INTO rep_table_list VALUES (2, 'taraz_sandoq_sood_rep', 'gh_karmozd', 'SUM', 'bestankar', 'bes', 'جمع کارمزد دریافتی تقسیم شده روی اقساط', 1);
INSERT INTO rep_table_list VALUES (3, 'taraz_sandoq_sood_rep', 'gh_dirkard', 'SUM', 'bestankar', 'bes', 'جمع دیرکرد وام', 2);
INSERT INTO rep_table_list VALUES (4, 'taraz_sandoq_sood_rep', 'gh_daramad', 'SUM', 'bestankar', 'bes', 'جمع درآمد', 3);
INSERT INTO rep_table_list VALUES (5, 'taraz_sandoq_sood_rep', 'gh_hazineh', 'SUM', 'bedehkar', 'bed', 'جمع هزینه', 4);

INSERT INTO rep_table_list VALUES (11, 'taraz_asnad_sandoq_sum', 'gh_sandoq_first_mojoodi', 'SUM', 'bedehkar', 'bes', 'موجودی اول دوره صندوق', 0);
INSERT INTO rep_table_list VALUES (12, 'taraz_asnad_sandoq_sum', 'gh_cu_variz', 'SUM', 'bestankar', 'bes', 'واریز نقدی مشتریان', 1);
INSERT INTO rep_table_list VALUES (13, 'taraz_asnad_sandoq_sum', 'gh_cu_bardasht', 'SUM', 'bedehkar', 'bed', 'برداشت نقدی مشتریان', 2);
INSERT INTO rep_table_list VALUES (14, 'taraz_asnad_sandoq_sum', 'gh_cu_new_check', 'SUM', 'bestankar', 'bes', 'چک های دریافتی', 3);
INSERT INTO rep_table_list VALUES (15, 'taraz_asnad_sandoq_sum', 'gh_vam', 'SUM', 'bedehkar', 'bed', 'وام های پرداختی', 4);
INSERT INTO rep_table_list VALUES (16, 'taraz_asnad_sandoq_sum', 'gh_aqsat', 'SUM', 'bestankar', 'bes', 'اقساط دریافتی', 5);
INSERT INTO rep_table_list VALUES (17, 'taraz_asnad_sandoq_sum', 'gh_karmozd', 'SUM', 'bestankar', 'bes', 'کارمزد اقساط', 6);
INSERT INTO rep_table_list VALUES (18, 'taraz_asnad_sandoq_sum', 'gh_karmozd_yekja', 'SUM', 'bestankar', 'bes', 'کارمزد یکجا', 7);
INSERT INTO rep_table_list VALUES (19, 'taraz_asnad_sandoq_sum', 'gh_dirkard', 'SUM', 'bestankar', 'bes', 'دیرکرد وام', 8);
INSERT INTO rep_table_list VALUES (20, 'taraz_asnad_sandoq_sum', 'gh_daramad', 'SUM', 'bestankar', 'bes', 'درآمد', 9);
INSERT INTO rep_table_list VALUES (21, 'taraz_asnad_sandoq_sum', 'gh_hazineh', 'SUM', 'bedehkar', 'bed', 'هزینه', 10);
INSERT INTO rep_table_list VALUES (22, 'taraz_asnad_sandoq_sum', 'gh_sa_bank_bardasht_naqdi', 'SUM', 'bestankar', 'bes', 'برداشت نقدی از بانک', 11);
INSERT INTO rep_table_list VALUES (23, 'taraz_asnad_sandoq_sum', 'gh_sa_bank_variz_naqdi', 'SUM', 'bedehkar', 'bed', 'واریز نقدی به بانک', 12);
INSERT INTO rep_table_list VALUES (24, 'taraz_asnad_sandoq_sum', 'gh_cu_vam_variz', 'SUM', 'bestankar', 'bes', 'واریز وام به حساب مشتریان', 13);

INSERT INTO rep_table_list VALUES (31, 'taraz', 'gh_sandoq_first_mojoodi', 'SUM', 'bedehkar', 'bed', 'موجودی اول دوره صندوق', 13);
INSERT INTO rep_table_list VALUES (32, 'taraz', 'gh_bank_first_mojoodi', 'SUM', 'bedehkar', 'bed', 'موجودی اول دوره بانک', 12);
INSERT INTO rep_table_list VALUES (33, 'taraz', 'gh_cu_variz', 'SUM', 'bestankar', 'bes', 'واریز نقدی مشتریان', 0);
INSERT INTO rep_table_list VALUES (34, 'taraz', 'gh_cu_bardasht', 'SUM', 'bedehkar', 'bed', 'برداشت نقدی مشتریان', 2);
INSERT INTO rep_table_list VALUES (35, 'taraz', 'gh_cu_new_check', 'SUM', 'bestankar', 'bes', 'چک های دریافتی', 10);
INSERT INTO rep_table_list VALUES (36, 'taraz', 'gh_cu_out_cheque', 'SUM', 'bedehkar', 'bed', 'چک های پرداختی', 11);
INSERT INTO rep_table_list VALUES (37, 'taraz', 'gh_cu_vam_variz', 'SUM', 'bestankar', 'bes', 'واریز وام به حساب مشتریان', 1);
INSERT INTO rep_table_list VALUES (38, 'taraz', 'gh_vam', 'SUM', 'bedehkar', 'bed', 'وام های پرداختی', 3);
INSERT INTO rep_table_list VALUES (39, 'taraz', 'gh_aqsat', 'SUM', 'bestankar', 'bes', 'اقساط دریافتی', 4);
INSERT INTO rep_table_list VALUES (40, 'taraz', 'gh_karmozd', 'SUM', 'bestankar', 'bes', 'کارمزد اقساط', 6);
INSERT INTO rep_table_list VALUES (41, 'taraz', 'gh_karmozd_yekja', 'SUM', 'bestankar', 'bes', 'کارمزد یکجا', 5);
INSERT INTO rep_table_list VALUES (42, 'taraz', 'gh_dirkard', 'SUM', 'bestankar', 'bes', 'دیرکرد وام', 7);
INSERT INTO rep_table_list VALUES (43, 'taraz', 'gh_daramad', 'SUM', 'bestankar', 'bes', 'درآمد', 8);
INSERT INTO rep_table_list VALUES (44, 'taraz', 'gh_hazineh', 'SUM', 'bedehkar', 'bed', 'هزینه', 9);
INSERT INTO rep_table_list VALUES (45, 'taraz', 'gh_bank_variz_naqdi', 'SUM', 'bedehkar', 'bed', 'واریز نقدی به بانک', 15);
INSERT INTO rep_table_list VALUES (46, 'taraz', 'gh_bank_bardasht_naqdi', 'SUM', 'bestankar', 'bes', 'برداشت نقدی از بانک', 14);

-- The member group, cash box and loan type that the conversions from versions 4 and 5 give their members, deposits
-- and loans (db_importer_4/5: 1001 each); an import's wipe (major.deleter) leaves them.
INSERT INTO group_register VALUES (1001, 'حساب قرض الحسنه', 0, '', 'قرض الحسنه', 1001);
INSERT INTO sandoq VALUES (1001, 'صندوق مرکزی', 0, '', '', '', '');
INSERT INTO vam_type VALUES (1001, 'قرض الحسنه', 0, 0, '');

-- Column types for the views; it has no rows. Through ODBC a view column that is an expression or a constant takes its
-- type from the first row, and is a String when there is none, which DataTable.Merge into a typed table rejects. Each
-- view therefore ends with "UNION ALL SELECT <i, m or s per column> FROM typed_zero WHERE 0": SQLite gives a compound
-- SELECT's columns the declared types of its last part.
CREATE TABLE typed_zero (
    i INTEGER,
    m DOUBLE,
    s VARCHAR(255)
);
