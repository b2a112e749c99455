-- The fund's database (data\base\main.mdf): tables.
-- Tables the typed DataSets cyvoro1/fenbetor_givetake and their TableAdapters use (written by the pieces helper; to be merged with the schema helper's file).
CREATE TABLE sanad_dasti_goods (
    num INTEGER PRIMARY KEY,
    sanad_code INTEGER,
    kol_name VARCHAR(255),
    kol_code INTEGER,
    moeen_name VARCHAR(255),
    moeen_code VARCHAR(255),
    code_hesab VARCHAR(255),
    sharhe_hesab VARCHAR(255),
    status VARCHAR(255),
    bed_perice DOUBLE,
    bes_perice DOUBLE,
    sys_date VARCHAR(255),
    sys_time VARCHAR(255),
    sys_user VARCHAR(255),
    sa_name VARCHAR(255)
);
CREATE TABLE group_register (
    num INTEGER PRIMARY KEY,
    name_group VARCHAR(255),
    darsad_karmozd DOUBLE,
    [desc] VARCHAR(255),
    acc_type VARCHAR(255),
    acc_type_code INTEGER
);
