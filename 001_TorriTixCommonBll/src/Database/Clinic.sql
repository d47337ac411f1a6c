-- Clinic database: the tables that TorriTix.Common.Bll's table adapters and SQL use (SQL Server; stubs/SqlServer loads it at start).

CREATE TABLE tbl_User (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_LanguageCode nvarchar(2) NULL,
    col_UserRoleNameID int NULL,
    col_UserTitleID int NULL,
    col_UserTypeID int NULL,
    col_ZipCodeID int NULL,
    col_UserID int NULL,
    col_Address nvarchar(1000) NULL,
    col_Comment nvarchar(max) NULL,
    col_EndDate datetime NULL,
    col_IsEconomicResponsible int NOT NULL,
    col_IsResponsiblePersonal int NOT NULL,
    col_Name nvarchar(100) NULL,
    col_PrescriptionIDNo nvarchar(7) NULL,
    col_UserName nvarchar(50) NOT NULL,
    col_IsUsingTimeReservation int NULL,
    col_PasswordExpires datetime NULL,
    col_Password nvarchar(50) NULL,
    col_StartDate datetime NULL,
    col_VetDepNo nvarchar(4) NULL,
    col_VisitAddress nvarchar(50) NULL,
    col_RequestLivestock bit NULL,
    col_RequestReadyForConsiderTreated bit NULL,
    col_RequestReadyForDehorning bit NULL,
    col_RequestReadyForDryingOffTreatment bit NULL,
    col_RequestReadyForHighCellcount bit NULL,
    col_RequestReadyForInsemination bit NULL,
    col_RequestReadyForParasiticTreatment bit NULL,
    col_RequestReadyForPregnancyTest bit NULL,
    col_RequestReadyForTeatSampling bit NULL,
    col_RequestReadyForVaccination bit NULL,
    col_TinePassword nvarchar(100) NULL,
    col_TineUsername nvarchar(100) NULL,
    col_SemenContainerNumber nvarchar(5) NULL,
    col_IsLdapUser int NULL,
    col_LogoutInactiveTime int NULL,
    col_LoginSelection int NULL,
    col_UserLdapName nvarchar(50) NULL,
    -- read by LDAPDataSet's FillByLDAPUserName
    col_UserRoleId int NULL,
    col_UseTimeReservation int NULL,
    col_ZipCode int NULL,
    col_InDutyOfTax int NULL
);

CREATE TABLE tbl_UserFormGroupName (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_FormGroupName nvarchar(50) NOT NULL,
    col_UserID int NULL
);

CREATE TABLE tbl_UserRoleName (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_ADSecurityGroupID int NULL,
    col_IsSystemAdministrator int NULL,
    col_UserRoleName nvarchar(50) NOT NULL,
    col_UserID int NULL,
    col_IsStudent int NOT NULL
);

CREATE TABLE tbl_ChangeLogHelp (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_TableName nvarchar(100) NOT NULL,
    col_RowID int NOT NULL,
    col_UserID int NOT NULL,
    col_Date datetime NOT NULL
);

CREATE TABLE tbl_ChangeLog (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_UserID int NOT NULL,
    col_ColumnName nvarchar(100) NOT NULL,
    col_Date datetime NOT NULL,
    col_OldValue nvarchar(max) NULL,
    col_NewValue nvarchar(max) NULL,
    col_OldBinaryValue image NULL,
    col_NewBinaryValue image NULL,
    col_RowID int NOT NULL,
    col_TableName nvarchar(100) NOT NULL
);

CREATE TABLE tbl_FormNameChangeLog (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_FormNameID int NOT NULL,
    col_TableName nvarchar(100) NOT NULL,
    col_IsChildTable int NOT NULL,
    col_LinkColumnName nvarchar(100) NULL
);

CREATE TABLE tbl_ErrLog (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_Date datetime NULL,
    col_Source nvarchar(max) NULL,
    col_Description nvarchar(max) NULL,
    col_User nvarchar(50) NULL,
    col_ComputerName nvarchar(50) NULL
);

CREATE TABLE tbl_ExtraModule (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_ModuleName nvarchar(255) NOT NULL,
    col_ModuleDescription nvarchar(max) NOT NULL,
    col_Key nvarchar(255) NULL,
    col_Sub int NOT NULL,
    col_UserID int NULL
);

CREATE TABLE tbl_FormName (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_UserID int NULL,
    col_FrmName nvarchar(50) NOT NULL,
    col_IsHiddenFromUserRole int NOT NULL
);

CREATE TABLE tbl_FormNameTranslation (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_RefID int NOT NULL,
    col_LanguageCode nvarchar(10) NOT NULL,
    col_Caption nvarchar(max) NULL,
    col_UserID int NULL
);

CREATE TABLE tbl_StopWatchConfiguration (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_StopWatch nvarchar(250) NOT NULL,
    col_ConfigurationName nvarchar(250) NOT NULL,
    col_ConfigurationValue nvarchar(250) NOT NULL
);

