-- schema.sql: MariaDB 10.11 schema for HRManagement, derived from the program's own source only.
-- Load it into a database named dbo (CREATE DATABASE dbo; mariadb dbo < schema.sql) so that
-- dbo.User_Status and dbo.SalPross resolve to these same tables. Table names are spelled exactly
-- as in the SQL strings, so lower_case_table_names 0 or 1 both work; the default sql_mode
-- (STRICT_TRANS_TABLES,...) works. Dates that the code writes or compares as culture text are
-- VARCHAR(50) on purpose (see SCHEMA.md).
-- Also holds the additions of USER_SALARY_SPEC.md section 4 (UserDoc's Name/Ref_No/IssueDate/ExpDate,
-- Dependance, Language). The one-column lookup tables have their column as PRIMARY KEY so that
-- OleDbCommandBuilder can build UPDATE/DELETE for them.

-- start-up / login ---------------------------------------------------------------------------
CREATE TABLE UserC (
  User_ID VARCHAR(50) NOT NULL PRIMARY KEY,
  Name VARCHAR(50), Status VARCHAR(50), Joined_Dat VARCHAR(50), Sponser VARCHAR(50),
  Department VARCHAR(50), Profession VARCHAR(50), Nationality VARCHAR(50),
  BrthPalce VARCHAR(50), BirthDate VARCHAR(50), LocalAddress VARCHAR(255),
  PermanentAddress VARCHAR(255), Tel VARCHAR(50), EmergencyResPhone VARCHAR(50),
  TelMobile VARCHAR(50), EmergencyMobile VARCHAR(50), Remarks VARCHAR(50), Branch VARCHAR(50),
  contactPerson VARCHAR(50), TicketEligi VARCHAR(50), times DECIMAL(18,0), HOD VARCHAR(50)
);
CREATE TABLE permission (
  User_ID VARCHAR(50) NOT NULL,
  User_Creation VARCHAR(1) NOT NULL DEFAULT '0', User_Authentication VARCHAR(1) NOT NULL DEFAULT '0',
  Permission_Setting VARCHAR(1) NOT NULL DEFAULT '0', New_Settings VARCHAR(1) NOT NULL DEFAULT '0',
  Leave_Application VARCHAR(1) NOT NULL DEFAULT '0', Leave_Processing VARCHAR(1) NOT NULL DEFAULT '0',
  Document_Application VARCHAR(1) NOT NULL DEFAULT '0', Document_Processing VARCHAR(1) NOT NULL DEFAULT '0',
  Loan_Application VARCHAR(1) NOT NULL DEFAULT '0', Loan_Processing VARCHAR(1) NOT NULL DEFAULT '0',
  Memos VARCHAR(1) NOT NULL DEFAULT '0', Post_Vacancy VARCHAR(1) NOT NULL DEFAULT '0',
  Job_Process VARCHAR(1) NOT NULL DEFAULT '0', Final_Settlement VARCHAR(1) NOT NULL DEFAULT '0',
  Change_Password VARCHAR(1) NOT NULL DEFAULT '0', Salary_Processing VARCHAR(1) NOT NULL DEFAULT '0',
  Salary_Advance VARCHAR(1) NOT NULL DEFAULT '0', Telephone_Deduction VARCHAR(1) NOT NULL DEFAULT '0',
  Time_Sheet VARCHAR(1) NOT NULL DEFAULT '0', User_Report VARCHAR(1) NOT NULL DEFAULT '0',
  Salary_Advance_Report VARCHAR(1) NOT NULL DEFAULT '0', Loan_Report VARCHAR(1) NOT NULL DEFAULT '0',
  Telephone_Deduction_Report VARCHAR(1) NOT NULL DEFAULT '0', Salary_Report VARCHAR(1) NOT NULL DEFAULT '0',
  Salary_Slip VARCHAR(1) NOT NULL DEFAULT '0', Salary_Search VARCHAR(1) NOT NULL DEFAULT '0',
  Bank_Transaction VARCHAR(1) NOT NULL DEFAULT '0', Batch_Pross VARCHAR(1) NOT NULL DEFAULT '0'
);
CREATE TABLE Attend (ID INT NOT NULL PRIMARY KEY,
  Auto VARCHAR(50) NOT NULL DEFAULT '', Manual VARCHAR(50) NOT NULL DEFAULT '');
