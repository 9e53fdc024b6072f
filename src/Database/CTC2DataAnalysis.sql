-- CTC2DataAnalysis (MariaDB): patient-level copies of the CTC2 tables (frmCTC2DB.RunTblStartARTAnother
-- bulk copy maps columns by name and stamps FormNumber; Delete1 removes by HFRCode), the HVL case
-- columns of tblPatients (frmLab), patient tracing (frmTracking) and its outcome list (defaulting reasons are in DatastoreV1).

CREATE TABLE IF NOT EXISTS tblPatients (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), DateOfBirth DATETIME, Sex VARCHAR(10),
  DateOfDeath DATETIME, DateFirstPositiveHIVTest DATETIME, PriorExposure VARCHAR(50), MaritalStatus VARCHAR(50),
  ReferredFromID VARCHAR(50), TransferInID VARCHAR(50), DateReadyStartART DATETIME,
  HVLPregBreast VARCHAR(20), HVLTestIndication VARCHAR(20), HVLResult VARCHAR(50), HVLResultDate DATETIME,
  KEY (FormNumber, PatientID));

CREATE TABLE IF NOT EXISTS tblVisits (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), VisitDate DATETIME, Weight DOUBLE, NowPregnant VARCHAR(10),
  FamilyPlanningID VARCHAR(50), TBScreeningID VARCHAR(50), TBRXIPTID VARCHAR(50), ARVStatusCode INT, ARVCode VARCHAR(50),
  NumDaysDispensed INT, NutritionalStatusID VARCHAR(50), NutritionalSupplementID VARCHAR(50), TheHeight DOUBLE,
  WHOStage VARCHAR(50), FunctionalStatusCode VARCHAR(50), ARVAdherenceCode VARCHAR(50), VisitTypeCode VARCHAR(50),
  LocationFacilityCode VARCHAR(50), AntiTBStartDate DATETIME, ClientCategory VARCHAR(50), Complications VARCHAR(255),
  EligibilityReasonCode VARCHAR(50), HepatitisScreening VARCHAR(50), NoDaysIPTDrugsDispensed INT, RefillVisitType VARCHAR(50),
  RelevantCoMedication VARCHAR(255), SubVisitTypeCode VARCHAR(50), TBScreeningIDSameDayScreening VARCHAR(50),
  KEY (PatientID, VisitDate));

CREATE TABLE IF NOT EXISTS tblStatus (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), StatusDate DATETIME, Status VARCHAR(50), KEY (PatientID));

CREATE TABLE IF NOT EXISTS tblTests (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), TestTypeID VARCHAR(20), TestDate DATETIME, ResultDate DATETIME,
  ResultNumeric DOUBLE, ResultReturnDate DATETIME, DateInitiatedEAC DATETIME, DateHVLTestAfterEAC DATETIME,
  ResultNotes VARCHAR(255), DateCompletedEAC DATETIME);

CREATE TABLE IF NOT EXISTS tblStartARTanotherClinic (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), DateStartARTAtAnotherClinic DATETIME, Weight DOUBLE, CD4 DOUBLE,
  CD4Percent DOUBLE, WHOStage VARCHAR(50), FunctionalStatusCode VARCHAR(50), TLC DOUBLE, EligibilityReasonCode VARCHAR(50),
  ARVCode VARCHAR(50), ClientCategory VARCHAR(50), HVL DOUBLE, HVLDate DATETIME, TBRXIPTID VARCHAR(50),
  TBRXIPTIDStatusDate DATETIME, NoDaysIPTDrugsDispensed INT);

CREATE TABLE IF NOT EXISTS tblAppointments (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), DateOfAppointment DATETIME, DateAppointmentGiven DATETIME,
  Cancelled TINYINT, KEY (PatientID, DateOfAppointment));

