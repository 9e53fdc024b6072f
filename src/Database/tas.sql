-- tas (MySQL, read by frmKP.6 KVP and frmKP.7 PrEP): one attendance table and the six views the program selects from.
-- Source names the view a row belongs to; the views keep the column order the program's UNIONs rely on.
CREATE TABLE IF NOT EXISTS tas_attendance (ID INT AUTO_INCREMENT PRIMARY KEY, Source VARCHAR(30), tas_patient_id VARCHAR(50), uic VARCHAR(50),
  usrid INT, sex VARCHAR(10), date_attend DATE, hfr_code VARCHAR(20), Status VARCHAR(50), kvp_category VARCHAR(50), IndicatorName VARCHAR(100),
  end_pills_date DATE) DEFAULT CHARSET = utf8mb4;

CREATE OR REPLACE VIEW view_kp_prev AS SELECT tas_patient_id, date_attend, usrid, IndicatorName FROM tas_attendance WHERE Source = 'kp_prev';
CREATE OR REPLACE VIEW view_pp_prev AS SELECT tas_patient_id, date_attend, usrid, IndicatorName FROM tas_attendance WHERE Source = 'pp_prev';
CREATE OR REPLACE VIEW view_kvp_prev AS SELECT tas_patient_id, date_attend, usrid, IndicatorName FROM tas_attendance WHERE Source = 'kvp_prev';
CREATE OR REPLACE VIEW view_prep_other AS SELECT tas_patient_id, uic, usrid, sex, date_attend, hfr_code, Status, kvp_category, IndicatorName
  FROM tas_attendance WHERE Source = 'prep_other';
CREATE OR REPLACE VIEW prep_new_and_other AS SELECT tas_patient_id, uic, usrid, sex, date_attend, hfr_code, Status, kvp_category, IndicatorName
  FROM tas_attendance WHERE Source = 'prep_new_and_other';
CREATE OR REPLACE VIEW prep_ct_with_prep_new AS SELECT tas_patient_id, uic, usrid, sex, date_attend, hfr_code, Status, kvp_category, IndicatorName, end_pills_date
  FROM tas_attendance WHERE Source = 'prep_ct_with_prep_new';

-- The login form connects as scm with the password of its MysqlPassword setting (frmSQLSever.cmdConnect_Click).
CREATE USER IF NOT EXISTS 'scm'@'localhost' IDENTIFIED BY '<MYSQL_PASSWORD>';
CREATE USER IF NOT EXISTS 'scm'@'127.0.0.1' IDENTIFIED BY '<MYSQL_PASSWORD>';
GRANT SELECT ON tas.* TO 'scm'@'localhost';
GRANT SELECT ON tas.* TO 'scm'@'127.0.0.1';