-- probable credentials table (payrollDataSet "Admin1"); the Login1 form is not in this source
CREATE TABLE Admin1 (User_Type VARCHAR(50), User_ID VARCHAR(50) NOT NULL PRIMARY KEY,
  Password VARCHAR(50));

-- lookup lists -------------------------------------------------------------------------------
CREATE TABLE Department    (Department VARCHAR(50) NOT NULL PRIMARY KEY);
CREATE TABLE Prof          (Profession VARCHAR(50) NOT NULL PRIMARY KEY);
CREATE TABLE B_Name        (Branch VARCHAR(50) NOT NULL PRIMARY KEY);
CREATE TABLE BankMaster    (BankName VARCHAR(50) NOT NULL PRIMARY KEY);
CREATE TABLE Qualification (Qualification VARCHAR(50) NOT NULL PRIMARY KEY);
CREATE TABLE Document      (Document VARCHAR(50) NOT NULL PRIMARY KEY);
CREATE TABLE CosExpences   (Expences VARCHAR(50) NOT NULL PRIMARY KEY);  -- column name guessed (select *)
CREATE TABLE User_Status   (Status VARCHAR(50) NOT NULL PRIMARY KEY);    -- read as dbo.User_Status
CREATE TABLE Language      (Language VARCHAR(50) NOT NULL PRIMARY KEY);

-- requests, documents, leave, loans, memos ------------------------------------------------------
CREATE TABLE Status_Details (User_ID VARCHAR(50), request VARCHAR(50), Department VARCHAR(50),
  status VARCHAR(50));
CREATE TABLE UserDoc (User_ID VARCHAR(50), Name VARCHAR(50), Doc_type VARCHAR(50),
  Ref_No VARCHAR(50), IssueDate VARCHAR(50), ExpDate VARCHAR(50), status VARCHAR(50));
CREATE TABLE Dependance (User_ID VARCHAR(50), SpouseName VARCHAR(50), Relation VARCHAR(50),
  DOB VARCHAR(50), PassportNo VARCHAR(50), PPExpiry VARCHAR(50), VisaExpiry VARCHAR(50),
  HealthCardExpiry VARCHAR(50), TicketEligibility VARCHAR(50));
CREATE TABLE Emply_Leave_Request (User_ID VARCHAR(50), Leave_Type VARCHAR(50),
  Start_Date VARCHAR(50), End_Date VARCHAR(50), No_of_Days VARCHAR(50), Status VARCHAR(50));
CREATE TABLE LoanApp (EmplyID VARCHAR(50), LoanDate VARCHAR(50), LoanAmt VARCHAR(50),
  Instm VARCHAR(50), Status VARCHAR(50));
CREATE TABLE Memo (User_ID VARCHAR(50), Name VARCHAR(50), Memo_Date VARCHAR(50),
  Type VARCHAR(50), Remarks TEXT);

-- jobs, promotion ----------------------------------------------------------------------------
CREATE TABLE Admin_Post (Job_Position VARCHAR(50), Job_Exp VARCHAR(50), Job_Qualf VARCHAR(50),
  Job_Skills VARCHAR(50), Job_Level VARCHAR(50));
CREATE TABLE Employee_Post (User_ID VARCHAR(50), Name VARCHAR(50), Department VARCHAR(50),
  Profession VARCHAR(50), Job_Position VARCHAR(50), Job_Exp VARCHAR(50), Job_Qualf VARCHAR(50),
  Job_Skills VARCHAR(50), Job_Level VARCHAR(50));
CREATE TABLE JobChange (Employee_Id VARCHAR(50), SubmittedTo VARCHAR(50));
CREATE TABLE Jobs (Job_Code VARCHAR(50) NOT NULL PRIMARY KEY, Job_Name TEXT, Weightage DOUBLE,
  Profession VARCHAR(50), Description TEXT);
CREATE TABLE jobDescription (Employee_Id VARCHAR(50), Name VARCHAR(50), Profession VARCHAR(50),
  Reporting_To VARCHAR(50), Points DOUBLE);
