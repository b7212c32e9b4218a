-- Schema of the data the TableAdapters read and write, with the reference rows a new account copies.
-- Plain T-SQL: tables, views and one inline table-valued function; batches end with GO.

CREATE TABLE Account (
  AccountId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountTypeId smallint NULL,
  AccountName nvarchar(250) NULL,
  Address1 nvarchar(250) NULL,
  Address2 nvarchar(250) NULL,
  ZipCode nvarchar(50) NULL,
  EMailAddress nvarchar(50) NULL,
  Telephone nvarchar(50) NULL,
  Fax nvarchar(50) NULL,
  DefaultCurrencyId smallint NULL,
  IsDisabled bit NULL DEFAULT 0,
  IsDeleted bit NULL DEFAULT 0,
  StatusId smallint NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  City nvarchar(50) NULL,
  CountryId smallint NULL,
  State nvarchar(50) NULL,
  ModifiedByEmployeeId int NULL,
  TimeZoneId tinyint NULL,
  SystemPackageTypeId tinyint NULL,
  AccountExpiry smalldatetime NULL,
  LicenseKey nvarchar(100) NULL,
  LicenseActivation nvarchar(200) NULL,
  AccountExpiryActivation nvarchar(50) NULL,
  LicenseId nvarchar(255) NULL,
  MachineId nvarchar(100) NULL,
  ActivationLicenseKey nvarchar(100) NULL,
  ActivationMachineKey nvarchar(100) NULL,
  ActivationType nvarchar(100) NULL,
  IsLock bit NULL DEFAULT 0,
  AccountLogin nvarchar(255) NULL
)
GO
CREATE TABLE AccountAbsenceType (
  AccountAbsenceTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AbsenceDescription nvarchar(100) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountApprovalPath (
  AccountApprovalPathId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  SystemApproverTypeId smallint NULL,
  AccountExternalUserId int NULL,
  AccountEmployeeId int NULL,
  AccountApprovalTypeId int NULL,
  ApprovalPathSequence tinyint NULL,
  MasterAccountApprovalPathId smallint NULL
)
GO
CREATE TABLE AccountApprovalType (
  AccountApprovalTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  ApprovalTypeName nvarchar(200) NOT NULL,
  MasterAccountApprovalTypeId smallint NULL,
  IsTimeOffApprovalTypes bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountAttachments (
  AccountAttachmentId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountAttachmentTypeId int NULL,
  AccountExpenseEntryId int NULL,
  AttachmentName nvarchar(255) NULL,
  AttachmentLocalPath nvarchar(max) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL
)
GO
CREATE TABLE AccountBillingRate (
  AccountBillingRateId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  SystemBillingRateTypeId smallint NULL,
  AccountProjectEmployeeId bigint NULL,
  AccountProjectRoleId int NULL,
  BillingRate money NULL,
  StartDate datetime NULL,
  EndDate datetime NULL,
  AccountEmployeeId int NULL,
  AccountProjectTaskId int NULL,
  AccountWorkTypeId int NULL,
  EmployeeRate money NULL,
  BillingRateCurrencyId int NULL,
  EmployeeRateCurrencyId int NULL
)
GO
CREATE TABLE AccountBillingType (
  AccountBillingTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  BillingType nvarchar(50) NOT NULL,
  CreatedOn datetime NOT NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NOT NULL,
  ModifiedOn datetime NOT NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NOT NULL,
  BillingCategoryId tinyint NOT NULL,
  MasterAccountBillingTypeId smallint NULL,
  IsDisabled bit NOT NULL DEFAULT 0
)
GO
CREATE TABLE AccountCostCenter (
  AccountCostCenterId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountCostCenterCode nvarchar(255) NULL,
  AccountCostCenter nvarchar(100) NULL,
  AccountId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  MasterCostCenterId smallint NULL,
  SortOrder smallint NULL
)
GO
CREATE TABLE AccountCostCenterEmployee (
  AccountCostCenterId int NULL,
  AccountEmployeeId int NULL,
  AccountId int NULL
)
GO
CREATE TABLE AccountCurrency (
  AccountCurrencyId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountCurrencyExchangeRateId int NULL,
  SystemCurrencyId int NULL,
  AccountId int NULL,
  Disabled bit NULL DEFAULT 0,
  MasterAccountCurrencyId smallint NULL
)
GO
CREATE TABLE AccountCurrencyExchangeRate (
  AccountCurrencyExchangeRateId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  ExchangeRateEffectiveStartDate datetime NULL,
  ExchangeRateEffectiveEndDate datetime NULL,
  ExchangeRate money NULL,
  AccountId int NULL,
  AccountCurrencyId int NULL,
  MasterAccountCurrencyExchangeRateId smallint NULL
)
GO
CREATE TABLE AccountCustomField (
  AccountCustomFieldId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountId int NULL,
  MasterCustomDataTypeId uniqueidentifier NULL,
  MasterEntityTypeId uniqueidentifier NULL,
  DatabaseFieldName nvarchar(255) NULL,
  CustomFieldName nvarchar(255) NULL,
  CustomFieldCaption nvarchar(255) NULL,
  DefaultValue nvarchar(255) NULL,
  MaximumLength int NULL,
  MinimumValue int NULL,
  MaximumValue int NULL,
  DropDownOptions nvarchar(max) NULL,
  IsRequired bit NULL DEFAULT 0,
  IsDisabled bit NULL DEFAULT 0,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL
)
GO
CREATE TABLE AccountDepartment (
  AccountDepartmentId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  DepartmentName nvarchar(200) NOT NULL,
  IsDisabled bit NOT NULL DEFAULT 0,
  IsDeleted bit NOT NULL DEFAULT 0,
  CreatedOn datetime NOT NULL DEFAULT GETDATE(),
  ModifiedOn datetime NOT NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NOT NULL,
  ModifiedByEmployeeId int NOT NULL,
  DepartmentCode nvarchar(10) NOT NULL
)
GO
CREATE TABLE AccountEMailNotificationPreference (
  AccountEMailNotificationPreferenceId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  SystemEMailNotificationId smallint NULL,
  SystemEMailNotificationTypeId smallint NULL,
  Enabled bit NULL DEFAULT 0,
  AccountProjectId int NULL,
  AccountEmployeeId int NULL,
  AccountEmailNotificationPreferenceTemplateId int NULL,
  Monday bit NULL DEFAULT 0,
  Tuesday bit NULL DEFAULT 0,
  Wednesday bit NULL DEFAULT 0,
  Thursday bit NULL DEFAULT 0,
  Friday bit NULL DEFAULT 0,
  Saturday bit NULL DEFAULT 0,
  Sunday bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountEmployee (
  AccountEmployeeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  Password nvarchar(100) NULL,
  FirstName nvarchar(150) NULL,
  LastName nvarchar(150) NULL,
  MiddleName nvarchar(40) NULL,
  EMailAddress nvarchar(100) NULL,
  AccountId int NULL,
  AccountDepartmentId int NULL,
  AccountRoleId int NULL,
  AddressLine1 nvarchar(300) NULL,
  AddressLine2 nvarchar(300) NULL,
  City nvarchar(100) NULL,
  Zip nvarchar(50) NULL,
  CountryId smallint NULL,
  HomePhoneNo nvarchar(40) NULL,
  WorkPhoneNo nvarchar(100) NULL,
  MobilePhoneNo nvarchar(100) NULL,
  StartDate datetime NULL,
  TerminationDate datetime NULL,
  IsDeleted bit NULL DEFAULT 0,
  IsDisabled bit NULL DEFAULT 0,
  DefaultProjectId int NULL,
  Prefix nvarchar(50) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  AccountLocationId int NULL,
  Notes nvarchar(1000) NULL,
  BillingTypeId int NULL,
  TimeZoneId tinyint NULL,
  State nvarchar(40) NULL,
  AllowedAccessFromIP nvarchar(40) NULL,
  ExternalUserClientId int NULL,
  EmployeeTypeId tinyint NULL,
  AccountBillingRateId int NULL,
  Username nvarchar(100) NULL,
  EmployeeCode nvarchar(100) NULL,
  EmployeeManagerId int NULL,
  JobTitle nvarchar(200) NULL,
  EmployeePayTypeId uniqueidentifier NULL,
  HiredDate datetime NULL,
  StatusId int NULL,
  AccountWorkingDayTypeId uniqueidentifier NULL,
  LastScheduledEmailSentTime datetime NULL,
  AccountTimeOffPolicyId uniqueidentifier NULL,
  TimeOffApprovalTypeId int NULL,
  LastTimeOffCalculationScheduledTime datetime NULL,
  InitialPolicy bit NULL DEFAULT 0,
  AccountHolidayTypeId uniqueidentifier NULL,
  IsEmailSend bit NULL DEFAULT 0,
  IsForcePasswordChange bit NULL DEFAULT 0,
  PasswordChangedDate datetime NULL,
  PasswordVerificationCode uniqueidentifier NULL,
  CustomField15 nvarchar(2000) NULL,
  CustomField14 nvarchar(2000) NULL,
  CustomField13 nvarchar(2000) NULL,
  CustomField12 nvarchar(2000) NULL,
  CustomField11 nvarchar(2000) NULL,
  CustomField10 nvarchar(2000) NULL,
  CustomField9 nvarchar(2000) NULL,
  CustomField8 nvarchar(2000) NULL,
  CustomField7 nvarchar(2000) NULL,
  CustomField6 nvarchar(2000) NULL,
  CustomField5 nvarchar(2000) NULL,
  CustomField4 nvarchar(2000) NULL,
  CustomField3 nvarchar(2000) NULL,
  CustomField2 nvarchar(2000) NULL,
  CustomField1 nvarchar(2000) NULL,
  UserInterfaceLanguage nvarchar(40) NULL,
  Login nvarchar(255) NULL,
  BillingRateCurrencyId int NULL,
  DefaultEmployee bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountEmployeeAttendance (
  AccountEmployeeAttendanceId bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  AttendanceDate datetime NULL,
  AttendanceTime datetime NULL,
  InOut nvarchar(255) NULL,
  CreatedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  AccountAbsenceTypeId int NULL
)
GO
CREATE TABLE AccountEmployeeAttendanceApproval (
  AccountEmployeeAttendanceApprovalId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountEmployeeAttendanceId int NULL,
  AttendanceApprovalTypeId int NULL,
  AttendanceApprovalPathId int NULL,
  ApprovedByEmployeeId int NULL,
  ApprovedOn datetime NULL,
  IsRejected bit NULL DEFAULT 0,
  IsApproved bit NULL DEFAULT 0,
  Comments nvarchar(400) NULL,
  CreatedByEmployeeId int NULL,
  ModifiedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedOn datetime NULL DEFAULT GETDATE()
)
GO
CREATE TABLE AccountEmployeeCharts (
  AccountChartId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountChartName nvarchar(100) NULL,
  SystemChartTypeId uniqueidentifier NULL,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  SystemChartId uniqueidentifier NULL,
  IsCollectPieSlices bit NULL DEFAULT 0,
  CollectedThreshold int NULL,
  CollectedColor nvarchar(100) NULL,
  CollectedLabel nvarchar(100) NULL,
  CollectedLegendText nvarchar(100) NULL,
  IsShowExploded bit NULL DEFAULT 0,
  IsShowLegend bit NULL DEFAULT 0,
  DoughnutRadius int NULL,
  DrawingStyle nvarchar(100) NULL,
  LabelStyle nvarchar(100) NULL,
  IsShowas3D bit NULL DEFAULT 0,
  PointWidth float NULL,
  RotationAngle int NULL,
  PointsGap int NULL,
  LabelsPlacement varchar(100) NULL,
  MinPointHeight int NULL,
  StandardPalette nvarchar(100) NULL,
  CustomPalette nvarchar(100) NULL,
  IsHideSupplementalChart bit NULL DEFAULT 0,
  CollectedPercentage int NULL,
  SupplementalChartSize nvarchar(100) NULL,
  IsCollectSmallSegments bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountEmployeeDashboard (
  AccountEmployeeDashboardId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  SystemEmployeeDashboardId uniqueidentifier NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsPanelView bit NULL DEFAULT 0,
  SortOrder int NULL
)
GO
CREATE TABLE AccountEmployeeExpenseSheet (
  AccountEmployeeExpenseSheetId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  Description nvarchar(4000) NULL,
  ExpenseSheetDate datetime NULL,
  Approved bit NULL DEFAULT 0,
  Rejected bit NULL DEFAULT 0,
  Submitted bit NULL DEFAULT 0,
  InApproval bit NULL DEFAULT 0,
  CreatedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  SubmittedDate datetime NULL,
  ApprovedOn datetime NULL,
  ApprovedByEmployeeId int NULL,
  RejectedOn datetime NULL,
  RejectedByEmployeeId int NULL,
  CustomField1 nvarchar(2000) NULL,
  CustomField2 nvarchar(2000) NULL,
  CustomField3 nvarchar(2000) NULL,
  CustomField4 nvarchar(2000) NULL,
  CustomField5 nvarchar(2000) NULL,
  CustomField6 nvarchar(2000) NULL,
  CustomField7 nvarchar(2000) NULL,
  CustomField8 nvarchar(2000) NULL,
  CustomField9 nvarchar(2000) NULL,
  CustomField10 nvarchar(2000) NULL,
  CustomField11 nvarchar(2000) NULL,
  CustomField12 nvarchar(2000) NULL,
  CustomField13 nvarchar(2000) NULL,
  CustomField14 nvarchar(2000) NULL,
  CustomField15 nvarchar(2000) NULL
)
GO
CREATE TABLE AccountEmployeeProjectPreferences (
  AccountEmployeeProjectPreferencesId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountProjectId int NULL,
  SendEMailOfActivityAssignToMe bit NULL DEFAULT 0,
  SendEMailOfAllProjectActivities bit NULL DEFAULT 0,
  AccountEmployeeId int NULL
)
GO
CREATE TABLE AccountEmployeeTimeEntry (
  AccountEmployeeTimeEntryId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountEmployeeId int NOT NULL,
  TimeEntryDate datetime NOT NULL,
  StartTime datetime NULL,
  EndTime datetime NULL,
  TotalTime datetime NOT NULL,
  AccountProjectId int NULL,
  AccountProjectTaskId bigint NULL,
  Description nvarchar(1000) NULL,
  TimeSheetApprovalPathId tinyint NULL,
  Approved bit NULL DEFAULT 0,
  TeamLeadApproved bit NULL DEFAULT 0,
  ProjectManagerApproved bit NULL DEFAULT 0,
  AdministratorApproved bit NULL DEFAULT 0,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  Rejected bit NULL DEFAULT 0,
  BillingRate money NULL,
  AccountPartyId int NULL,
  Submitted bit NULL DEFAULT 0,
  AccountWorkTypeId int NULL,
  EmployeeRate money NULL,
  AccountCostCenterId int NULL,
  BillingRateCurrencyId int NULL,
  EmployeeRateCurrencyId int NULL,
  BillingRateExchangeRate float NULL,
  EmployeeRateExchangeRate float NULL,
  AccountBaseCurrencyId int NULL,
  Billed bit NULL DEFAULT 0,
  AccountTimeExpenseBillingTimesheetId uniqueidentifier NULL,
  AccountEmployeeTimeEntryApprovalProjectId uniqueidentifier NULL,
  AccountEmployeeTimeEntryPeriodId uniqueidentifier NULL,
  Percentage int NULL,
  IsTimeOff bit NULL DEFAULT 0,
  AccountTimeOffTypeId uniqueidentifier NULL,
  AccountEmployeeTimeOffRequestId uniqueidentifier NULL
)
GO
CREATE TABLE AccountEmployeeTimeEntryApproval (
  TimeSheetApprovalId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountEmployeeTimeEntryId int NULL,
  TimeSheetApprovalTypeId int NULL,
  TimeSheetApprovalPathId int NULL,
  ApprovedByEmployeeId int NULL,
  ApprovedOn datetime NULL,
  Comments nvarchar(400) NULL,
  IsReject bit NULL DEFAULT 0,
  IsApproved bit NULL DEFAULT 0,
  AccountEmployeeTimeEntryPeriodId uniqueidentifier NULL,
  AccountProjectId int NULL,
  PreviousStatus bit NULL DEFAULT 0,
  BatchId uniqueidentifier NULL,
  ApprovalPathSequence tinyint NULL
)
GO
CREATE TABLE AccountEmployeeTimeEntryApprovalProject (
  AccountEmployeeTimeEntryApprovalProjectId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountEmployeeTimeEntryPeriodId uniqueidentifier NULL,
  AccountProjectId int NULL,
  TimeEntryAccountEmployeeId int NULL,
  Submitted bit NULL DEFAULT 0,
  InApproval bit NULL DEFAULT 0,
  IsRejected bit NULL DEFAULT 0,
  Approved bit NULL DEFAULT 0,
  Rejected bit NULL DEFAULT 0,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ApprovedByEmployeeId int NULL,
  IsEmailSend bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountEmployeeTimeEntryPeriod (
  AccountEmployeeTimeEntryPeriodId uniqueidentifier NOT NULL PRIMARY KEY,
  TimeEntryViewType nvarchar(255) NULL,
  TimeEntryStartDate datetime NULL,
  TimeEntryEndDate datetime NULL
)
GO
CREATE TABLE AccountEmployeeTimeOff (
  AccountEmployeeTimeOffId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountEmployeeId int NULL,
  AccountId int NULL,
  AccountTimeOffTypeId uniqueidentifier NULL,
  Earned float NULL,
  Consume float NULL,
  Available float NULL,
  LastEarnedDate datetime NULL,
  CreatedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  CarryForward float NULL,
  AccountTimeOffPolicyId uniqueidentifier NULL,
  LastResetDate datetime NULL
)
GO
CREATE TABLE AccountEmployeeTimeOffAudit (
  AccountEmployeeTimeOffAuditId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountTimeOffTypeId uniqueidentifier NULL,
  AccountTimeOffPolicyId uniqueidentifier NULL,
  SystemEarnPeriodId uniqueidentifier NULL,
  SystemResetToZeroTypeId uniqueidentifier NULL,
  AccountEmployeeId int NULL,
  AccountId int NULL,
  CreatedByEmployeeId int NULL,
  ModifiedByEmployeeId int NULL,
  EffectiveDate datetime NULL,
  Earned float NULL,
  Consume float NULL,
  Available float NULL,
  CarryForward float NULL,
  ResetToHours float NULL,
  EarnHours float NULL,
  MaximumAvailable float NULL,
  InitialSetToHours float NULL,
  LastEarnedDate datetime NULL,
  LastResetDate datetime NULL,
  BeforeAfterPolicyChange nvarchar(255) NULL,
  AccountTimeOffType nvarchar(100) NULL,
  PolicyEarnResetAutidAction nvarchar(255) NULL,
  PolicyExecutionType nvarchar(255) NULL,
  AuditSource nvarchar(255) NULL,
  AccountTimeOffPolicy nvarchar(100) NULL,
  SortOrder smallint NULL,
  PolicyExecutedDate datetime NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  SystemEarnPeriod nvarchar(255) NULL,
  SystemResetToZeroType nvarchar(255) NULL
)
GO
CREATE TABLE AccountEmployeeTimeOffRequest (
  AccountEmployeeTimeOffRequestId uniqueidentifier NOT NULL PRIMARY KEY,
  RequestSubmitDate datetime NULL,
  HoursOff float NULL,
  StartDate datetime NULL,
  EndDate datetime NULL,
  InApproval bit NULL DEFAULT 0,
  Approved bit NULL DEFAULT 0,
  Rejected bit NULL DEFAULT 0,
  Description nvarchar(4000) NULL,
  ApprovedOn datetime NULL,
  ApprovedBy int NULL,
  DayOff float NULL,
  CreatedByEmployee int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  AccountId int NULL,
  AccountTimeOffTypeId uniqueidentifier NULL,
  AccountEmployeeId int NULL,
  AccountProjectId int NULL
)
GO
CREATE TABLE AccountEmployeeTimeOffRequestApproval (
  AccountEmployeeTimeOffRequestApprovalId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountEmployeeTimeOffRequestId uniqueidentifier NULL,
  TimeOffApprovalTypeId int NULL,
  TimeOffApprovalPathId int NULL,
  ApprovedByEmployeeId int NULL,
  ApprovedOn datetime NULL,
  IsRejected bit NULL DEFAULT 0,
  IsApproved bit NULL DEFAULT 0,
  Comments nvarchar(400) NULL,
  CreatedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE()
)
GO
CREATE TABLE AccountEmployeeType (
  AccountEmployeeTypeId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountEmployeeType nvarchar(100) NOT NULL,
  AccountId int NOT NULL,
  CreatedOn datetime NOT NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NOT NULL,
  ModifiedOn datetime NOT NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NOT NULL,
  IsDisabled bit NOT NULL DEFAULT 0,
  MasterEmployeeTypeId uniqueidentifier NULL,
  IsVendor bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountExpense (
  AccountExpenseId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountExpenseName nvarchar(200) NOT NULL,
  AccountExpenseTypeId int NULL,
  AccountId int NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  IsBillable bit NULL DEFAULT 0,
  DefaultExpenseRate float NULL,
  DisabledEditingOfRate bit NULL DEFAULT 0,
  MasterAccountExpenseId smallint NULL
)
GO
CREATE TABLE AccountExpenseEntry (
  AccountExpenseEntryId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountExpenseEntryDate datetime NOT NULL,
  AccountId int NOT NULL,
  AccountEmployeeId int NOT NULL,
  AccountProjectId int NOT NULL,
  AccountExpenseId int NOT NULL,
  Description nvarchar(2000) NULL,
  Amount float NOT NULL,
  TeamLeadApproved bit NULL DEFAULT 0,
  ProjectManagerApproved bit NULL DEFAULT 0,
  AdministratorApproved bit NULL DEFAULT 0,
  Approved bit NULL DEFAULT 0,
  TimeSheetApprovalPathId tinyint NULL,
  CreatedOn datetime NOT NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NOT NULL,
  ModifiedOn datetime NOT NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NOT NULL,
  IsBillable bit NULL DEFAULT 0,
  Rejected bit NULL DEFAULT 0,
  Quantity float NULL,
  Rate float NULL,
  AmountBeforeTax float NULL,
  TaxAmount float NULL,
  Reimburse bit NOT NULL DEFAULT 0,
  AccountCurrencyId int NULL,
  AccountPaymentMethodId int NULL,
  AccountBaseCurrencyId int NULL,
  ExchangeRate float NULL,
  Submitted bit NULL DEFAULT 0,
  AccountTaxZoneId int NULL,
  Billed bit NULL DEFAULT 0,
  AccountTimeExpenseBillingExpenseId uniqueidentifier NULL,
  OldAccountExpenseEntryId int NULL,
  AccountEmployeeExpenseSheetId uniqueidentifier NULL,
  IsEmailSend bit NULL DEFAULT 0,
  CustomField4 nvarchar(2000) NULL,
  CustomField5 nvarchar(2000) NULL,
  CustomField6 nvarchar(2000) NULL,
  CustomField7 nvarchar(2000) NULL,
  CustomField8 nvarchar(2000) NULL,
  CustomField3 nvarchar(2000) NULL,
  CustomField2 nvarchar(2000) NULL,
  CustomField1 nvarchar(2000) NULL,
  CustomField9 nvarchar(2000) NULL,
  CustomField10 nvarchar(2000) NULL,
  CustomField11 nvarchar(2000) NULL,
  CustomField12 nvarchar(2000) NULL,
  CustomField13 nvarchar(2000) NULL,
  CustomField14 nvarchar(2000) NULL,
  CustomField15 nvarchar(2000) NULL,
  AccountProjectTaskId bigint NULL
)
GO
CREATE TABLE AccountExpenseEntryApproval (
  ExpenseApprovalId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountExpenseEntryId int NULL,
  ExpenseApprovalTypeId int NULL,
  ExpenseApprovalPathId int NULL,
  ApprovedByEmployeeId int NULL,
  ApprovedOn datetime NULL,
  Comments nvarchar(400) NULL,
  IsRejected bit NULL DEFAULT 0,
  IsApproved bit NULL DEFAULT 0,
  ApprovalPathSequence tinyint NULL
)
GO
CREATE TABLE AccountExpenseType (
  AccountExpenseTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  ExpenseType nvarchar(100) NOT NULL,
  AccountId int NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL DEFAULT 0,
  ModifiedByEmployeeId int NULL DEFAULT 0,
  IsDisabled bit NULL DEFAULT 0,
  QuantityFieldCaption nvarchar(50) NULL,
  IsQuantityField bit NULL DEFAULT 0,
  MasterAccountExpenseTypeId smallint NULL,
  AccountTaxCodeId int NULL
)
GO
CREATE TABLE AccountExpenseTypeTaxCode (
  AccountExpenseTypeTaxCodeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountExpenseTypeId int NULL,
  AccountTaxZoneId int NULL,
  AccountTaxCodeId int NULL,
  CreatedOn smalldatetime NULL DEFAULT GETDATE(),
  ModifiedOn smalldatetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedByEmployeeId int NULL,
  AccountId int NULL,
  MasterAccountExpenseTypeTaxCodeId int NULL
)
GO
CREATE TABLE AccountFeatures (
  AccountFeatureId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountId int NULL,
  SystemFeatureId uniqueidentifier NULL
)
GO
CREATE TABLE AccountFilterModule (
  AccountFilterModuleId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemFilterModuleId uniqueidentifier NULL,
  SystemFilterModuleFieldId uniqueidentifier NULL,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  AccountFilterModuleName nvarchar(255) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  AccountFilterModuleDefaultName nvarchar(255) NULL,
  AccountFilterModuleText nvarchar(max) NULL
)
GO
CREATE TABLE AccountHolidayType (
  AccountHolidayTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountId int NULL,
  MasterHolidayTypeId uniqueidentifier NULL,
  AccountHolidayType nvarchar(255) NULL,
  IsDisabled bit NULL DEFAULT 0,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL
)
GO
CREATE TABLE AccountHolidayTypeDetail (
  AccountHolidayTypeDetailId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountHolidayTypeId uniqueidentifier NULL,
  MasterHolidayTypeDetailId uniqueidentifier NULL,
  HolidayName nvarchar(50) NULL,
  HolidayDate datetime NULL,
  AccountId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL
)
GO
CREATE TABLE AccountLocation (
  AccountLocationId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  AccountLocation nvarchar(50) NOT NULL,
  CreatedOn smalldatetime NOT NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NOT NULL,
  ModifiedOn smalldatetime NOT NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NOT NULL,
  IsDisabled bit NOT NULL DEFAULT 0
)
GO
CREATE TABLE AccountModuleFields (
  AccountModuleFieldId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemModuleFieldId uniqueidentifier NULL,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedBy int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedBy int NULL,
  AccountModuleViewId uniqueidentifier NULL,
  AccountModuleFieldName nvarchar(255) NULL,
  SortOrder int NULL
)
GO
CREATE TABLE AccountModuleView (
  AccountModuleViewId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemModuleId uniqueidentifier NULL,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedBy int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedBy int NULL,
  AccountModuleViewName nvarchar(255) NULL,
  IsSelected bit NULL DEFAULT 0,
  IsDefaultView bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountObjectPermission (
  AccountObjectPermissionId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountReportId uniqueidentifier NULL,
  AccountRoleId int NULL,
  ShowReport bit NULL DEFAULT 0,
  AllowCustomization bit NULL DEFAULT 0,
  AllowAllUser bit NULL DEFAULT 0,
  AllowOwnReport bit NULL DEFAULT 0,
  AllowOwnTeam bit NULL DEFAULT 0,
  AllowOwnProject bit NULL DEFAULT 0,
  AllowOwnSubOrdinates bit NULL DEFAULT 0,
  AccountId int NULL,
  AllowOwnApproval bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountPagePermission (
  AccountPagePermissionId bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountRoleId int NULL,
  SystemSecurityCategoryPageId int NULL,
  SystemPermissionId int NULL,
  ShowAllData bit NULL DEFAULT 0,
  ShowMyData bit NULL DEFAULT 0,
  ShowMyProjectsData bit NULL DEFAULT 0,
  ShowMyTeamsData bit NULL DEFAULT 0,
  TillDate datetime NULL,
  TillHours int NULL,
  ShowMySubOrdinatesData bit NULL DEFAULT 0,
  DefaultAccountPageId int NULL
)
GO
CREATE TABLE AccountParty (
  AccountPartyId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  PartyTypeId smallint NULL,
  AccountId int NULL,
  PartyName nvarchar(400) NULL,
  PartyNick nvarchar(100) NULL,
  EMailAddress nvarchar(100) NULL,
  Address1 nvarchar(500) NULL,
  Address2 nvarchar(500) NULL,
  CountryId smallint NULL,
  State nvarchar(100) NULL,
  City nvarchar(100) NULL,
  ZipCode nvarchar(100) NULL,
  Telephone1 nvarchar(255) NULL,
  Telephone2 nvarchar(255) NULL,
  Fax nvarchar(100) NULL,
  DefaultBillingRate money NULL,
  Website nvarchar(255) NULL,
  Notes nvarchar(1000) NULL,
  IsDisabled bit NULL DEFAULT 0,
  IsDeleted bit NULL DEFAULT 0,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  CustomField1 nvarchar(2000) NULL,
  CustomField2 nvarchar(2000) NULL,
  CustomField3 nvarchar(2000) NULL,
  CustomField4 nvarchar(2000) NULL,
  CustomField5 nvarchar(2000) NULL,
  CustomField6 nvarchar(2000) NULL,
  CustomField7 nvarchar(2000) NULL,
  CustomField8 nvarchar(2000) NULL,
  CustomField9 nvarchar(2000) NULL,
  CustomField11 nvarchar(2000) NULL,
  CustomField10 nvarchar(2000) NULL,
  CustomField12 nvarchar(2000) NULL,
  CustomField13 nvarchar(2000) NULL,
  CustomField14 nvarchar(2000) NULL,
  CustomField15 nvarchar(2000) NULL
)
GO
CREATE TABLE AccountPartyContact (
  AccountPartyContactId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountPartyId int NULL,
  FirstName nvarchar(150) NULL,
  LastName nvarchar(150) NULL,
  Telephone1 nvarchar(255) NULL,
  Telephone2 nvarchar(255) NULL,
  Fax nvarchar(100) NULL,
  EMailAddress nvarchar(100) NULL,
  State nvarchar(100) NULL,
  City nvarchar(100) NULL,
  Zip nvarchar(50) NULL,
  CountryId smallint NULL,
  Address1 nvarchar(500) NULL,
  Address2 nvarchar(500) NULL,
  AccountPartyDepartmentId int NULL,
  Location nvarchar(255) NULL
)
GO
CREATE TABLE AccountPartyDepartment (
  AccountPartyDepartmentId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountPartyId int NULL,
  PartyDepartmentName nvarchar(200) NULL
)
GO
CREATE TABLE AccountPaymentMethod (
  AccountPaymentMethodId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  PaymentMethod nvarchar(100) NULL,
  IsDisabled bit NULL DEFAULT 0,
  MasterPaymentMethodId int NULL
)
GO
CREATE TABLE AccountPreferences (
  AccountPreferencesId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  ShowClockStartEnd bit NULL DEFAULT 0,
  CultureInfoName nvarchar(40) NULL,
  TimeEntryFormat nvarchar(50) NULL,
  AccountSessionTimeout int NULL,
  ShowCompletedTasksInTimeSheet bit NULL DEFAULT 0,
  CurrencySymbol nvarchar(10) NULL,
  IsCompanyOwnLogo bit NULL DEFAULT 0,
  ScheduledEmailSendTime datetime NULL,
  LastScheduledEmailSentTime datetime NULL,
  Version nvarchar(50) NULL,
  FromEmailAddressDisplayName nvarchar(100) NULL,
  FromEmailAddress nvarchar(100) NULL,
  AccountBaseCurrencyId int NULL,
  AccountReimbursementCurrencyId int NULL,
  LockSubmittedRecords bit NULL DEFAULT 0,
  LockApprovedRecords bit NULL DEFAULT 0,
  ShowWorkTypeInTimeSheet bit NULL DEFAULT 0,
  NumberOfBlankRowsInTimeEntry smallint NULL,
  ShowCostCenterInTimeSheet bit NULL DEFAULT 0,
  WeekStartDay tinyint NULL,
  UserInterfaceLanguage nvarchar(40) NULL,
  DefaultTimeEntryMode nvarchar(50) NULL,
  PageSize int NULL,
  ShowClientInTimesheet bit NULL DEFAULT 0,
  ShowDescriptionInWeekView bit NULL DEFAULT 0,
  InvoiceNoPrefix nvarchar(10) NULL,
  ShowAdditionalTaskInformationType int NULL,
  TimesheetPrintFooter nvarchar(2000) NULL,
  ExpenseSheetPrintFooter nvarchar(2000) NULL,
  ShowCompletedProjectsInTimeSheet bit NULL DEFAULT 0,
  ShowProjectForTimeOff bit NULL DEFAULT 0,
  ShowTimeOffInTimesheet bit NULL DEFAULT 0,
  PasswordExpiryPeriod int NULL,
  ShowAllInTimesheetReadOnly bit NULL DEFAULT 0,
  ShowTaskInExpenseSheet bit NULL DEFAULT 0,
  InvoiceBillingTypeId uniqueidentifier NULL,
  ShowBillingRateInInvoiceReport bit NULL DEFAULT 0,
  InvoiceFooter nvarchar(4000) NULL,
  TimesheetOverduePeriods smallint NULL,
  ShowProjectNameInInvoiceReport bit NULL DEFAULT 0,
  ProjectCodePrefix nvarchar(10) NULL,
  AutoGenerateProjectCode bit NULL DEFAULT 0,
  TimeEntryHoursFormatId uniqueidentifier NULL,
  ShowPercentageInTimesheet bit NULL DEFAULT 0,
  EnablePasswordComplexity bit NULL DEFAULT 0,
  ShowClientDepartmentInProject bit NULL DEFAULT 0,
  ShowEntryDateInInvoiceReport bit NULL DEFAULT 0,
  TimesheetSort nvarchar(50) NULL,
  ShowCostCenterInTimesheetBy nvarchar(50) NULL,
  ShowCopyTimesheetButton bit NULL DEFAULT 0,
  ShowCopyActivitiesButtonInTimesheet bit NULL DEFAULT 0,
  ShowProjectNameInTask bit NULL DEFAULT 0,
  ShowClientNameInTask bit NULL DEFAULT 0,
  IsShowElectronicSign bit NULL DEFAULT 0,
  ShowCompletedProjectInProjectGrid bit NULL DEFAULT 0,
  ShowEmployeeNameInInvoiceReport bit NULL DEFAULT 0,
  CalculateTaskPercentageAutomatically bit NULL DEFAULT 0,
  IncludeCurrentYearInProjectCode bit NULL DEFAULT 0,
  ShowAdditionalProjectInformationType int NULL,
  EnableOfflineTimesheet bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountPriority (
  AccountPriorityId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  Priority nvarchar(100) NOT NULL,
  PriorityOrder tinyint NULL,
  IsDisabled bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountProject (
  AccountProjectId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  AccountProjectTypeId int NULL,
  AccountClientId int NULL,
  ProjectBillingTypeId int NULL,
  ProjectName nvarchar(100) NOT NULL,
  ProjectDescription nvarchar(max) NOT NULL,
  StartDate smalldatetime NULL,
  Deadline smalldatetime NULL,
  LeaderEmployeeId int NULL,
  EstimatedTime smalldatetime NULL,
  ProjectCode nvarchar(30) NOT NULL,
  DefaultBillingRate money NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ProjectManagerEmployeeId int NULL,
  EstimatedDurationUnit nvarchar(10) NULL,
  ProjectStatusId int NULL,
  ProjectBillingRateTypeId int NULL,
  TimeSheetApprovalTypeId int NULL,
  ExpenseApprovalTypeId int NULL,
  AccountPartyContactId int NULL,
  AccountPartyDepartmentId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  IsTemplate bit NULL DEFAULT 0,
  IsProject bit NULL DEFAULT 0,
  AccountProjectTemplateId int NULL,
  Completed bit NULL DEFAULT 0,
  IsDeleted bit NULL DEFAULT 0,
  EstimatedDuration float NULL,
  CustomField1 nvarchar(2000) NULL,
  CustomField2 nvarchar(2000) NULL,
  CustomField3 nvarchar(2000) NULL,
  CustomField4 nvarchar(2000) NULL,
  CustomField5 nvarchar(2000) NULL,
  CustomField6 nvarchar(2000) NULL,
  CustomField7 nvarchar(2000) NULL,
  CustomField8 nvarchar(2000) NULL,
  CustomField9 nvarchar(2000) NULL,
  CustomField10 nvarchar(2000) NULL,
  CustomField11 nvarchar(2000) NULL,
  CustomField12 nvarchar(2000) NULL,
  CustomField13 nvarchar(2000) NULL,
  CustomField14 nvarchar(2000) NULL,
  CustomField15 nvarchar(2000) NULL,
  ProjectPrefix nvarchar(255) NULL,
  AccountMilestoneId int NULL DEFAULT 0,
  IsActive bit NULL DEFAULT 0,
  AccountPriorityId int NULL
)
GO
CREATE TABLE AccountProjectAttachment (
  AccountProjectAttachmentId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountProjectId int NULL,
  AttachmentName nvarchar(255) NULL,
  AttachmentLocalPath nvarchar(max) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL
)
GO
CREATE TABLE AccountProjectEmployee (
  AccountProjectEmployeeId bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountProjectId int NULL,
  AccountEmployeeId int NULL,
  TaskCompletedPercentage smallint NULL,
  TaskCompleted bit NULL DEFAULT 0,
  AccountRoleId int NULL,
  AccountBillingRateId int NULL,
  AccountProjectEmployeeTemplateId int NULL
)
GO
CREATE TABLE AccountProjectMilestone (
  AccountProjectMilestoneId bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountProjectId int NOT NULL,
  MilestoneDescription nvarchar(250) NOT NULL,
  MilestoneDate smalldatetime NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  AccountProjectMilestoneTemplateId bigint NULL,
  Comments nvarchar(400) NULL,
  Completed bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountProjectRole (
  AccountProjectRoleId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountProjectId int NULL,
  AccountRoleId int NULL,
  NumberOfResources int NULL,
  BillingRate money NULL,
  BillingTypeId int NULL,
  AccountBillingRateId int NULL,
  AccountProjectRoleTemplateId int NULL,
  AccountId int NULL
)
GO
CREATE TABLE AccountProjectTask (
  AccountProjectTaskId bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountProjectId int NOT NULL,
  ParentAccountProjectTaskId bigint NULL,
  TaskName nvarchar(200) NOT NULL,
  TaskDescription nvarchar(4000) NOT NULL,
  AccountTaskTypeId int NOT NULL,
  Duration decimal(18, 2) NULL,
  DurationUnit nvarchar(20) NULL,
  DeadlineDate smalldatetime NULL,
  CompletedPercent float NULL,
  Completed bit NOT NULL DEFAULT 0,
  IsParentTask bit NULL DEFAULT 0,
  IsForAllEmployees bit NULL DEFAULT 0,
  AccountPriorityId int NULL DEFAULT 0,
  TaskStatusId int NULL,
  AccountProjectMilestoneId bigint NULL DEFAULT 0,
  IsReOpen bit NOT NULL DEFAULT 0,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  EstimatedCost float NULL,
  EstimatedTimeSpent float NULL,
  EstimatedTimeSpentUnit nvarchar(20) NULL,
  IsBillable bit NULL DEFAULT 0,
  IsDisabled bit NOT NULL DEFAULT 0,
  AccountBillingRateId int NULL,
  IsForAllProjectTask bit NULL DEFAULT 0,
  TaskCode nvarchar(30) NULL,
  AccountProjectTaskTemplateId int NULL,
  EstimatedCurrencyId int NULL,
  StartDate smalldatetime NULL,
  Predecessors nvarchar(50) NULL,
  CustomField1 nvarchar(2000) NULL,
  CustomField2 nvarchar(2000) NULL,
  CustomField3 nvarchar(2000) NULL,
  CustomField4 nvarchar(2000) NULL,
  CustomField5 nvarchar(2000) NULL,
  CustomField6 nvarchar(2000) NULL,
  CustomField7 nvarchar(2000) NULL,
  CustomField8 nvarchar(2000) NULL,
  CustomField9 nvarchar(2000) NULL,
  CustomField10 nvarchar(2000) NULL,
  CustomField11 nvarchar(2000) NULL,
  CustomField12 nvarchar(2000) NULL,
  CustomField13 nvarchar(2000) NULL,
  CustomField14 nvarchar(2000) NULL,
  CustomField15 nvarchar(2000) NULL
)
GO
CREATE TABLE AccountProjectTaskAttachment (
  AccountProjectTaskAttachmentId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountProjectTaskId bigint NULL,
  AttachmentName nvarchar(255) NULL,
  AttachmentLocalPath nvarchar(max) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL
)
GO
CREATE TABLE AccountProjectTaskComments (
  AccountProjectTaskCommentsId bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountProjectTaskId bigint NULL,
  Comments nvarchar(400) NULL,
  CreatedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  CommentsTitle nvarchar(max) NULL
)
GO
CREATE TABLE AccountProjectTaskEmployee (
  AccountProjectTaskEmployeeId bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountEmployeeId int NULL,
  AccountProjectTaskId bigint NULL
)
GO
CREATE TABLE AccountProjectType (
  AccountProjectTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  ProjectType nvarchar(100) NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NOT NULL DEFAULT 0,
  MasterAccountProjectTypeId smallint NULL
)
GO
CREATE TABLE AccountQBOnlineLog (
  AccountQBOnlineLogId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountEmployeeId int NULL,
  ExecutedDate datetime NULL,
  EntityName nvarchar(255) NULL,
  QBEntityName nvarchar(255) NULL,
  DataDisplayName nvarchar(255) NULL,
  ErrorCode nvarchar(255) NULL,
  Message nvarchar(max) NULL,
  MessageDetail nvarchar(max) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedOn datetime NULL DEFAULT GETDATE()
)
GO
CREATE TABLE AccountReport (
  AccountReportId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountReportCategoryId uniqueidentifier NULL,
  ReportName nvarchar(200) NULL,
  ReportDescription nvarchar(4000) NULL,
  ReportIconPath varchar(100) NULL,
  AccountId int NULL,
  SystemReportTypeId uniqueidentifier NULL,
  SystemReportId uniqueidentifier NULL,
  IsConsolidated bit NULL DEFAULT 0,
  ReportOrder int NULL,
  ShowCompanyLogo bit NULL DEFAULT 0,
  ReportTitle nvarchar(255) NULL,
  ReportHeader nvarchar(255) NULL,
  ReportFooter nvarchar(max) NULL
)
GO
CREATE TABLE AccountReportCategory (
  AccountReportCategoryId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountReportCategory nvarchar(200) NULL
)
GO
CREATE TABLE AccountReportColumn (
  AccountReportColumnId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountReportId uniqueidentifier NULL,
  Caption nvarchar(100) NULL,
  SystemReportDataSourceFieldId uniqueidentifier NULL,
  ColumnOrder int NULL,
  SystemReportCalculationTypeId uniqueidentifier NULL,
  ColumnFormula nvarchar(200) NULL
)
GO
CREATE TABLE AccountReportDataSourceMapping (
  AccountReportDataSourceMappingId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountReportId uniqueidentifier NULL,
  SystemReportDataSourceId uniqueidentifier NULL
)
GO
CREATE TABLE AccountReportGroup (
  AccountReportGroupId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountReportId uniqueidentifier NULL,
  ReportGroup nvarchar(255) NULL,
  ReportGroupFieldLabel nvarchar(255) NULL,
  ReportGroupFieldOrder int NULL,
  SystemReportDataSourceFieldId uniqueidentifier NULL
)
GO
CREATE TABLE AccountReportSummary (
  AccountReportSummaryId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountReportGroupId uniqueidentifier NULL,
  AccountReportId uniqueidentifier NULL,
  SystemReportCalculationTypeId uniqueidentifier NULL,
  AccountReportColumnId uniqueidentifier NULL,
  SummaryCaption nvarchar(255) NULL,
  IsShowGroupTotal bit NULL DEFAULT 0,
  IsShowGrandTotal bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountRole (
  AccountRoleId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  Role nvarchar(50) NOT NULL,
  IsDisabled bit NOT NULL DEFAULT 0,
  IsDeleted bit NOT NULL DEFAULT 0,
  CreatedOn datetime NOT NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NOT NULL,
  ModifiedOn datetime NOT NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NOT NULL,
  MasterAccountRoleId smallint NULL,
  LDAPRole nvarchar(100) NULL,
  DefaultAccountPageId int NULL
)
GO
CREATE TABLE AccountStatus (
  AccountStatusId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  StatusTypeId int NULL,
  Status nvarchar(50) NULL,
  IsDisabled bit NULL DEFAULT 0,
  MasterAccountStatusId int NULL
)
GO
CREATE TABLE AccountTaskType (
  AccountTaskTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  TaskType nvarchar(100) NOT NULL,
  AccountId int NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  MasterAccountTaskTypeId smallint NULL
)
GO
CREATE TABLE AccountTaxCode (
  AccountTaxCodeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  TaxCode nvarchar(100) NOT NULL,
  Formula nvarchar(200) NOT NULL,
  IsDisabled bit NOT NULL DEFAULT 0,
  AccountTaxZoneId int NULL,
  MasterTaxCodeId smallint NULL
)
GO
CREATE TABLE AccountTaxZone (
  AccountTaxZoneId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  AccountTaxZone nvarchar(100) NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  MasterTaxZoneId smallint NULL
)
GO
CREATE TABLE AccountTerminology (
  AccountTerminologyId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  UserDefinedName nvarchar(255) NULL,
  AccountId int NULL,
  CreatedByEmployeeId int NULL,
  ModifiedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  TerminologyName nvarchar(255) NULL,
  SystemTerminologyId int NULL
)
GO
CREATE TABLE AccountTimeExpenseBilling (
  AccountTimeExpenseBillingId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountClientId int NULL,
  BillingCycleStartDate datetime NULL,
  BillingCycleEndDate datetime NULL,
  InvoiceNumber varchar(50) NULL,
  PONumber varchar(50) NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  InvoiceDate datetime NULL,
  AccountCurrencyId int NULL,
  Description nvarchar(4000) NULL,
  SubTotal float NULL,
  TaxCode1 float NULL,
  TaxCode2 float NULL,
  GrandTotal float NULL,
  IsPaid bit NULL DEFAULT 0,
  AccountProjectId int NULL,
  Terms nvarchar(255) NULL,
  BankDetails nvarchar(255) NULL,
  ParentAccountProjectTaskId int NULL,
  GroupTimesheetBillingListBy nvarchar(255) NULL,
  GroupExpenseBillingListBy nvarchar(255) NULL
)
GO
CREATE TABLE AccountTimeExpenseBillingExpense (
  AccountTimeExpenseBillingExpenseId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountId int NOT NULL,
  ActualExpenseAmount float NULL,
  BilledExpenseAmount float NULL,
  AccountProjectId int NULL,
  AccountExpenseTypeId int NULL,
  AccountExpenseId int NULL,
  Description nvarchar(1000) NULL,
  AccountTimeExpenseBillingId uniqueidentifier NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  AccountTaxCodeId1 int NULL,
  AccountTaxCodeId2 int NULL,
  TaxCode1 float NULL,
  TaxCode2 float NULL,
  AccountExpenseEntryId int NULL
)
GO
CREATE TABLE AccountTimeExpenseBillingTimesheet (
  AccountTimeExpenseBillingTimesheetId uniqueidentifier NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountProjectId int NULL,
  BillingRate float NULL,
  ActualHours float NULL,
  BillHours float NULL,
  TotalAmount float NULL,
  ActualBillingRate float NULL,
  Description nvarchar(4000) NULL,
  AccountTaxCodeId1 int NULL,
  AccountTaxCodeId2 int NULL,
  TaxCode1 float NULL,
  TaxCode2 float NULL,
  AccountTimeExpenseBillingId uniqueidentifier NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  AccountProjectTaskId bigint NULL,
  AccountEmployeeTimeEntryId int NULL
)
GO
CREATE TABLE AccountTimeOffPolicy (
  AccountTimeOffPolicyId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountTimeOffPolicy nvarchar(100) NULL,
  AccountId int NULL,
  MasterTimeOffPolicyId uniqueidentifier NULL,
  CreatedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  IsDisabled bit NULL DEFAULT 0
)
GO
CREATE TABLE AccountTimeOffPolicyDetail (
  AccountTimeOffPolicyDetailId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountTimeOffPolicyId uniqueidentifier NULL,
  AccountTimeOffTypeId uniqueidentifier NULL,
  SystemEarnPeriodId uniqueidentifier NULL,
  SystemResetToZeroTypeId uniqueidentifier NULL,
  ResetToHours float NULL,
  EarnHours float NULL,
  MaximumAvailable float NULL,
  AccountId int NULL,
  CreatedByEmployeeId int NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  MasterTimeOffPolicyDetailId uniqueidentifier NULL,
  InitialSetToHours float NULL,
  EffectiveDate datetime NULL
)
GO
CREATE TABLE AccountTimeOffType (
  AccountTimeOffTypeId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountTimeOffType nvarchar(100) NOT NULL,
  IsTimeOffRequestRequired bit NOT NULL DEFAULT 0,
  AccountId int NOT NULL,
  CreatedByEmployeeId int NOT NULL,
  CreatedOn datetime NOT NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NOT NULL,
  ModifiedOn datetime NOT NULL DEFAULT GETDATE(),
  IsDisabled bit NOT NULL DEFAULT 0,
  MasterTimeOffTypeId uniqueidentifier NULL
)
GO
CREATE TABLE AccountTimesheetPeriodType (
  AccountTimesheetPeriodTypeId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountId int NULL,
  SystemTimesheetPeriodTypeId smallint NULL,
  SystemInitialDaysOfThePeriodId smallint NULL,
  InitialDayOfTheMonth smallint NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  MasterTimesheetPeriodTypeId smallint NULL
)
GO
CREATE TABLE AccountWorkingDay (
  AccountWorkingDayId int NOT NULL PRIMARY KEY,
  AccountId int NULL,
  AccountWorkingDayTypeId uniqueidentifier NULL,
  WorkingDayNo tinyint NULL
)
GO
CREATE TABLE AccountWorkingDayType (
  AccountWorkingDayTypeId uniqueidentifier NOT NULL DEFAULT NEWID() PRIMARY KEY,
  AccountId int NOT NULL,
  AccountWorkingDayType nvarchar(500) NOT NULL,
  WeekStartDay tinyint NOT NULL,
  CreatedByEmployeeId int NOT NULL,
  CreatedOn datetime NOT NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NOT NULL,
  ModifiedOn datetime NOT NULL DEFAULT GETDATE(),
  IsDisabled bit NULL DEFAULT 0,
  MasterWorkingDayTypeId uniqueidentifier NULL,
  MinimumHoursPerDay float NOT NULL,
  MaximumHoursPerDay float NOT NULL,
  MinimumHoursPerWeek float NOT NULL,
  MaximumHoursPerWeek float NOT NULL,
  HoursPerDay float NOT NULL,
  AccountTimesheetPeriodTypeId uniqueidentifier NULL,
  TimesheetOverdueAfterDays smallint NULL,
  MinimumPercentagePerDay int NULL,
  MaximumPercentagePerDay int NULL,
  MinimumPercentagePerWeek int NULL,
  MaximumPercentagePerWeek int NULL,
  LockAllPreviousTimesheets bit NULL DEFAULT 0,
  LockAllFutureTimesheets bit NULL DEFAULT 0,
  LockPreviousTimesheetPeriods int NULL,
  LockFutureTimsheetPeriods int NULL,
  LockPreviousNextMonthTimesheetOn int NULL,
  EnableBalanceValidationForTimeOff bit NULL DEFAULT 0,
  LockAllPeriodExceptPrevious int NULL,
  LockAllPeriodExceptNext int NULL
)
GO
CREATE TABLE AccountWorkType (
  AccountWorkTypeId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountWorkTypeCode nvarchar(255) NULL,
  AccountWorkType nvarchar(100) NOT NULL,
  SystemWorkTypeId int NULL,
  AccountId int NOT NULL,
  CreatedOn datetime NULL DEFAULT GETDATE(),
  CreatedByEmployeeId int NULL,
  ModifiedOn datetime NULL DEFAULT GETDATE(),
  ModifiedByEmployeeId int NULL,
  IsDisabled bit NULL DEFAULT 0,
  SortOrder smallint NULL
)
GO
CREATE TABLE AccountWorkTypeBillingRate (
  AccountWorkTypeBillingRateId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  SystemBillingRateTypeId int NULL,
  AccountEmployeeId int NULL,
  AccountProjectEmployeeId int NULL,
  AccountProjectRoleId int NULL,
  AccountProjectTaskId int NULL,
  AccountBillingRateId int NULL,
  AccountWorkTypeId int NULL
)
GO
CREATE TABLE LTCustomer (
  CustomerId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  AccountId int NULL,
  CustomerName varchar(255) NULL,
  Prefix varchar(50) NULL,
  FirstName varchar(150) NULL,
  MiddleName varchar(40) NULL,
  LastName varchar(150) NULL,
  Address1 varchar(500) NULL,
  Address2 varchar(500) NULL,
  ZipCode varchar(100) NULL,
  State varchar(100) NULL,
  City varchar(100) NULL,
  CountryId smallint NULL,
  EMailAddress varchar(100) NULL,
  Telephone varchar(100) NULL,
  Fax varchar(100) NULL,
  CustomerRequestTypeId tinyint NULL
)
GO
CREATE TABLE LTCustomerPayment (
  AccountPaymentDetailId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  HostedAccountId int NULL,
  CustomerId int NULL,
  TimeStamp datetime NULL,
  OrderNumber varchar(255) NULL,
  Status varchar(50) NULL,
  OrderAmount int NULL,
  FirstName varchar(150) NULL,
  LastName varchar(150) NULL,
  Address1 varchar(500) NULL,
  Address2 varchar(500) NULL,
  City varchar(100) NULL,
  State varchar(100) NULL,
  PostalCode varchar(255) NULL,
  Phone varchar(255) NULL,
  SerialNumber varchar(255) NULL,
  Quantity int NULL,
  Price int NULL,
  PackageTypeId tinyint NULL,
  OrderDate smalldatetime NULL,
  Country varchar(255) NULL
)
GO
CREATE TABLE MasterAccountAbsenceType (
  AbsenceDescription nvarchar(100) NULL
)
GO
CREATE TABLE MasterAccountApprovalPath (
  MasterAccountApprovalPathId smallint NOT NULL PRIMARY KEY,
  SystemApproverTypeId smallint NULL,
  ApprovalPathSequence tinyint NULL,
  MasterAccountApprovalTypeId smallint NULL
)
GO
CREATE TABLE MasterAccountApprovalType (
  MasterAccountApprovalTypeId smallint NOT NULL PRIMARY KEY,
  ApprovalTypeName nvarchar(200) NULL,
  IsTimeOffApprovalTypes bit NULL DEFAULT 0
)
GO
CREATE TABLE MasterAccountBillingType (
  MasterAccountBillingTypeId smallint NOT NULL PRIMARY KEY,
  BillingCategoryId tinyint NULL,
  BillingType nvarchar(100) NULL
)
GO
CREATE TABLE MasterAccountCurrency (
  MasterAccountCurrencyId smallint NOT NULL PRIMARY KEY,
  SystemCurrencyId int NULL,
  MasterAccountCurrencyExchangeRateId smallint NULL
)
GO
CREATE TABLE MasterAccountCurrencyExchangeRate (
  MasterAccountCurrencyExchangeRateId smallint NOT NULL PRIMARY KEY,
  MasterAccountCurrencyId smallint NULL,
  ExchangeRate float NULL
)
GO
CREATE TABLE MasterAccountExpense (
  MasterExpenseId int NOT NULL PRIMARY KEY,
  Expense nvarchar(255) NULL,
  DefaultExpenseRate float NULL,
  DisabledEditingOfRate bit NULL DEFAULT 0,
  MasterExpenseTypeId int NULL
)
GO
CREATE TABLE MasterAccountExpenseType (
  MasterAccountExpenseId smallint NOT NULL PRIMARY KEY,
  ExpenseType nvarchar(100) NULL,
  IsShowQuantityField bit NULL DEFAULT 0,
  QuantityFieldCaption nvarchar(100) NULL,
  MasterTaxCodeId smallint NULL
)
GO
CREATE TABLE MasterAccountExpenseTypeTaxCode (
  MasterAccountExpenseTypeTaxCodeId int NOT NULL PRIMARY KEY,
  MasterAccountTaxZoneId int NULL,
  MasterAccountExpenseTypeId smallint NULL,
  MasterAccountTaxCodeId int NULL
)
GO
CREATE TABLE MasterAccountPreferences (
  AccountBaseCurrencyId int NULL
)
GO
CREATE TABLE MasterAccountProjectType (
  MasterAccountProjectTypeId smallint NOT NULL PRIMARY KEY,
  ProjectType nvarchar(200) NULL
)
GO
CREATE TABLE MasterAccountRole (
  MasterAccountRoleId smallint NOT NULL PRIMARY KEY,
  Role nvarchar(50) NULL,
  LDAPGroup nvarchar(255) NULL
)
GO
CREATE TABLE MasterAccountStatus (
  MasterAccountStatusId int NOT NULL PRIMARY KEY,
  StatusTypeId int NULL,
  Status nvarchar(50) NULL
)
GO
CREATE TABLE MasterAccountTaskType (
  MasterAccountTaskTypeId smallint NOT NULL PRIMARY KEY,
  TaskType nvarchar(100) NULL
)
GO
CREATE TABLE MasterCostCenter (
  MasterCostCenterId smallint NOT NULL PRIMARY KEY,
  MasterCostCenterCode nvarchar(50) NULL,
  MasterCostCenter nvarchar(200) NULL,
  MasterSortOrder smallint NULL
)
GO
CREATE TABLE MasterCustomDataType (
  MasterCustomDataTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  MasterCustomDataTypeName nvarchar(100) NULL
)
GO
CREATE TABLE MasterEmployeeType (
  MasterEmployeeTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  MasterEmployeeType nvarchar(255) NULL,
  IsVendor bit NULL DEFAULT 0
)
GO
CREATE TABLE MasterEntityType (
  MasterEntityTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  MasterEntityTypeName nvarchar(100) NULL
)
GO
CREATE TABLE MasterPaymentMethod (
  MasterPaymentMethodId int NOT NULL PRIMARY KEY,
  PaymentMethod nvarchar(100) NULL
)
GO
CREATE TABLE MasterTaxCode (
  MasterTaxCodeId smallint NOT NULL PRIMARY KEY,
  TaxCode nvarchar(100) NULL,
  Formula nvarchar(200) NULL
)
GO
CREATE TABLE MasterTaxZone (
  MasterTaxZoneId smallint NOT NULL PRIMARY KEY,
  MasterTaxZone nvarchar(255) NULL
)
GO
CREATE TABLE MasterTimeOffPolicy (
  MasterTimeOffPolicyId uniqueidentifier NOT NULL PRIMARY KEY,
  MasterTimeOffPolicy nvarchar(255) NULL
)
GO
CREATE TABLE MasterTimeOffPolicyDetail (
  MasterTimeOffPolicyDetailId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemEarnPeriodId uniqueidentifier NULL,
  SystemResetToZeroTypeId uniqueidentifier NULL,
  InitialSetToHours float NULL,
  ResetToHours float NULL,
  EarnHours float NULL,
  MaximumAvailable float NULL,
  MasterTimeOffPolicyId uniqueidentifier NULL,
  MasterTimeOffTypeId uniqueidentifier NULL
)
GO
CREATE TABLE MasterTimeOffType (
  MasterTimeOffTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  MasterTimeOffType nvarchar(255) NULL,
  IsTimeOffRequestRequired bit NULL DEFAULT 0
)
GO
CREATE TABLE MasterTimesheetPeriodType (
  MasterTimesheetPeriodTypeId smallint NOT NULL PRIMARY KEY,
  SystemTimesheetPeriodTypeId smallint NULL,
  SystemInitialDaysOfThePeriodId smallint NULL,
  InitialDayOfTheMonth smallint NULL
)
GO
CREATE TABLE MasterWorkingDayType (
  MasterWorkingDayTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  MasterWorkingDayType nvarchar(255) NULL,
  HoursPerDay float NULL,
  MinimumHoursPerDay float NULL,
  MaximumHoursPerDay float NULL,
  MinimumHoursPerWeek float NULL,
  MaximumHoursPerWeek float NULL,
  MinimumPercentagePerDay int NULL,
  MaximumPercentagePerDay int NULL,
  MinimumPercentagePerWeek int NULL,
  MaximumPercentagePerWeek int NULL,
  WeekStartDay tinyint NULL
)
GO
CREATE TABLE SystemApproverType (
  SystemApproverTypeId smallint NOT NULL PRIMARY KEY,
  SystemApproverType nvarchar(100) NULL
)
GO
CREATE TABLE SystemCharts (
  SystemChartId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemChartName nvarchar(1000) NULL
)
GO
CREATE TABLE SystemChartType (
  SystemChartTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemChartTypeName nvarchar(100) NULL
)
GO
CREATE TABLE SystemCountry (
  CountryId smallint NOT NULL PRIMARY KEY,
  Country varchar(100) NULL,
  Abbreviation char(2) NULL,
  IsStateCountry bit NULL DEFAULT 0
)
GO
CREATE TABLE SystemCurrency (
  CurrencyId smallint NOT NULL PRIMARY KEY,
  CurrencyCode nvarchar(10) NULL,
  Currency nvarchar(100) NULL
)
GO
CREATE TABLE SystemEarnPeriod (
  SystemEarnPeriodId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemEarnPeriod nvarchar(100) NULL
)
GO
CREATE TABLE SystemEMailNotification (
  SystemEMailNotificationId smallint NOT NULL PRIMARY KEY,
  SystemEMailNotificationTypeId smallint NULL,
  Enabled bit NULL DEFAULT 0,
  SystemEMailNotification nvarchar(200) NULL,
  IsWeekDayAllow bit NULL DEFAULT 0
)
GO
CREATE TABLE SystemEMailNotificationType (
  SystemEMailNotificationTypeId smallint NOT NULL PRIMARY KEY,
  SystemEMailNotificationType nvarchar(100) NULL
)
GO
CREATE TABLE SystemEmployeeDashboard (
  SystemEmployeeDashboardId uniqueidentifier NOT NULL PRIMARY KEY,
  SortOrder smallint NULL,
  SystemEmployeeDashboardName nvarchar(200) NULL
)
GO
CREATE TABLE SystemFeatures (
  SystemFeatureId uniqueidentifier NOT NULL PRIMARY KEY
)
GO
CREATE TABLE SystemFilterModule (
  SystemFilterModuleId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemFilterModuleName nvarchar(100) NULL
)
GO
CREATE TABLE SystemFilterModuleField (
  SystemFilterModuleFieldId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemFilterModuleId uniqueidentifier NULL,
  SystemFilterModuleFieldName nvarchar(255) NULL,
  IsGridViewFilter bit NULL DEFAULT 0,
  SystemFilterModuleFieldCaption nvarchar(255) NULL
)
GO
CREATE TABLE SystemInitialDaysOfThePeriod (
  SystemInitialDaysOfThePeriodId smallint NOT NULL PRIMARY KEY,
  SystemInitialDaysOfThePeriod nvarchar(100) NULL,
  SystemInitialDayOfFirstPeriod smallint NULL,
  SystemInitialDayOfLastPeriod smallint NULL
)
GO
CREATE TABLE SystemInvoiceBillingType (
  InvoiceBillingTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  InvoiceBillingType nvarchar(100) NULL
)
GO
CREATE TABLE SystemModuleFields (
  SystemModuleFieldId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemModuleId uniqueidentifier NULL,
  SystemModuleFieldName nvarchar(255) NULL,
  SystemModuleFieldDisplayName nvarchar(255) NULL,
  IsDefaultAdd bit NULL DEFAULT 0,
  SystemModuleFieldWidth nvarchar(255) NULL,
  IsRequired bit NULL DEFAULT 0,
  SystemFieldsSortOrder int NULL
)
GO
CREATE TABLE SystemPermission (
  SystemPermissionId int NOT NULL PRIMARY KEY,
  SystemPermission nvarchar(50) NULL
)
GO
CREATE TABLE SystemProjectBillingRateType (
  SystemProjectBillingRateTypeId int NOT NULL PRIMARY KEY,
  SystemProjectBillingRateType nvarchar(100) NULL
)
GO
CREATE TABLE SystemReportCalculationType (
  SystemReportCalculationTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  CalculationType nvarchar(50) NULL
)
GO
CREATE TABLE SystemReportDataSource (
  SystemReportDataSourceId uniqueidentifier NOT NULL PRIMARY KEY,
  ReportDataSourceName nvarchar(200) NULL,
  ReportDatasource nvarchar(200) NULL,
  ReportDataSourceType nvarchar(50) NULL
)
GO
CREATE TABLE SystemReportDataSourceField (
  SystemReportDataSourceFieldId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemReportDataSourceField nvarchar(100) NULL,
  SystemReportDataSourceId uniqueidentifier NULL,
  SystemReportDataSourceFieldWidth int NULL,
  DefaultAvailable bit NULL DEFAULT 0,
  CurrencyField nvarchar(100) NULL,
  Formula nvarchar(200) NULL,
  SystemReportDataSourceFieldColumnOrder int NULL,
  SystemReportFieldTypeId uniqueidentifier NULL,
  SystemReportDataSourceFieldCaption nvarchar(100) NULL,
  IsFormulaField bit NULL DEFAULT 0
)
GO
CREATE TABLE SystemReportFieldType (
  SystemReportFieldTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemReportFieldType nvarchar(100) NULL,
  IsAllowSummaryCalculation bit NULL DEFAULT 0
)
GO
CREATE TABLE SystemReportFilterMapping (
  SystemReportFilterMappingId int NOT NULL PRIMARY KEY,
  SystemReportDataSourceId uniqueidentifier NULL,
  SystemReportFilterSourceId int NULL,
  IsRequired bit NULL DEFAULT 0,
  IsAllowAll bit NULL DEFAULT 0,
  Caption nvarchar(200) NULL,
  FilterOperator nvarchar(20) NULL,
  IsOptional bit NULL DEFAULT 0,
  FilterField nvarchar(200) NULL,
  FilterSequence nvarchar(20) NULL
)
GO
CREATE TABLE SystemReportFilterSource (
  SystemReportFilterSourceId int NOT NULL PRIMARY KEY,
  SystemReportFilterSource nvarchar(200) NULL,
  ClassName nvarchar(200) NULL,
  ClassFunction nvarchar(200) NULL,
  ParameterName1 nvarchar(100) NULL,
  FilterSourceType nvarchar(50) NULL,
  FilterSource nvarchar(200) NULL,
  ParentFilterSource nvarchar(200) NULL
)
GO
CREATE TABLE SystemResetToZeroType (
  SystemResetToZeroTypeId uniqueidentifier NOT NULL PRIMARY KEY,
  SystemResetToZeroType nvarchar(100) NULL
)
GO
CREATE TABLE SystemSecurityCategory (
  SystemSecurityCategoryId int NOT NULL PRIMARY KEY,
  SystemSecurityCategory nvarchar(100) NULL
)
GO
CREATE TABLE SystemSecurityCategoryPage (
  SystemSecurityCategoryPageId int NOT NULL PRIMARY KEY,
  SystemSecurityCategoryId int NULL,
  SequenceNumber nvarchar(255) NULL,
  Folder nvarchar(255) NULL,
  SystemCategoryPage varchar(255) NULL,
  SystemCategoryPageDescription varchar(max) NULL,
  ParentSystemSecurityCateogoryPageId int NULL,
  IsSiteMapPage bit NULL DEFAULT 0,
  IsCustomizeable bit NULL DEFAULT 1,
  IsAllowAdd bit NULL DEFAULT 0,
  IsAllowEdit bit NULL DEFAULT 0,
  IsAllowDelete bit NULL DEFAULT 0,
  IsAllowList bit NULL DEFAULT 0,
  IsShowDataOptions bit NULL DEFAULT 0,
  IsShowTillOptions bit NULL DEFAULT 0,
  IsSystemPage bit NULL DEFAULT 0,
  ControlLevelPermission bit NULL DEFAULT 0,
  NotShowInPermission bit NULL DEFAULT 0,
  SystemFeatureId uniqueidentifier NULL,
  NotShowInStartupPage bit NULL DEFAULT 0
)
GO
CREATE TABLE SystemTimeSheetApprovalPath (
  SystemTimeSheetApprovalPathId int NOT NULL PRIMARY KEY,
  TimeSheetApprovalPath nvarchar(max) NULL,
  IsNoApprovalRequired bit NULL DEFAULT 0,
  IsProjectManager bit NULL DEFAULT 0,
  IsTeamLead bit NULL DEFAULT 0,
  IsAdministrator bit NULL DEFAULT 0
)
GO
CREATE TABLE SystemTimesheetPeriodType (
  SystemTimesheetPeriodTypeId smallint NOT NULL PRIMARY KEY,
  SystemTimesheetPeriodType nvarchar(100) NULL
)
GO
CREATE TABLE SystemWorkingDay (
  WorkingDayNo tinyint NOT NULL PRIMARY KEY,
  WorkingDay nvarchar(100) NULL,
  SQLServerWeekDayNo tinyint NULL
)
GO
CREATE TABLE SystemWorkType (
  SystemWorkTypeId int NOT NULL PRIMARY KEY,
  SystemWorkTypeCode nvarchar(255) NULL,
  SystemWorkType nvarchar(255) NULL,
  SystemSortOrder int NULL
)
GO
CREATE FUNCTION dbo.AccountProjectTaskWithParentTask(@AccountProjectId int)
RETURNS TABLE
AS
RETURN (SELECT IsBillable, AccountProjectId, AccountProjectTaskId, TaskName, ParentAccountProjectTaskId FROM AccountProjectTask WHERE @AccountProjectId IS NULL OR AccountProjectId = @AccountProjectId)
GO
CREATE VIEW vueAccount AS
SELECT a.AccountId, a.AccountTypeId, a.AccountName, a.Address1, a.Address2, a.ZipCode, a.State, a.City, a.CountryId, a.EMailAddress, a.Telephone, a.Fax, a.DefaultCurrencyId, a.TimeZoneId, a.IsDisabled, a.IsDeleted, a.StatusId, a.CreatedOn, a.ModifiedOn, a.ModifiedByEmployeeId, p.ShowClockStartEnd, p.AccountPreferencesId, a.LicenseKey, a.SystemPackageTypeId, p.FromEmailAddressDisplayName, p.FromEmailAddress, a.MachineId, a.ActivationLicenseKey, a.ActivationMachineKey, a.ActivationType, p.ShowClientInTimesheet, p.InvoiceBillingTypeId, p.ShowBillingRateInInvoiceReport, p.InvoiceFooter, p.ShowProjectNameInInvoiceReport, p.ProjectCodePrefix, p.AutoGenerateProjectCode, p.TimeEntryHoursFormatId, p.ShowPercentageInTimesheet, p.EnablePasswordComplexity, p.ShowClientDepartmentInProject, p.ShowEntryDateInInvoiceReport, p.TimesheetSort, p.ShowCostCenterInTimesheetBy, p.ShowCopyTimesheetButton, p.ShowCopyActivitiesButtonInTimesheet, p.ShowProjectNameInTask, p.ShowClientNameInTask, p.IsShowElectronicSign, p.ShowCompletedProjectInProjectGrid, p.ShowEmployeeNameInInvoiceReport, p.CalculateTaskPercentageAutomatically, a.IsLock, p.IncludeCurrentYearInProjectCode, p.ShowAdditionalProjectInformationType, p.EnableOfflineTimesheet
FROM Account a LEFT JOIN AccountPreferences p ON p.AccountId = a.AccountId
GO
CREATE VIEW vueAccountApproverType AS
SELECT ap.AccountApprovalTypeId, MAX(ap.ApprovalPathSequence) AS MaxApprovalPathSequence
FROM AccountApprovalPath ap
GROUP BY ap.AccountApprovalTypeId
GO
CREATE VIEW vueAccountAttendance AS
SELECT abt.AbsenceDescription, aa.AccountAbsenceTypeId, aa.AccountEmployeeId, aa.AccountId, aa.AttendanceDate, aa.InOut AS Inout, aa.AttendanceTime, e.EmployeeCode, e.FirstName + ' ' + e.LastName AS EmployeeName, aa.AccountEmployeeAttendanceId
FROM AccountEmployeeAttendance aa INNER JOIN AccountEmployee e ON e.AccountEmployeeId = aa.AccountEmployeeId LEFT JOIN AccountAbsenceType abt ON abt.AccountAbsenceTypeId = aa.AccountAbsenceTypeId
GO
CREATE VIEW vueAccountBillingRate AS
SELECT br.AccountBillingRateId, br.AccountId, br.SystemBillingRateTypeId, br.AccountProjectEmployeeId, br.AccountProjectRoleId, br.BillingRate, br.StartDate, br.EndDate, br.AccountEmployeeId, br.AccountProjectTaskId, br.AccountWorkTypeId, br.EmployeeRate, br.BillingRateCurrencyId, br.EmployeeRateCurrencyId, bsc.CurrencyCode AS BillingRateCurrencyCode, esc.CurrencyCode AS EmployeeRateCurrencyCode
FROM AccountBillingRate br LEFT JOIN AccountCurrency bc ON bc.AccountCurrencyId = br.BillingRateCurrencyId LEFT JOIN SystemCurrency bsc ON bsc.CurrencyId = bc.SystemCurrencyId LEFT JOIN AccountCurrency ec ON ec.AccountCurrencyId = br.EmployeeRateCurrencyId LEFT JOIN SystemCurrency esc ON esc.CurrencyId = ec.SystemCurrencyId
GO
CREATE VIEW vueAccountCurrency AS
SELECT sc.CurrencyCode, sc.Currency, cu.Disabled, cu.AccountId, cu.AccountCurrencyId, cu.AccountCurrencyExchangeRateId, xr.ExchangeRate, xr.ExchangeRateEffectiveStartDate, xr.ExchangeRateEffectiveEndDate
FROM AccountCurrency cu INNER JOIN SystemCurrency sc ON sc.CurrencyId = cu.SystemCurrencyId LEFT JOIN AccountCurrencyExchangeRate xr ON xr.AccountCurrencyExchangeRateId = cu.AccountCurrencyExchangeRateId
GO
CREATE VIEW vueAccountCustomFieldManage AS
SELECT cf.AccountCustomFieldId, cf.AccountId, cf.MasterCustomDataTypeId, cf.DatabaseFieldName, cf.CustomFieldName, cf.CustomFieldCaption, cf.DefaultValue, cf.MaximumLength, cf.MinimumValue, cf.MaximumValue, cf.DropDownOptions, cf.IsRequired, cf.IsDisabled, cf.MasterEntityTypeId, met.MasterEntityTypeName, mcd.MasterCustomDataTypeName
FROM AccountCustomField cf LEFT JOIN MasterEntityType met ON met.MasterEntityTypeId = cf.MasterEntityTypeId LEFT JOIN MasterCustomDataType mcd ON mcd.MasterCustomDataTypeId = cf.MasterCustomDataTypeId
GO
CREATE VIEW vueAccountEMailNotificationPreference AS
SELECT np.AccountEMailNotificationPreferenceId, np.AccountId, np.SystemEMailNotificationId, np.SystemEMailNotificationTypeId, np.Enabled, sn.SystemEMailNotification, snt.SystemEMailNotificationType, np.AccountProjectId, np.AccountEmployeeId, np.Monday, np.Tuesday, np.Wednesday, np.Thursday, np.Friday, np.Saturday, np.Sunday, sn.IsWeekDayAllow
FROM AccountEMailNotificationPreference np INNER JOIN SystemEMailNotification sn ON sn.SystemEMailNotificationId = np.SystemEMailNotificationId LEFT JOIN SystemEMailNotificationType snt ON snt.SystemEMailNotificationTypeId = np.SystemEMailNotificationTypeId
GO
CREATE VIEW vueAccountEmployee AS
SELECT e.AccountEmployeeId, e.FirstName, e.LastName, e.EMailAddress, d.DepartmentName, r.Role, e.AccountId, l.AccountLocation, e.Password, e.AccountDepartmentId, e.AccountLocationId, bt.BillingType, e.FirstName + ' ' + e.LastName AS EmployeeName, p.ShowClockStartEnd, a.TimeZoneId AS TimeZoneId, r.MasterAccountRoleId, a.DefaultCurrencyId, e.CountryId, p.CultureInfoName, p.TimeEntryFormat, e.AllowedAccessFromIP, e.AccountRoleId, p.AccountSessionTimeout, p.ShowCompletedTasksInTimeSheet, p.CurrencySymbol, p.IsCompanyOwnLogo, a.AccountExpiryActivation, a.LicenseActivation, e.EmployeeTypeId, e.ExternalUserClientId, e.AccountBillingRateId, p.ScheduledEmailSendTime, p.LastScheduledEmailSentTime AS LastScheduledEmailSentTime, e.Username, e.IsDisabled, p.FromEmailAddress, p.FromEmailAddressDisplayName, e.EmployeeCode, p.Version, p.LockSubmittedRecords, p.LockApprovedRecords, ISNULL(e.EmployeeCode + ' - ', '') + e.FirstName + ' ' + e.LastName AS EmployeeNameWithCode, p.ShowWorkTypeInTimeSheet, p.NumberOfBlankRowsInTimeEntry, p.ShowCostCenterInTimeSheet, p.WeekStartDay AS WeekStartDay, p.AccountBaseCurrencyId, e.UserInterfaceLanguage, p.DefaultTimeEntryMode, p.PageSize, e.TimeZoneId AS EmployeeTimeZoneId, e.StatusId, e.TerminationDate, e.JobTitle, e.EmployeePayTypeId, e.HiredDate, e.AccountWorkingDayTypeId, w.AccountWorkingDayType, w.WeekStartDay AS EmployeeWeekStartDay, p.ShowClientInTimesheet, w.MinimumHoursPerDay, w.MaximumHoursPerDay, w.MinimumHoursPerWeek, w.MaximumHoursPerWeek, w.HoursPerDay, p.ShowDescriptionInWeekView, p.InvoiceNoPrefix, p.ShowAdditionalTaskInformationType, tp.SystemTimesheetPeriodTypeId, tp.SystemInitialDaysOfThePeriodId, tp.InitialDayOfTheMonth, stp.SystemTimesheetPeriodType, sid.SystemInitialDaysOfThePeriod, sid.SystemInitialDayOfFirstPeriod, sid.SystemInitialDayOfLastPeriod, p.TimesheetPrintFooter, p.ExpenseSheetPrintFooter, p.ShowCompletedProjectsInTimeSheet, p.ShowProjectForTimeOff, p.ShowTimeOffInTimesheet, e.IsDeleted, e.PasswordChangedDate, e.IsForcePasswordChange, p.PasswordExpiryPeriod, p.ShowAllInTimesheetReadOnly, p.ShowTaskInExpenseSheet, p.InvoiceBillingTypeId, p.ShowBillingRateInInvoiceReport, ibt.InvoiceBillingType, p.InvoiceFooter, p.TimesheetOverduePeriods, w.TimesheetOverdueAfterDays, e.CreatedOn, e.CreatedByEmployeeId, e.ModifiedOn, e.ModifiedByEmployeeId, p.ShowProjectNameInInvoiceReport, p.ProjectCodePrefix, p.AutoGenerateProjectCode, p.TimeEntryHoursFormatId, p.ShowPercentageInTimesheet, p.EnablePasswordComplexity, p.ShowClientDepartmentInProject, p.ShowEntryDateInInvoiceReport, p.TimesheetSort, p.ShowCostCenterInTimesheetBy, p.ShowCopyTimesheetButton, p.ShowCopyActivitiesButtonInTimesheet, p.ShowProjectNameInTask, p.ShowClientNameInTask, p.IsShowElectronicSign, w.MinimumPercentagePerDay, w.MaximumPercentagePerDay, w.MinimumPercentagePerWeek, w.MaximumPercentagePerWeek, p.ShowCompletedProjectInProjectGrid, p.ShowEmployeeNameInInvoiceReport, p.CalculateTaskPercentageAutomatically, w.LockAllPreviousTimesheets, w.LockAllFutureTimesheets, w.LockPreviousTimesheetPeriods, w.LockFutureTimsheetPeriods, w.LockPreviousNextMonthTimesheetOn, w.EnableBalanceValidationForTimeOff, p.IncludeCurrentYearInProjectCode, a.IsLock, p.ShowAdditionalProjectInformationType, p.EnableOfflineTimesheet, w.LockAllPeriodExceptPrevious, w.LockAllPeriodExceptNext, e.EmployeeManagerId
FROM AccountEmployee e INNER JOIN Account a ON a.AccountId = e.AccountId LEFT JOIN AccountPreferences p ON p.AccountId = e.AccountId LEFT JOIN AccountDepartment d ON d.AccountDepartmentId = e.AccountDepartmentId LEFT JOIN AccountRole r ON r.AccountRoleId = e.AccountRoleId LEFT JOIN AccountLocation l ON l.AccountLocationId = e.AccountLocationId LEFT JOIN AccountBillingType bt ON bt.AccountBillingTypeId = e.BillingTypeId LEFT JOIN AccountWorkingDayType w ON w.AccountWorkingDayTypeId = e.AccountWorkingDayTypeId LEFT JOIN AccountTimesheetPeriodType tp ON tp.AccountTimesheetPeriodTypeId = w.AccountTimesheetPeriodTypeId LEFT JOIN SystemTimesheetPeriodType stp ON stp.SystemTimesheetPeriodTypeId = tp.SystemTimesheetPeriodTypeId LEFT JOIN SystemInitialDaysOfThePeriod sid ON sid.SystemInitialDaysOfThePeriodId = tp.SystemInitialDaysOfThePeriodId LEFT JOIN SystemInvoiceBillingType ibt ON ibt.InvoiceBillingTypeId = p.InvoiceBillingTypeId
GO
CREATE VIEW VueAccountEmployeeChart AS
SELECT sct.SystemChartTypeName, sch.SystemChartName, ch.AccountChartId, ch.AccountId, ch.AccountEmployeeId, ch.CreatedOn, ch.CreatedByEmployeeId, ch.ModifiedOn, ch.ModifiedByEmployeeId, ch.SystemChartId, ch.IsCollectPieSlices, ch.CollectedThreshold, ch.CollectedColor, ch.CollectedLabel, ch.CollectedLegendText, ch.IsShowExploded, ch.SystemChartTypeId, ch.LabelStyle, ch.DrawingStyle, ch.DoughnutRadius, ch.IsShowLegend, ch.AccountChartName, ch.IsShowas3D, ch.PointWidth, ch.RotationAngle, ch.PointsGap, ch.MinPointHeight, ch.LabelsPlacement, ch.StandardPalette, ch.CustomPalette, ch.IsHideSupplementalChart, ch.CollectedPercentage, ch.SupplementalChartSize, ch.IsCollectSmallSegments
FROM AccountEmployeeCharts ch LEFT JOIN SystemCharts sch ON sch.SystemChartId = ch.SystemChartId LEFT JOIN SystemChartType sct ON sct.SystemChartTypeId = ch.SystemChartTypeId
GO
CREATE VIEW VueAccountEmployeeDashboard AS
SELECT db.AccountEmployeeDashboardId, db.AccountId, db.AccountEmployeeId, db.SystemEmployeeDashboardId, db.CreatedOn, db.CreatedByEmployeeId, db.ModifiedOn, db.ModifiedByEmployeeId, sdb.SystemEmployeeDashboardName, db.IsPanelView, db.SortOrder
FROM AccountEmployeeDashboard db INNER JOIN SystemEmployeeDashboard sdb ON sdb.SystemEmployeeDashboardId = db.SystemEmployeeDashboardId
GO
CREATE VIEW vueAccountEmployeeTimeEntry AS
SELECT te.AccountProjectTaskId, t.EstimatedTimeSpent, t.TaskName, (DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 AS Hours, te.AccountEmployeeTimeEntryPeriodId, te.Submitted, te.IsTimeOff, te.TimeEntryDate, DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) AS TotalMinutes, DATEPART(dw, te.TimeEntryDate) AS WeekDay, te.AccountEmployeeId, e.FirstName + ' ' + e.LastName AS EmployeeName, p.ProjectName, te.AccountProjectId, e.AccountId AS AccountId, c.PartyName, p.AccountClientId AS AccountPartyId, e.EmployeeCode, d.DepartmentName, p.ProjectCode, t.TaskCode, te.Description, te.Approved, t.IsBillable, te.Rejected, te.BillingRate, wt.AccountWorkType, e.EMailAddress, l.AccountLocation, (SELECT MAX(a2.Comments) FROM AccountEmployeeTimeEntryApproval a2 WHERE a2.AccountEmployeeTimeEntryId = te.AccountEmployeeTimeEntryId) AS Comments, cc.AccountCostCenter, te.StartTime, te.EndTime, te.TotalTime
FROM AccountEmployeeTimeEntry te INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountDepartment d ON d.AccountDepartmentId = e.AccountDepartmentId LEFT JOIN AccountLocation l ON l.AccountLocationId = e.AccountLocationId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountWorkType wt ON wt.AccountWorkTypeId = te.AccountWorkTypeId LEFT JOIN AccountCostCenter cc ON cc.AccountCostCenterId = te.AccountCostCenterId
GO
CREATE VIEW vueAccountEmployeeTimeEntryApproval AS
SELECT te.AccountProjectId AS AccountProjectId, p.LeaderEmployeeId, p.ProjectManagerEmployeeId, at.ApprovalTypeName, ap.AccountApprovalPathId, ap.AccountApprovalTypeId, ap.SystemApproverTypeId, ap.AccountExternalUserId, ap.AccountEmployeeId AS AccountEmployeeId, ap.ApprovalPathSequence AS ApprovalPathSequence, ta.AccountEmployeeTimeEntryId, ta.TimeSheetApprovalId, ta.TimeSheetApprovalPathId, p.ProjectName, p.ProjectDescription, p.ProjectCode, t.TaskName, te.AccountProjectTaskId, t.TaskDescription, e.FirstName + ' ' + e.LastName AS EmployeeName, te.Approved, ta.TimeSheetApprovalTypeId, te.TotalTime, te.TimeEntryDate, ta.Comments, ta.IsReject, ta.IsApproved, te.AccountEmployeeId AS TimeEntryAccountEmployeeId, e.EMailAddress, e.AccountId AS AccountId
FROM AccountEmployeeTimeEntryApproval ta INNER JOIN AccountEmployeeTimeEntry te ON te.AccountEmployeeTimeEntryId = ta.AccountEmployeeTimeEntryId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountApprovalPath ap ON ap.AccountApprovalPathId = ta.TimeSheetApprovalPathId LEFT JOIN AccountApprovalType at ON at.AccountApprovalTypeId = ap.AccountApprovalTypeId
GO
CREATE VIEW vueTimesheetSummaryPendingForApproval AS
SELECT ap.AccountApprovalTypeId, tap.AccountEmployeeTimeEntryPeriodId, ap.ApprovalPathSequence, tap.TimeEntryAccountEmployeeId AS TimeEntryAccountEmployeeId, tap.AccountProjectId, e.EmployeeManagerId, tap.Approved, tap.Rejected, tap.Submitted, ap.AccountEmployeeId AS AccountEmployeeId, ap.AccountExternalUserId, per.TimeEntryStartDate, per.TimeEntryEndDate, per.TimeEntryViewType, e.FirstName + ' ' + e.LastName AS EmployeeName, e.EMailAddress, ap.SystemApproverTypeId, tap.AccountEmployeeTimeEntryApprovalProjectId, e.IsDisabled AS IsDisabled, CASE ap.SystemApproverTypeId WHEN 1 THEN p.LeaderEmployeeId WHEN 2 THEN p.ProjectManagerEmployeeId WHEN 3 THEN ap.AccountEmployeeId WHEN 4 THEN ap.AccountExternalUserId WHEN 5 THEN e.EmployeeManagerId END AS ApproverEmployeeId, ap.AccountApprovalPathId, p.ProjectManagerEmployeeId, p.LeaderEmployeeId
FROM AccountEmployeeTimeEntryApprovalProject tap INNER JOIN AccountEmployeeTimeEntryPeriod per ON per.AccountEmployeeTimeEntryPeriodId = tap.AccountEmployeeTimeEntryPeriodId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = tap.TimeEntryAccountEmployeeId INNER JOIN AccountProject p ON p.AccountProjectId = tap.AccountProjectId INNER JOIN AccountApprovalPath ap ON ap.AccountApprovalTypeId = p.TimeSheetApprovalTypeId
WHERE ap.ApprovalPathSequence = 1 + (SELECT COUNT(*) FROM AccountEmployeeTimeEntryApproval a2 WHERE a2.AccountEmployeeTimeEntryPeriodId = tap.AccountEmployeeTimeEntryPeriodId AND a2.AccountProjectId = tap.AccountProjectId AND a2.IsApproved = 1 AND a2.TimeSheetApprovalTypeId = ap.AccountApprovalTypeId AND a2.ApprovalPathSequence < ap.ApprovalPathSequence)
GO
CREATE VIEW vueTimesheetSummaryPendingForApprovalOnlyEmployees AS
SELECT s.EmployeeName, ISNULL(e.EmployeeCode + ' - ', '') + e.FirstName + ' ' + e.LastName AS EmployeeNameWithCode, s.TimeEntryAccountEmployeeId, e.IsDeleted AS IsDeleted, s.IsDisabled, s.Approved, s.Rejected, s.ApproverEmployeeId, s.Submitted
FROM vueTimesheetSummaryPendingForApproval s INNER JOIN AccountEmployee e ON e.AccountEmployeeId = s.TimeEntryAccountEmployeeId
GO
CREATE VIEW vueAccountEmployeeTimeEntryApprovalPending AS
SELECT s.AccountProjectId AS AccountProjectId, s.SystemApproverTypeId, s.EmployeeManagerId, s.ProjectManagerEmployeeId, s.AccountEmployeeId AS AccountEmployeeId, s.AccountExternalUserId, s.LeaderEmployeeId, te.TimeEntryDate, s.Submitted AS Submitted, s.Rejected AS Rejected, s.Approved AS Approved, s.TimeEntryAccountEmployeeId, s.ApprovalPathSequence
FROM vueTimesheetSummaryPendingForApproval s INNER JOIN AccountEmployeeTimeEntry te ON te.AccountEmployeeId = s.TimeEntryAccountEmployeeId AND te.AccountEmployeeTimeEntryPeriodId = s.AccountEmployeeTimeEntryPeriodId AND te.AccountProjectId = s.AccountProjectId
GO
CREATE VIEW vueAccountEmployeeTimeEntryApprovalPendingEMail AS
SELECT s.AccountProjectId AS AccountProjectId, s.LeaderEmployeeId, s.ProjectManagerEmployeeId, at.ApprovalTypeName, s.AccountApprovalPathId, s.AccountApprovalTypeId, s.SystemApproverTypeId, s.AccountExternalUserId, s.AccountEmployeeId AS AccountEmployeeId, s.ApprovalPathSequence, te.AccountEmployeeTimeEntryId, ta.TimeSheetApprovalId, s.AccountApprovalPathId AS TimeSheetApprovalPathId, p.ProjectName, p.ProjectDescription, p.ProjectCode, t.TaskName, te.AccountProjectTaskId, t.TaskDescription, s.EmployeeName, s.Approved AS Approved, s.AccountApprovalTypeId AS TimeSheetApprovalTypeId, te.TotalTime, te.TimeEntryDate, ta.Comments, ta.IsReject, ta.IsApproved, mx.MaxApprovalPathSequence, s.TimeEntryAccountEmployeeId, p.AccountId AS AccountId, s.EMailAddress, s.ApproverEmployeeId, te.Description, s.EmployeeManagerId, DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) AS TotalMinutes, CASE WHEN t.IsBillable = 1 THEN 0 ELSE DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) END AS NonBillableTotalMinutes, CASE WHEN t.IsBillable = 1 THEN DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) ELSE 0 END AS BillableTotalMinutes
FROM vueTimesheetSummaryPendingForApproval s INNER JOIN AccountEmployeeTimeEntry te ON te.AccountEmployeeId = s.TimeEntryAccountEmployeeId AND te.AccountEmployeeTimeEntryPeriodId = s.AccountEmployeeTimeEntryPeriodId AND te.AccountProjectId = s.AccountProjectId INNER JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountApprovalType at ON at.AccountApprovalTypeId = s.AccountApprovalTypeId LEFT JOIN vueAccountApproverType mx ON mx.AccountApprovalTypeId = s.AccountApprovalTypeId LEFT JOIN AccountEmployeeTimeEntryApproval ta ON ta.AccountEmployeeTimeEntryId = te.AccountEmployeeTimeEntryId AND ta.TimeSheetApprovalPathId = s.AccountApprovalPathId
GO
CREATE VIEW vueAccountEmployeeTimeEntryApprovedEmail AS
SELECT e.FirstName + ' ' + e.LastName AS EmployeeName, p.ProjectName, t.TaskName, te.TotalTime, te.Approved, te.AccountEmployeeId, te.AccountProjectId, te.TeamLeadApproved, te.ProjectManagerApproved, te.AdministratorApproved, te.AccountEmployeeTimeEntryId, te.StartTime, te.EndTime, te.TimeEntryDate, te.Description, e.AccountId AS AccountId, DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) AS TotalMinutes, DATEPART(dw, te.TimeEntryDate) AS WeekDay, p.AccountClientId AS AccountPartyId, c.PartyName, te.AccountProjectTaskId, bt.BillingType, p.LeaderEmployeeId, p.ProjectManagerEmployeeId, p.TimeSheetApprovalTypeId, p.ExpenseApprovalTypeId, t.IsBillable, te.Rejected, te.BillingRate, p.ProjectBillingRateTypeId, e.EMailAddress, (SELECT MAX(a2.Comments) FROM AccountEmployeeTimeEntryApproval a2 WHERE a2.AccountEmployeeTimeEntryId = te.AccountEmployeeTimeEntryId) AS Comments, te.AccountEmployeeTimeEntryPeriodId
FROM AccountEmployeeTimeEntry te INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountBillingType bt ON bt.AccountBillingTypeId = p.ProjectBillingTypeId
WHERE te.Approved = 1
GO
CREATE VIEW vueAccountEmployeeTimeEntryRejectedEmail AS
SELECT e.FirstName + ' ' + e.LastName AS EmployeeName, p.ProjectName, t.TaskName, te.TotalTime, te.Approved, te.AccountEmployeeId, te.AccountProjectId, te.TeamLeadApproved, te.ProjectManagerApproved, te.AdministratorApproved, te.AccountEmployeeTimeEntryId, te.StartTime, te.EndTime, te.TimeEntryDate, te.Description, e.AccountId AS AccountId, DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) AS TotalMinutes, DATEPART(dw, te.TimeEntryDate) AS WeekDay, p.AccountClientId AS AccountPartyId, c.PartyName, te.AccountProjectTaskId, bt.BillingType, p.LeaderEmployeeId, p.ProjectManagerEmployeeId, p.TimeSheetApprovalTypeId, p.ExpenseApprovalTypeId, t.IsBillable, te.Rejected, te.BillingRate, p.ProjectBillingRateTypeId, e.EMailAddress, (SELECT MAX(a2.Comments) FROM AccountEmployeeTimeEntryApproval a2 WHERE a2.AccountEmployeeTimeEntryId = te.AccountEmployeeTimeEntryId) AS Comments, te.AccountEmployeeTimeEntryPeriodId
FROM AccountEmployeeTimeEntry te INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountBillingType bt ON bt.AccountBillingTypeId = p.ProjectBillingTypeId
WHERE te.Rejected = 1
GO
CREATE VIEW vueAccountEmployeeTimeEntryApprovalForReport AS
SELECT e.AccountId AS AccountId, te.AccountEmployeeId AS AccountEmployeeId, e.FirstName + ' ' + e.LastName AS EmployeeName, ta.ApprovedByEmployeeId, ae.FirstName + ' ' + ae.LastName AS ApprovalEmployeeName, p.AccountClientId, c.PartyName, c.PartyNick, te.AccountProjectId AS AccountProjectId, p.ProjectName
FROM AccountEmployeeTimeEntryApproval ta INNER JOIN AccountEmployeeTimeEntry te ON te.AccountEmployeeTimeEntryId = ta.AccountEmployeeTimeEntryId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountEmployee ae ON ae.AccountEmployeeId = ta.ApprovedByEmployeeId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId
GO
CREATE VIEW vueAccountEmployeeTimeEntryForEmail AS
SELECT te.AccountEmployeeId, ve.AccountId, te.TimeEntryDate, DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) AS TotalMinutes, ve.CultureInfoName, ve.EmployeeName, ve.HoursPerDay, ve.EmployeeWeekStartDay, ve.SystemTimesheetPeriodTypeId, ve.SystemInitialDaysOfThePeriodId, ve.InitialDayOfTheMonth, ve.SystemTimesheetPeriodType, ve.SystemInitialDaysOfThePeriod, ve.SystemInitialDayOfFirstPeriod, ve.SystemInitialDayOfLastPeriod
FROM AccountEmployeeTimeEntry te INNER JOIN vueAccountEmployee ve ON ve.AccountEmployeeId = te.AccountEmployeeId
GO
CREATE VIEW vueAccountEmployeeTimeEntryForMobile AS
SELECT te.AccountEmployeeId, ve.AccountId AS AccountId, DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) AS TotalMinutes, ve.CultureInfoName, ve.EmployeeName, ve.HoursPerDay, ve.EmployeeWeekStartDay, ve.SystemTimesheetPeriodTypeId, ve.SystemInitialDaysOfThePeriodId, ve.InitialDayOfTheMonth, ve.SystemTimesheetPeriodType, ve.SystemInitialDaysOfThePeriod, ve.SystemInitialDayOfFirstPeriod, ve.SystemInitialDayOfLastPeriod, p.ProjectName, t.TaskName, te.TimeEntryDate, te.AccountEmployeeTimeEntryId, te.AccountProjectId, te.AccountProjectTaskId, te.Description, te.StartTime, te.EndTime, p.AccountClientId AS AccountPartyId, c.PartyName, te.AccountWorkTypeId, wt.AccountWorkType
FROM AccountEmployeeTimeEntry te INNER JOIN vueAccountEmployee ve ON ve.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountWorkType wt ON wt.AccountWorkTypeId = te.AccountWorkTypeId
GO
CREATE VIEW vueAccountEmployeeTimeEntryForQB AS
SELECT te.TimeEntryDate, te.TotalTime, p.ProjectName, p.ProjectCode, t.TaskName, t.IsBillable, t.TaskCode, c.PartyName, c.PartyNick, e.FirstName + ' ' + e.LastName AS EmployeeName, e.EmployeeCode, m.MilestoneDescription, ety.AccountEmployeeType, d.DepartmentName, wt.AccountWorkType, cc.AccountCostCenter, ISNULL(wt.AccountWorkType, t.TaskName) AS ServiceItemName, te.AccountProjectId, te.AccountProjectTaskId, p.IsTemplate, p.IsDeleted AS IsDeleted, e.AccountId AS AccountId, te.AccountEmployeeId
FROM AccountEmployeeTimeEntry te INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountEmployeeType ety ON ety.AccountEmployeeTypeId = e.EmployeeTypeId LEFT JOIN AccountDepartment d ON d.AccountDepartmentId = e.AccountDepartmentId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountProjectMilestone m ON m.AccountProjectMilestoneId = t.AccountProjectMilestoneId LEFT JOIN AccountWorkType wt ON wt.AccountWorkTypeId = te.AccountWorkTypeId LEFT JOIN AccountCostCenter cc ON cc.AccountCostCenterId = te.AccountCostCenterId
GO
CREATE VIEW vueAccountEmployeeTimeEntryWithStatus AS
SELECT cc.AccountCostCenter, p.ProjectName, wt.AccountWorkType, t.TaskName, te.AccountEmployeeTimeEntryId, te.AccountEmployeeId, te.TimeEntryDate, te.StartTime, te.EndTime, te.TotalTime, te.AccountProjectId, te.AccountProjectTaskId, te.Description, te.TimeSheetApprovalPathId, te.Approved, te.TeamLeadApproved, te.ProjectManagerApproved, te.AdministratorApproved, te.CreatedOn AS CreatedOn, te.ModifiedOn AS ModifiedOn, te.Rejected, te.BillingRate, te.AccountPartyId, te.Submitted, te.AccountWorkTypeId, te.EmployeeRate, te.AccountCostCenterId, te.BillingRateCurrencyId, te.EmployeeRateCurrencyId, te.BillingRateExchangeRate, te.EmployeeRateExchangeRate, te.AccountBaseCurrencyId, te.AccountEmployeeTimeEntryPeriodId, te.AccountEmployeeTimeEntryApprovalProjectId, te.AccountTimeExpenseBillingTimesheetId, te.Billed, (SELECT MAX(CAST(a2.IsApproved AS int)) FROM AccountEmployeeTimeEntryApproval a2 WHERE a2.AccountEmployeeTimeEntryId = te.AccountEmployeeTimeEntryId) AS IsApproved, (SELECT MAX(CAST(a2.IsReject AS int)) FROM AccountEmployeeTimeEntryApproval a2 WHERE a2.AccountEmployeeTimeEntryId = te.AccountEmployeeTimeEntryId) AS IsReject, c.PartyName, c.PartyNick, p.AccountClientId, CONVERT(varchar(10), per.TimeEntryStartDate, 101) + ' - ' + CONVERT(varchar(10), per.TimeEntryEndDate, 101) AS PeriodDescription, e.AccountId AS AccountId, ISNULL(te.IsTimeOff, 0) AS IsTimeOff, (DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 AS Hours, te.AccountTimeOffTypeId, te.AccountEmployeeTimeOffRequestId, tot.AccountTimeOffType, tot.IsTimeOffRequestRequired, te.Percentage, t.CustomField1 AS CustomField1, t.CustomField2 AS CustomField2, t.CustomField3 AS CustomField3, t.CustomField4 AS CustomField4, t.CustomField5 AS CustomField5, t.CustomField6 AS CustomField6, t.CustomField7 AS CustomField7, t.CustomField8 AS CustomField8, t.CustomField9 AS CustomField9, t.CustomField10 AS CustomField10, t.CustomField11 AS CustomField11, t.CustomField12 AS CustomField12, t.CustomField13 AS CustomField13, t.CustomField14 AS CustomField14, t.CustomField15 AS CustomField15
FROM AccountEmployeeTimeEntry te INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountWorkType wt ON wt.AccountWorkTypeId = te.AccountWorkTypeId LEFT JOIN AccountCostCenter cc ON cc.AccountCostCenterId = te.AccountCostCenterId LEFT JOIN AccountTimeOffType tot ON tot.AccountTimeOffTypeId = te.AccountTimeOffTypeId LEFT JOIN AccountEmployeeTimeEntryPeriod per ON per.AccountEmployeeTimeEntryPeriodId = te.AccountEmployeeTimeEntryPeriodId
GO
CREATE VIEW vueAccountEmployeeTimeEntryWithLastStatus AS
SELECT te.AccountProjectId, te.AccountProjectTaskId, te.AccountCostCenterId, te.AccountWorkTypeId, p.ProjectName, t.TaskName, cc.AccountCostCenter, wt.AccountWorkType, te.AccountEmployeeTimeEntryApprovalProjectId, te.TimeEntryDate, te.AccountEmployeeId
FROM AccountEmployeeTimeEntry te LEFT JOIN AccountProject p ON p.AccountProjectId = te.AccountProjectId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = te.AccountProjectTaskId LEFT JOIN AccountWorkType wt ON wt.AccountWorkTypeId = te.AccountWorkTypeId LEFT JOIN AccountCostCenter cc ON cc.AccountCostCenterId = te.AccountCostCenterId
GO
CREATE VIEW vueAccountEmployeeTimeEntryApprovalPendingEmaiWithPreferencelForTimeOff AS
SELECT s.ApproverEmployeeId, pf.ScheduledEmailSendTime, apr.LastScheduledEmailSentTime AS LastScheduledEmailSentTime, np.Monday, np.Tuesday, np.Wednesday, np.Thursday, np.Friday, np.Saturday, np.Sunday, te.AccountEmployeeTimeEntryId, s.AccountEmployeeId AS AccountEmployeeId, te.TimeEntryDate, te.StartTime, te.EndTime, te.TotalTime, te.Description, te.Approved AS Approved, te.AdministratorApproved, te.CreatedOn AS CreatedOn, te.Rejected AS Rejected, te.Submitted AS Submitted, te.IsTimeOff, (DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 AS Hours, te.AccountTimeOffTypeId, te.AccountEmployeeTimeOffRequestId, at.ApprovalTypeName, s.AccountApprovalTypeId, s.AccountApprovalPathId, s.SystemApproverTypeId, s.AccountExternalUserId, s.ApprovalPathSequence, s.EmployeeManagerId, te.ModifiedOn AS ModifiedOn, ta.TimeSheetApprovalId, ta.ApprovedByEmployeeId, ta.Comments, ta.IsReject, mx.MaxApprovalPathSequence, s.TimeEntryAccountEmployeeId, e.FirstName + ' ' + e.LastName AS EmployeeName, e.EMailAddress AS EMailAddress, tot.AccountTimeOffType, DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime) AS TotalMinutes, ta.IsApproved, s.AccountEmployeeTimeEntryPeriodId, e.AccountId AS AccountId, apr.EMailAddress AS ApproverEmailAddress, pf.CultureInfoName
FROM vueTimesheetSummaryPendingForApproval s INNER JOIN AccountEmployeeTimeEntry te ON te.AccountEmployeeId = s.TimeEntryAccountEmployeeId AND te.AccountEmployeeTimeEntryPeriodId = s.AccountEmployeeTimeEntryPeriodId AND te.AccountProjectId = s.AccountProjectId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId INNER JOIN AccountPreferences pf ON pf.AccountId = e.AccountId LEFT JOIN AccountEmployee apr ON apr.AccountEmployeeId = s.ApproverEmployeeId LEFT JOIN AccountEMailNotificationPreference np ON np.AccountId = e.AccountId AND np.SystemEMailNotificationId = 3 LEFT JOIN AccountTimeOffType tot ON tot.AccountTimeOffTypeId = te.AccountTimeOffTypeId LEFT JOIN AccountApprovalType at ON at.AccountApprovalTypeId = s.AccountApprovalTypeId LEFT JOIN vueAccountApproverType mx ON mx.AccountApprovalTypeId = s.AccountApprovalTypeId LEFT JOIN AccountEmployeeTimeEntryApproval ta ON ta.AccountEmployeeTimeEntryId = te.AccountEmployeeTimeEntryId AND ta.TimeSheetApprovalPathId = s.AccountApprovalPathId
WHERE te.IsTimeOff = 1
GO
CREATE VIEW vueAccountEmployeeTimeOffAudit AS
SELECT au.AccountEmployeeTimeOffAuditId, au.AccountTimeOffTypeId, au.AccountTimeOffPolicyId, au.SystemEarnPeriodId, au.SystemResetToZeroTypeId, au.AccountId AS AccountId, au.CreatedByEmployeeId AS CreatedByEmployeeId, au.ModifiedByEmployeeId AS ModifiedByEmployeeId, au.EffectiveDate, CAST(au.Earned AS nvarchar(50)) AS EarnedHours, CAST(au.Consume AS nvarchar(50)) AS ConsumeHours, CAST(au.Available AS nvarchar(50)) AS AvailableHours, au.CarryForward, au.ResetToHours, CAST(au.EarnHours AS nvarchar(50)) AS PolicyEarnHours, au.MaximumAvailable, au.InitialSetToHours, au.LastEarnedDate, au.LastResetDate, au.SystemEarnPeriod AS AuditPeriodType, au.AccountTimeOffType AS TimeOffType, au.PolicyEarnResetAutidAction AS AuditAction, au.PolicyExecutionType AS ExecutionType, au.AuditSource, au.AccountTimeOffPolicy AS TimeOffPolicy, au.SortOrder, au.PolicyExecutedDate AS ExecutedDate, au.CreatedOn AS CreatedOn, au.ModifiedOn AS ModifiedOn, au.SystemEarnPeriod AS EarnPeriod, au.SystemResetToZeroType AS ResetPeriod, e.FirstName + ' ' + e.LastName AS EmployeeName, e.FirstName, e.LastName, e.HiredDate, d.DepartmentName, r.Role, e.EmployeeCode, e.EMailAddress, l.AccountLocation, d.DepartmentCode, e.AccountRoleId, e.AccountDepartmentId, e.AccountLocationId, e.AccountWorkingDayTypeId, CAST(au.Earned / CASE WHEN w.HoursPerDay > 0 THEN w.HoursPerDay ELSE 8 END AS nvarchar(50)) AS EarnedDay, CAST(au.Consume / CASE WHEN w.HoursPerDay > 0 THEN w.HoursPerDay ELSE 8 END AS nvarchar(50)) AS ConsumeDay, CAST(au.Available / CASE WHEN w.HoursPerDay > 0 THEN w.HoursPerDay ELSE 8 END AS nvarchar(50)) AS AvailableDay, CAST(au.CarryForward / CASE WHEN w.HoursPerDay > 0 THEN w.HoursPerDay ELSE 8 END AS nvarchar(50)) AS CarryForwardDay, au.AccountEmployeeId
FROM AccountEmployeeTimeOffAudit au INNER JOIN AccountEmployee e ON e.AccountEmployeeId = au.AccountEmployeeId LEFT JOIN AccountDepartment d ON d.AccountDepartmentId = e.AccountDepartmentId LEFT JOIN AccountRole r ON r.AccountRoleId = e.AccountRoleId LEFT JOIN AccountLocation l ON l.AccountLocationId = e.AccountLocationId LEFT JOIN AccountWorkingDayType w ON w.AccountWorkingDayTypeId = e.AccountWorkingDayTypeId
GO
CREATE VIEW vueAccountEmployeeTimeOffLastSchedule AS
SELECT e.AccountEmployeeId, e.AccountId AS AccountId, po.AccountTimeOffPolicyId AS AccountTimeOffPolicyId, e.TimeOffApprovalTypeId, e.LastTimeOffCalculationScheduledTime, DATEDIFF(yy, ISNULL(eto.LastEarnedDate, ISNULL(e.HiredDate, e.CreatedOn)), GETDATE()) AS TotalYears, DATEDIFF(d, ISNULL(eto.LastEarnedDate, ISNULL(e.HiredDate, e.CreatedOn)), GETDATE()) AS TotalDays, DATEDIFF(m, ISNULL(eto.LastEarnedDate, ISNULL(e.HiredDate, e.CreatedOn)), GETDATE()) AS TotalMonth, DATEDIFF(wk, ISNULL(eto.LastEarnedDate, ISNULL(e.HiredDate, e.CreatedOn)), GETDATE()) AS TotalWeeks, po.AccountTimeOffPolicy, po.MasterTimeOffPolicyId, pd.AccountTimeOffPolicyDetailId, pd.AccountTimeOffTypeId, pd.SystemEarnPeriodId, pd.SystemResetToZeroTypeId, pd.ResetToHours, pd.EarnHours, pd.MaximumAvailable, pd.MasterTimeOffPolicyDetailId AS MasterTimeOffPolicyDetailId, sep.SystemEarnPeriod, tot.AccountTimeOffType, tot.IsTimeOffRequestRequired, pd.InitialSetToHours, e.InitialPolicy, srz.SystemResetToZeroType, e.EMailAddress, pd.EffectiveDate AS EffectiveDate, e.HiredDate, eto.LastEarnedDate, DATEDIFF(d, ISNULL(eto.LastResetDate, ISNULL(e.HiredDate, e.CreatedOn)), GETDATE()) AS ResetTotalDays, DATEDIFF(m, ISNULL(eto.LastResetDate, ISNULL(e.HiredDate, e.CreatedOn)), GETDATE()) AS ResetTotalMonth, eto.LastResetDate
FROM AccountEmployee e INNER JOIN AccountTimeOffPolicy po ON po.AccountTimeOffPolicyId = e.AccountTimeOffPolicyId INNER JOIN AccountTimeOffPolicyDetail pd ON pd.AccountTimeOffPolicyId = po.AccountTimeOffPolicyId LEFT JOIN AccountTimeOffType tot ON tot.AccountTimeOffTypeId = pd.AccountTimeOffTypeId LEFT JOIN SystemEarnPeriod sep ON sep.SystemEarnPeriodId = pd.SystemEarnPeriodId LEFT JOIN SystemResetToZeroType srz ON srz.SystemResetToZeroTypeId = pd.SystemResetToZeroTypeId LEFT JOIN AccountEmployeeTimeOff eto ON eto.AccountEmployeeId = e.AccountEmployeeId AND eto.AccountTimeOffTypeId = pd.AccountTimeOffTypeId
GO
CREATE VIEW vueAccountEmployeeTimeOffRequest AS
SELECT tot.AccountTimeOffType, tr.AccountEmployeeTimeOffRequestId, tr.AccountTimeOffTypeId, tr.RequestSubmitDate, tr.HoursOff, tr.StartDate, tr.EndDate, tr.InApproval, tr.Approved, tr.Rejected, tr.Description, tr.ApprovedOn, tr.ApprovedBy, tr.DayOff, tr.CreatedByEmployee, tr.CreatedOn AS CreatedOn, tr.ModifiedByEmployeeId AS ModifiedByEmployeeId, tr.ModifiedOn AS ModifiedOn, tr.AccountId AS AccountId, tot.IsTimeOffRequestRequired, tr.AccountEmployeeId, e.FirstName + ' ' + e.LastName AS EmployeeName, CASE WHEN tr.Approved = 1 THEN 'Approved' WHEN tr.Rejected = 1 THEN 'Rejected' WHEN tr.InApproval = 1 THEN 'In Approval' ELSE 'Pending' END AS ApprovalStatus, eto.Earned, eto.Consume, eto.Available, eto.LastEarnedDate, eto.CarryForward, eto.LastResetDate
FROM AccountEmployeeTimeOffRequest tr INNER JOIN AccountEmployee e ON e.AccountEmployeeId = tr.AccountEmployeeId LEFT JOIN AccountTimeOffType tot ON tot.AccountTimeOffTypeId = tr.AccountTimeOffTypeId LEFT JOIN AccountEmployeeTimeOff eto ON eto.AccountEmployeeId = tr.AccountEmployeeId AND eto.AccountTimeOffTypeId = tr.AccountTimeOffTypeId
GO
CREATE VIEW vueAccountEmployeeTimeOffRequestApprovalDetail AS
SELECT tr.AccountEmployeeTimeOffRequestId, tr.AccountTimeOffTypeId, tr.AccountEmployeeId AS TimeOffAccountEmployeeId, tr.RequestSubmitDate, tr.HoursOff, tr.StartDate AS StartDate, tr.EndDate AS EndDate, tr.InApproval, tr.Approved AS Approved, tr.Rejected AS Rejected, tr.Description AS Description, tr.ApprovedOn AS ApprovedOn, tr.ApprovedBy, tr.DayOff, tr.AccountId AS AccountId, ap.AccountApprovalPathId, ap.SystemApproverTypeId, ap.AccountExternalUserId, ap.ApprovalPathSequence, ap.AccountEmployeeId AS AccountEmployeeId, ra.TimeOffApprovalPathId, ra.ApprovedByEmployeeId, ra.ApprovedOn AS ApprovedOnApproval, ra.IsRejected, ra.IsApproved, ra.Comments, e.TimeOffApprovalTypeId, ra.AccountEmployeeTimeOffRequestApprovalId, e.FirstName, e.LastName, e.FirstName + ' ' + e.LastName AS FullName, ISNULL(e.EmployeeCode + ' - ', '') + e.FirstName + ' ' + e.LastName AS EmployeeNameWithCode, tot.AccountTimeOffType, tot.IsTimeOffRequestRequired, e.EMailAddress, e.EmployeeManagerId, tr.CreatedByEmployee AS CreatedByEmployeeId, tr.CreatedOn AS CreatedOn, tr.ModifiedByEmployeeId AS ModifiedByEmployeeId, tr.ModifiedOn AS ModifiedOn, (SELECT MAX(p2.ProjectManagerEmployeeId) FROM AccountProject p2 WHERE p2.AccountProjectId = tr.AccountProjectId) AS ProjectManagerId, (SELECT MAX(p2.LeaderEmployeeId) FROM AccountProject p2 WHERE p2.AccountProjectId = tr.AccountProjectId) AS TeamLeadId, e.EmployeeCode, eto.Available, apr.FirstName + ' ' + apr.LastName AS ApproverName, sat.SystemApproverType
FROM AccountEmployeeTimeOffRequest tr INNER JOIN AccountEmployee e ON e.AccountEmployeeId = tr.AccountEmployeeId INNER JOIN AccountApprovalPath ap ON ap.AccountApprovalTypeId = e.TimeOffApprovalTypeId LEFT JOIN SystemApproverType sat ON sat.SystemApproverTypeId = ap.SystemApproverTypeId LEFT JOIN AccountEmployeeTimeOffRequestApproval ra ON ra.AccountEmployeeTimeOffRequestId = tr.AccountEmployeeTimeOffRequestId AND ra.TimeOffApprovalPathId = ap.AccountApprovalPathId LEFT JOIN AccountTimeOffType tot ON tot.AccountTimeOffTypeId = tr.AccountTimeOffTypeId LEFT JOIN AccountEmployeeTimeOff eto ON eto.AccountEmployeeId = tr.AccountEmployeeId AND eto.AccountTimeOffTypeId = tr.AccountTimeOffTypeId LEFT JOIN AccountEmployee apr ON apr.AccountEmployeeId = ra.ApprovedByEmployeeId
GO
CREATE VIEW vueAccountEmployeeTimeOffRequestApprovalPendingEmailWithPreference AS
SELECT apr.AccountEmployeeId AS ApproverEmployeeId, pf.ScheduledEmailSendTime, apr.LastScheduledEmailSentTime AS LastScheduledEmailSentTime, np.Monday, np.Tuesday, np.Wednesday, np.Thursday, np.Friday, np.Saturday, np.Sunday, rd.AccountEmployeeTimeOffRequestId, rd.AccountTimeOffTypeId, rd.TimeOffAccountEmployeeId, rd.RequestSubmitDate, rd.HoursOff, rd.StartDate, rd.EndDate, rd.InApproval, rd.Approved, rd.Rejected, rd.Description, rd.ApprovedOn, rd.ApprovedBy, rd.DayOff, rd.CreatedByEmployeeId AS CreatedByEmployeeId, rd.CreatedOn AS CreatedOn, rd.AccountId AS AccountId, at.ApprovalTypeName, rd.AccountApprovalPathId, rd.SystemApproverTypeId, rd.AccountExternalUserId, rd.ApprovalPathSequence, rd.AccountEmployeeId AS AccountEmployeeId, rd.TimeOffApprovalPathId, rd.ApprovedByEmployeeId, rd.ApprovedOnApproval, rd.IsRejected, rd.IsApproved, rd.Comments, rd.TimeOffApprovalTypeId, rd.FirstName AS FirstName, rd.LastName AS LastName, rd.FullName, rd.AccountTimeOffType, rd.IsTimeOffRequestRequired, rd.EMailAddress AS EMailAddress, rd.TimeOffApprovalTypeId AS AccountApprovalTypeId, mx.MaxApprovalPathSequence, rd.EmployeeManagerId AS EmployeeManagerId, apr.EMailAddress AS ApproverEmailAddress, pf.CultureInfoName
FROM vueAccountEmployeeTimeOffRequestApprovalDetail rd INNER JOIN AccountEmployee e ON e.AccountEmployeeId = rd.TimeOffAccountEmployeeId INNER JOIN AccountPreferences pf ON pf.AccountId = e.AccountId LEFT JOIN AccountApprovalType at ON at.AccountApprovalTypeId = rd.TimeOffApprovalTypeId LEFT JOIN vueAccountApproverType mx ON mx.AccountApprovalTypeId = rd.TimeOffApprovalTypeId LEFT JOIN AccountEmployee apr ON apr.AccountEmployeeId = CASE rd.SystemApproverTypeId WHEN 1 THEN rd.TeamLeadId WHEN 2 THEN rd.ProjectManagerId WHEN 3 THEN rd.AccountEmployeeId WHEN 4 THEN rd.AccountExternalUserId WHEN 5 THEN e.EmployeeManagerId END LEFT JOIN AccountEMailNotificationPreference np ON np.AccountId = e.AccountId AND np.SystemEMailNotificationId = 3
WHERE rd.InApproval = 1 AND rd.IsApproved IS NULL
GO
CREATE VIEW VueAccountEmployeeTimeOffTypeIsInclude AS
SELECT e.AccountEmployeeId, tot.AccountTimeOffTypeId, tot.AccountTimeOffType, tot.IsTimeOffRequestRequired, tot.AccountId AS AccountId, tot.CreatedByEmployeeId AS CreatedByEmployeeId, tot.CreatedOn AS CreatedOn, tot.ModifiedByEmployeeId AS ModifiedByEmployeeId, tot.ModifiedOn AS ModifiedOn, tot.IsDisabled AS IsDisabled, tot.MasterTimeOffTypeId, CASE WHEN EXISTS (SELECT 1 FROM AccountTimeOffPolicyDetail pd WHERE pd.AccountTimeOffPolicyId = e.AccountTimeOffPolicyId AND pd.AccountTimeOffTypeId = tot.AccountTimeOffTypeId) THEN 1 ELSE 0 END AS IsInclude
FROM AccountEmployee e INNER JOIN AccountTimeOffType tot ON tot.AccountId = e.AccountId
GO
CREATE VIEW vueAccountEmployeeWithBillingRate AS
SELECT e.AccountEmployeeId AS AccountEmployeeId, e.Password, e.Prefix, e.FirstName, e.LastName, e.MiddleName, e.EMailAddress, e.AccountId AS AccountId, e.AccountDepartmentId, e.AccountRoleId, e.AccountLocationId, e.Notes, e.AddressLine1, e.AddressLine2, e.State, e.City, e.Zip, e.CountryId, e.HomePhoneNo, e.WorkPhoneNo, e.MobilePhoneNo, NULL AS TimeEntryApprovalPathId, br.StartDate AS BillingRateStateDate, e.BillingTypeId, e.StartDate AS StartDate, e.TerminationDate, e.StatusId, e.IsDeleted, e.IsDisabled, e.DefaultProjectId, e.TimeZoneId, e.DefaultEmployee, e.CreatedOn, e.CreatedByEmployeeId, e.ModifiedOn, e.ModifiedByEmployeeId, e.AllowedAccessFromIP, e.ExternalUserClientId, e.EmployeeTypeId, e.Username, e.EmployeeCode, br.SystemBillingRateTypeId, br.BillingRate, br.EmployeeRate, e.AccountBillingRateId, br.AccountWorkTypeId, br.StartDate AS BillingRateStartDate, br.EndDate AS BillingRateEndDate
FROM AccountEmployee e LEFT JOIN AccountBillingRate br ON br.AccountBillingRateId = e.AccountBillingRateId
GO
CREATE VIEW vueAccountExpenseEntry AS
SELECT e.FirstName + ' ' + e.LastName AS EmployeeName, ex.AccountExpenseName, p.ProjectName, x.AccountExpenseEntryId, x.AccountExpenseEntryDate, x.AccountId, x.AccountEmployeeId, x.AccountProjectId, x.AccountExpenseId, x.Amount, x.TeamLeadApproved, x.ProjectManagerApproved, x.AdministratorApproved, x.Approved, x.CreatedOn, x.CreatedByEmployeeId, x.ModifiedOn, x.ModifiedByEmployeeId, c.PartyName, p.AccountClientId, x.Description, et.ExpenseType, ex.AccountExpenseTypeId, p.LeaderEmployeeId, x.IsBillable, x.Rejected, e.EmployeeCode, x.Reimburse, x.AccountCurrencyId, sc.CurrencyCode, et.IsQuantityField, et.QuantityFieldCaption, x.AccountBaseCurrencyId, x.ExchangeRate, x.TaxAmount, ISNULL(x.AmountBeforeTax, x.Amount - ISNULL(x.TaxAmount, 0)) AS NetAmount, x.Submitted, p.TimeSheetApprovalTypeId, p.ExpenseApprovalTypeId, p.ProjectManagerEmployeeId, x.TimeSheetApprovalPathId, e.EMailAddress, d.DepartmentName, l.AccountLocation, tz.AccountTaxZone, x.Quantity, x.Rate, pm.PaymentMethod, e.AccountLocationId, c.PartyNick, p.ProjectDescription, p.ProjectCode, d.DepartmentCode, (SELECT MAX(a2.Comments) FROM AccountExpenseEntryApproval a2 WHERE a2.AccountExpenseEntryId = x.AccountExpenseEntryId) AS Comments, (SELECT MAX(a2.ApprovedOn) FROM AccountExpenseEntryApproval a2 WHERE a2.AccountExpenseEntryId = x.AccountExpenseEntryId) AS ApprovedOn, e.AccountDepartmentId, r.Role, e.AccountRoleId, x.AccountTimeExpenseBillingExpenseId, x.Billed, b.InvoiceNumber, b.InvoiceDate, p.AccountProjectTypeId, pt.ProjectType, x.AccountEmployeeExpenseSheetId, es.Description AS ExpenseSheetDescription, es.ExpenseSheetDate, es.SubmittedDate, es.Approved AS SheetApproved, es.Rejected AS SheetRejected, es.Submitted AS SheetSubmitted, es.InApproval AS SheetInApproval, tc.TaxCode, tc.Formula, et.AccountTaxCodeId AS AccountTaxCodeId, t.TaskName, p.IsDeleted AS IsDeleted, x.CustomField1, x.CustomField2, x.CustomField3, x.CustomField4, x.CustomField5, x.CustomField6, x.CustomField7, x.CustomField8, x.CustomField9, x.CustomField10, x.CustomField11, x.CustomField12, x.CustomField13, x.CustomField14, x.CustomField15, x.AccountProjectTaskId, x.AccountTaxZoneId, x.AccountPaymentMethodId
FROM AccountExpenseEntry x INNER JOIN AccountEmployee e ON e.AccountEmployeeId = x.AccountEmployeeId LEFT JOIN AccountDepartment d ON d.AccountDepartmentId = e.AccountDepartmentId LEFT JOIN AccountRole r ON r.AccountRoleId = e.AccountRoleId LEFT JOIN AccountLocation l ON l.AccountLocationId = e.AccountLocationId LEFT JOIN AccountProject p ON p.AccountProjectId = x.AccountProjectId LEFT JOIN AccountProjectType pt ON pt.AccountProjectTypeId = p.AccountProjectTypeId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountExpense ex ON ex.AccountExpenseId = x.AccountExpenseId LEFT JOIN AccountExpenseType et ON et.AccountExpenseTypeId = ex.AccountExpenseTypeId LEFT JOIN AccountCurrency cu ON cu.AccountCurrencyId = x.AccountCurrencyId LEFT JOIN SystemCurrency sc ON sc.CurrencyId = cu.SystemCurrencyId LEFT JOIN AccountTaxZone tz ON tz.AccountTaxZoneId = x.AccountTaxZoneId LEFT JOIN AccountTaxCode tc ON tc.AccountTaxCodeId = et.AccountTaxCodeId LEFT JOIN AccountPaymentMethod pm ON pm.AccountPaymentMethodId = x.AccountPaymentMethodId LEFT JOIN AccountEmployeeExpenseSheet es ON es.AccountEmployeeExpenseSheetId = x.AccountEmployeeExpenseSheetId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = x.AccountProjectTaskId LEFT JOIN AccountTimeExpenseBillingExpense bx ON bx.AccountTimeExpenseBillingExpenseId = x.AccountTimeExpenseBillingExpenseId LEFT JOIN AccountTimeExpenseBilling b ON b.AccountTimeExpenseBillingId = bx.AccountTimeExpenseBillingId
GO
CREATE VIEW vueAccountExpenseEntryApprovalLastAction AS
SELECT xa.ApprovedOn, xa.IsApproved, xa.IsRejected, xa.ApprovedByEmployeeId, xa.AccountExpenseEntryId
FROM AccountExpenseEntryApproval xa
WHERE xa.ExpenseApprovalId = (SELECT MAX(a2.ExpenseApprovalId) FROM AccountExpenseEntryApproval a2 WHERE a2.AccountExpenseEntryId = xa.AccountExpenseEntryId)
GO
CREATE VIEW vueAccountExpenseEntryWithLastStatus AS
SELECT la.IsRejected, la.IsApproved, v.EmployeeName, v.AccountExpenseName, v.ProjectName, v.AccountExpenseEntryId, v.AccountExpenseEntryDate, v.AccountId, v.AccountEmployeeId, v.AccountProjectId, v.AccountExpenseId, v.Amount, v.TeamLeadApproved, v.ProjectManagerApproved, v.AdministratorApproved, v.Approved, v.CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.PartyName, v.AccountClientId, v.Description, v.ExpenseType, v.AccountExpenseTypeId, v.LeaderEmployeeId, v.IsBillable, v.Rejected, v.EmployeeCode, v.Reimburse, v.AccountCurrencyId, v.CurrencyCode, v.IsQuantityField, v.QuantityFieldCaption, v.Submitted, v.AccountEmployeeExpenseSheetId, v.TaxAmount, v.NetAmount, v.PaymentMethod, v.Quantity, v.Rate, v.TaxCode, v.TaskName, v.SubmittedDate, v.ExpenseSheetDate, v.ExpenseSheetDescription, v.ExchangeRate, v.AccountTaxCodeId, v.AccountProjectTaskId, v.AccountTaxZoneId, v.AccountPaymentMethodId, v.AccountTaxZone
FROM vueAccountExpenseEntry v LEFT JOIN vueAccountExpenseEntryApprovalLastAction la ON la.AccountExpenseEntryId = v.AccountExpenseEntryId
GO
CREATE VIEW vueAccountExpenseEntryForProjectSummary AS
SELECT v.EmployeeName, v.AccountExpenseName, v.ProjectName, v.AccountExpenseEntryId, v.AccountExpenseEntryDate, v.AccountId, v.AccountEmployeeId, v.AccountProjectId, v.AccountExpenseId, v.Amount, v.TeamLeadApproved, v.ProjectManagerApproved, v.AdministratorApproved, v.Approved, v.CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.PartyName, v.AccountClientId, v.Description, v.ExpenseType, v.AccountExpenseTypeId, v.LeaderEmployeeId, v.IsBillable, v.Rejected, v.EmployeeCode, v.Reimburse, v.AccountCurrencyId, v.CurrencyCode, v.IsQuantityField, v.QuantityFieldCaption, v.AccountBaseCurrencyId, v.ExchangeRate, v.TaxAmount, v.NetAmount, v.Submitted, v.TimeSheetApprovalTypeId, v.ExpenseApprovalTypeId, v.ProjectManagerEmployeeId, v.TimeSheetApprovalPathId, v.EMailAddress, v.DepartmentName, v.AccountLocation, v.AccountTaxZone, v.Quantity, v.Rate, v.PaymentMethod
FROM vueAccountExpenseEntry v
GO
CREATE VIEW vueAccountExpenseEntryApprovedEmail AS
SELECT v.EMailAddress, v.EmployeeName, v.AccountExpenseName, v.ProjectName, v.AccountExpenseEntryId, v.AccountExpenseEntryDate, v.AccountId, v.AccountEmployeeId, v.AccountProjectId, v.AccountExpenseId, v.Amount, v.TeamLeadApproved, v.ProjectManagerApproved, v.AdministratorApproved, v.Approved, v.CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.PartyName, v.AccountClientId, v.Description, v.ExpenseType, v.AccountExpenseTypeId, v.LeaderEmployeeId, v.IsBillable, v.Rejected, v.EmployeeCode, v.Reimburse, v.AccountCurrencyId, v.CurrencyCode, v.IsQuantityField, v.TaxCode, v.QuantityFieldCaption, v.ProjectManagerEmployeeId, v.TimeSheetApprovalTypeId, v.ExpenseApprovalTypeId, v.TimeSheetApprovalPathId, v.ExchangeRate, v.Comments
FROM vueAccountExpenseEntry v
WHERE v.Approved = 1
GO
CREATE VIEW vueAccountExpenseEntryRejectedEmail AS
SELECT v.EMailAddress, v.Comments, v.EmployeeName, v.AccountExpenseName, v.ProjectName, v.AccountExpenseEntryId, v.AccountExpenseEntryDate, v.AccountId, v.AccountEmployeeId, v.AccountProjectId, v.AccountExpenseId, v.Amount, v.TeamLeadApproved, v.ProjectManagerApproved, v.AdministratorApproved, v.Approved, v.CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.PartyName, v.AccountClientId, v.Description, v.ExpenseType, v.AccountExpenseTypeId, v.LeaderEmployeeId, v.IsBillable, v.Rejected, v.EmployeeCode, v.Reimburse, v.AccountCurrencyId, v.CurrencyCode, v.IsQuantityField, v.QuantityFieldCaption, v.ProjectManagerEmployeeId, v.TimeSheetApprovalTypeId, v.ExpenseApprovalTypeId, v.TimeSheetApprovalPathId, v.ExchangeRate
FROM vueAccountExpenseEntry v
WHERE v.Rejected = 1
GO
CREATE VIEW vueAccountExpenseEntryForReport AS
SELECT v.EmployeeName, v.AccountExpenseName, v.ProjectName, v.AccountExpenseEntryId, v.AccountExpenseEntryDate, v.AccountId, v.AccountEmployeeId, v.AccountProjectId, v.AccountExpenseId, v.Amount, v.TeamLeadApproved, v.ProjectManagerApproved, v.AdministratorApproved, v.Approved, v.CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.PartyName AS ClientName, v.AccountClientId, v.Description, v.ExpenseType, v.AccountExpenseTypeId, v.LeaderEmployeeId, v.IsBillable, v.Rejected, v.EmployeeCode, v.Reimburse, v.AccountCurrencyId, v.CurrencyCode, v.IsQuantityField, v.QuantityFieldCaption, v.AccountBaseCurrencyId, v.ExchangeRate, v.TaxAmount, v.NetAmount, v.Submitted, v.TimeSheetApprovalTypeId, v.ExpenseApprovalTypeId, v.ProjectManagerEmployeeId, v.TimeSheetApprovalPathId, v.EMailAddress, v.DepartmentName, v.AccountLocation, v.AccountTaxZone, v.Quantity, v.Rate, v.PaymentMethod, v.AccountLocationId, v.PartyNick AS ClientNick, v.ProjectDescription, v.ProjectCode, v.DepartmentCode, v.ApprovedOn, v.AccountDepartmentId, v.Role, v.AccountRoleId, DAY(v.AccountExpenseEntryDate) AS DayNo, MONTH(v.AccountExpenseEntryDate) AS MonthNo, DATEPART(wk, v.AccountExpenseEntryDate) AS WeekNo, YEAR(v.AccountExpenseEntryDate) AS Year, DATENAME(m, v.AccountExpenseEntryDate) + ' ' + CAST(YEAR(v.AccountExpenseEntryDate) AS varchar(4)) AS Period, DATENAME(dw, v.AccountExpenseEntryDate) AS WeekDayName, v.InvoiceNumber, v.InvoiceDate, v.AccountProjectTypeId, v.ProjectType, v.Billed, v.AccountEmployeeExpenseSheetId, v.ExpenseSheetDescription, v.ExpenseSheetDate, v.SubmittedDate, v.SheetApproved, v.SheetRejected, v.SheetSubmitted, v.SheetInApproval, v.TaskName, CASE WHEN v.IsBillable = 1 THEN v.Amount * ISNULL(v.ExchangeRate, 1) ELSE 0 END AS BillableAmount, CASE WHEN v.Reimburse = 1 THEN v.Amount * ISNULL(v.ExchangeRate, 1) ELSE 0 END AS CurrencyReimbursementAmount, v.Comments
FROM vueAccountExpenseEntry v
GO
CREATE VIEW vueAccountExpenseEntryApprovalForReport AS
SELECT x.AccountId AS AccountId, x.AccountEmployeeId AS AccountEmployeeId, e.FirstName + ' ' + e.LastName AS EmployeeName, xa.ApprovedByEmployeeId, ae.FirstName + ' ' + ae.LastName AS ApprovalEmployeeName, p.AccountClientId, c.PartyName, x.AccountProjectId AS AccountProjectId, p.ProjectName
FROM AccountExpenseEntryApproval xa INNER JOIN AccountExpenseEntry x ON x.AccountExpenseEntryId = xa.AccountExpenseEntryId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = x.AccountEmployeeId LEFT JOIN AccountEmployee ae ON ae.AccountEmployeeId = xa.ApprovedByEmployeeId LEFT JOIN AccountProject p ON p.AccountProjectId = x.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId
GO
CREATE VIEW vueAccountExpenseEntryApprovalPendingSummaryReadOnly AS
SELECT x.AccountProjectId AS AccountProjectId, ap.SystemApproverTypeId, e.EmployeeManagerId, ap.AccountExternalUserId, p.ProjectManagerEmployeeId, ap.AccountEmployeeId AS AccountEmployeeId, p.LeaderEmployeeId
FROM AccountExpenseEntry x INNER JOIN AccountEmployee e ON e.AccountEmployeeId = x.AccountEmployeeId INNER JOIN AccountProject p ON p.AccountProjectId = x.AccountProjectId INNER JOIN AccountApprovalPath ap ON ap.AccountApprovalTypeId = p.ExpenseApprovalTypeId
WHERE x.Submitted = 1 AND x.Approved = 0
GO
CREATE VIEW vueAccountExpenseEntryApprovalPendingEmailWithPreference AS
SELECT pf.ScheduledEmailSendTime, apr.LastScheduledEmailSentTime AS LastScheduledEmailSentTime, apr.AccountEmployeeId AS ApproverEmployeeId, np.Monday, np.Tuesday, np.Wednesday, np.Thursday, np.Friday, np.Saturday, np.Sunday, x.AccountProjectId AS AccountProjectId, p.LeaderEmployeeId, p.ProjectManagerEmployeeId, ap.AccountApprovalPathId, ap.SystemApproverTypeId, ap.AccountExternalUserId, ap.ApprovalPathSequence, xa.ExpenseApprovalId, e.FirstName + ' ' + e.LastName AS EmployeeName, es.Approved AS Approved, xa.IsRejected, xa.IsApproved, (SELECT SUM(x2.Amount) FROM AccountExpenseEntry x2 WHERE x2.AccountEmployeeExpenseSheetId = es.AccountEmployeeExpenseSheetId) AS Amount, es.AccountEmployeeId AS AccountEmployeeId, es.Description AS Description, es.AccountId AS AccountId, apr.EMailAddress AS ApproverEmailAddress, e.EMailAddress AS EMailAddress, e.EmployeeManagerId, pf.CultureInfoName, es.AccountEmployeeExpenseSheetId, es.ExpenseSheetDate, sc.CurrencyCode AS BaseCurrencyCode, es.Rejected AS Rejected, es.Submitted AS Submitted, es.SubmittedDate, x.IsEmailSend AS IsEmailSend
FROM AccountEmployeeExpenseSheet es INNER JOIN AccountEmployee e ON e.AccountEmployeeId = es.AccountEmployeeId INNER JOIN AccountPreferences pf ON pf.AccountId = e.AccountId LEFT JOIN AccountCurrency cu ON cu.AccountCurrencyId = pf.AccountBaseCurrencyId LEFT JOIN SystemCurrency sc ON sc.CurrencyId = cu.SystemCurrencyId INNER JOIN AccountExpenseEntry x ON x.AccountEmployeeExpenseSheetId = es.AccountEmployeeExpenseSheetId INNER JOIN AccountProject p ON p.AccountProjectId = x.AccountProjectId INNER JOIN AccountApprovalPath ap ON ap.AccountApprovalTypeId = p.ExpenseApprovalTypeId LEFT JOIN AccountEmployeeExpenseSheet es2 ON es2.AccountEmployeeExpenseSheetId = es.AccountEmployeeExpenseSheetId LEFT JOIN AccountExpenseEntryApproval xa ON xa.AccountExpenseEntryId = x.AccountExpenseEntryId AND xa.ExpenseApprovalPathId = ap.AccountApprovalPathId LEFT JOIN AccountEmployee apr ON apr.AccountEmployeeId = CASE ap.SystemApproverTypeId WHEN 1 THEN p.LeaderEmployeeId WHEN 2 THEN p.ProjectManagerEmployeeId WHEN 3 THEN ap.AccountEmployeeId WHEN 4 THEN ap.AccountExternalUserId WHEN 5 THEN e.EmployeeManagerId END LEFT JOIN AccountEMailNotificationPreference np ON np.AccountId = e.AccountId AND np.SystemEMailNotificationId = 2
WHERE es.Submitted = 1 AND es.Approved = 0
GO
CREATE VIEW vueAccountExpenseType AS
SELECT et.AccountExpenseTypeId, et.ExpenseType, et.AccountId AS AccountId, et.CreatedOn AS CreatedOn, et.ModifiedOn AS ModifiedOn, et.CreatedByEmployeeId AS CreatedByEmployeeId, et.ModifiedByEmployeeId AS ModifiedByEmployeeId, et.IsDisabled AS IsDisabled, et.AccountTaxCodeId, tc.TaxCode, tc.AccountTaxZoneId, et.IsQuantityField, et.QuantityFieldCaption, tz.AccountTaxZone, tc.Formula
FROM AccountExpenseType et LEFT JOIN AccountTaxCode tc ON tc.AccountTaxCodeId = et.AccountTaxCodeId LEFT JOIN AccountTaxZone tz ON tz.AccountTaxZoneId = tc.AccountTaxZoneId
GO
CREATE VIEW vueAccountExpenseWithTaxCode AS
SELECT ex.AccountExpenseTypeId, et.ExpenseType, ex.AccountExpenseId, ex.AccountId, et.IsQuantityField, et.QuantityFieldCaption, et.AccountTaxCodeId, tc.Formula, tc.TaxCode, tc.AccountTaxZoneId, ex.DefaultExpenseRate, ex.DisabledEditingOfRate
FROM AccountExpense ex INNER JOIN AccountExpenseType et ON et.AccountExpenseTypeId = ex.AccountExpenseTypeId LEFT JOIN AccountTaxCode tc ON tc.AccountTaxCodeId = et.AccountTaxCodeId
GO
CREATE VIEW vueAccountFilterModule AS
SELECT fm.AccountFilterModuleId, fm.SystemFilterModuleId, fm.SystemFilterModuleFieldId, fm.AccountId, fm.AccountEmployeeId, fm.AccountFilterModuleName, fm.CreatedOn, fm.CreatedByEmployeeId, fm.ModifiedOn, fm.ModifiedByEmployeeId, ff.SystemFilterModuleFieldName, ff.IsGridViewFilter, sfm.SystemFilterModuleName, fm.AccountFilterModuleDefaultName, fm.AccountFilterModuleText, ff.SystemFilterModuleFieldCaption
FROM AccountFilterModule fm LEFT JOIN SystemFilterModuleField ff ON ff.SystemFilterModuleFieldId = fm.SystemFilterModuleFieldId LEFT JOIN SystemFilterModule sfm ON sfm.SystemFilterModuleId = fm.SystemFilterModuleId
GO
CREATE VIEW vueAccountHolidayType AS
SELECT ht.AccountHolidayTypeId, ht.MasterHolidayTypeId, ht.AccountHolidayType, ht.AccountId, ht.IsDisabled
FROM AccountHolidayType ht
GO
CREATE VIEW vueAccountModuleFields AS
SELECT mf.SystemModuleFieldId, mf.AccountModuleFieldName, mf.AccountModuleViewId, mf.AccountId, mf.AccountEmployeeId, mf.CreatedOn, mf.CreatedBy, mf.ModifiedOn, mf.ModifiedBy, smf.SystemModuleId, smf.SystemModuleFieldName, smf.SystemModuleFieldDisplayName, smf.IsDefaultAdd, smf.SystemModuleFieldWidth, mf.AccountModuleFieldId, mv.AccountModuleViewName, mv.IsSelected, mv.IsDefaultView, mf.SortOrder, smf.IsRequired, smf.SystemFieldsSortOrder
FROM AccountModuleFields mf INNER JOIN SystemModuleFields smf ON smf.SystemModuleFieldId = mf.SystemModuleFieldId INNER JOIN AccountModuleView mv ON mv.AccountModuleViewId = mf.AccountModuleViewId
GO
CREATE VIEW vueAccountPagePermissionView AS
SELECT pp.SystemSecurityCategoryPageId, sp.SystemSecurityCategoryId, sp.SequenceNumber, sp.Folder, sp.SystemCategoryPage, sp.ParentSystemSecurityCateogoryPageId, sp.SystemCategoryPageDescription, sp.IsSiteMapPage, pp.AccountPagePermissionId, pp.AccountId, pp.AccountRoleId
FROM AccountPagePermission pp INNER JOIN SystemSecurityCategoryPage sp ON sp.SystemSecurityCategoryPageId = pp.SystemSecurityCategoryPageId
GO
CREATE VIEW vueAccountParty AS
SELECT c.AccountPartyId, c.PartyName, c.PartyNick, c.EMailAddress, c.Address1, c.Address2, c.State, c.City, c.ZipCode, c.Telephone1, c.Telephone2, c.Fax, c.Website, c.Notes, co.Country, c.AccountId, c.IsDeleted
FROM AccountParty c LEFT JOIN SystemCountry co ON co.CountryId = c.CountryId
GO
CREATE VIEW vueAccountProjectEmployee AS
SELECT pe.AccountProjectId, p.ProjectName, e.Password, e.FirstName, e.LastName, pe.AccountEmployeeId, pe.AccountProjectEmployeeId, pe.AccountId AS AccountId, e.FirstName + ' ' + e.LastName AS FullName, pe.AccountRoleId AS AccountRoleId, br.BillingRate, pe.AccountBillingRateId AS AccountBillingRateId, br.StartDate AS StartDate, br.EndDate, ebr.BillingRate AS EmployeeBillingRate, br.SystemBillingRateTypeId, br.AccountWorkTypeId, br.EmployeeRate, ebr.EmployeeRate AS EmployeeEmployeeRate, e.BillingRateCurrencyId, br.EmployeeRateCurrencyId, ebr.BillingRateCurrencyId AS EmployeeBillingRateCurrencyId, ebr.EmployeeRateCurrencyId AS EmployeeEmployeeRateCurrencyId, d.DepartmentName, l.AccountLocation, e.AccountDepartmentId, e.AccountLocationId, e.IsDeleted AS IsDeleted, e.IsDisabled AS IsDisabled
FROM AccountProjectEmployee pe INNER JOIN AccountEmployee e ON e.AccountEmployeeId = pe.AccountEmployeeId INNER JOIN AccountProject p ON p.AccountProjectId = pe.AccountProjectId LEFT JOIN AccountDepartment d ON d.AccountDepartmentId = e.AccountDepartmentId LEFT JOIN AccountLocation l ON l.AccountLocationId = e.AccountLocationId LEFT JOIN AccountBillingRate br ON br.AccountBillingRateId = pe.AccountBillingRateId LEFT JOIN AccountBillingRate ebr ON ebr.AccountBillingRateId = e.AccountBillingRateId
GO
CREATE VIEW vueAccountProjectEmployeFullJoin AS
SELECT pe.AccountEmployeeId, p.ProjectManagerEmployeeId, p.LeaderEmployeeId
FROM AccountProjectEmployee pe FULL OUTER JOIN AccountProject p ON p.AccountProjectId = pe.AccountProjectId
GO
CREATE VIEW vueAccountProjects AS
SELECT p.AccountProjectId, p.StartDate, p.ProjectCode, c.PartyName, p.AccountClientId, p.LeaderEmployeeId, p.ProjectManagerEmployeeId, le.FirstName + ' ' + le.LastName AS LeaderName, pm.FirstName + ' ' + pm.LastName AS ProjectManagerName, p.AccountId, p.IsActive, p.Deadline, p.EstimatedDuration, p.EstimatedDurationUnit, p.ProjectStatusId, st.Status, p.IsDisabled, p.ProjectDescription, p.IsTemplate, p.IsProject, p.AccountProjectTemplateId, sbr.SystemProjectBillingRateType, p.AccountProjectTypeId, pt.ProjectType, pt.MasterAccountProjectTypeId, p.IsDeleted, pdp.PartyDepartmentName AS PartyDepartmentName, c.IsDeleted AS IsDeletedClient, p.Completed, a.IsLock AS IsLock, tat.ApprovalTypeName AS TimesheetApprovalTypeName, eat.ApprovalTypeName AS ExpenseApprovalTypeName, p.ProjectPrefix, c.PartyNick, p.ProjectName
FROM AccountProject p INNER JOIN Account a ON a.AccountId = p.AccountId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountEmployee le ON le.AccountEmployeeId = p.LeaderEmployeeId LEFT JOIN AccountEmployee pm ON pm.AccountEmployeeId = p.ProjectManagerEmployeeId LEFT JOIN AccountStatus st ON st.AccountStatusId = p.ProjectStatusId LEFT JOIN SystemProjectBillingRateType sbr ON sbr.SystemProjectBillingRateTypeId = p.ProjectBillingRateTypeId LEFT JOIN AccountProjectType pt ON pt.AccountProjectTypeId = p.AccountProjectTypeId LEFT JOIN AccountApprovalType tat ON tat.AccountApprovalTypeId = p.TimeSheetApprovalTypeId LEFT JOIN AccountApprovalType eat ON eat.AccountApprovalTypeId = p.ExpenseApprovalTypeId LEFT JOIN AccountPartyDepartment pdp ON pdp.AccountPartyDepartmentId = p.AccountPartyDepartmentId
GO
CREATE VIEW vueAccountProjectForProjectSummary AS
SELECT p.AccountId, p.AccountProjectId AS AccountProjectID, p.AccountProjectTypeId, p.AccountClientId, p.ProjectBillingTypeId, p.ProjectName, p.ProjectDescription, p.StartDate, p.AccountMilestoneId, p.Deadline, p.LeaderEmployeeId, p.ProjectManagerEmployeeId, p.EstimatedTime, p.EstimatedDuration, p.EstimatedDurationUnit, p.ProjectCode, p.DefaultBillingRate, p.IsActive, p.ProjectStatusId, p.AccountPriorityId, p.TimeSheetApprovalTypeId, p.ExpenseApprovalTypeId, p.CreatedOn, p.CreatedByEmployeeId, p.ModifiedOn, p.ModifiedByEmployeeId, p.ProjectBillingRateTypeId, p.AccountPartyContactId, p.AccountPartyDepartmentId, p.IsDisabled, p.IsTemplate, p.IsProject, p.AccountProjectTemplateId, c.PartyName
FROM AccountProject p LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId
GO
CREATE VIEW vueAccountProjectTask AS
SELECT t.AccountProjectTaskId, t.AccountProjectId, t.ParentAccountProjectTaskId, t.TaskDescription, t.AccountTaskTypeId, t.Duration, t.DurationUnit, t.DeadlineDate, t.CompletedPercent, t.Completed, t.IsParentTask, t.IsForAllEmployees, t.AccountPriorityId, t.TaskStatusId, t.CreatedOn, t.CreatedByEmployeeId, t.ModifiedOn, t.ModifiedByEmployeeId, st.Status AS TaskStatus, ce.FirstName AS CreatedByFirstName, ce.LastName AS CreatedByLastName, pr.Priority, p.ProjectName, p.ProjectCode, tt.TaskType, p.AccountId AS AccountId, t.AccountProjectMilestoneId, m.MilestoneDescription, t.IsReOpen, me.FirstName AS ModifiedByFirstName, me.LastName AS ModifiedByLastName, t.EstimatedCost, t.EstimatedTimeSpent, t.EstimatedTimeSpentUnit, t.CreatedByEmployeeId AS AccountEmployeeId, t.IsDisabled, t.TaskCode, p.IsTemplate, t.IsForAllProjectTask, t.IsBillable, t.EstimatedCurrencyId, c.PartyName, c.PartyNick, p.AccountClientId, p.ProjectDescription, m.MilestoneDate, p.IsDeleted AS IsProjectDeleted, t.StartDate AS StartDate, c.IsDeleted AS IsDeletedClient, t.Predecessors, t.CustomField1, t.CustomField2, t.CustomField3, t.CustomField4, t.CustomField5, t.CustomField6, t.CustomField7, t.CustomField8, t.CustomField9, t.CustomField10, t.CustomField11, t.CustomField12, t.CustomField13, t.CustomField14, t.CustomField15, m.Completed AS MilestoneCompleted, t.TaskName
FROM AccountProjectTask t INNER JOIN AccountProject p ON p.AccountProjectId = t.AccountProjectId LEFT JOIN AccountParty c ON c.AccountPartyId = p.AccountClientId LEFT JOIN AccountStatus st ON st.AccountStatusId = t.TaskStatusId LEFT JOIN AccountEmployee ce ON ce.AccountEmployeeId = t.CreatedByEmployeeId LEFT JOIN AccountEmployee me ON me.AccountEmployeeId = t.ModifiedByEmployeeId LEFT JOIN AccountPriority pr ON pr.AccountPriorityId = t.AccountPriorityId LEFT JOIN AccountTaskType tt ON tt.AccountTaskTypeId = t.AccountTaskTypeId LEFT JOIN AccountProjectMilestone m ON m.AccountProjectMilestoneId = t.AccountProjectMilestoneId
GO
CREATE VIEW rptvueAccountProjectTasks AS
SELECT v.AccountProjectTaskId, v.AccountProjectId, v.ParentAccountProjectTaskId, v.TaskName, v.TaskDescription, v.AccountTaskTypeId, v.DeadlineDate, v.CompletedPercent, v.Completed, v.IsParentTask, v.IsForAllEmployees, v.AccountPriorityId, v.TaskStatusId, v.CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.TaskStatus, v.CreatedByFirstName, v.CreatedByLastName, v.Priority, v.ProjectName, v.ProjectCode, v.TaskType, v.AccountId, v.AccountProjectMilestoneId, v.MilestoneDescription, v.IsReOpen, v.ModifiedByFirstName, v.ModifiedByLastName, v.EstimatedCost, v.EstimatedTimeSpent AS EstimatedHours, v.EstimatedTimeSpentUnit, v.AccountEmployeeId, v.IsDisabled, v.TaskCode, v.IsTemplate, v.IsForAllProjectTask, v.IsBillable, v.AccountClientId, v.PartyNick AS ClientNick, v.PartyName AS ClientName, v.Duration, pt.TaskName AS ParentTaskName, v.EstimatedCurrencyId, esc.CurrencyCode AS EstimatedCurrencyCode, (SELECT SUM(DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 FROM AccountEmployeeTimeEntry te WHERE te.AccountProjectTaskId = v.AccountProjectTaskId AND v.IsBillable = 1) AS BillableTotalHours, (SELECT SUM(DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 FROM AccountEmployeeTimeEntry te WHERE te.AccountProjectTaskId = v.AccountProjectTaskId AND ISNULL(v.IsBillable, 0) = 0) AS NonBillableTotalHours, (SELECT SUM(DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 FROM AccountEmployeeTimeEntry te WHERE te.AccountProjectTaskId = v.AccountProjectTaskId) AS TotalHours, (SELECT SUM((DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 * te.EmployeeRate * ISNULL(te.EmployeeRateExchangeRate, 1)) FROM AccountEmployeeTimeEntry te WHERE te.AccountProjectTaskId = v.AccountProjectTaskId) AS CurrencyEmployeeCost, exr.ExchangeRate AS EstimatedCurrencyExchangeRate, v.EstimatedCost * ISNULL(exr.ExchangeRate, 1) AS CurrencyEstimatedCost, (SELECT SUM((DATEPART(hh, te.TotalTime) * 60 + DATEPART(n, te.TotalTime)) / 60.0 * te.BillingRate * ISNULL(te.BillingRateExchangeRate, 1)) FROM AccountEmployeeTimeEntry te WHERE te.AccountProjectTaskId = v.AccountProjectTaskId) AS CurrencyAmount, v.ProjectDescription, v.MilestoneDate, v.StartDate
FROM vueAccountProjectTask v LEFT JOIN AccountProjectTask pt ON pt.AccountProjectTaskId = v.ParentAccountProjectTaskId LEFT JOIN AccountCurrency ecu ON ecu.AccountCurrencyId = v.EstimatedCurrencyId LEFT JOIN SystemCurrency esc ON esc.CurrencyId = ecu.SystemCurrencyId LEFT JOIN AccountCurrencyExchangeRate exr ON exr.AccountCurrencyExchangeRateId = ecu.AccountCurrencyExchangeRateId
GO
CREATE VIEW vueAccountProjectTaskAttachment AS
SELECT ta.AccountProjectTaskAttachmentId, ta.AccountProjectTaskId, ta.AttachmentName, ta.AttachmentLocalPath, ta.CreatedOn AS CreatedOn, ta.CreatedByEmployeeId AS CreatedByEmployeeId, ta.ModifiedOn AS ModifiedOn, ta.ModifiedByEmployeeId AS ModifiedByEmployeeId, t.AccountProjectId, p.ProjectName, t.TaskName, e.FirstName + ' ' + e.LastName AS EmployeeName, ta.CreatedByEmployeeId AS AccountEmployeeId, p.AccountId AS AccountId
FROM AccountProjectTaskAttachment ta INNER JOIN AccountProjectTask t ON t.AccountProjectTaskId = ta.AccountProjectTaskId INNER JOIN AccountProject p ON p.AccountProjectId = t.AccountProjectId LEFT JOIN AccountEmployee e ON e.AccountEmployeeId = ta.CreatedByEmployeeId
GO
CREATE VIEW vueAccountProjectTaskComments AS
SELECT tc.AccountProjectTaskCommentsId, tc.AccountProjectTaskId, tc.CommentsTitle, tc.Comments, tc.CreatedOn AS CreatedOn, tc.CreatedByEmployeeId AS CreatedByEmployeeId, tc.ModifiedByEmployeeId AS ModifiedByEmployeeId, tc.ModifiedOn AS ModifiedOn, e.FirstName, e.LastName, t.TaskName, p.ProjectName, t.AccountProjectId
FROM AccountProjectTaskComments tc INNER JOIN AccountProjectTask t ON t.AccountProjectTaskId = tc.AccountProjectTaskId INNER JOIN AccountProject p ON p.AccountProjectId = t.AccountProjectId LEFT JOIN AccountEmployee e ON e.AccountEmployeeId = tc.CreatedByEmployeeId
GO
CREATE VIEW vueAccountProjectTaskEmail AS
SELECT v.AccountProjectTaskId, v.AccountProjectId, v.ParentAccountProjectTaskId, v.TaskName, v.TaskDescription, v.AccountTaskTypeId, v.Duration, v.DurationUnit, v.DeadlineDate, v.CompletedPercent, v.Completed, v.IsParentTask, v.IsForAllEmployees, v.AccountPriorityId, v.TaskStatusId, v.CreatedOn AS CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.TaskStatus, v.CreatedByFirstName, v.CreatedByLastName, v.Priority, v.ProjectName, v.ProjectCode, v.TaskType, v.AccountId AS AccountId, v.AccountProjectMilestoneId, v.MilestoneDescription, v.IsReOpen, v.ModifiedByFirstName, v.ModifiedByLastName, v.EstimatedCost, v.EstimatedTimeSpent, v.EstimatedTimeSpentUnit, te.AccountEmployeeId AS AccountEmployeeId, e.EMailAddress
FROM vueAccountProjectTask v INNER JOIN AccountProjectTaskEmployee te ON te.AccountProjectTaskId = v.AccountProjectTaskId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId
GO
CREATE VIEW vueAccountProjectTaskUpdateEmail AS
SELECT v.AccountProjectTaskId, v.AccountProjectId, v.ParentAccountProjectTaskId, v.TaskName, v.TaskDescription, v.AccountTaskTypeId, v.Duration, v.DurationUnit, v.DeadlineDate, v.CompletedPercent, v.Completed, v.IsParentTask, v.IsForAllEmployees, v.AccountPriorityId, v.TaskStatusId, v.CreatedOn AS CreatedOn, v.CreatedByEmployeeId, v.ModifiedOn, v.ModifiedByEmployeeId, v.TaskStatus, v.CreatedByFirstName, v.CreatedByLastName, v.Priority, v.ProjectName, v.ProjectCode, v.TaskType, v.AccountId AS AccountId, v.AccountProjectMilestoneId, v.MilestoneDescription, v.IsReOpen, v.ModifiedByFirstName, v.ModifiedByLastName, v.EstimatedCost, v.EstimatedTimeSpent, v.EstimatedTimeSpentUnit, te.AccountEmployeeId AS AccountEmployeeId, e.EMailAddress
FROM vueAccountProjectTask v INNER JOIN AccountProjectTaskEmployee te ON te.AccountProjectTaskId = v.AccountProjectTaskId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId
GO
CREATE VIEW vueAccountProjectTaskEmployeeEmail AS
SELECT te.AccountProjectTaskEmployeeId, v.AccountProjectId, te.AccountProjectTaskId, v.TaskName, e.FirstName AS FirstName, e.LastName AS LastName, te.AccountEmployeeId AS AccountEmployeeId, v.AccountId AS AccountId, v.ProjectCode, v.TaskStatusId, v.Completed, v.ProjectName, e.EMailAddress, v.TaskDescription, v.TaskStatus, v.TaskType, v.Priority, v.CreatedByFirstName, v.CreatedByLastName, v.CreatedOn AS CreatedOn, v.MilestoneDescription, v.DurationUnit, v.DeadlineDate, v.CompletedPercent, v.IsReOpen, v.Duration
FROM AccountProjectTaskEmployee te INNER JOIN vueAccountProjectTask v ON v.AccountProjectTaskId = te.AccountProjectTaskId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId
GO
CREATE VIEW vueAccountProjectTaskEmployeeUpdateEmail AS
SELECT te.AccountProjectTaskEmployeeId, v.AccountProjectId, te.AccountProjectTaskId, v.TaskName, e.FirstName AS FirstName, e.LastName AS LastName, te.AccountEmployeeId AS AccountEmployeeId, v.AccountId AS AccountId, v.ProjectCode, v.TaskStatusId, v.Completed, v.ProjectName, e.EMailAddress, v.TaskDescription, v.TaskStatus, v.TaskType, v.Priority, v.CreatedByFirstName, v.CreatedByLastName, v.CreatedOn AS CreatedOn, v.MilestoneDescription, v.Duration, v.DurationUnit, v.DeadlineDate, v.CompletedPercent, v.IsReOpen, v.ModifiedByFirstName, v.ModifiedByLastName
FROM AccountProjectTaskEmployee te INNER JOIN vueAccountProjectTask v ON v.AccountProjectTaskId = te.AccountProjectTaskId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = te.AccountEmployeeId
GO
CREATE VIEW vueAccountProjectTaskWithBillingRate AS
SELECT t.AccountProjectTaskId AS AccountProjectTaskId, t.AccountProjectId, t.ParentAccountProjectTaskId, t.TaskName, t.TaskDescription, t.AccountTaskTypeId, t.Duration, t.DurationUnit, t.DeadlineDate, t.CompletedPercent, t.Completed, t.IsParentTask, t.IsForAllEmployees, t.AccountPriorityId, t.TaskStatusId, t.AccountProjectMilestoneId, t.IsReOpen, t.CreatedOn, t.CreatedByEmployeeId, t.ModifiedOn, t.ModifiedByEmployeeId, t.EstimatedCost, t.EstimatedTimeSpent, t.EstimatedTimeSpentUnit, t.IsBillable, t.IsDisabled, t.AccountBillingRateId AS AccountBillingRateId, t.IsForAllProjectTask, br.BillingRate, br.StartDate AS StartDate, br.EndDate, br.EmployeeRate, br.AccountWorkTypeId
FROM AccountProjectTask t LEFT JOIN AccountBillingRate br ON br.AccountBillingRateId = t.AccountBillingRateId
GO
CREATE VIEW vueAccountProjectTaskWithPreferences AS
SELECT t.AccountProjectTaskId, t.AccountProjectId AS AccountProjectId, t.ParentAccountProjectTaskId, t.TaskName, t.TaskDescription, t.AccountTaskTypeId, t.Duration, t.DurationUnit, t.DeadlineDate, t.CompletedPercent, t.Completed, t.IsParentTask, t.IsForAllEmployees, t.AccountPriorityId, t.TaskStatusId, t.AccountProjectMilestoneId, t.CreatedOn AS CreatedOn, t.CreatedByEmployeeId AS CreatedByEmployeeId, t.ModifiedOn AS ModifiedOn, t.ModifiedByEmployeeId AS ModifiedByEmployeeId, ce.FirstName AS CreatedByFirstName, ce.LastName AS CreatedByLastName, m.MilestoneDescription, tt.TaskType, st.Status, p.ProjectName, p.ProjectDescription, e.FirstName, e.LastName, e.EMailAddress, epp.SendEMailOfActivityAssignToMe, epp.SendEMailOfAllProjectActivities, pr.Priority
FROM AccountProjectTask t INNER JOIN AccountProject p ON p.AccountProjectId = t.AccountProjectId INNER JOIN AccountEmployeeProjectPreferences epp ON epp.AccountProjectId = t.AccountProjectId INNER JOIN AccountEmployee e ON e.AccountEmployeeId = epp.AccountEmployeeId LEFT JOIN AccountEmployee ce ON ce.AccountEmployeeId = t.CreatedByEmployeeId LEFT JOIN AccountProjectMilestone m ON m.AccountProjectMilestoneId = t.AccountProjectMilestoneId LEFT JOIN AccountTaskType tt ON tt.AccountTaskTypeId = t.AccountTaskTypeId LEFT JOIN AccountStatus st ON st.AccountStatusId = t.TaskStatusId LEFT JOIN AccountPriority pr ON pr.AccountPriorityId = t.AccountPriorityId
GO
CREATE VIEW vueAccountReport AS
SELECT arc.AccountReportCategory, ar.AccountReportId, ar.AccountReportCategoryId, ar.ReportName, ar.ReportDescription, ar.ReportIconPath, ar.AccountId, ar.SystemReportTypeId, ar.SystemReportId
FROM AccountReport ar LEFT JOIN AccountReportCategory arc ON arc.AccountReportCategoryId = ar.AccountReportCategoryId
GO
CREATE VIEW vueAccountReportFilter AS
SELECT ds.ReportDataSourceName, ds.ReportDatasource, ds.ReportDataSourceType, dm.SystemReportDataSourceId AS SystemReportDataSourceId, ar.AccountReportId, ar.AccountReportCategoryId, ar.ReportName, ar.ReportDescription, ar.ReportIconPath, ar.AccountId, dm.AccountReportDataSourceMappingId, fmp.IsRequired, fmp.IsAllowAll, fmp.SystemReportFilterMappingId, fs.SystemReportFilterSource, fmp.SystemReportFilterSourceId, fs.ClassName, fs.ClassFunction, fs.ParameterName1, fmp.Caption, fs.FilterSourceType, fs.FilterSource, fmp.FilterOperator, fmp.IsOptional, fmp.FilterField, fs.ParentFilterSource, fmp.FilterSequence
FROM AccountReport ar INNER JOIN AccountReportDataSourceMapping dm ON dm.AccountReportId = ar.AccountReportId INNER JOIN SystemReportDataSource ds ON ds.SystemReportDataSourceId = dm.SystemReportDataSourceId INNER JOIN SystemReportFilterMapping fmp ON fmp.SystemReportDataSourceId = dm.SystemReportDataSourceId LEFT JOIN SystemReportFilterSource fs ON fs.SystemReportFilterSourceId = fmp.SystemReportFilterSourceId
GO
CREATE VIEW vueAccountReportGroup AS
SELECT rg.AccountReportGroupId, rg.AccountReportId, rg.ReportGroup, rg.ReportGroupFieldLabel, rg.ReportGroupFieldOrder, rg.SystemReportDataSourceFieldId, f.SystemReportDataSourceId, f.SystemReportDataSourceField, f.SystemReportDataSourceFieldWidth, f.DefaultAvailable, f.CurrencyField, f.Formula AS Formula, f.SystemReportDataSourceFieldColumnOrder, f.SystemReportFieldTypeId, f.SystemReportDataSourceFieldCaption, ds.ReportDataSourceName, ds.ReportDatasource, ds.ReportDataSourceType, ft.SystemReportFieldType, ar.AccountReportCategoryId, ar.ReportName, ar.ReportDescription, ar.ReportIconPath, ar.AccountId
FROM AccountReportGroup rg INNER JOIN AccountReport ar ON ar.AccountReportId = rg.AccountReportId LEFT JOIN SystemReportDataSourceField f ON f.SystemReportDataSourceFieldId = rg.SystemReportDataSourceFieldId LEFT JOIN SystemReportDataSource ds ON ds.SystemReportDataSourceId = f.SystemReportDataSourceId LEFT JOIN SystemReportFieldType ft ON ft.SystemReportFieldTypeId = f.SystemReportFieldTypeId
GO
CREATE VIEW vueAccountReportSummary AS
SELECT rs.AccountReportSummaryId, rs.AccountReportGroupId, rs.AccountReportId AS AccountReportId, rs.SystemReportCalculationTypeId AS SystemReportCalculationTypeId, rs.AccountReportColumnId, rs.SummaryCaption, rs.IsShowGroupTotal, rs.IsShowGrandTotal, ct.CalculationType, rg.ReportGroup, rg.ReportGroupFieldLabel, rg.ReportGroupFieldOrder, rc.Caption, rc.ColumnOrder, ar.ReportName, ar.ReportDescription, ar.ReportIconPath, ar.AccountId, ds.ReportDataSourceName, ds.ReportDatasource, ds.ReportDataSourceType, f.SystemReportDataSourceField, f.SystemReportDataSourceFieldWidth, f.DefaultAvailable, f.CurrencyField, f.Formula AS Formula, f.SystemReportDataSourceFieldColumnOrder, f.SystemReportFieldTypeId, f.SystemReportDataSourceFieldCaption, ft.SystemReportFieldType, CASE WHEN f.CurrencyField IS NULL THEN 0 ELSE 1 END AS ShowCurrencyCodeInSummary
FROM AccountReportSummary rs INNER JOIN AccountReport ar ON ar.AccountReportId = rs.AccountReportId LEFT JOIN AccountReportGroup rg ON rg.AccountReportGroupId = rs.AccountReportGroupId LEFT JOIN AccountReportColumn rc ON rc.AccountReportColumnId = rs.AccountReportColumnId LEFT JOIN SystemReportCalculationType ct ON ct.SystemReportCalculationTypeId = rs.SystemReportCalculationTypeId LEFT JOIN SystemReportDataSourceField f ON f.SystemReportDataSourceFieldId = rc.SystemReportDataSourceFieldId LEFT JOIN SystemReportDataSource ds ON ds.SystemReportDataSourceId = f.SystemReportDataSourceId LEFT JOIN SystemReportFieldType ft ON ft.SystemReportFieldTypeId = f.SystemReportFieldTypeId
GO
CREATE VIEW vueAccountTimeExpenseBilling AS
SELECT b.AccountId, b.AccountClientId, b.BillingCycleStartDate, b.BillingCycleEndDate, b.InvoiceNumber, b.InvoiceDate, b.PONumber, b.CreatedOn, b.CreatedByEmployeeId, b.ModifiedOn, b.ModifiedByEmployeeId, b.IsDisabled, c.PartyName, sc.CurrencyCode, b.Description, b.AccountTimeExpenseBillingId, b.IsPaid, b.GrandTotal, b.AccountProjectId
FROM AccountTimeExpenseBilling b LEFT JOIN AccountParty c ON c.AccountPartyId = b.AccountClientId LEFT JOIN AccountCurrency cu ON cu.AccountCurrencyId = b.AccountCurrencyId LEFT JOIN SystemCurrency sc ON sc.CurrencyId = cu.SystemCurrencyId
GO
CREATE VIEW vueAccountTimeExpenseBillingExpense AS
SELECT p.ProjectName, p.AccountClientId, bx.AccountProjectId AS AccountProjectId, ex.AccountExpenseName, et.ExpenseType, x.Amount, et.AccountExpenseTypeId AS AccountExpenseTypeId, bx.AccountExpenseId AS AccountExpenseId, x.Billed, x.AccountExpenseEntryDate, bx.BilledExpenseAmount, bx.Description AS Description, x.Approved, bx.AccountTimeExpenseBillingExpenseId AS AccountTimeExpenseBillingExpenseId, bx.AccountTimeExpenseBillingId, x.ExchangeRate, bx.ActualExpenseAmount, bx.AccountTaxCodeId1, bx.AccountTaxCodeId2, bx.TaxCode1, bx.TaxCode2, x.IsBillable, x.Description AS ExpenseDescription, bx.AccountExpenseEntryId AS AccountExpenseEntryId
FROM AccountTimeExpenseBillingExpense bx INNER JOIN AccountExpenseEntry x ON x.AccountExpenseEntryId = bx.AccountExpenseEntryId LEFT JOIN AccountProject p ON p.AccountProjectId = bx.AccountProjectId LEFT JOIN AccountExpense ex ON ex.AccountExpenseId = bx.AccountExpenseId LEFT JOIN AccountExpenseType et ON et.AccountExpenseTypeId = ex.AccountExpenseTypeId
GO
CREATE VIEW vueAccountTimeExpenseBillingExpenseForEdit AS
SELECT c.PartyName, b.InvoiceNumber, b.InvoiceDate, b.PONumber, p.ProjectName, bx.AccountProjectId AS AccountProjectId, b.AccountClientId AS AccountClientId, bx.AccountTimeExpenseBillingExpenseId, bx.AccountTimeExpenseBillingId AS AccountTimeExpenseBillingId, bx.Description AS Description, bx.ActualExpenseAmount, bx.BilledExpenseAmount, bx.AccountExpenseId, ex.AccountExpenseName, et.AccountExpenseTypeId AS AccountExpenseTypeId, et.ExpenseType, xr.ExchangeRate, bx.AccountTaxCodeId1, bx.AccountTaxCodeId2, bx.TaxCode1, bx.TaxCode2, bx.AccountExpenseEntryId
FROM AccountTimeExpenseBillingExpense bx INNER JOIN AccountTimeExpenseBilling b ON b.AccountTimeExpenseBillingId = bx.AccountTimeExpenseBillingId LEFT JOIN AccountParty c ON c.AccountPartyId = b.AccountClientId LEFT JOIN AccountProject p ON p.AccountProjectId = bx.AccountProjectId LEFT JOIN AccountExpense ex ON ex.AccountExpenseId = bx.AccountExpenseId LEFT JOIN AccountExpenseType et ON et.AccountExpenseTypeId = ex.AccountExpenseTypeId LEFT JOIN AccountCurrency cu ON cu.AccountCurrencyId = b.AccountCurrencyId LEFT JOIN AccountCurrencyExchangeRate xr ON xr.AccountCurrencyExchangeRateId = cu.AccountCurrencyExchangeRateId
GO
CREATE VIEW vueAccountTimeExpenseBillingTimesheetForEdit AS
SELECT b.AccountClientId AS AccountClientId, p.ProjectName, t.TaskName, bt.AccountProjectTaskId AS AccountProjectTaskId, bt.AccountProjectId AS AccountProjectId, bt.AccountTimeExpenseBillingTimesheetId, bt.Description AS Description, bt.BillingRate AS BillingRate, bt.BillHours, bt.TotalAmount, bt.AccountTaxCodeId1, bt.AccountTaxCodeId2, bt.TaxCode2, bt.TaxCode1, bt.ActualHours, bt.ActualBillingRate, c.PartyName, bt.AccountTimeExpenseBillingId AS AccountTimeExpenseBillingId, xr.ExchangeRate, bt.AccountEmployeeTimeEntryId
FROM AccountTimeExpenseBillingTimesheet bt INNER JOIN AccountTimeExpenseBilling b ON b.AccountTimeExpenseBillingId = bt.AccountTimeExpenseBillingId LEFT JOIN AccountParty c ON c.AccountPartyId = b.AccountClientId LEFT JOIN AccountProject p ON p.AccountProjectId = bt.AccountProjectId LEFT JOIN AccountProjectTask t ON t.AccountProjectTaskId = bt.AccountProjectTaskId LEFT JOIN AccountCurrency cu ON cu.AccountCurrencyId = b.AccountCurrencyId LEFT JOIN AccountCurrencyExchangeRate xr ON xr.AccountCurrencyExchangeRateId = cu.AccountCurrencyExchangeRateId
GO
CREATE VIEW vueAccountTimeOffType AS
SELECT tot.AccountTimeOffTypeId, tot.AccountTimeOffType, tot.IsTimeOffRequestRequired, tot.AccountId, tot.CreatedByEmployeeId, tot.CreatedOn, tot.ModifiedByEmployeeId, tot.ModifiedOn, tot.IsDisabled, tot.MasterTimeOffTypeId
FROM AccountTimeOffType tot
GO
CREATE VIEW vueAccountTimesheetPeriodType AS
SELECT tp.AccountTimesheetPeriodTypeId, tp.AccountId, tp.SystemTimesheetPeriodTypeId, tp.SystemInitialDaysOfThePeriodId, tp.InitialDayOfTheMonth, stp.SystemTimesheetPeriodType, sid.SystemInitialDaysOfThePeriod, tp.CreatedOn, tp.CreatedByEmployeeId, tp.ModifiedOn, tp.ModifiedByEmployeeId, tp.IsDisabled, sid.SystemInitialDayOfFirstPeriod, sid.SystemInitialDayOfLastPeriod
FROM AccountTimesheetPeriodType tp LEFT JOIN SystemTimesheetPeriodType stp ON stp.SystemTimesheetPeriodTypeId = tp.SystemTimesheetPeriodTypeId LEFT JOIN SystemInitialDaysOfThePeriod sid ON sid.SystemInitialDaysOfThePeriodId = tp.SystemInitialDaysOfThePeriodId
GO
CREATE VIEW vueAccountWorkingDay AS
SELECT wd.WorkingDayNo, swd.WorkingDay, wd.AccountWorkingDayId, wd.AccountId, wd.AccountWorkingDayTypeId, w.WeekStartDay
FROM AccountWorkingDay wd INNER JOIN SystemWorkingDay swd ON swd.WorkingDayNo = wd.WorkingDayNo LEFT JOIN AccountWorkingDayType w ON w.AccountWorkingDayTypeId = wd.AccountWorkingDayTypeId
GO
CREATE VIEW vueAccountWorkingDayType AS
SELECT w.AccountWorkingDayTypeId, w.AccountId AS AccountId, w.AccountWorkingDayType, w.WeekStartDay, w.CreatedByEmployeeId AS CreatedByEmployeeId, w.CreatedOn AS CreatedOn, w.ModifiedByEmployeeId AS ModifiedByEmployeeId, w.ModifiedOn AS ModifiedOn, w.IsDisabled AS IsDisabled, swd.WorkingDay, w.MasterWorkingDayTypeId, swd.SQLServerWeekDayNo, w.MinimumHoursPerDay, w.MaximumHoursPerDay, w.MinimumHoursPerWeek, w.MaximumHoursPerWeek, w.HoursPerDay, tp.SystemTimesheetPeriodTypeId, tp.SystemInitialDaysOfThePeriodId, tp.InitialDayOfTheMonth, stp.SystemTimesheetPeriodType, sid.SystemInitialDaysOfThePeriod, sid.SystemInitialDayOfFirstPeriod, sid.SystemInitialDayOfLastPeriod, w.AccountTimesheetPeriodTypeId, w.TimesheetOverdueAfterDays, w.MinimumPercentagePerDay, w.MaximumPercentagePerDay, w.MinimumPercentagePerWeek, w.MaximumPercentagePerWeek, w.LockAllPreviousTimesheets, w.LockAllFutureTimesheets, w.LockPreviousTimesheetPeriods, w.LockFutureTimsheetPeriods, w.LockPreviousNextMonthTimesheetOn, w.EnableBalanceValidationForTimeOff, w.LockAllPeriodExceptPrevious, w.LockAllPeriodExceptNext
FROM AccountWorkingDayType w LEFT JOIN SystemWorkingDay swd ON swd.WorkingDayNo = w.WeekStartDay LEFT JOIN AccountTimesheetPeriodType tp ON tp.AccountTimesheetPeriodTypeId = w.AccountTimesheetPeriodTypeId LEFT JOIN SystemTimesheetPeriodType stp ON stp.SystemTimesheetPeriodTypeId = tp.SystemTimesheetPeriodTypeId LEFT JOIN SystemInitialDaysOfThePeriod sid ON sid.SystemInitialDaysOfThePeriodId = tp.SystemInitialDaysOfThePeriodId
GO
CREATE VIEW vueSystemDefaultSecurity AS
SELECT mr.MasterAccountRoleId AS MasterRoleId, CASE WHEN mr.MasterAccountRoleId = 1 THEN 1 ELSE 0 END AS ShowAllData, 1 AS ShowMyData, CASE WHEN mr.MasterAccountRoleId = 1 THEN 0 ELSE 1 END AS ShowMyProjectsData, CASE WHEN mr.MasterAccountRoleId = 1 THEN 0 ELSE 1 END AS ShowMyTeamsData, sp.SystemSecurityCategoryPageId, spm.SystemPermissionId, NULL AS TillDate, NULL AS TillHours
FROM SystemSecurityCategoryPage sp CROSS JOIN MasterAccountRole mr CROSS JOIN SystemPermission spm
WHERE mr.MasterAccountRoleId = 1 OR sp.Folder <> 'AccountAdmin'
GO
CREATE VIEW vueSystemReportDataSourceField AS
SELECT rc.SystemReportDataSourceFieldId, f.SystemReportDataSourceId, f.SystemReportDataSourceField, f.SystemReportDataSourceFieldWidth, f.DefaultAvailable, f.CurrencyField, f.Formula, f.SystemReportDataSourceFieldColumnOrder, f.SystemReportFieldTypeId, f.SystemReportDataSourceFieldCaption, ar.ReportName, ar.ReportDescription, ar.ReportIconPath, ar.AccountId, rc.Caption, rc.ColumnOrder, rc.AccountReportColumnId, rc.AccountReportId, ar.AccountReportCategoryId, rc.SystemReportCalculationTypeId, ft.SystemReportFieldType, ft.IsAllowSummaryCalculation, f.IsFormulaField, rc.ColumnFormula
FROM AccountReportColumn rc INNER JOIN AccountReport ar ON ar.AccountReportId = rc.AccountReportId INNER JOIN SystemReportDataSourceField f ON f.SystemReportDataSourceFieldId = rc.SystemReportDataSourceFieldId LEFT JOIN SystemReportFieldType ft ON ft.SystemReportFieldTypeId = f.SystemReportFieldTypeId
GO
CREATE VIEW vueSystemReportPermission AS
SELECT ar.AccountReportId, r.AccountRoleId AS AccountRoleId, op.AllowOwnApproval, ISNULL(op.ShowReport, 1) AS ShowReport, ISNULL(op.AllowCustomization, CASE WHEN r.MasterAccountRoleId = 1 THEN 1 ELSE 0 END) AS AllowCustomization, ISNULL(op.AllowAllUser, CASE WHEN r.MasterAccountRoleId = 1 THEN 1 ELSE 0 END) AS AllowAllUser, ISNULL(op.AllowOwnReport, 1) AS AllowOwnReport, op.AllowOwnTeam, op.AllowOwnProject, op.AllowOwnSubOrdinates, ar.AccountId AS AccountId, r.MasterAccountRoleId
FROM AccountReport ar INNER JOIN AccountRole r ON r.AccountId = ar.AccountId LEFT JOIN AccountObjectPermission op ON op.AccountReportId = ar.AccountReportId AND op.AccountRoleId = r.AccountRoleId
GO
CREATE VIEW vueSystemSecurityCategoryPage AS
SELECT sp.SystemSecurityCategoryPageId, sp.SystemSecurityCategoryId, sp.SequenceNumber, sp.Folder, sp.SystemCategoryPage, sp.SystemCategoryPageDescription, sp.ParentSystemSecurityCateogoryPageId, sp.IsSiteMapPage, sp.IsCustomizeable, sp.IsAllowAdd, sp.IsAllowEdit, sp.IsAllowDelete, sp.IsAllowList, ssc.SystemSecurityCategory, sp.IsShowDataOptions, sp.IsShowTillOptions, sp.IsSystemPage, sp.NotShowInPermission, sp.SystemFeatureId
FROM SystemSecurityCategoryPage sp LEFT JOIN SystemSecurityCategory ssc ON ssc.SystemSecurityCategoryId = sp.SystemSecurityCategoryId
GO
INSERT INTO SystemCountry (CountryId, Country, Abbreviation, IsStateCountry) VALUES
  (1, 'United States', 'US', 1),
  (2, 'United Kingdom', 'GB', 0),
  (3, 'Canada', 'CA', 1),
  (4, 'Australia', 'AU', 1),
  (5, 'India', 'IN', 0),
  (6, 'Germany', 'DE', 0),
  (7, 'France', 'FR', 0),
  (8, 'Pakistan', 'PK', 0)
GO
INSERT INTO SystemCurrency (CurrencyId, CurrencyCode, Currency) VALUES
  (1, 'USD', 'US Dollar'),
  (2, 'EUR', 'Euro'),
  (3, 'GBP', 'Pound Sterling'),
  (4, 'CAD', 'Canadian Dollar'),
  (5, 'AUD', 'Australian Dollar'),
  (6, 'INR', 'Indian Rupee'),
  (7, 'PKR', 'Pakistani Rupee')
GO
INSERT INTO MasterAccountCurrency (MasterAccountCurrencyId, SystemCurrencyId, MasterAccountCurrencyExchangeRateId) VALUES
  (1, 1, 1),
  (2, 2, 2),
  (3, 3, 3),
  (4, 4, 4),
  (5, 5, 5),
  (6, 6, 6),
  (7, 7, 7)
GO
INSERT INTO MasterAccountCurrencyExchangeRate (MasterAccountCurrencyExchangeRateId, MasterAccountCurrencyId, ExchangeRate) VALUES
  (1, 1, 1),
  (2, 2, 1),
  (3, 3, 1),
  (4, 4, 1),
  (5, 5, 1),
  (6, 6, 1),
  (7, 7, 1)
GO
INSERT INTO MasterAccountPreferences (AccountBaseCurrencyId) VALUES
  (1)
GO
INSERT INTO MasterAccountRole (MasterAccountRoleId, Role, LDAPGroup) VALUES
  (1, 'Administrator', NULL),
  (2, 'Project Manager', NULL),
  (3, 'Team Lead', NULL),
  (4, 'Employee', NULL),
  (102, 'Client', NULL)
GO
INSERT INTO MasterAccountStatus (MasterAccountStatusId, StatusTypeId, Status) VALUES
  (1, 1, 'Not Started'),
  (2, 1, 'Started'),
  (3, 1, 'Completed'),
  (4, 1, 'On Hold'),
  (20, 2, 'Active'),
  (21, 2, 'Inactive'),
  (30, 3, 'Not Started'),
  (31, 3, 'In Progress'),
  (32, 3, 'Completed'),
  (40, 4, 'Active'),
  (41, 4, 'Inactive')
GO
INSERT INTO MasterAccountBillingType (MasterAccountBillingTypeId, BillingCategoryId, BillingType) VALUES
  (1, 1, 'Fixed Cost'),
  (2, 1, 'Time and Material'),
  (3, 2, 'Per Hour'),
  (4, 2, 'Per Day')
GO
INSERT INTO SystemApproverType (SystemApproverTypeId, SystemApproverType) VALUES
  (1, 'Team Lead'),
  (2, 'Project Manager'),
  (3, 'Specific Employee'),
  (4, 'External User'),
  (5, 'Employee Manager')
GO
INSERT INTO MasterAccountApprovalType (MasterAccountApprovalTypeId, ApprovalTypeName, IsTimeOffApprovalTypes) VALUES
  (1, 'Team Lead Approval', 0),
  (2, 'Project Manager Approval', 0),
  (3, 'Team Lead and Project Manager Approval', 0),
  (4, 'Employee Manager Approval', 0),
  (5, 'Time Off Employee Manager Approval', 1),
  (6, 'Time Off Administrator Approval', 1)
GO
INSERT INTO MasterAccountApprovalPath (MasterAccountApprovalPathId, MasterAccountApprovalTypeId, SystemApproverTypeId, ApprovalPathSequence) VALUES
  (1, 1, 1, 1),
  (2, 2, 2, 1),
  (3, 3, 1, 1),
  (4, 3, 2, 2),
  (5, 5, 5, 1),
  (6, 6, 3, 1),
  (7, 4, 5, 1)
GO
INSERT INTO MasterAccountAbsenceType (AbsenceDescription) VALUES
  ('Sick'),
  ('Vacation'),
  ('Personal')
GO
INSERT INTO MasterAccountProjectType (MasterAccountProjectTypeId, ProjectType) VALUES
  (1, 'Internal'),
  (2, 'External')
GO
INSERT INTO MasterAccountTaskType (MasterAccountTaskTypeId, TaskType) VALUES
  (1, 'Development'),
  (2, 'Testing'),
  (3, 'Design'),
  (4, 'Meeting'),
  (5, 'Support')
GO
INSERT INTO MasterCostCenter (MasterCostCenterId, MasterCostCenterCode, MasterCostCenter, MasterSortOrder) VALUES
  (1, 'CC-01', 'Default Cost Center', 1)
GO
INSERT INTO MasterEmployeeType (MasterEmployeeTypeId, MasterEmployeeType, IsVendor) VALUES
  ('b9d7ca54-d623-5025-8e0a-945fc7f3157a', 'Full Time', 0),
  ('4a570f5d-1500-528d-876a-08099e930e9a', 'Part Time', 0),
  ('a122ee14-0644-5913-a41e-e2549aeab83c', 'Contractor', 1)
GO
INSERT INTO MasterPaymentMethod (MasterPaymentMethodId, PaymentMethod) VALUES
  (1, 'Cash'),
  (2, 'Credit Card'),
  (3, 'Check')
GO
INSERT INTO MasterTaxZone (MasterTaxZoneId, MasterTaxZone) VALUES
  (1, 'Default Tax Zone')
GO
INSERT INTO MasterTaxCode (MasterTaxCodeId, TaxCode, Formula) VALUES
  (1, 'No Tax', '0')
GO
INSERT INTO MasterAccountExpenseType (MasterAccountExpenseId, ExpenseType, IsShowQuantityField, QuantityFieldCaption, MasterTaxCodeId) VALUES
  (1, 'Travel', 0, NULL, 1),
  (2, 'Meals', 0, NULL, 1),
  (3, 'Mileage', 1, 'Miles', 1),
  (4, 'Other', 0, NULL, 1)
GO
INSERT INTO MasterAccountExpense (MasterExpenseId, Expense, DefaultExpenseRate, DisabledEditingOfRate, MasterExpenseTypeId) VALUES
  (1, 'Airfare', 0, 0, 1),
  (2, 'Hotel', 0, 0, 1),
  (3, 'Meals', 0, 0, 2),
  (4, 'Mileage', 0.5, 1, 3),
  (5, 'Other', 0, 0, 4)
GO
INSERT INTO MasterAccountExpenseTypeTaxCode (MasterAccountExpenseTypeTaxCodeId, MasterAccountTaxZoneId, MasterAccountExpenseTypeId, MasterAccountTaxCodeId) VALUES
  (1, 1, 1, 1),
  (2, 1, 2, 1),
  (3, 1, 3, 1),
  (4, 1, 4, 1)
GO
INSERT INTO SystemEarnPeriod (SystemEarnPeriodId, SystemEarnPeriod) VALUES
  ('2986af3c-cd0b-475a-ae46-5aaaa17c7fb7', 'Weekly'),
  ('564f54f2-3d71-46e8-8c99-f07c8aa65dc0', 'Monthly'),
  ('86c995dc-262e-4585-ba1c-e7505bee647a', 'Yearly'),
  ('294ecfd4-52bb-44f1-bfe1-6e2429bba0e1', 'Yearly On Hire Date')
GO
INSERT INTO SystemResetToZeroType (SystemResetToZeroTypeId, SystemResetToZeroType) VALUES
  ('207d100b-b8c7-5ce9-967a-9d85f767928e', 'Never'),
  ('d13503a1-0719-41a2-b0e7-022979027d87', 'Monthly'),
  ('454e189f-4a08-4a8d-8171-3eba51689a36', 'Yearly'),
  ('a356efbf-340f-4ab9-8fde-0344a8e4cb3d', 'Yearly On Hire Date')
GO
INSERT INTO MasterTimeOffType (MasterTimeOffTypeId, MasterTimeOffType, IsTimeOffRequestRequired) VALUES
  ('4540dffc-8d02-5509-9664-980ee126bac2', 'Vacation', 1),
  ('32c6f94a-840e-55eb-88fa-1adabb5d4180', 'Sick', 1),
  ('feafa48e-d3bf-5f01-90f6-818c8fbb2da2', 'Personal', 1)
GO
INSERT INTO MasterTimeOffPolicy (MasterTimeOffPolicyId, MasterTimeOffPolicy) VALUES
  ('1454c6af-68d7-56d8-ab48-6666cb1f327b', 'Default Policy')
GO
INSERT INTO MasterTimeOffPolicyDetail (MasterTimeOffPolicyDetailId, MasterTimeOffPolicyId, MasterTimeOffTypeId, SystemEarnPeriodId, SystemResetToZeroTypeId, InitialSetToHours, ResetToHours, EarnHours, MaximumAvailable) VALUES
  ('13e6c691-72c2-5178-8038-b30cb84ce581', '1454c6af-68d7-56d8-ab48-6666cb1f327b', '4540dffc-8d02-5509-9664-980ee126bac2', '564f54f2-3d71-46e8-8c99-f07c8aa65dc0', '454e189f-4a08-4a8d-8171-3eba51689a36', 0, 0, 8, 160),
  ('e6242e8b-b2f9-56ca-8cb7-82c0e9ce45b9', '1454c6af-68d7-56d8-ab48-6666cb1f327b', '32c6f94a-840e-55eb-88fa-1adabb5d4180', '564f54f2-3d71-46e8-8c99-f07c8aa65dc0', '454e189f-4a08-4a8d-8171-3eba51689a36', 0, 0, 8, 160),
  ('6245f5b5-6588-57a6-a7c2-e33e13d7bb3f', '1454c6af-68d7-56d8-ab48-6666cb1f327b', 'feafa48e-d3bf-5f01-90f6-818c8fbb2da2', '564f54f2-3d71-46e8-8c99-f07c8aa65dc0', '454e189f-4a08-4a8d-8171-3eba51689a36', 0, 0, 8, 160)
GO
INSERT INTO SystemTimesheetPeriodType (SystemTimesheetPeriodTypeId, SystemTimesheetPeriodType) VALUES
  (1, 'Weekly'),
  (2, 'Semi Monthly'),
  (3, 'Monthly'),
  (4, 'Bi-Weekly')
GO
INSERT INTO SystemInitialDaysOfThePeriod (SystemInitialDaysOfThePeriodId, SystemInitialDaysOfThePeriod, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod) VALUES
  (1, '1 - 15', 1, 15),
  (2, '1 - 16', 1, 16)
GO
INSERT INTO MasterTimesheetPeriodType (MasterTimesheetPeriodTypeId, SystemTimesheetPeriodTypeId, SystemInitialDaysOfThePeriodId, InitialDayOfTheMonth) VALUES
  (1, 2, 1, 1),
  (2, 1, NULL, NULL)
GO
INSERT INTO SystemWorkingDay (WorkingDayNo, WorkingDay, SQLServerWeekDayNo) VALUES
  (1, 'Sunday', 1),
  (2, 'Monday', 2),
  (3, 'Tuesday', 3),
  (4, 'Wednesday', 4),
  (5, 'Thursday', 5),
  (6, 'Friday', 6),
  (7, 'Saturday', 7)
GO
INSERT INTO MasterWorkingDayType (MasterWorkingDayTypeId, MasterWorkingDayType, HoursPerDay, MinimumHoursPerDay, MaximumHoursPerDay, MinimumHoursPerWeek, MaximumHoursPerWeek, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumPercentagePerWeek, MaximumPercentagePerWeek, WeekStartDay) VALUES
  ('0acb938b-2bd7-5907-9b60-c54ad5230eda', 'Standard', 8, 0, 24, 0, 168, 0, 100, 0, 100, 2)
GO
INSERT INTO SystemWorkType (SystemWorkTypeId, SystemWorkTypeCode, SystemWorkType, SystemSortOrder) VALUES
  (1, 'REG', 'Regular', 1),
  (2, 'OT', 'Overtime', 2)
GO
INSERT INTO SystemTimeSheetApprovalPath (SystemTimeSheetApprovalPathId, TimeSheetApprovalPath, IsNoApprovalRequired, IsProjectManager, IsTeamLead, IsAdministrator) VALUES
  (1, 'No Approval Required', 1, 0, 0, 0),
  (2, 'Project Manager', 0, 1, 0, 0),
  (3, 'Team Lead', 0, 0, 1, 0),
  (4, 'Administrator', 0, 0, 0, 1)
GO
INSERT INTO SystemProjectBillingRateType (SystemProjectBillingRateTypeId, SystemProjectBillingRateType) VALUES
  (1, 'Employee Billing Rate'),
  (2, 'Project Billing Rate'),
  (3, 'Role Billing Rate'),
  (4, 'Task Billing Rate')
GO
INSERT INTO SystemInvoiceBillingType (InvoiceBillingTypeId, InvoiceBillingType) VALUES
  ('3b620b5a-a5c6-5472-bc84-e68a170aca2a', 'By Project'),
  ('544386e4-c6b8-5e46-b61a-ada1a21046df', 'By Client')
GO
INSERT INTO SystemEMailNotificationType (SystemEMailNotificationTypeId, SystemEMailNotificationType) VALUES
  (1, 'Account'),
  (2, 'Project'),
  (3, 'Employee')
GO
INSERT INTO SystemEMailNotification (SystemEMailNotificationId, SystemEMailNotificationTypeId, Enabled, SystemEMailNotification, IsWeekDayAllow) VALUES
  (1, 1, 1, 'Timesheet Pending Approval', 1),
  (2, 1, 1, 'Expense Pending Approval', 1),
  (3, 1, 1, 'Time Off Pending Approval', 1),
  (10, 2, 1, 'Task Assigned', 0),
  (11, 2, 1, 'Task Updated', 0),
  (20, 3, 1, 'Timesheet Approved', 0),
  (21, 3, 1, 'Timesheet Rejected', 0),
  (22, 3, 1, 'Expense Approved', 0),
  (23, 3, 1, 'Expense Rejected', 0),
  (30, 3, 1, 'Timesheet Reminder', 0)
GO
INSERT INTO SystemFeatures (SystemFeatureId) VALUES
  ('DB17DEB7-51A0-4400-BF3B-9094E01EF038'),
  ('537F44E5-EC0F-4DE6-AA29-09450961C5E9'),
  ('76AAF57E-96A4-4476-94A4-575824E9B9FA'),
  ('DEAA2AE5-133D-4C8A-AB0C-B89EAA76116E'),
  ('27D3A272-D849-4942-9985-7672FB582389'),
  ('21E65278-AB96-42C6-A332-16CAFBBC669E')
GO
INSERT INTO SystemChartType (SystemChartTypeId, SystemChartTypeName) VALUES
  ('0d8703f3-7e4f-4590-b674-629e31a557f8', 'Pie')
GO
INSERT INTO SystemCharts (SystemChartId, SystemChartName) VALUES
  ('207ce995-f826-4d17-ae63-39b4e4d198bb', 'My Overdue Tasks'),
  ('3e678947-b3a7-40b0-8825-5586e6f10563', 'My Tasks By Completed Percent'),
  ('1738c2e8-615b-4bca-a469-c04dbd30ba24', 'My Projects By Status'),
  ('ae9d3aab-2d9b-4fed-bdbc-f119346375a7', 'My Tasks By Duration'),
  ('994d6fd5-4366-4e03-bf9f-e61202e8f150', 'My Tasks By Status')
GO
INSERT INTO SystemEmployeeDashboard (SystemEmployeeDashboardId, SystemEmployeeDashboardName, SortOrder) VALUES
  ('8b8dac4f-190b-4665-a430-17e3388c9a35', 'My Timesheet', 1),
  ('411219a5-ec78-40b7-9850-37385716dd9b', 'My Tasks', 2),
  ('2eb5f81a-7f80-41eb-a5ab-67f281a479e9', 'My Projects', 3),
  ('5e21d895-5f48-45fb-82ae-792ba7061b8e', 'My Expenses', 4),
  ('7a44f088-4217-4456-982c-ace38b2caf16', 'My Time Off', 5),
  ('9da22d6e-4f92-4b84-8283-be6162df1910', 'My Approvals', 6)
GO
INSERT INTO SystemPermission (SystemPermissionId, SystemPermission) VALUES
  (1, 'View'),
  (2, 'Add'),
  (3, 'Edit'),
  (4, 'Delete')
GO
INSERT INTO SystemSecurityCategory (SystemSecurityCategoryId, SystemSecurityCategory) VALUES
  (1, 'Administration'),
  (2, 'Employee'),
  (3, 'Reports')
GO
INSERT INTO SystemSecurityCategoryPage (SystemSecurityCategoryPageId, SystemSecurityCategoryId, SequenceNumber, Folder, SystemCategoryPage, SystemCategoryPageDescription, IsSiteMapPage, IsAllowAdd, IsAllowEdit, IsAllowDelete, IsAllowList) VALUES
  (1, 1, '1', 'AccountAdmin', 'Default.aspx', 'Administration', 1, 1, 1, 1, 1),
  (2, 1, '2', 'AccountAdmin', 'AdminMain.aspx', 'Administration Home', 1, 1, 1, 1, 1),
  (3, 1, '3', 'AccountAdmin', 'AccountApproval.aspx', 'Approval Types', 1, 1, 1, 1, 1),
  (4, 1, '4', 'AccountAdmin', 'AccountAttachmentsPopUp.aspx', 'Attachments', 1, 1, 1, 1, 1),
  (5, 1, '5', 'AccountAdmin', 'AccountCustomField.aspx', 'Custom Fields', 1, 1, 1, 1, 1),
  (6, 1, '6', 'AccountAdmin', 'AccountCustomFieldManage.aspx', 'Manage Custom Fields', 1, 1, 1, 1, 1),
  (7, 1, '7', 'AccountAdmin', 'AccountDisable.aspx', 'Disable Account', 1, 1, 1, 1, 1),
  (8, 1, '8', 'AccountAdmin', 'AccountEMailNotificationPreferences.aspx', 'E-Mail Preferences', 1, 1, 1, 1, 1),
  (9, 1, '9', 'AccountAdmin', 'AccountEmployeeType.aspx', 'Employee Types', 1, 1, 1, 1, 1),
  (10, 1, '10', 'AccountAdmin', 'AccountExpense.aspx', 'Expenses', 1, 1, 1, 1, 1),
  (11, 1, '11', 'AccountAdmin', 'AccountExpenseType.aspx', 'Expense Types', 1, 1, 1, 1, 1),
  (12, 1, '12', 'AccountAdmin', 'AccountHolidayTypeDetail.aspx', 'Holidays', 1, 1, 1, 1, 1),
  (13, 1, '13', 'AccountAdmin', 'AccountPagePermission.aspx', 'Page Permissions', 1, 1, 1, 1, 1),
  (14, 1, '14', 'AccountAdmin', 'AccountPartyContacts.aspx', 'Client Contacts', 1, 1, 1, 1, 1),
  (15, 1, '15', 'AccountAdmin', 'AccountPaymentMethod.aspx', 'Payment Methods', 1, 1, 1, 1, 1),
  (16, 1, '16', 'AccountAdmin', 'AccountPreferences.aspx', 'Preferences', 1, 1, 1, 1, 1),
  (17, 1, '17', 'AccountAdmin', 'AccountPriorities.aspx', 'Priorities', 1, 1, 1, 1, 1),
  (18, 1, '18', 'AccountAdmin', 'AccountTaskTypes.aspx', 'Task Types', 1, 1, 1, 1, 1),
  (19, 1, '19', 'AccountAdmin', 'AccountTaxZone.aspx', 'Tax Zones', 1, 1, 1, 1, 1),
  (20, 1, '20', 'AccountAdmin', 'AccountTerminology.aspx', 'Terminology', 1, 1, 1, 1, 1),
  (21, 1, '21', 'AccountAdmin', 'AccountTimeOffPolicies.aspx', 'Time Off Policies', 1, 1, 1, 1, 1),
  (22, 1, '22', 'AccountAdmin', 'AccountTimeOffTypes.aspx', 'Time Off Types', 1, 1, 1, 1, 1),
  (23, 1, '23', 'AccountAdmin/Controls', 'frmAccountRoles.aspx', 'Roles', 1, 1, 1, 1, 1),
  (24, 1, '24', 'AccountAdmin', 'ExternalUsers.aspx', 'External Users', 1, 1, 1, 1, 1),
  (25, 1, '25', 'AccountAdmin', 'PayPeriodList.aspx', 'Pay Periods', 1, 1, 1, 1, 1),
  (26, 1, '26', 'AccountAdmin', 'TimeEntryArchive.aspx', 'Time Entry Archive', 1, 1, 1, 1, 1),
  (27, 1, '27', 'AccountAdmin', 'frmAccountBillingTypes.aspx', 'Billing Types', 1, 1, 1, 1, 1),
  (28, 1, '28', 'AccountAdmin', 'frmAccountEmployees.aspx', 'Employees', 1, 1, 1, 1, 1),
  (29, 1, '29', 'WebForms', 'frmAccountDepartments.aspx', 'Departments', 1, 1, 1, 1, 1),
  (30, 2, '30', 'Employee', 'frmAccountWorkingDay.aspx', 'Working Days', 1, 1, 1, 1, 1),
  (31, 2, '31', 'Employee', 'AccountEmployeeAttendanceApproval.aspx', 'Attendance Approval', 1, 1, 1, 1, 1),
  (32, 2, '32', 'Employee', 'AccountEmployeeTimeEntryWeekViewTemplate.aspx', 'Week View Template', 1, 1, 1, 1, 1),
  (33, 2, '33', 'Employee', 'AccountEmployeeTimeOffAudit.aspx', 'Time Off Audit', 1, 1, 1, 1, 1),
  (34, 2, '34', 'Employee', 'AccountEmployeeTimeOffRequestApprovalDetailsReadOnly.aspx', 'Time Off Approval Details', 1, 1, 1, 1, 1),
  (35, 2, '35', 'Employee', 'AccountProjectTaskCommentsPopup.aspx', 'Task Comments', 1, 1, 1, 1, 1),
  (36, 2, '36', 'Employee', 'ChartCustomization.aspx', 'Chart Customization', 1, 1, 1, 1, 1),
  (37, 2, '37', 'Employee', 'DemoFeatureSelection.aspx', 'Feature Selection', 1, 1, 1, 1, 1),
  (38, 2, '38', 'Employee', 'ManageApproval.aspx', 'Approvals', 1, 1, 1, 1, 1),
  (39, 2, '39', 'Employee', 'MyProjectsByStatusCountChart.aspx', 'My Projects By Status', 1, 1, 1, 1, 1),
  (40, 2, '40', 'Employee', 'MyTasksByDuration_Chart_.aspx', 'My Tasks By Duration', 1, 1, 1, 1, 1),
  (41, 2, '41', 'Employee', 'MyTasksbyStatusCountChart.aspx', 'My Tasks By Status', 1, 1, 1, 1, 1),
  (42, 2, '42', 'Employee', 'ProjectTaskByCompletedPercentChart.aspx', 'My Tasks By Completed Percent', 1, 1, 1, 1, 1),
  (43, 2, '43', 'Employee', 'Default.aspx', 'Home', 1, 1, 1, 1, 1),
  (44, 2, '44', 'Employee', 'NoPermission.aspx', 'No Permission', 1, 1, 1, 1, 1),
  (124, 2, '124', 'Employee', 'AccountEmployeeTimeEntry.aspx', 'Timesheet', 1, 1, 1, 1, 1),
  (125, 2, '125', 'Employee', 'AccountExpenseEntries.aspx', 'Expense Sheet', 1, 1, 1, 1, 1),
  (152, 1, '152', 'AccountAdmin', 'AccountEmployeeProject.aspx', 'Employee Projects', 1, 1, 1, 1, 1)
GO
INSERT INTO SystemReportFieldType (SystemReportFieldTypeId, SystemReportFieldType, IsAllowSummaryCalculation) VALUES
  ('1965aa8b-f614-53e2-8644-b3168903cfbd', 'Text', 0),
  ('75b1ee66-f442-5d94-8dae-7c3b81ecc759', 'Number', 1),
  ('4875da58-0d11-5de3-ae5c-c743f44344ed', 'Date', 0),
  ('70d70fa0-e050-57d6-8d68-1cfcda686e00', 'Currency', 1)
GO
INSERT INTO SystemReportCalculationType (SystemReportCalculationTypeId, CalculationType) VALUES
  ('a0aff8e8-9478-55c1-900b-50bc6167cb57', 'Sum'),
  ('6cdc74bb-d5ca-5c02-b6ab-6a5c72354661', 'Count'),
  ('0cac7e58-1427-5ae0-97e0-97f8094f835f', 'Average'),
  ('7926fa35-6dd5-5706-a90a-e785f3867fec', 'Minimum'),
  ('d055d9fe-4d76-5ea1-b157-8666b76fef4a', 'Maximum')
GO
INSERT INTO MasterEntityType (MasterEntityTypeId, MasterEntityTypeName) VALUES
  ('48ecb28f-f5d8-5b3d-b540-fbd0cd1f6450', 'Employee'),
  ('cf0c1c0c-f143-5d86-a5a0-e03fff32299d', 'Project'),
  ('ce0b1261-c046-5c70-9f87-c241bb18aa3e', 'Client'),
  ('a080a8e8-0b7f-5fc3-91fc-1cf419c8e8ad', 'Task'),
  ('5fe17bda-fdf7-5290-8c0c-3784c438cc04', 'Expense')
GO
INSERT INTO MasterCustomDataType (MasterCustomDataTypeId, MasterCustomDataTypeName) VALUES
  ('30ab394a-a62f-5bd9-83f2-b4a97dccab10', 'Text'),
  ('a3f2fdad-9a62-5541-ab41-6be560c744b3', 'Number'),
  ('6ab36ef2-7ef4-558f-8439-c8e49e34f357', 'Date'),
  ('15481c82-ca0e-5945-a02d-69a638ebe053', 'Drop Down'),
  ('e7783639-8ca8-5606-9ce1-c47d667c2a40', 'Check Box')
GO
