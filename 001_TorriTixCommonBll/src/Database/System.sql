-- System database: the user table that TorriTix.Common.Bll's LDAP data set uses (SQL Server; stubs/SqlServer loads it at start).

CREATE TABLE tbl_User (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_Name nvarchar(100) NOT NULL,
    col_UserName nvarchar(50) NOT NULL,
    col_UserLdapName nvarchar(50) NULL,
    col_PasswordExpires datetime NULL,
    col_Password nvarchar(50) NULL,
    col_UserRoleId int NULL,
    col_UserTypeID int NULL,
    col_VetDepNo nvarchar(4) NULL,
    col_VisitAddress nvarchar(50) NULL,
    col_Address nvarchar(1000) NULL,
    col_ZipCode int NULL,
    col_StartDate datetime NULL,
    col_EndDate datetime NULL,
    col_Comment nvarchar(max) NULL,
    col_PrescriptionIDNo nvarchar(7) NULL,
    col_UserTitleID int NULL,
    col_LanguageCode int NULL,
    col_UseTimeReservation int NULL,
    col_IsResponsiblePersonal int NULL,
    col_UserID int NULL,
    col_InDutyOfTax int NULL
);