CREATE TABLE JobDescriptionDetails (Employee_Id VARCHAR(50), slno DECIMAL(18,0), JobName TEXT);

-- appraisal, grading, performance ---------------------------------------------------------------
CREATE TABLE Appraisal (Employee_Id VARCHAR(50), Name VARCHAR(50), Slno DECIMAL(18,0),
  Point DOUBLE, weightage DOUBLE, Actual DOUBLE, max DOUBLE, min DOUBLE,
  action VARCHAR(50), appraisal VARCHAR(50));
CREATE TABLE AppraisalRecomment (Employee_Id VARCHAR(50), Appraisal VARCHAR(50),
  SubmittedTo VARCHAR(50));
CREATE TABLE Grading (gradingName VARCHAR(50) NOT NULL PRIMARY KEY, fromVal DOUBLE, toVal DOUBLE);
CREATE TABLE Checks (checkValue DOUBLE);
CREATE TABLE period (period DOUBLE);                         -- column name guessed
CREATE TABLE PerformanceReportingDetails (Employee_Id VARCHAR(50), Date VARCHAR(50),
  Job VARCHAR(50), Weightage DOUBLE);

-- training -----------------------------------------------------------------------------------
CREATE TABLE Training (Id VARCHAR(50) NOT NULL PRIMARY KEY, Name VARCHAR(50), Des TEXT,
  DFrom VARCHAR(50), dTo VARCHAR(50), Days DOUBLE, WhitePoints DOUBLE, BlackPoints DOUBLE,
  AttPoints DOUBLE, Perc DOUBLE);
CREATE TABLE TrainingAttendance (Id VARCHAR(50), Employee_Id VARCHAR(50), Day DECIMAL(18,0),
  Shift VARCHAR(50), Attendance VARCHAR(50));
CREATE TABLE TrainingDetails (Id VARCHAR(50), Employee_Id VARCHAR(50), Status VARCHAR(50));

-- salary -------------------------------------------------------------------------------------
CREATE TABLE Earning (User_ID VARCHAR(50) NOT NULL PRIMARY KEY, Name VARCHAR(50),
  Basic VARCHAR(50), Housing VARCHAR(50), Transport VARCHAR(50), Fuel VARCHAR(50),
  Other VARCHAR(50), NetAmt VARCHAR(50), Daily VARCHAR(50), BankName VARCHAR(50),
  AccNo VARCHAR(50), PaymentType VARCHAR(50));
CREATE TABLE SalaryMaster (UserID VARCHAR(50), SalaryDate VARCHAR(50), Revision VARCHAR(100),
  Basic VARCHAR(50), Housing VARCHAR(50), Food VARCHAR(50), Conveyance VARCHAR(50));
CREATE TABLE SalPross (                                          -- used as dbo.SalPross
  Emply_ID VARCHAR(50), Name VARCHAR(50), Department VARCHAR(50), Profession VARCHAR(50),
  Basic VARCHAR(50), Allowence VARCHAR(50), SalaryDate VARCHAR(50), Present VARCHAR(50),
  LeaveWOPay VARCHAR(50), LeaveWPay VARCHAR(50), SickLeave VARCHAR(50), AnnualLeave VARCHAR(50),
  Holiday VARCHAR(50), AddBasic VARCHAR(50), AddHousing VARCHAR(50), AddTransport VARCHAR(50),
  AddFuel VARCHAR(50), AddOthers VARCHAR(50), AddTotal VARCHAR(50), Loan VARCHAR(50),
  Telephone VARCHAR(50), SalaryAdvance VARCHAR(50), Others VARCHAR(50), DedTotal VARCHAR(50),
  OTHours VARCHAR(50), OTRate VARCHAR(50), Amount VARCHAR(50), Bonus VARCHAR(50),
  Commision VARCHAR(50), NetPay VARCHAR(50), Opening VARCHAR(50), Taken VARCHAR(50),
  Paid VARCHAR(50), Closing VARCHAR(50));

