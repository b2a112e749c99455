-- What the shared helpers (src/major_data.vb) add to the fund's database (data\base\main.mdf).
-- change_log: one line for each record added, edited or deleted on a screen (major.log_writer).
CREATE TABLE change_log (
    num INTEGER PRIMARY KEY AUTOINCREMENT,
    log_date VARCHAR(10),
    log_time VARCHAR(8),
    user_name VARCHAR(100),
    form_title VARCHAR(200),
    table_name VARCHAR(100),
    action VARCHAR(20),
    key_caption VARCHAR(100),
    key_value VARCHAR(100),
    [desc] VARCHAR(255)
);