CREATE TABLE tbl_StopWatchLog (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_StopWatch nvarchar(250) NOT NULL,
    col_TimeMark datetime NOT NULL,
    col_Duration int NULL,
    col_Description nvarchar(max) NOT NULL
);

CREATE TABLE tbl_ContactUser (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_RefUserID int NOT NULL REFERENCES tbl_User (col_ID),
    col_ContactTypeID int NOT NULL,
    col_ContactValue nvarchar(100) NOT NULL,
    col_Comment nvarchar(200) NULL,
    col_IsSMSSendingError int NULL,
    col_IsUsingSMS int NULL,
    col_UserID int NULL
);

CREATE TABLE tbl_Country (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_UserID int NULL,
    col_Country nvarchar(255) NOT NULL,
    col_CountryCode varchar(10) NOT NULL,
    col_Culturename nvarchar(255) NULL,
    col_Language nvarchar(255) NULL,
    col_IsProgramLanguage int NOT NULL
);

CREATE TABLE tbl_UserAccountClient (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_AccountClientID int NOT NULL,
    col_DepartmentID int NOT NULL,
    col_RefUserID int NOT NULL REFERENCES tbl_User (col_ID),
    col_UserID int NULL
);

CREATE TABLE tbl_UserLogin (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_UserID int NULL,
    col_UserRoleNameID int NULL,
    col_ComputerName nvarchar(100) NULL,
    col_LastLogin datetime NULL,
    col_LoggedOut datetime NULL,
    col_UserName nvarchar(50) NULL,
    col_UserRole nvarchar(255) NULL
);

CREATE TABLE tbl_UserFormGroupForms (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_UserFrmGroupID int NOT NULL REFERENCES tbl_UserFormGroupName (col_ID),
    col_FormID int NOT NULL,
    col_UserID int NULL
);

CREATE TABLE tbl_UserRole (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_FormNameID int NULL,
    col_UserID int NULL,
    col_UserRoleNameID int NOT NULL REFERENCES tbl_UserRoleName (col_ID),
    col_IsFormNameGroup int NOT NULL,
    col_ProtectionLevelEnumID int NOT NULL,
    col_UserFormGroupNameID int NULL
);

CREATE TABLE tbl_ZipCode (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_ZipCode nvarchar(10) NOT NULL,
    col_City nvarchar(30) NOT NULL,
    col_UserID int NULL
);

CREATE TABLE tbl_TestComputerName (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_ComputerName nvarchar(50) NOT NULL,
    col_UserID int NULL
);

CREATE TABLE tbl_AccountClient (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_Name nvarchar(255) NULL,
    col_IsSaleAllowed int NOT NULL DEFAULT 1,
    col_InvoicePayTerm int NULL
);

CREATE TABLE tbl_Department (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_Department nvarchar(255) NULL,
    col_ClinicID int NULL
);

CREATE TABLE tbl_UserType (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_IsHealthCarePersonal int NULL
);

CREATE TABLE tbl_ContactType (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_ContactTypeEnumID int NULL
);

CREATE TABLE tbl_Flag (
    col_Name nvarchar(250) NOT NULL UNIQUE,
    col_StringValue nvarchar(max) NULL,
    col_DateValue datetime NULL,
    col_Timestamp rowversion NOT NULL
);