-- typed-dataset-only tables (no SQL string in this source; types as the datasets declare) --------
CREATE TABLE SalPross1 (
  Emply_ID VARCHAR(50), Name VARCHAR(50), Branch VARCHAR(50), Department VARCHAR(50),
  Profession VARCHAR(50), Basic VARCHAR(50), Housing VARCHAR(50), Food VARCHAR(50),
  Conveyance VARCHAR(50), OTher VARCHAR(50), SalaryDate DATETIME, Present VARCHAR(50),
  LeaveWOPay VARCHAR(50), LeaveWPay VARCHAR(50), SickLeave VARCHAR(50), AnnualLeave VARCHAR(50),
  Holiday VARCHAR(50), AddBasic VARCHAR(50), AddHousing VARCHAR(50), AddTransport VARCHAR(50),
  AddFuel VARCHAR(50), AddOthers VARCHAR(50), AddTotal VARCHAR(50), Loan VARCHAR(50),
  Telephone VARCHAR(50), SalaryAdvance VARCHAR(50), Others VARCHAR(50), DedTotal VARCHAR(50),
  OTHours VARCHAR(50), OTRate VARCHAR(50), Amount VARCHAR(50), Bonus VARCHAR(50),
  Commision VARCHAR(50), NetPay VARCHAR(50), Opening VARCHAR(50), Taken VARCHAR(50),
  Paid VARCHAR(50), Closing VARCHAR(50));
CREATE TABLE SalPross2 (
  Emply_ID VARCHAR(50), Name VARCHAR(50), Branch VARCHAR(50), Department VARCHAR(50),
  Profession VARCHAR(50), Basic VARCHAR(50), Housing VARCHAR(50), Food VARCHAR(50),
  Conveyance VARCHAR(50), Other VARCHAR(50), SalaryDate DATETIME, Present VARCHAR(50),
  LeaveWOPay VARCHAR(50), LeaveWPay VARCHAR(50), SickLeave VARCHAR(50), AnnualLeave VARCHAR(50),
  Holiday VARCHAR(50), AddBasic VARCHAR(50), AddHosing VARCHAR(50), AddFood VARCHAR(50),
  AddConveyance VARCHAR(50), AddOthers VARCHAR(50), AddTotal VARCHAR(50), Loan VARCHAR(50),
  Telephone VARCHAR(50), SalaryAdvance VARCHAR(50), Others VARCHAR(50), DedTotal VARCHAR(50),
  OTHours VARCHAR(50), OTRate VARCHAR(50), Amount VARCHAR(50), Bonus VARCHAR(50),
  Commission VARCHAR(50), NetPay VARCHAR(50));
CREATE TABLE SalaryPross (
  EmplyID VARCHAR(50), Name VARCHAR(50), Department VARCHAR(50), Profession VARCHAR(50),
  CurrDat VARCHAR(50), Present VARCHAR(50), Basic VARCHAR(50), FridayHoliday VARCHAR(50),
  Housing VARCHAR(50), LeaveDays VARCHAR(50), Food VARCHAR(50), Conveyance VARCHAR(50),
  OTHours VARCHAR(50), OTAmount VARCHAR(50), Total VARCHAR(50));
CREATE TABLE SalAdv (Emply_ID VARCHAR(50), Name VARCHAR(50), Department VARCHAR(50),
  Basic DOUBLE, Sal_Date DATETIME, Curr_Date DATETIME, Amount DOUBLE);
CREATE TABLE Costing (Employee_Id VARCHAR(50) NOT NULL, Costing VARCHAR(50) NOT NULL,
  PRIMARY KEY (Employee_Id, Costing));
CREATE TABLE company (Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY, CompanyName VARCHAR(750));
CREATE TABLE companyLogo (image LONGBLOB);
CREATE TABLE Exp1 (Comp VARCHAR(100), Sal_Date1 VARCHAR(50), Branch VARCHAR(50),
  Exp_Total VARCHAR(50), Sal_Total VARCHAR(50), Total VARCHAR(50));
CREATE TABLE yout (I_Date VARCHAR(50) NOT NULL PRIMARY KEY, I_Debit VARCHAR(50),
  I_Credit VARCHAR(50), I_Balance VARCHAR(50), Comp VARCHAR(200));
