-- DatastoreV1 (also catalog Datastore): the tables, views and columns the program reads and writes, with the rows a first login needs.
-- Login: admin / admin123 (tblUser.Password holds the encoding frmSQLSever computes).

CREATE TABLE IF NOT EXISTS AllDataValue (URSID INT NOT NULL, ReportPeriod INT NOT NULL, POS INT NOT NULL, IndicatorID INT NOT NULL, Value DOUBLE,
  PRIMARY KEY (URSID, ReportPeriod, POS, IndicatorID));
CREATE TABLE IF NOT EXISTS tblLogRecordUser (ID INT AUTO_INCREMENT PRIMARY KEY, UserName VARCHAR(50), URSID INT, Period INT, POS INT, Operation VARCHAR(20), Uploaded TINYINT);

CREATE TABLE IF NOT EXISTS tblRegion (RegionCode VARCHAR(10) PRIMARY KEY, RegName VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblDistrict (DistrictCode VARCHAR(10) PRIMARY KEY, RegionCode VARCHAR(10), DisName VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblFacilities (URSID INT PRIMARY KEY, Region VARCHAR(100), District VARCHAR(100), Facility VARCHAR(150),
  RegionCode VARCHAR(10), DistrictCode VARCHAR(10), WardName VARCHAR(100), orgUnit VARCHAR(50), WardOrgUnit VARCHAR(50), CTCcode VARCHAR(50),
  Region_CDC VARCHAR(100), District_CDC VARCHAR(100), Facility_CDC VARCHAR(150), MC_Static_Campaign VARCHAR(50), Organ VARCHAR(100), OrganID INT,
  HFType VARCHAR(50), HFLevel VARCHAR(50), Priority INT, EditPeriod TEXT,
  CareANDTreatment TINYINT, OptionB TINYINT, PMTCT TINYINT, EID TINYINT, HTC TINYINT, Lab TINYINT, PSG TINYINT, MC TINYINT, CCS TINYINT,
  PHDP TINYINT, PEP TINYINT, KP TINYINT, PalliativeCare TINYINT, Bemonc TINYINT, PeerEducators TINYINT,
  AccreditedLab VARCHAR(5), ReportUsingCTC2DB VARCHAR(5), FacID INT, FacName VARCHAR(150));
CREATE TABLE IF NOT EXISTS tblFacilities_Wards (OrgUnit VARCHAR(50) PRIMARY KEY, WardName VARCHAR(100));

-- ReportPeriod = CONCAT(YearID, PeriodID): YearID = the last two digits of YearName; PeriodID 11-22 months,
-- 31-34 quarters, 41-42 semi-annual, 51 annual. The last 3 letters of PeriodName are the period's last month.
CREATE TABLE IF NOT EXISTS tblPeriods (PeriodID INT PRIMARY KEY, PeriodName VARCHAR(20), Quarter VARCHAR(10), SemiAnnual VARCHAR(10), Frequency VARCHAR(20));
CREATE TABLE IF NOT EXISTS tblPeriodYear (YearID INT PRIMARY KEY, YearName INT);
CREATE TABLE IF NOT EXISTS tblPeriodCohort (FollowupID INT PRIMARY KEY, FollowupMonth VARCHAR(50));

CREATE TABLE IF NOT EXISTS tblPOS_Definition (POSID INT PRIMARY KEY, Program VARCHAR(50), Report VARCHAR(100), ReportFrequency INT,
  SubPOS VARCHAR(255), ListProgram VARCHAR(50), ProgramId INT, ProgramName VARCHAR(100));
-- One row per facility and service point (POS1) of a programme (POS2, a POSID with ProgramId=1); EditPeriod lists the open ReportPeriods.
CREATE TABLE IF NOT EXISTS tblHTC_POS (URS_ID INT NOT NULL, POS1 INT NOT NULL, POS2 INT, EditPeriod TEXT, PRIMARY KEY (URS_ID, POS1));
CREATE TABLE IF NOT EXISTS tblHTCSetup_POS (ID INT PRIMARY KEY, POS_Name VARCHAR(100), FilterID INT, Report VARCHAR(100));

CREATE TABLE IF NOT EXISTS tblIndicatorDefinition (IndicatorName VARCHAR(100) PRIMARY KEY, IndicatorID INT, IndicatorDesc VARCHAR(255), POS INT,
  Program VARCHAR(50), ExportCell VARCHAR(50), IndGroup VARCHAR(100), Sex VARCHAR(10), Age VARCHAR(20), KEY (IndicatorID));
-- Written by ModVariable_Definition.CTCVariables (the CTC cross-sectional grid); read by CTCVariables and HTCVariables.
CREATE TABLE IF NOT EXISTS tblIndicatorDefinition1 (IndicatorName VARCHAR(100) PRIMARY KEY, IndicatorID INT, IndicatorDesc VARCHAR(255), POS INT,
  Program VARCHAR(50), Sex VARCHAR(10), Age VARCHAR(20));
CREATE TABLE IF NOT EXISTS tblCDCIndicators (IndicatorID INT PRIMARY KEY, IndicatorName VARCHAR(100), Quarterly TINYINT);
CREATE TABLE IF NOT EXISTS tblCDCIndicatorMapping (SNo INT PRIMARY KEY, IndicatorID INT, Status INT, POS VARCHAR(255), POS_Com VARCHAR(255), Tier VARCHAR(50),
  Positive_variables TEXT, Negative_variables TEXT, ExelSheetColumnName VARCHAR(50), DataElement VARCHAR(50), CategoryOptionCombo VARCHAR(50),
  IndicatorDescription VARCHAR(255), IndicatorName VARCHAR(100), AgeGroup VARCHAR(20), Sex VARCHAR(10), HIVStatus VARCHAR(20), POSName VARCHAR(100),
  Target_Result VARCHAR(20), Program VARCHAR(50));
CREATE TABLE IF NOT EXISTS ExcelIndicatorMapping (ID INT PRIMARY KEY);
CREATE TABLE IF NOT EXISTS tblCohortExcellMapping (POS INT NOT NULL, MapID VARCHAR(50) NOT NULL, ExcellColumnName VARCHAR(50), PRIMARY KEY (POS, MapID));
CREATE TABLE IF NOT EXISTS tblChecks (CheckNo INT PRIMARY KEY, Program VARCHAR(50), Field1 VARCHAR(100), Field2 VARCHAR(100), Comparison VARCHAR(10),
  ErrorMessage VARCHAR(255), Author VARCHAR(50), status VARCHAR(10));
CREATE TABLE IF NOT EXISTS tblDataReviewIndicators (IndicatorID INT PRIMARY KEY, Program VARCHAR(50), Description VARCHAR(255), POS VARCHAR(255),
  Positive_variables_Num TEXT, Negative_variables_Num TEXT, Positive_variables_Den TEXT, Negative_variables_Den TEXT,
  GreenColor DOUBLE, YellowColor DOUBLE, RedColor DOUBLE, SortingOrder INT, Status INT);
CREATE TABLE IF NOT EXISTS tblChart (ChartID INT PRIMARY KEY, ChartName VARCHAR(150), ChartType VARCHAR(50), ColorType VARCHAR(50), Program VARCHAR(50), Active INT);
CREATE TABLE IF NOT EXISTS tblChartDef (ChartID INT NOT NULL, SNo INT NOT NULL, ChartSeries VARCHAR(100), ChartType VARCHAR(50), POS VARCHAR(255),
  Positive_variables_Num TEXT, Negative_variables_Num TEXT, Positive_variables_Den TEXT, Negative_variables_Den TEXT, PRIMARY KEY (ChartID, SNo));
CREATE TABLE IF NOT EXISTS tblComments (URSID INT NOT NULL, ReportPeriod INT NOT NULL, IndicatorID INT NOT NULL, Comments LONGTEXT, Comments1 LONGTEXT, Data LONGTEXT,
  PRIMARY KEY (URSID, ReportPeriod, IndicatorID));
CREATE TABLE IF NOT EXISTS tblPEPFARTarget (URSID INT NOT NULL, FYear INT NOT NULL, IndicatorID INT NOT NULL, IndicatorValue DOUBLE, PRIMARY KEY (URSID, FYear, IndicatorID));
CREATE TABLE IF NOT EXISTS tblPEPFARTargetIndicator (IndicatorID INT PRIMARY KEY, Program VARCHAR(50), IndicatorName VARCHAR(100),
  IndicatorIDescription VARCHAR(255), IndicatorNameCaption VARCHAR(150));

-- Users and rights: UserAllowedTo(AccessName) is true for UserType 'administrator' or when tblUserAccess grants the AccessID.
-- RegName 'Central' (or an administrator) sees every region, else the regions of that RegName.
CREATE TABLE IF NOT EXISTS tblUser (UserName VARCHAR(50) PRIMARY KEY, Password VARCHAR(2000), Status VARCHAR(20), StaffID INT, FullName VARCHAR(100),
  UserType VARCHAR(50), RegName VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblAccessType (AccessID INT PRIMARY KEY, AccessName VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblUserAccess (UserName VARCHAR(50) NOT NULL, AccessID INT NOT NULL, PRIMARY KEY (UserName, AccessID));
-- Data entry is frozen once the latest EndDate has passed; StatusQuarter is the DATIM period (e.g. 2025Q4).
CREATE TABLE IF NOT EXISTS tblDataEntryStatus (StatusQuarter VARCHAR(10) PRIMARY KEY, EndDate DATETIME);

-- Query library: QueryText may name another stored query as {QueryID} (see ModVariables.QueryIndicator_Parameter).
CREATE TABLE IF NOT EXISTS tblQueryRef (QueryID VARCHAR(100) PRIMARY KEY, Category VARCHAR(50), ID INT, Description VARCHAR(255), QueryText LONGTEXT);

CREATE TABLE IF NOT EXISTS tblTAF (TAFID VARCHAR(20) PRIMARY KEY, StaffID INT, SignOfTraveller VARCHAR(100), SignOfTravellerDate DATETIME,
  TravellPurpose TEXT, DepatureCity VARCHAR(100), DestinationCity VARCHAR(100), DepatureDate DATETIME, ReturnDate DATETIME,
  OnTravellExplain VARCHAR(255), OnTravellAmount DOUBLE, TaxExplain VARCHAR(255), TaxAmount DOUBLE, AccommodationExplain VARCHAR(255), AccommodationAmount DOUBLE,
  PerDiemExplain VARCHAR(255), PerDiemAmount DOUBLE, OtherExplain VARCHAR(255), OtherAmount DOUBLE, Other2 VARCHAR(255), Other2Amount VARCHAR(50),
  ISName INT, DPName INT, EDName INT, ISSign VARCHAR(100), DPSign VARCHAR(100), EDSign VARCHAR(100), ISDate DATETIME, DPDate DATETIME, EDDate DATETIME,
  SitesToVisit TEXT);
CREATE TABLE IF NOT EXISTS tblTAFReport (URSID INT NOT NULL, TAFID VARCHAR(20) NOT NULL, StaffID INT, StartDate DATETIME, EndDate DATETIME, Program VARCHAR(50),
  Activity VARCHAR(255), AccompaniedBy VARCHAR(255), OtherExplain TEXT, PRIMARY KEY (URSID, TAFID));
CREATE TABLE IF NOT EXISTS tblActivity (ID INT PRIMARY KEY, Activity VARCHAR(150));
CREATE TABLE IF NOT EXISTS tblStaffContact (StaffID INT PRIMARY KEY, FullName VARCHAR(100), PrimaryPhone VARCHAR(20));
-- FineAgeID 99 holds in CreateScript the Access DDL that modCreateTable runs; CreateScript stays the last column.
CREATE TABLE IF NOT EXISTS tblSetupAgeGroup (FineAgeID INT PRIMARY KEY, AgeGroup VARCHAR(50), CreateScript TEXT);
CREATE TABLE IF NOT EXISTS tblDefaultingReason (ID INT PRIMARY KEY, ReasonDefaulting VARCHAR(100));
CREATE TABLE IF NOT EXISTS DATIM_Export (dataelementuid VARCHAR(50) NOT NULL, Period VARCHAR(10) NOT NULL, orgunituid VARCHAR(50) NOT NULL,
  categoryoptioncombouid VARCHAR(50) NOT NULL, AttributeOptionCombo VARCHAR(50) NOT NULL, Value DOUBLE,
  PRIMARY KEY (dataelementuid, Period, orgunituid, categoryoptioncombouid, AttributeOptionCombo));

-- dbo.FinalImport(@Period, @ProjectName) (frmDATIMImportFile) returns dataelementuid, Period, orgunituid, categoryoptioncombouid,
-- AttributeOptionCombo, value: AllDataValue summed per tblCDCIndicatorMapping row (DataElement, CategoryOptionCombo) and facility
-- (tblFacilities.orgUnit) for the quarter @Period (e.g. 2025Q1) of the facilities whose Organ is @ProjectName.

CREATE OR REPLACE VIEW TotalSum AS
SELECT CONCAT(y.YearName, p.PeriodID) AS OrderByQuarter, a.URSID, f.Region, f.District, f.Facility, d.Report, y.YearName AS ReportYear,
  SUM(a.Value) AS Value, CONCAT(p.PeriodName, ' ', y.YearName) AS Period, p.Frequency, i.IndGroup, i.Age, i.Sex
FROM AllDataValue a
  INNER JOIN tblFacilities f ON f.URSID = a.URSID
  INNER JOIN tblPOS_Definition d ON d.POSID = a.POS
  INNER JOIN tblPeriodYear y ON y.YearID = a.ReportPeriod DIV 100
  INNER JOIN tblPeriods p ON p.PeriodID = a.ReportPeriod MOD 100
  INNER JOIN tblIndicatorDefinition i ON i.IndicatorID = a.IndicatorID
GROUP BY y.YearName, p.PeriodID, a.URSID, f.Region, f.District, f.Facility, d.Report, p.PeriodName, p.Frequency, i.IndGroup, i.Age, i.Sex;

-- Rows a first login and the forms' reference lists need.
INSERT IGNORE INTO tblUser VALUES ('admin', '01110000101110010001110110101110100101110111001110000101110010001110110101110100101110111001110001011100100111001101',
  'Enabled', 1, 'Administrator', 'administrator', 'Central');
INSERT IGNORE INTO tblDataEntryStatus VALUES ('2025Q4', '2030-12-31 23:59:59');
INSERT IGNORE INTO tblAccessType VALUES (1, 'Can Add CTC Report'), (2, 'Can Add PMTCT Report'), (3, 'Can Add HTC Report'), (4, 'Can Add PE Report'),
  (5, 'Can Add PSG Report'), (6, 'Can Add PEP Report'), (7, 'Can Add LAB Report'), (8, 'Can Add PT Report'), (9, 'Can Add VL Report'),
  (10, 'Can Add TB Report'), (11, 'Can Add BEMONC Report'), (12, 'Can Add CCS Report'), (13, 'Can Add MC Report'), (14, 'Can Add Comments'),
  (15, 'Can Add Target'), (16, 'Can Add KVP Report'), (17, 'Can Add PrEP Report'), (18, 'Can Add HTS_SELF Report'), (19, 'Can Add Covid19');

INSERT IGNORE INTO tblRegion VALUES ('01', 'Region One'), ('02', 'Region Two');
INSERT IGNORE INTO tblDistrict VALUES ('0101', '01', 'District One A'), ('0102', '01', 'District One B'), ('0201', '02', 'District Two A');
INSERT IGNORE INTO tblFacilities (URSID, Region, District, Facility, RegionCode, DistrictCode, WardName, orgUnit, CTCcode, Organ, OrganID,
  CareANDTreatment, PMTCT, EID, HTC, Lab, PSG, MC, CCS, PHDP, PEP, KP, PalliativeCare, Bemonc, PeerEducators, FacID, FacName) VALUES
  (1001, 'Region One', 'District One A', 'Facility One', '01', '0101', 'Ward One', 'OU1001', '01010001', 'Organisation', 1, 1,1,1,1,1,1,1,1,1,1,1,1,1,1, 1001, 'Facility One'),
  (1002, 'Region One', 'District One B', 'Facility Two', '01', '0102', 'Ward Two', 'OU1002', '01020002', 'Organisation', 1, 1,1,1,1,1,1,1,1,1,1,1,1,1,1, 1002, 'Facility Two'),
  (2001, 'Region Two', 'District Two A', 'Facility Three', '02', '0201', 'Ward Three', 'OU2001', '02010001', 'Organisation', 1, 1,1,1,1,1,1,1,1,1,1,1,1,1,1, 2001, 'Facility Three');
-- The facility of the CTC2 database tests (tblconfig.HFRCode = CTCcode).
INSERT IGNORE INTO tblFacilities (URSID, Region, District, Facility, RegionCode, DistrictCode, WardName, orgUnit, CTCcode, Organ, OrganID,
  CareANDTreatment, PMTCT, EID, HTC, Lab, PSG, MC, CCS, PHDP, PEP, KP, PalliativeCare, Bemonc, PeerEducators, FacID, FacName) VALUES
  (1401, 'Region Two', 'District Two A', 'CTC2 Test Facility', '02', '0201', 'Ward Three', 'OU1401', '02011401', 'Organisation', 1, 1,1,1,1,1,1,1,1,1,1,1,1,1,1, 1401, 'CTC2 Test Facility');
-- A facility for the offline/upload/completeness tests: only the 2025 quarters are open for upload.
INSERT IGNORE INTO tblFacilities (URSID, Region, District, Facility, RegionCode, DistrictCode, WardName, orgUnit, CTCcode, Organ, OrganID, EditPeriod,
  CareANDTreatment, PMTCT, EID, HTC, Lab, PSG, MC, CCS, PHDP, PEP, KP, PalliativeCare, Bemonc, PeerEducators, FacID, FacName) VALUES
  (1911, 'Region Two', 'District Two A', 'Offline Facility', '02', '0201', 'Ward Four', 'OU1911', '02010002', 'Organisation', 1, '2531,2532,2533,2534',
   1,1,1,1,1,1,1,1,1,1,1,1,1,1, 1911, 'Offline Facility');

INSERT IGNORE INTO tblPeriodYear VALUES (24, 2024), (25, 2025), (26, 2026);
INSERT IGNORE INTO tblPeriods VALUES (11, 'Jan', 'Jan-Mar', 'SAPR', 'Monthly'), (12, 'Feb', 'Jan-Mar', 'SAPR', 'Monthly'), (13, 'Mar', 'Jan-Mar', 'SAPR', 'Monthly'),
  (14, 'Apr', 'Apr-Jun', 'APR', 'Monthly'), (15, 'May', 'Apr-Jun', 'APR', 'Monthly'), (16, 'Jun', 'Apr-Jun', 'APR', 'Monthly'),
  (17, 'Jul', 'Jul-Sep', 'APR', 'Monthly'), (18, 'Aug', 'Jul-Sep', 'APR', 'Monthly'), (19, 'Sep', 'Jul-Sep', 'APR', 'Monthly'),
  (20, 'Oct', 'Oct-Dec', 'SAPR', 'Monthly'), (21, 'Nov', 'Oct-Dec', 'SAPR', 'Monthly'), (22, 'Dec', 'Oct-Dec', 'SAPR', 'Monthly'),
  (31, 'Jan-Mar', 'Jan-Mar', 'SAPR', 'Quarterly'), (32, 'Apr-Jun', 'Apr-Jun', 'APR', 'Quarterly'), (33, 'Jul-Sep', 'Jul-Sep', 'APR', 'Quarterly'),
  (34, 'Oct-Dec', 'Oct-Dec', 'SAPR', 'Quarterly'), (41, 'Oct-Mar', 'Jan-Mar', 'SAPR', 'SemiAnnual'), (42, 'Apr-Sep', 'Jul-Sep', 'APR', 'SemiAnnual'),
  (51, 'Oct-Sep', 'Jul-Sep', 'APR', 'Annually');
INSERT IGNORE INTO tblPeriodCohort VALUES (6, '6 Months'), (12, '12 Months'), (24, '24 Months'), (103, '3 Months on ART'), (106, '6 Months on ART'), (112, '12 Months on ART');
-- The cohort follow-ups cmdCTC2 of frmCTC steps through: 32-38 aged 15 and over, 81-87 under 15.
INSERT IGNORE INTO tblPeriodCohort VALUES (32, '6 Months 15+'), (33, '12 Months 15+'), (34, '24 Months 15+'), (35, '36 Months 15+'), (36, '48 Months 15+'),
  (37, '60 Months 15+'), (38, '72 Months 15+'), (81, '6 Months <15'), (82, '12 Months <15'), (83, '24 Months <15'), (84, '36 Months <15'),
  (85, '48 Months <15'), (86, '60 Months <15'), (87, '72 Months <15');
-- The ART maturities of the SAPR/APR Retention tabs (FollowupID over 100: the POS their values are saved under, tblPOS_Definition's Retention rows).
INSERT IGNORE INTO tblPeriodCohort VALUES (103, '3 Months on ART'), (106, '6 Months on ART'), (112, '12 Months on ART');

INSERT IGNORE INTO tblPOS_Definition VALUES
  (25, 'HTS', 'HTS', 1, '20,175,176,177,178', NULL, 1, 'HTS'), (28, 'HTS_SELF', 'HTS self testing', 2, '222', NULL, 1, 'HTS_SELF'),
  (29, 'PrEP', 'PrEP', 2, '221', NULL, 1, 'PrEP'), (31, 'CTC', 'CTC quarterly', 2, '31', 'ExcelExport', 1, 'CTC'),
  (41, 'PMTCT', 'ANC', 2, '41,42,43', 'ExcelExport', 1, 'PMTCT'), (57, 'PE', 'PE', 2, '57', NULL, 1, 'PE'), (67, 'PSG', 'PSG', 2, '67', NULL, 1, 'PSG'),
  (51, 'CCS', 'CCS', 2, '51', NULL, 1, 'CCS'), (211, 'KVP', 'KVP', 2, '211', NULL, 1, 'KVP'),
  (20, 'HTS', 'HTS index testing', 1, NULL, NULL, 0, NULL), (175, 'HTS', 'HTS index testing (OPD)', 1, NULL, NULL, 0, NULL),
  (176, 'HTS', 'HTS index testing (IPD)', 1, NULL, NULL, 0, NULL), (177, 'HTS', 'HTS index testing (PMTCT)', 1, NULL, NULL, 0, NULL),
  (178, 'HTS', 'HTS index testing (Community)', 1, NULL, NULL, 0, NULL),
  (221, 'PrEP', 'PrEP general population', 2, NULL, NULL, 0, NULL), (222, 'HTS_SELF', 'HTS_SELF general population', 2, NULL, NULL, 0, NULL),
  (6, 'Cohort', 'Cohort 6 months', 2, NULL, NULL, 0, NULL), (12, 'Cohort', 'Cohort 12 months', 2, NULL, NULL, 0, NULL),
  (24, 'Cohort', 'Cohort 24 months', 2, NULL, NULL, 0, NULL), (103, 'Retention', 'Retention 3 months', 2, NULL, NULL, 0, NULL),
  (106, 'Retention', 'Retention 6 months', 2, NULL, NULL, 0, NULL), (112, 'Retention', 'Retention 12 months', 2, NULL, NULL, 0, NULL),
  (27, 'CTC', 'TPT analysis', 2, NULL, NULL, 0, NULL), (30, 'CTC', 'TX_HTN', 2, NULL, NULL, 0, NULL), (39, 'Retention', 'Retention', 2, NULL, NULL, 0, NULL),
  (40, 'Care', 'SAPR/APR care', 2, NULL, NULL, 0, NULL), (42, 'PMTCT', 'Labour and delivery', 2, NULL, NULL, 0, NULL),
  (43, 'PMTCT', 'Mother-child follow-up', 2, NULL, NULL, 0, NULL), (44, 'GBV', 'GBV', 2, NULL, NULL, 0, NULL), (54, 'LAB', 'Laboratory', 2, NULL, NULL, 0, NULL),
  (55, 'LAB', 'Proficiency testing', 2, NULL, NULL, 0, NULL), (56, 'LAB', 'Viral load', 2, NULL, NULL, 0, NULL), (60, 'BEMONC', 'BEmONC', 2, NULL, NULL, 0, NULL),
  (63, 'KP', 'KP', 2, NULL, NULL, 0, NULL), (70, 'PEP', 'PEP', 2, NULL, NULL, 0, NULL), (73, 'MC', 'Male circumcision', 2, NULL, NULL, 0, NULL),
  (74, 'Target', 'PEPFAR target', 2, NULL, NULL, 0, NULL), (75, 'Covid19', 'Covid-19 IPD', 1, NULL, 'MonthlyExport', 0, NULL),
  (76, 'Covid19', 'Covid-19 OPD', 1, NULL, 'MonthlyExport', 0, NULL), (91, 'TX_TB', 'TX_TB', 2, NULL, NULL, 0, NULL),
  (92, 'TB_PREV', 'TB_PREV', 2, NULL, NULL, 0, NULL), (93, 'CTC', 'SC_ARVDISP', 2, NULL, NULL, 0, NULL), (94, 'CTC', 'SC_CURR', 2, NULL, NULL, 0, NULL),
  (108, 'Monthly', 'Monthly report', 1, NULL, 'MonthlyExport', 0, NULL), (109, 'EAC', 'EAC', 1, NULL, NULL, 0, NULL),
  (212, 'TB', 'UHURU TB', 2, NULL, NULL, 0, NULL);

INSERT IGNORE INTO tblHTC_POS (URS_ID, POS1, POS2) SELECT f.URSID, h.POS1, h.POS2 FROM tblFacilities f,
  (SELECT 31 AS POS1, 31 AS POS2 UNION SELECT 41, 41 UNION SELECT 20, 25 UNION SELECT 57, 57 UNION SELECT 67, 67 UNION SELECT 51, 51
   UNION SELECT 211, 211 UNION SELECT 221, 29 UNION SELECT 222, 28) h;
INSERT IGNORE INTO tblHTC_POS (URS_ID, POS1, POS2) SELECT f.URSID, h.POS1, h.POS1 FROM tblFacilities f,
  (SELECT 73 AS POS1 UNION SELECT 75 UNION SELECT 108 UNION SELECT 109 UNION SELECT 212) h;
-- Open every seeded period for data entry and upload.
UPDATE tblHTC_POS SET EditPeriod = (SELECT GROUP_CONCAT(CONCAT(YearID, PeriodID)) FROM tblPeriods, tblPeriodYear) WHERE EditPeriod IS NULL;
UPDATE tblFacilities SET EditPeriod = (SELECT GROUP_CONCAT(CONCAT(YearID, PeriodID)) FROM tblPeriods, tblPeriodYear) WHERE EditPeriod IS NULL;
INSERT IGNORE INTO tblDefaultingReason VALUES (1, 'Moved away'), (2, 'Felt better');
-- Age groups copied into each CTC2 file by modCreateTable (all columns but CreateScript); row 99 holds the Access DDL it runs first.
INSERT IGNORE INTO tblSetupAgeGroup VALUES (1, '<1', NULL), (2, '1-4', NULL), (3, '5-9', NULL), (4, '10-14', NULL), (5, '15-19', NULL), (6, '20-24', NULL),
  (7, '25-29', NULL), (8, '30-34', NULL), (9, '35-39', NULL), (10, '40-44', NULL), (11, '45-49', NULL), (12, '50+', NULL),
  (99, 'Script', 'CREATE TABLE tblSetupAgeGroup (FineAgeID INTEGER, AgeGroup TEXT(50))');
-- Trip report activities and the staff an SMS to the group goes to (no form maintains either).
INSERT IGNORE INTO tblActivity VALUES (1, 'Supportive supervision'), (2, 'Data quality assessment'), (3, 'Mentorship');
INSERT IGNORE INTO tblStaffContact VALUES (1, 'Administrator', '+255700000001'), (2, 'Programme Officer', '+255700000002');
-- PEPFAR target indicators and their disaggregates (frmTarget; no form maintains them).
INSERT IGNORE INTO tblPEPFARTargetIndicator VALUES (7401, 'CTC', 'TX_CURR', 'TX_CURR <15', 'TX_CURR'), (7402, 'CTC', 'TX_CURR', 'TX_CURR 15+', 'TX_CURR'),
  (7411, 'HTS', 'HTS_TST', 'HTS_TST positive', 'HTS_TST');

-- Reference rows of the analysis jobs (no form maintains them). They name indicators of the shipped forms by the box names that
-- "Register indicator definitions" (Settings, job 70) writes to tblIndicatorDefinition; register them before running the jobs.
-- CTC form, SAPR/APR Care tab (POS 40, quarters): data review slides, CDC site report (Status 1), DATIM import file (FinalImport).
INSERT IGNORE INTO tblDataReviewIndicators VALUES (401, 'Care and Treatment', 'Newly enrolled in care started on ART (25-49)', '40',
  '''M25to49_NewART'',''F25to49_NewART''', '''''', '''M25to49_NewCare'',''F25to49_NewCare''', '''''', 90, 70, 0, 1, 1);
INSERT IGNORE INTO tblCDCIndicators VALUES (1, 'TX_NEW', 1);
-- PMTCT form, ANC tab (POS 41, months): DATIM extract (Status = the POS chosen), DATIM XML (IndicatorID 100), and the Excel
-- report's cells on the ANC sheet (ExportCell of the two boxes' definitions; the registration fills in the rest and keeps it).
INSERT IGNORE INTO tblCDCIndicatorMapping (SNo, IndicatorID, Status, POS, POS_Com, Tier, Positive_variables, Negative_variables, ExelSheetColumnName,
  DataElement, CategoryOptionCombo, IndicatorDescription, IndicatorName, AgeGroup, Sex, HIVStatus, POSName, Target_Result, Program) VALUES
  (1, 1, 1, '40', '40', '1', '''M25to49_NewART'',''F25to49_NewART''', '''''', 'F', 'TXNEW2549de', 'TXNEW2549co', 'TX_NEW 25-49', 'TX_NEW', '25-49', NULL,
   'Positive', 'CTC', 'Result', 'CTC'),
  (2, 100, 41, '41', '41', '1', '''ANC2a_U20'',''ANC2a_G20''', '''''', 'G', 'ANC12WKde', 'ANC12WKco', 'ANC before 12 weeks', 'PMTCT_ANC', NULL, 'F',
   NULL, 'ANC', 'Result', 'PMTCT');
INSERT IGNORE INTO tblIndicatorDefinition (IndicatorName, IndicatorID, POS, Program, ExportCell) VALUES ('ANC2a_U20', 1004, 41, 'PMTCT', 'C5'),
  ('ANC2a_G20', 1005, 41, 'PMTCT', 'C6');
-- Covid-19 form (POS 75 IPD, 76 OPD; no registration routine covers it): the Covid-19 report's cells on the Covid_ARPA sheet,
-- oxygen and isolation (Y/N), admissions and deaths to date (the report sums the new ones).
INSERT IGNORE INTO tblIndicatorDefinition (IndicatorName, IndicatorID, IndicatorDesc, POS, Program, ExportCell) VALUES
  ('Covid19_Oxygen_IPD', 21901, 'IPD oxygen', 75, 'Covid19', 'G'), ('Covid19_Isolation_IPD', 21902, 'IPD isolation', 75, 'Covid19', 'H'),
  ('Covid19_Admissions_IPD', 21907, 'IPD admissions to date', 75, 'Covid19', 'I'), ('Covid19_Deaths_IPD', 21908, 'IPD deaths to date', 75, 'Covid19', 'J'),
  ('Covid19_Oxygen_OPD', 21901, 'OPD oxygen', 76, 'Covid19', 'K'), ('Covid19_Isolation_OPD', 21902, 'OPD isolation', 76, 'Covid19', 'L'),
  ('Covid19_Admissions_OPD', 21907, 'OPD admissions to date', 76, 'Covid19', 'M'), ('Covid19_Deaths_OPD', 21908, 'OPD deaths to date', 76, 'Covid19', 'N');
-- The sites' names in the CDC template, and the projects frmDATIMImportFile offers (the CTC2, offline and narrative tests keep Organisation).
UPDATE tblFacilities SET Region_CDC = Region, District_CDC = District, Facility_CDC = CONCAT(Facility, ' (CDC)'), Organ = 'USAID PnP', OrganID = 2
  WHERE URSID IN (1001, 1002);
UPDATE tblFacilities SET Region_CDC = Region, District_CDC = District, Facility_CDC = CONCAT(Facility, ' (CDC)'), Organ = 'CDC AFYA HATUA', OrganID = 3
  WHERE URSID = 2001;

-- Stored queries of the pivot jobs (ModPivot): the wizard's lists replace " & ReportingPeriod & ", " & POSID & ", " & Facilities & ",
-- (" & Variables & ") and " & IndicatorGroup & ". MainPivotData / NewPivotData: one row per AllDataValue row with the names the pivots use.
INSERT IGNORE INTO tblQueryRef (QueryID, Category, ID, Description, QueryText) VALUES
('MainPivotData', 'Pivot', 1, 'Indicator values with facility, report and period names',
 'SELECT p.Frequency, p.SemiAnnual, p.PeriodName, CONCAT(p.PeriodName, '' '', p.YearName) AS Period, p.Quarter, p.YearName, d.Report, d.Program, f.Organ, f.Region, f.District, f.Facility, i.IndGroup, a.Value FROM AllDataValue a INNER JOIN tblFacilities f ON f.URSID = a.URSID INNER JOIN tblPOS_Definition d ON d.POSID = a.POS INNER JOIN tblIndicatorDefinition i ON i.IndicatorID = a.IndicatorID INNER JOIN (SELECT CONCAT(YearID, PeriodID) AS ReportPeriodID, YearName, PeriodName, Quarter, SemiAnnual, Frequency FROM tblPeriods, tblPeriodYear) AS p ON p.ReportPeriodID = a.ReportPeriod WHERE a.ReportPeriod IN (" & ReportingPeriod & ") AND a.POS IN (" & POSID & ") AND a.URSID IN (" & Facilities & ")'),
('Facility_MainPivotQuery', 'Pivot', 2, 'Indicator pivot by facility',
 'SELECT Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, Facility, District, Region, IndGroup, SUM(Value) AS Value FROM ({MainPivotData}) AS A GROUP BY Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, Facility, District, Region, IndGroup'),
('District_MainPivotQuery', 'Pivot', 3, 'Indicator pivot by district',
 'SELECT Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, District AS Facility, District, Region, IndGroup, SUM(Value) AS Value FROM ({MainPivotData}) AS A GROUP BY Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, District, Region, IndGroup'),
('Region_MainPivotQuery', 'Pivot', 4, 'Indicator pivot by region',
 'SELECT Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, Region AS Facility, Region AS District, Region, IndGroup, SUM(Value) AS Value FROM ({MainPivotData}) AS A GROUP BY Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, Region, IndGroup'),
('VELTETEC_MainPivotQuery', 'Pivot', 5, 'Indicator pivot by organisation',
 'SELECT Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, Organ AS Facility, Organ AS District, Organ AS Region, IndGroup, SUM(Value) AS Value FROM ({MainPivotData}) AS A GROUP BY Frequency, SemiAnnual, PeriodName, Period, Quarter, YearName, Report, Program, Organ, IndGroup'),
('NewPivotData', 'Pivot', 6, 'Variable values of the chosen indicator groups by fiscal-year period',
 'SELECT f.Organ AS ProjectName, f.URSID, f.RegionCode, f.DistrictCode, i.IndGroup, CONCAT(''FY'', IIF(p.Quarter = ''Oct-Dec'', p.YearName + 1, p.YearName), '' '', p.PeriodName) AS FYQuarter, a.Value FROM AllDataValue a INNER JOIN tblFacilities f ON f.URSID = a.URSID INNER JOIN tblIndicatorDefinition i ON i.IndicatorID = a.IndicatorID INNER JOIN (SELECT CONCAT(YearID, PeriodID) AS ReportPeriodID, YearName, PeriodName, Quarter FROM tblPeriods, tblPeriodYear) AS p ON p.ReportPeriodID = a.ReportPeriod WHERE a.ReportPeriod IN (" & ReportingPeriod & ") AND a.IndicatorID IN (" & Variables & ") AND i.IndGroup IN (SELECT IndicatorName FROM tblCDCIndicators WHERE IndicatorID IN (" & IndicatorGroup & "))'),
('Facility_MainNewPivotQuery', 'Pivot', 7, 'New pivot of the chosen facilities',
 'SELECT ProjectName, IndGroup, FYQuarter, SUM(Value) AS Value FROM ({NewPivotData}) AS A WHERE URSID IN (" & Facilities & ") GROUP BY ProjectName, IndGroup, FYQuarter'),
('District_MainNewPivotQuery', 'Pivot', 8, 'New pivot of the chosen districts',
 'SELECT ProjectName, IndGroup, FYQuarter, SUM(Value) AS Value FROM ({NewPivotData}) AS A WHERE DistrictCode IN (" & Facilities & ") GROUP BY ProjectName, IndGroup, FYQuarter'),
('Region_MainNewPivotQuery', 'Pivot', 9, 'New pivot of the chosen regions',
 'SELECT ProjectName, IndGroup, FYQuarter, SUM(Value) AS Value FROM ({NewPivotData}) AS A WHERE RegionCode IN (" & Facilities & ") GROUP BY ProjectName, IndGroup, FYQuarter'),
('VELTETEC_MainNewPivotQuery', 'Pivot', 10, 'New pivot of the organisation', '{Facility_MainNewPivotQuery}'),
('IndicatorPivot', 'Pivot', 11, 'New pivot of live data', '{Facility_MainNewPivotQuery}');

-- Stored queries of the CTC2 imports and the CTC2 analysis (Jet SQL run on the CTC2 file through ADODB): the callers replace
-- " & EndDate & ", " & StartDate & " and " & POS & " (frmKP: \" & EndDate & \"), and the form importing HTS reads tblExportHTC as tblCT.
-- The analysis (frmCTC2DB) offers a category's rows with ID 1; it builds NET_LOSS (TX_ML) and NET_GAIN (TX_RTT) itself (Main.vb).
-- frmAPR rewrites every 50Plus in TX_CURR_MMD_Aggregate's text to GT50, so that query builds the MMD boxes' 50Plus from two parts.
-- HTS: every test counts in its TST2_ (HTS_SELF: ResultReturned) box, a positive one also in its POS2_ (HIVPositive) box.
INSERT IGNORE INTO tblQueryRef (QueryID, Category, ID, Description, QueryText) VALUES
('TX_CURR', 'TX_CURR', 1, 'On ART at the end date: last visit within 90 days, no status by then',
 'SELECT PatientID, Sex, Age, SexID & IIf(Age<1,''LT1'',IIf(Age<5,''1to4'',IIf(Age>=65,''65Plus'',(Int(Age/5)*5) & ''to'' & (Int(Age/5)*5+4)))) AS AgeGroup_65Plus, SexID & IIf(Age<1,''LT1'',IIf(Age<5,''1to4'',IIf(Age>=50,''50Plus'',(Int(Age/5)*5) & ''to'' & (Int(Age/5)*5+4)))) AS AgeGroup_50Plus, LastVisitDate, SexID FROM (SELECT A.PatientID, P.Sex, IIf(P.Sex=''Male'',''M'',''F'') AS SexID, DateDiff(''yyyy'',P.DateOfBirth,#" & EndDate & "#)+Int(Format(#" & EndDate & "#,''mmdd'')<Format(P.DateOfBirth,''mmdd'')) AS Age, A.LastVisitDate FROM tblPatients AS P INNER JOIN (SELECT PatientID, Max(VisitDate) AS LastVisitDate FROM tblVisits WHERE VisitDate<=#" & EndDate & "# AND ARVStatusCode Not In (1,5) GROUP BY PatientID) AS A ON P.PatientID=A.PatientID WHERE A.LastVisitDate>DateAdd(''d'',-90,#" & EndDate & "#) AND A.PatientID Not In (SELECT PatientID FROM tblStatus WHERE StatusDate<=#" & EndDate & "#)) AS T'),
('DateFirstART', 'TX_CURR', 1, 'ART start date (here or at another clinic) and transfer-in flag',
 'SELECT F.PatientID, IIf(O.DateStartARTAtAnotherClinic<F.FirstVisit,O.DateStartARTAtAnotherClinic,F.FirstVisit) AS DateStartART, IIf(O.DateStartARTAtAnotherClinic<F.FirstVisit,''Yes'',''No'') AS TI, F.FirstVisit AS FirstARVAtThisFacility FROM (SELECT PatientID, Min(VisitDate) AS FirstVisit FROM tblVisits WHERE VisitDate<=#" & EndDate & "# AND ARVStatusCode Not In (1,5) GROUP BY PatientID) AS F LEFT JOIN tblStartARTanotherClinic AS O ON F.PatientID=O.PatientID'),
('Status_EndMonth', 'TX_CURR', 1, 'Latest status of each patient by the end date',
 'SELECT S.PatientID, S.Status FROM tblStatus AS S INNER JOIN (SELECT PatientID, Max(StatusDate) AS LastDate FROM tblStatus WHERE StatusDate<=#" & EndDate & "# GROUP BY PatientID) AS L ON S.PatientID=L.PatientID AND S.StatusDate=L.LastDate'),
('TX_CURR_MMD_Aggregate', 'TX_CURR', 1, 'TX_CURR, multi-month dispensing and TX_NEW by age group',
 'SELECT AgeGroup, Count(PatientID) AS Total FROM (SELECT PatientID, ''TX_CURR_'' & AgeGroup_65Plus AS AgeGroup FROM ({TX_CURR}) AS C UNION ALL SELECT C.PatientID, IIf(V.NumDaysDispensed>=180,''MMD6_'',IIf(V.NumDaysDispensed>=90,''MMD35_'',''MMD3_'')) & IIf(C.Age>=50,C.SexID & ''50'' & ''Plus'',C.AgeGroup_50Plus) FROM ({TX_CURR}) AS C INNER JOIN tblVisits AS V ON C.PatientID=V.PatientID AND C.LastVisitDate=V.VisitDate UNION ALL SELECT C.PatientID, ''TX_NEW_'' & C.AgeGroup_65Plus FROM ({TX_CURR}) AS C INNER JOIN ({DateFirstART}) AS F ON C.PatientID=F.PatientID WHERE F.DateStartART>=#" & StartDate & "# AND F.TI=''No'') AS U GROUP BY AgeGroup'),
('BP_Aggregate', 'TX_CURR', 1, 'TX_CURR aged 15+ screened for hypertension by age group',
 'SELECT AgeGroup, Count(PatientID) AS Total FROM (SELECT PatientID, ''Den_TX_HIV_HTN_'' & AgeGroup_65Plus AS AgeGroup FROM ({TX_CURR}) AS C WHERE Age>=15) AS B GROUP BY AgeGroup'),
('TX_CURR_TPT_Aggregate', 'TX_CURR', 1, 'TB preventive therapy started and completed by age group',
 'SELECT AgeGroup1, Count(PatientID) AS Total FROM (SELECT PatientID, ''CumIPTStart_'' & AgeGroup_50Plus AS AgeGroup1 FROM ({TX_CURR}) AS C WHERE PatientID In (SELECT PatientID FROM tblVisits WHERE TBRXIPTID In (''START IPT'',''START INH'',''START 3HP'') AND VisitDate<=#" & EndDate & "#) UNION ALL SELECT PatientID, ''IPTStart_'' & AgeGroup_50Plus FROM ({TX_CURR}) AS C WHERE PatientID In (SELECT PatientID FROM tblVisits WHERE TBRXIPTID In (''START IPT'',''START INH'',''START 3HP'') AND VisitDate>=#" & StartDate & "# AND VisitDate<=#" & EndDate & "#) UNION ALL SELECT PatientID, ''CumIPTComplete_'' & AgeGroup_50Plus FROM ({TX_CURR}) AS C WHERE PatientID In (SELECT PatientID FROM tblVisits WHERE TBRXIPTID=''CPLT IPT'' AND VisitDate<=#" & EndDate & "#)) AS U GROUP BY AgeGroup1'),
('VL_Last', 'VL', 1, 'Last viral load of the last 12 months of each TX_CURR patient',
 'SELECT C.PatientID, C.AgeGroup_50Plus, T.TestDate, T.ResultNumeric, V.NowPregnant FROM (({TX_CURR}) AS C INNER JOIN tblTests AS T ON C.PatientID=T.PatientID) INNER JOIN tblVisits AS V ON C.PatientID=V.PatientID AND C.LastVisitDate=V.VisitDate WHERE T.TestTypeID=''HVL'' AND T.TestDate>DateAdd(''m'',-12,#" & EndDate & "#) AND T.TestDate=(SELECT Max(TestDate) FROM tblTests WHERE PatientID=C.PatientID AND TestTypeID=''HVL'' AND TestDate<=#" & EndDate & "#)'),
('ViralLoadTestingTotal_Aggregate', 'VL', 1, 'Viral load tested and suppressed by age group',
 'SELECT AgeGroup, Count(PatientID) AS Total FROM (SELECT PatientID, ''TVT'' & AgeGroup_50Plus AS AgeGroup FROM ({VL_Last}) AS B UNION ALL SELECT PatientID, ''TVS'' & AgeGroup_50Plus FROM ({VL_Last}) AS B WHERE ResultNumeric<1000) AS U GROUP BY AgeGroup'),
('ViralLoadTestingTotal_Pregnant_Aggregate', 'VL', 1, 'Viral load tested, pregnant',
 'SELECT ''TVTFPreg'' AS AgeGroup, Count(PatientID) AS Total FROM ({VL_Last}) AS B WHERE NowPregnant=''Yes'''),
('ViralLoadTestingTotal_BFeed_Aggregate', 'VL', 1, 'Viral load tested, breastfeeding',
 'SELECT ''TVTFBFeed'' AS AgeGroup, Count(PatientID) AS Total FROM ({VL_Last}) AS B WHERE NowPregnant=''Breastfeeding'''),
('ViralLoad_Aggregate', 'VL', 1, 'Viral load eligible, tested and suppressed in the period by age group',
 'SELECT AgeGroup2, Count(PatientID) AS Total FROM (SELECT C.PatientID, ''HVL_Eligible_'' & C.AgeGroup_50Plus AS AgeGroup2 FROM ({TX_CURR}) AS C INNER JOIN ({DateFirstART}) AS F ON C.PatientID=F.PatientID WHERE F.DateStartART<=DateAdd(''m'',-6,#" & EndDate & "#) UNION ALL SELECT PatientID, ''HVL_Test_'' & AgeGroup_50Plus FROM ({VL_Last}) AS B WHERE TestDate>=#" & StartDate & "# UNION ALL SELECT PatientID, ''HVL_Suppressed_'' & AgeGroup_50Plus FROM ({VL_Last}) AS B WHERE TestDate>=#" & StartDate & "# AND ResultNumeric<1000) AS U GROUP BY AgeGroup2'),
('CD4Test_Final', 'TX_RTT', 1, 'CD4 results of the period',
 'SELECT PatientID, ResultNumeric AS HVLResults, IIf(ResultNumeric<200,''_CD4L200'',''_CD4G200'') AS AgeCat FROM tblTests WHERE TestTypeID=''CD4'' AND TestDate>=#" & StartDate & "# AND TestDate<=#" & EndDate & "#'),
('IIT', 'TX_RTT', 1, 'Months of interruption before the last visit',
 'SELECT PatientID, M AS TX_Interuption_Months, IIf(M<3,''TX_RTT_LT3'',IIf(M<6,''TX_RTT_LT3to5'',''TX_RTT_6Plus'')) AS IndicatorName FROM (SELECT L.PatientID, DateDiff(''m'',Max(V.VisitDate),L.LastVisit) AS M FROM (SELECT PatientID, Max(VisitDate) AS LastVisit FROM tblVisits WHERE VisitDate<=#" & EndDate & "# GROUP BY PatientID) AS L INNER JOIN tblVisits AS V ON L.PatientID=V.PatientID WHERE V.VisitDate<L.LastVisit GROUP BY L.PatientID, L.LastVisit) AS G'),
('HTS_Testing_Report', 'HTS', 2, 'HTS index testing by age group (frmHTC CTC2 DB; tblExportHTC is read as tblCT)',
 'SELECT AgeGroup, Count(PatientID) AS Total FROM (SELECT PatientID, ''TST2_'' & IIf(Sex=''Male'',''M'',''F'') & IIf(Age<1,''L1'',IIf(Age<5,''1TO4'',IIf(Age>=50,''50PLUS'',(Int(Age/5)*5) & ''TO'' & (Int(Age/5)*5+4)))) AS AgeGroup FROM tblExportHTC WHERE TestDate>=#" & StartDate & "# AND TestDate<=#" & EndDate & "# AND POS=''" & POS & "'' UNION ALL SELECT PatientID, ''POS2_'' & IIf(Sex=''Male'',''M'',''F'') & IIf(Age<1,''L1'',IIf(Age<5,''1TO4'',IIf(Age>=50,''50PLUS'',(Int(Age/5)*5) & ''TO'' & (Int(Age/5)*5+4)))) FROM tblExportHTC WHERE TestDate>=#" & StartDate & "# AND TestDate<=#" & EndDate & "# AND POS=''" & POS & "'' AND Result=''Positive'') AS A GROUP BY AgeGroup'),
('HTS_SELF_Test_Report', 'HTS', 2, 'HTS self-testing by age group (frmKP HTS_SELF CTC2 DB)',
 'SELECT AgeGroup, Count(PatientID) AS Total FROM (SELECT PatientID, ''HTS_SELF_Self_ResultReturned_Un_Assisted_'' & IIf(Sex=''Male'',''M'',''F'') & IIf(Age>=50,''50Plus'',(Int(Age/5)*5) & ''to'' & (Int(Age/5)*5+4)) AS AgeGroup FROM tblExportHTC WHERE TestDate>=#\\" & StartDate & \\"# AND TestDate<=#\\" & EndDate & \\"# AND POS=''\\" & POS & \\"'' UNION ALL SELECT PatientID, ''HTS_SELF_Self_HIVPositive_Un_Assisted_'' & IIf(Sex=''Male'',''M'',''F'') & IIf(Age>=50,''50Plus'',(Int(Age/5)*5) & ''to'' & (Int(Age/5)*5+4)) FROM tblExportHTC WHERE TestDate>=#\\" & StartDate & \\"# AND TestDate<=#\\" & EndDate & \\"# AND POS=''\\" & POS & \\"'' AND Result=''Positive'') AS A GROUP BY AgeGroup'),
('NET_LOSS', 'TX_ML', 1, 'TX_CURR of the previous window no longer in TX_CURR, by reason (Main.NET_LOSS)', '" & NET_LOSS1 & "'),
('NET_GAIN', 'TX_RTT', 1, 'Patients back in TX_CURR, by reason (Main.NET_GAIN)', '" & NET_GAIN1 & "');

-- dbo.FinalImport as the SQL Server stand-in calls it (CALL FinalImport(@Period, @ProjectName), then reads the temporary table FinalImport).
-- @Period '2025Q1' is quarter PeriodID 31 of YearName 2025; a mapping row adds the values of its Positive_variables and subtracts those
-- of its Negative_variables (quoted names) at its POS list; the attribute option combo is DATIM's default.
DROP PROCEDURE IF EXISTS FinalImport;
DELIMITER //
CREATE PROCEDURE FinalImport(IN pPeriod VARCHAR(10), IN pProjectName VARCHAR(100))
BEGIN
  DROP TEMPORARY TABLE IF EXISTS FinalImport;
  CREATE TEMPORARY TABLE FinalImport AS
  SELECT m.DataElement AS dataelementuid, pPeriod AS Period, f.orgUnit AS orgunituid, m.CategoryOptionCombo AS categoryoptioncombouid,
    'HllvX50cXC0' AS AttributeOptionCombo,
    SUM(IF(LOCATE(CONCAT('''', i.IndicatorName, ''''), m.Positive_variables) > 0, a.Value, -a.Value)) AS value
  FROM AllDataValue a
    INNER JOIN tblFacilities f ON f.URSID = a.URSID
    INNER JOIN tblIndicatorDefinition i ON i.IndicatorID = a.IndicatorID
    INNER JOIN tblPeriodYear y ON a.ReportPeriod = y.YearID * 100 + 30 + RIGHT(pPeriod, 1)
    INNER JOIN tblCDCIndicatorMapping m ON FIND_IN_SET(a.POS, REPLACE(m.POS, ' ', '')) > 0
      AND (LOCATE(CONCAT('''', i.IndicatorName, ''''), m.Positive_variables) > 0 OR LOCATE(CONCAT('''', i.IndicatorName, ''''), m.Negative_variables) > 0)
  WHERE f.Organ = pProjectName AND y.YearName = LEFT(pPeriod, 4) AND m.DataElement IS NOT NULL
  GROUP BY m.DataElement, f.orgUnit, m.CategoryOptionCombo;
END //
DELIMITER ;
