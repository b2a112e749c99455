-- The fund's database (data\base\main.mdf): the Access saved queries the code reads as tables, as VIEWs.
--
-- The report views gh_* all have the same columns, merged by the report forms into gh_rooznameh, gh_customer,
-- gh_sandoq, gh_bank ...:
--   num (the member's account in gh_cu_*, else the record's number), datee, name, sharh, bedehkar, bestankar,
--   sandoq_num (the cash box; the bank's code in the bank views and gh_cu_out_cheque), sandoq_name,
--   sanad_numm and sanad_numm_variz (the accounting document), variz_type (the kind of entry),
--   tedad_rooz_dirkard_count.
-- Sides: a member's deposit, cheque received or loan credited is bestankar, a withdrawal or cheque paid bedehkar; for
-- the cash box, money in is bestankar and money out bedehkar (the cash-box reports merge the member views as they
-- are). In the bank views a deposit into the bank and the opening balance are bedehkar and a withdrawal bestankar (the
-- bank reports merge gh_cu_out_cheque through dt_column_changer, which swaps the sides, so a cheque paid is bestankar
-- there). The cash-box reports read gh_sandoq_first_mojoodi swapped, so it holds the balance in bedehkar to show as
-- money in; the journal reads both opening balances swapped.
-- Every view ends with "UNION ALL SELECT ... FROM typed_zero WHERE 0": that row-less last part gives each column its
-- declared type (typed_zero's i INTEGER, m DOUBLE, s VARCHAR), so that through ODBC an empty result keeps its
-- Int32/Double columns (see main.sql).

CREATE VIEW gh_cu_variz AS
SELECT g.account_num AS num, g.date AS datee, g.info AS name, g.[desc] AS sharh, 0.0 AS bedehkar,
       g.daryaft_sum AS bestankar, g.sandoq_num, g.sandoq_name, g.sanad_numm, g.sanad_numm AS sanad_numm_variz,
       'واریز نقدی' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM givtake g
WHERE g.daryaft_sum > 0
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_cu_bardasht AS
SELECT g.account_num AS num, g.date AS datee, g.info AS name, g.[desc] AS sharh, g.pardakht_sum AS bedehkar,
       0.0 AS bestankar, g.sandoq_num, g.sandoq_name, g.sanad_numm, g.sanad_numm AS sanad_numm_variz,
       'برداشت نقدی' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM givtake g
WHERE g.pardakht_sum > 0
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_cu_new_check AS
SELECT c.pardakht_code AS num, c.pardakht_date AS datee, c.vagozarabdeh_name AS name, c.babat AS sharh,
       0.0 AS bedehkar, c.mablaq AS bestankar, c.sandoq_num, c.sandoq_name, c.sanad_numm,
       c.sanad_numm AS sanad_numm_variz, 'دریافت چک' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM new_check c
WHERE c.factor_type = 'variz'
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_cu_out_cheque AS
SELECT c.factor_code AS num, c.sodoor_date AS datee, c.moshtari_name AS name, c.[desc] AS sharh,
       c.cheq_mablaq AS bedehkar, 0.0 AS bestankar, c.bank_code AS sandoq_num, c.bank_name AS sandoq_name,
       c.sanad_numm, c.sanad_numm AS sanad_numm_variz, 'پرداخت چک' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM out_cheque_khodeman c
WHERE c.status_code = 1
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_cu_vam_variz AS
SELECT v.customer_account_num AS num, v.datee, v.customer_name AS name, v.descc AS sharh, 0.0 AS bedehkar,
       v.varizi_vam_mablaq AS bestankar, v.sandoq_num, v.sandoq_name, v.sanad_numm_variz AS sanad_numm,
       v.sanad_numm_variz, 'واریز وام' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM vam v
WHERE v.varizi_vam_mablaq > 0
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_hazineh AS
SELECT h.num, h.datee, h.hazineh_moeen_name AS name, h.descc AS sharh, h.mablaq AS bedehkar, 0.0 AS bestankar,
       h.sandoq_num, h.sandoq_name, h.sanad_numm, h.sanad_numm AS sanad_numm_variz, h.hazineh_type AS variz_type,
       0 AS tedad_rooz_dirkard_count
FROM hazineh h
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_daramad AS
SELECT d.num, d.datee, d.hazineh_moeen_name AS name, d.descc AS sharh, 0.0 AS bedehkar, d.mablaq AS bestankar,
       d.sandoq_num, d.sandoq_name, d.sanad_numm, d.sanad_numm AS sanad_numm_variz, 'درآمد' AS variz_type,
       0 AS tedad_rooz_dirkard_count
FROM income d
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_vam AS
SELECT v.num, v.datee, v.customer_name AS name, v.descc AS sharh, v.vam_mablaq AS bedehkar, 0.0 AS bestankar,
       v.sandoq_num, v.sandoq_name, v.sanad_numm, v.sanad_numm AS sanad_numm_variz, 'پرداخت وام' AS variz_type,
       0 AS tedad_rooz_dirkard_count
FROM vam v
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_aqsat_with_karmozd AS
SELECT a.num, a.daryaft_date AS datee, a.name, a.descc AS sharh, 0.0 AS bedehkar, a.qest_amount AS bestankar,
       a.sandoq_num, a.sandoq_name, a.sanad_numm, a.sanad_numm AS sanad_numm_variz, 'دریافت قسط' AS variz_type,
       a.tedad_rooz_dirkard AS tedad_rooz_dirkard_count
FROM aqsat a
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

-- The instalments without their commission part (the commission is gh_karmozd).
CREATE VIEW gh_aqsat AS
SELECT a.num, a.daryaft_date AS datee, a.name, a.descc AS sharh, 0.0 AS bedehkar,
       a.qest_amount - IFNULL(v.per_qest_karmozd, 0.0) AS bestankar, a.sandoq_num, a.sandoq_name,
       a.sanad_numm, a.sanad_numm AS sanad_numm_variz, 'دریافت قسط' AS variz_type,
       a.tedad_rooz_dirkard AS tedad_rooz_dirkard_count
FROM aqsat a LEFT JOIN vam v ON v.num = a.vam_number AND v.karmozd_take_type_code = 0
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

-- The commission part of each instalment received, for loans whose commission is spread over the instalments
-- (karmozd_take_type_code 0).
CREATE VIEW gh_karmozd AS
SELECT a.num, a.daryaft_date AS datee, a.name, a.descc AS sharh, 0.0 AS bedehkar, v.per_qest_karmozd AS bestankar,
       a.sandoq_num, a.sandoq_name, a.sanad_numm, a.sanad_numm AS sanad_numm_variz, 'کارمزد قسط' AS variz_type,
       0 AS tedad_rooz_dirkard_count
FROM aqsat a, vam v
WHERE v.num = a.vam_number AND v.karmozd_take_type_code = 0
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

-- The commission taken at once when the loan is paid.
CREATE VIEW gh_karmozd_yekja AS
SELECT v.num, v.datee, v.customer_name AS name, v.descc AS sharh, 0.0 AS bedehkar, v.karmozd_amount AS bestankar,
       v.sandoq_num, v.sandoq_name, v.sanad_numm, v.sanad_numm AS sanad_numm_variz, 'کارمزد یکجا' AS variz_type,
       0 AS tedad_rooz_dirkard_count
FROM vam v
WHERE v.karmozd_take_type_code <> 0
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_dirkard AS
SELECT a.num, a.daryaft_date AS datee, a.name, a.descc AS sharh, 0.0 AS bedehkar, a.mablaq_dirkard AS bestankar,
       a.sandoq_num, a.sandoq_name, a.sanad_numm, a.sanad_numm AS sanad_numm_variz, 'دیرکرد' AS variz_type,
       a.tedad_rooz_dirkard AS tedad_rooz_dirkard_count
FROM aqsat a
WHERE a.mablaq_dirkard > 0
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_sandoq_first_mojoodi AS
SELECT s.num, s.first_mojoodi_date AS datee, s.sandoq_name AS name, 'موجودی اول دوره' AS sharh,
       s.first_cash AS bedehkar, 0.0 AS bestankar, s.num AS sandoq_num, s.sandoq_name,
       0 AS sanad_numm, 0 AS sanad_numm_variz, 'موجودی اول دوره' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM sandoq s
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_bank_first_mojoodi AS
SELECT b.num, b.first_mojoodi_date AS datee, b.bank_name AS name, 'موجودی اول دوره' AS sharh,
       b.first_mojoodi AS bedehkar, 0.0 AS bestankar, b.num AS sandoq_num, b.bank_name AS sandoq_name,
       0 AS sanad_numm, 0 AS sanad_numm_variz, 'موجودی اول دوره' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM bank_info b
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

-- Bank side of the cash moved between cash boxes and banks.
CREATE VIEW gh_bank_variz_naqdi AS
SELECT b.num, b.variz_date AS datee, b.bank_name AS name, b.[desc] AS sharh, b.variz_mblaq AS bedehkar,
       0.0 AS bestankar, b.bank_code AS sandoq_num, b.bank_name AS sandoq_name, b.sanad_numm,
       b.sanad_numm AS sanad_numm_variz, 'واریز نقدی به بانک' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM bank_variz_naqdi b
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_bank_bardasht_naqdi AS
SELECT b.num, b.bardasht_date AS datee, b.bank_name AS name, b.[desc] AS sharh, 0.0 AS bedehkar,
       b.bardasht_mblaq AS bestankar, b.bank_code AS sandoq_num, b.bank_name AS sandoq_name,
       b.sanad_numm, b.sanad_numm AS sanad_numm_variz, 'برداشت نقدی از بانک' AS variz_type,
       0 AS tedad_rooz_dirkard_count
FROM bank_bardasht_naqdi b
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

-- Cash-box side of the same.
CREATE VIEW gh_sa_bank_variz_naqdi AS
SELECT b.num, b.variz_date AS datee, b.bank_name AS name, b.[desc] AS sharh, b.variz_mblaq AS bedehkar,
       0.0 AS bestankar, b.sandoq_code AS sandoq_num, b.sandoq_name, b.sanad_numm, b.sanad_numm AS sanad_numm_variz,
       'واریز نقدی به بانک' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM bank_variz_naqdi b
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

CREATE VIEW gh_sa_bank_bardasht_naqdi AS
SELECT b.num, b.bardasht_date AS datee, b.bank_name AS name, b.[desc] AS sharh, 0.0 AS bedehkar,
       b.bardasht_mblaq AS bestankar, b.sandoq_code AS sandoq_num, b.sandoq_name, b.sanad_numm,
       b.sanad_numm AS sanad_numm_variz, 'برداشت نقدی از بانک' AS variz_type, 0 AS tedad_rooz_dirkard_count
FROM bank_bardasht_naqdi b
UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;

-- Instalments received with their parts (gh_aqsat_total_rep).
CREATE VIEW gh_cu_aqsat_dayafti_pre AS
SELECT a.num, a.daryaft_date AS datee, a.sandoq_num, a.vam_number, a.serial, a.name,
       a.qest_amount AS qest_daryafti_mablaq, IFNULL(v.per_qest_karmozd, 0.0) AS per_daryafti_karmozd,
       a.qest_amount - IFNULL(v.per_qest_karmozd, 0.0) AS pure_qest_daryafti, a.mablaq_dirkard AS dirkard_sum
FROM aqsat a LEFT JOIN vam v ON v.num = a.vam_number AND v.karmozd_take_type_code = 0
UNION ALL SELECT i, s, i, i, i, s, m, m, m, m FROM typed_zero WHERE 0;

-- Members with their group and the sums of their account; balance = what the member has in the fund (deposits,
-- cheques received and loans credited, less withdrawals and the fund's cheques paid).
CREATE VIEW customer_list AS
SELECT c.num, c.f_name, c.l_name, c.fa_name, c.group_code, c.group_name, c.st_account,
       c.daryaft_summ + c.sum_dar_chk + c.vam_varizi_summ - c.pardakht_summ - c.sum_out_chk AS balance,
       c.daryaft_summ, c.pardakht_summ, c.sum_out_chk, c.sum_dar_chk, c.vam_varizi_summ,
       c.p_code, c.mobile, c.[add], c.tel, c.melli_code
FROM (SELECT i.num, i.f_name, i.l_name, i.fa_name, i.group_code, i.group_name, i.st_account,
             i.p_code, i.mobile, i.[add], i.tel, i.melli_code,
             IFNULL((SELECT SUM(g.daryaft_sum) FROM givtake g WHERE g.account_num = i.num), 0.0) AS daryaft_summ,
             IFNULL((SELECT SUM(g.pardakht_sum) FROM givtake g WHERE g.account_num = i.num), 0.0) AS pardakht_summ,
             IFNULL((SELECT SUM(o.cheq_mablaq) FROM out_cheque_khodeman o
                     WHERE o.factor_code = i.num AND o.status_code = 1), 0.0) AS sum_out_chk,
             IFNULL((SELECT SUM(n.mablaq) FROM new_check n
                     WHERE n.pardakht_code = i.num AND n.factor_type = 'variz'), 0.0) AS sum_dar_chk,
             IFNULL((SELECT SUM(v.varizi_vam_mablaq) FROM vam v
                     WHERE v.customer_account_num = i.num), 0.0) AS vam_varizi_summ
      FROM info i) c
UNION ALL SELECT i, s, s, s, i, s, s, m, m, m, m, m, m, s, s, s, s, s FROM typed_zero WHERE 0;

-- Groups with their number of members.
CREATE VIEW group_count AS
SELECT g.num, g.name_group, COUNT(i.num) AS CountOfnum
FROM group_register g LEFT JOIN info i ON i.group_code = g.num
GROUP BY g.num, g.name_group
UNION ALL SELECT i, s, i FROM typed_zero WHERE 0;

-- Loans with what has been received on them. aqsat_dar_count = instalments received; karmozd_dar_sum = commission
-- received (per instalment when spread, all at once otherwise); vam_st 'بدهکار' while instalments remain, else 'تسویه'.
-- aqsat_mablaq is one instalment (the first is first_qest_mablaq), so what is due is the sum of the schedule.
CREATE VIEW vamtotalrep AS
SELECT t.num, t.customer_account_num, t.customer_name, t.vam_mablaq, t.varizi_vam_mablaq, t.karmozd_amount,
       t.aqsat_tedad, t.first_saresid, t.aqsat_mablaq, t.first_qest_mablaq, t.per_qest_mablaq, t.per_qest_karmozd,
       t.sarresid_inteval, t.sarresid_inteval_days, t.karmozd_take_type, t.karmozd_take_type_code, t.vam_status,
       t.vam_tasvieh_date, t.vam_type_code, t.vam_type, t.request_number, t.datee, t.sandoq_num, t.sandoq_name,
       t.descc, t.aqsat_dar_count, t.SumOfqest_amount,
       t.aqsat_total - t.SumOfqest_amount AS aqsat_mandeh_sum,
       t.karmozd_dar_sum, t.karmozd_amount - t.karmozd_dar_sum AS karmozd_mandeh,
       t.SumOfqest_amount - t.karmozd_qest_sum AS aqsat_daryafti_pure,
       CASE WHEN t.aqsat_total - t.SumOfqest_amount > 0 THEN 'بدهکار' ELSE 'تسویه' END AS vam_st
FROM (SELECT v.num, v.customer_account_num, v.customer_name, v.vam_mablaq, v.varizi_vam_mablaq, v.karmozd_amount,
             v.aqsat_tedad, v.first_saresid, v.aqsat_mablaq, v.first_qest_mablaq, v.per_qest_mablaq, v.per_qest_karmozd,
             v.sarresid_inteval, v.sarresid_inteval_days, v.karmozd_take_type, v.karmozd_take_type_code, v.vam_status,
             v.vam_tasvieh_date, v.vam_type_code, v.vam_type, v.request_number, v.datee, v.sandoq_num, v.sandoq_name,
             v.descc,
             CASE WHEN v.aqsat_tedad > 0 THEN IFNULL(v.first_qest_mablaq, 0.0) + (v.aqsat_tedad - 1) * IFNULL(v.aqsat_mablaq, 0.0)
                  ELSE 0.0 END AS aqsat_total,
             (SELECT COUNT(a.num) FROM aqsat a WHERE a.vam_number = v.num) AS aqsat_dar_count,
             IFNULL((SELECT SUM(a.qest_amount) FROM aqsat a WHERE a.vam_number = v.num), 0.0) AS SumOfqest_amount,
             CASE WHEN v.karmozd_take_type_code = 0
                  THEN (SELECT COUNT(a.num) FROM aqsat a WHERE a.vam_number = v.num) * IFNULL(v.per_qest_karmozd, 0.0)
                  ELSE 0.0 END AS karmozd_qest_sum,
             CASE WHEN v.karmozd_take_type_code = 0
                  THEN (SELECT COUNT(a.num) FROM aqsat a WHERE a.vam_number = v.num) * IFNULL(v.per_qest_karmozd, 0.0)
                  ELSE IFNULL(v.karmozd_amount, 0.0) END AS karmozd_dar_sum
      FROM vam v) t
UNION ALL SELECT i, i, s, m, m, m, i, s, m, m, m, m, s, i, s, i, s, s, i, s, i, s, i, s, s, i, m, m, m, m, m, s
FROM typed_zero WHERE 0;

-- Overdue-instalment report: the loans of vamtotalrep; the code fills auto_count_dirkard and last_given_qest.
CREATE VIEW gh_aqsat_takhir AS
SELECT r.*, 0 AS auto_count_dirkard, '' AS last_given_qest
FROM vamtotalrep r
UNION ALL SELECT i, i, s, m, m, m, i, s, m, m, m, m, s, i, s, i, s, s, i, s, i, s, i, s, s, i, m, m, m, m, m, s, i, s
FROM typed_zero WHERE 0;

-- Loan kinds with their loans (vam_type_rep_form overwrites the sums per date range).
CREATE VIEW vam_type_rep AS
SELECT t.num, t.vam_name, IFNULL(SUM(v.vam_mablaq), 0.0) AS sum_vam_mablaq,
       IFNULL(SUM(v.karmozd_amount), 0.0) AS sum_karmozd_mablaq, COUNT(v.num) AS CountOfnum
FROM vam_type t LEFT JOIN vam v ON v.vam_type_code = t.num
GROUP BY t.num, t.vam_name
UNION ALL SELECT i, s, m, m, i FROM typed_zero WHERE 0;

-- The manual accounting documents with their totals (cyvoro1.sanad_dasti_list); resultt tells whether they balance.
CREATE VIEW sanad_dasti_list AS
SELECT s.num, s.sanad_date, s.[desc], s.sys_user, s.sum_bed_perice, s.sum_bes_perice,
       s.sum_bed_perice - s.sum_bes_perice AS diff,
       CASE WHEN s.sum_bed_perice = s.sum_bes_perice THEN 'تراز' ELSE 'عدم تراز' END AS resultt
FROM (SELECT d.num, d.sanad_date, d.[desc], d.sys_user,
             IFNULL((SELECT SUM(g.bed_perice) FROM sanad_dasti_goods g
                     WHERE g.sanad_code = d.num), 0.0) AS sum_bed_perice,
             IFNULL((SELECT SUM(g.bes_perice) FROM sanad_dasti_goods g
                     WHERE g.sanad_code = d.num), 0.0) AS sum_bes_perice
      FROM sanad_dasti d) s
UNION ALL SELECT i, s, s, s, m, m, m, s FROM typed_zero WHERE 0;