CREATE TABLE tbl_System (
    col_EnterBackGround nvarchar(255) NULL,
    col_UpgradePath nvarchar(255) NULL,
    col_UpgradeUser nvarchar(255) NULL,
    col_UpgradePassword nvarchar(255) NULL,
    col_UpgradeDomain nvarchar(255) NULL,
    col_UpgradeCheckInterval int NULL,
    col_LatestProgramVersion nvarchar(255) NULL,
    col_WsAskForDataDate datetime NULL,
    col_WsAskForInsuranceDataDate datetime NULL,
    col_ReceiptVatChoice int NULL,
    col_HelpVideoPath nvarchar(255) NULL,
    col_OutgoingEmailServer nvarchar(255) NULL,
    col_DefaultEmailSenderAddress nvarchar(255) NULL,
    col_IsUsingMapi int NULL,
    col_SmtpRequiresAuthentication bit NULL,
    col_SmtpUseWindowsIntegratedSecurity bit NULL,
    col_SmtpUserName nvarchar(255) NULL,
    col_SmtpPassword nvarchar(255) NULL,
    col_SmtpDomain nvarchar(255) NULL,
    col_IsCommunicateWithSmsServiceEvenIfInTestMode bit NULL,
    col_IsUsingSmsForAppointment bit NULL,
    col_IsUsingSmsForReminderReminder bit NULL,
    col_IsUsingSmsForRealReminder bit NULL,
    col_IsDiagnosisPrintedOnReceipt int NULL,
    col_IsDatePrintedOnReceiptLines int NULL,
    col_IsRequirePriceCode int NULL,
    col_InvoiceTag nvarchar(255) NULL,
    col_JournalTag nvarchar(255) NULL,
    col_SaleTag nvarchar(255) NULL,
    col_BillTag nvarchar(255) NULL,
    col_LanguageCode nvarchar(255) NULL,
    col_CountryCode nvarchar(255) NULL,
    col_AllowPriceLineEditing bit NULL,
    col_ClinicNotPaidInfo nvarchar(max) NULL,
    col_VATRate decimal(18, 2) NULL,
    col_InvoiceFee decimal(18, 2) NULL,
    col_InvoiceFeeAccountID int NULL,
    col_JournalPointPriceFee decimal(18, 2) NULL,
    col_JournalPointPriceMedicine decimal(18, 2) NULL,
    col_JournalPointPriceEquipment decimal(18, 2) NULL,
    col_JournalUsePointPrice int NULL,
    col_ShowJournalHistory int NULL,
    col_IsUsingRoster bit NULL,
    col_BillRemindFinishedInvoicePaid int NULL,
    col_PrescriptionPreview int NULL,
    col_PrescriptionPrintA4 int NULL,
    col_PrescriptionFontSize int NULL,
    col_AskForBillSaleLine int NULL,
    col_QuickSaleUser int NULL,
    col_QuickSaleCustomerID int NULL,
    col_NumOfDeptCollecting int NULL,
    col_NumOfReminders int NULL,
    col_PayRemindFee2 decimal(18, 2) NULL,
    col_PayRemindFee decimal(18, 2) NULL,
    col_StdPayRemindInfo nvarchar(max) NULL,
    col_StdDebtCollectionInfo nvarchar(max) NULL,
    col_DebtCollectionFirm nvarchar(255) NULL,
    col_DebtCollectionAdr nvarchar(255) NULL,
    col_DebtCollectionPostNo nvarchar(255) NULL,
    col_OverdueInterestRate decimal(18, 2) NULL,
    col_AlertFormLocation int NULL,
    col_UseUserRole int NULL,
    col_NumberOfLastSale int NULL,
    col_ShowVisitAddress int NULL,
    col_FirstLastNameOrderEnumID int NULL,
    col_IsUsingLdap int NULL,
    col_BillStatusMustBeReady bit NULL,
    col_ClinicBillRegard nvarchar(max) NULL,
    col_ClinicBillTreatmentText nvarchar(max) NULL,
    col_IDChipUserName nvarchar(255) NULL,
    col_IDChipPassword nvarchar(255) NULL,
    col_RadiologySupplier nvarchar(255) NULL,
    col_RadiologyClinicSerieID nvarchar(255) NULL,
    col_RadiologyMailBox nvarchar(255) NULL,
    col_RadiologyURL nvarchar(255) NULL,
    col_UserDomainName nvarchar(255) NULL,
    col_SmsActive bit NULL,
    col_SmsContentAppointment nvarchar(max) NULL,
    col_SmsContentReminder nvarchar(max) NULL,
    col_SmsDaysBeforeAppointment int NULL,
    col_SmsDaysBeforeReminder int NULL,
    col_SmsHolidays nvarchar(7) NULL,
    col_SmsPassword nvarchar(255) NULL,
    col_SmsUsername nvarchar(255) NULL,
    col_Specials nvarchar(max) NULL,
    col_UpdateListOfToday int NULL,
    col_WsUserID int NULL,
    col_IsUsingOnlyAdvancedJournal int NULL,
    col_IsUsingBillForSale int NULL,
    col_IsUsingYellowPage int NULL,
    col_IsAskingForOpenBill int NULL,
    col_IsUsingAccountChange int NULL,
    col_IsUpdatingAnimalStatusWhenBillPrinted int NULL,
    col_IsDiagnosisRequiredToPrintReceipt int NULL,
    col_LogoutInactiveTime int NULL,
    col_CalcMedicinePriceWithoutPackage int NULL
);

CREATE TABLE tbl_UserFrmGroupName (
    col_Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_FrmGroupName nvarchar(255) NULL
);

-- Per-user control settings (TorriTix.Common.UserSetting): one setting per user, form and screen size, its controls and their property values
CREATE TABLE tbl_UserSetting (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_UserID int NOT NULL,
    col_FormID int NOT NULL,
    col_Width int NOT NULL,
    col_Height int NOT NULL,
    col_Dpi int NOT NULL
);

CREATE TABLE tbl_UserSettingControl (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_UserSettingID int NOT NULL REFERENCES tbl_UserSetting (col_ID),
    col_ParentID int NULL,
    col_Name nvarchar(250) NOT NULL,
    col_Type nvarchar(250) NOT NULL
);

CREATE TABLE tbl_UserSettingProperty (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_ControlID int NOT NULL REFERENCES tbl_UserSettingControl (col_ID),
    col_Name nvarchar(250) NOT NULL,
    col_Value nvarchar(max) NULL
);

-- tbl_System holds one row of settings
INSERT INTO tbl_System DEFAULT VALUES;