CREATE TABLE IF NOT EXISTS tblARVAdherenceReasons (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), VisitDate DATETIME, ARVAdherenceReasonCode VARCHAR(50));
CREATE TABLE IF NOT EXISTS tblARVReasons (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), VisitDate DATETIME, ARVReasonCode INT);
CREATE TABLE IF NOT EXISTS tblEducation (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), VisitDate DATETIME, TopicID VARCHAR(50), Comments VARCHAR(255));
CREATE TABLE IF NOT EXISTS tblEligibility (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), EligibilityReasonCode VARCHAR(50));
CREATE TABLE IF NOT EXISTS tblExposedInfants (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), ExposedInfantID VARCHAR(30), MotherPatientID VARCHAR(30), Sex VARCHAR(10),
  DateOfBirth DATETIME, InfantStatusCode VARCHAR(50), InfantStatusDate DATETIME, ChildPatientID VARCHAR(30), DateOfDeath DATETIME);
CREATE TABLE IF NOT EXISTS tblExposedInfantMedication (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), ExposedInfantID VARCHAR(30), VisitDate DATETIME, Medication VARCHAR(100), NumDaysDispensed INT);
CREATE TABLE IF NOT EXISTS tblExposedInfantProblems (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), ExposedInfantID VARCHAR(30), VisitDate DATETIME, ProblemAcronym VARCHAR(50));
CREATE TABLE IF NOT EXISTS tblExposedInfantTests (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), ExposedInfantID VARCHAR(30), TestDate DATETIME, HIVTestTypeID VARCHAR(50),
  TestResultID VARCHAR(50), DateResultsObtained DATETIME, DateResultsGiven DATETIME);
CREATE TABLE IF NOT EXISTS tblExposedInfantVisits (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), ExposedInfantID VARCHAR(30), VisitDate DATETIME, VisitTypeCode VARCHAR(50),
  Weight DOUBLE, FeedingPracticeID VARCHAR(50), LocationFacilityCode VARCHAR(50));
CREATE TABLE IF NOT EXISTS tblProblems (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), VisitDate DATETIME, ProblemAcronym VARCHAR(50));
CREATE TABLE IF NOT EXISTS tblOtherMedication (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), VisitDate DATETIME, Medication VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblPregnancies (
  FormNumber VARCHAR(20), HFRCode VARCHAR(20), PatientID VARCHAR(30), DueDate DATETIME, Notes VARCHAR(255), ANCnumber VARCHAR(50),
  DateOfBirth DATETIME, PregnancyOutcomeID VARCHAR(50), NumberLiveBorn INT, BirthLocation VARCHAR(100), LDProphylaxisARVCode VARCHAR(50));

-- Emptied by frmCTC2DB.cmdDelete only.
CREATE TABLE IF NOT EXISTS tblFamilyInfo (FormNumber VARCHAR(20), HFRCode VARCHAR(20));
CREATE TABLE IF NOT EXISTS tblPatientClassifications (FormNumber VARCHAR(20), HFRCode VARCHAR(20));
CREATE TABLE IF NOT EXISTS tblReferralsTo (FormNumber VARCHAR(20), HFRCode VARCHAR(20));
CREATE TABLE IF NOT EXISTS tblAIDSdefiningEvents (FormNumber VARCHAR(20), HFRCode VARCHAR(20));
CREATE TABLE IF NOT EXISTS tblExportHTC (FormNumber VARCHAR(20), HFRCode VARCHAR(20));

-- Patient tracing: one record per patient and reporting month (ModTracking).
CREATE TABLE IF NOT EXISTS tblTracing (
  FacilityID VARCHAR(20), ReportYear VARCHAR(10) NOT NULL, ReportMonth VARCHAR(20) NOT NULL, PatientID VARCHAR(30) NOT NULL,
  LastVisitDate DATETIME, LastStatus VARCHAR(50), TracingDate DATETIME, TracingOutcomeID INT, CauseOfDeath VARCHAR(255),
  ReasonDefaultingID INT, PRIMARY KEY (PatientID, ReportYear, ReportMonth));

CREATE TABLE IF NOT EXISTS tblTracingOutcome (ID INT NOT NULL PRIMARY KEY, TracingOutcome VARCHAR(100));

-- Outcomes starting with "Death" enable the cause-of-death list on frmTracking.
INSERT IGNORE INTO tblTracingOutcome (ID, TracingOutcome) VALUES
  (1, 'Returned to care'), (2, 'Promised to come'), (3, 'Death'), (4, 'Transferred out'), (5, 'Self transferred'),
  (6, 'Stopped treatment'), (7, 'Unable to locate'), (8, 'Not traced');
