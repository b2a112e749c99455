-- Minimal saved queries for the cyvoro helper's tests (the schema helper's main_views.sql replaces them).
CREATE VIEW customer_list AS SELECT info.num AS num, f_name, l_name, fa_name, group_code, group_name, st_account,
  IFNULL((SELECT SUM(daryaft_sum) - SUM(pardakht_sum) FROM givtake WHERE givtake.account_num = info.num), 0) AS balance,
  IFNULL((SELECT SUM(daryaft_sum) FROM givtake WHERE givtake.account_num = info.num), 0) AS daryaft_summ,
  IFNULL((SELECT SUM(pardakht_sum) FROM givtake WHERE givtake.account_num = info.num), 0) AS pardakht_summ,
  0.0 AS sum_out_chk, 0.0 AS sum_dar_chk, 0.0 AS vam_varizi_summ, p_code, mobile, [add], tel, melli_code FROM info;
CREATE VIEW vamtotalrep AS SELECT vam.num AS num, customer_account_num, customer_name, vam_mablaq, karmozd_amount, first_qest_mablaq, aqsat_tedad,
  aqsat_mablaq, karmozd_take_type_code, sarresid_inteval_days, first_saresid,
  (SELECT COUNT(num) FROM aqsat WHERE aqsat.vam_number = vam.num) AS aqsat_dar_count,
  IFNULL((SELECT SUM(qest_amount) FROM aqsat WHERE aqsat.vam_number = vam.num), 0) AS SumOfqest_amount,
  sandoq_num, sandoq_name, vam_status AS vam_st, vam_status, varizi_vam_mablaq, per_qest_mablaq,
  vam_mablaq - IFNULL((SELECT SUM(qest_amount) FROM aqsat WHERE aqsat.vam_number = vam.num), 0) AS aqsat_mandeh_sum,
  0.0 AS karmozd_dar_sum, 0.0 AS karmozd_mandeh, 0.0 AS aqsat_daryafti_pure, per_qest_karmozd FROM vam;
CREATE VIEW gh_aqsat_takhir AS SELECT * FROM vamtotalrep;
CREATE VIEW group_count AS SELECT group_register.num AS num, name_group, COUNT(info.num) AS CountOfnum
  FROM group_register LEFT JOIN info ON info.group_code = group_register.num GROUP BY group_register.num, name_group;
CREATE VIEW vam_type_rep AS SELECT vam_type.num AS num, vam_name, SUM(vam.vam_mablaq) AS sum_vam_mablaq, SUM(vam.karmozd_amount) AS sum_karmozd_mablaq,
  COUNT(vam.num) AS CountOfnum FROM vam_type LEFT JOIN vam ON vam.vam_type_code = vam_type.num GROUP BY vam_type.num, vam_name;
CREATE VIEW gh_cu_variz AS SELECT g.account_num AS num, g.[date] AS datee, g.info AS name, g.[desc] AS sharh, 0.0 AS bedehkar,
  g.daryaft_sum AS bestankar, g.sandoq_num, g.sandoq_name, g.sanad_numm, g.sanad_numm AS sanad_numm_variz,
  'واریز نقدی' AS variz_type, 0 AS tedad_rooz_dirkard_count FROM givtake g WHERE g.daryaft_sum > 0
  UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;
CREATE VIEW gh_cu_bardasht AS SELECT g.account_num AS num, g.[date] AS datee, g.info AS name, g.[desc] AS sharh, g.pardakht_sum AS bedehkar,
  0.0 AS bestankar, g.sandoq_num, g.sandoq_name, g.sanad_numm, g.sanad_numm AS sanad_numm_variz,
  'برداشت نقدی' AS variz_type, 0 AS tedad_rooz_dirkard_count FROM givtake g WHERE g.pardakht_sum > 0
  UNION ALL SELECT i, s, s, s, m, m, i, s, i, i, s, i FROM typed_zero WHERE 0;
