-- Binaries database: the tables of TorriTix.Common.Bll's binary data sets (SQL Server; stubs/SqlServer loads it at start).

CREATE TABLE tbl_Media (
    col_ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_Comment nvarchar(max) NULL,
    col_Content image NULL,
    col_ContentType nvarchar(50) NOT NULL,
    col_Date datetime NOT NULL,
    col_MediaReferenceEnumID int NOT NULL,
    col_RefID int NOT NULL,
    col_Title nvarchar(50) NOT NULL
);

CREATE TABLE tbl_InsuranceClaimCertificateExported (
    col_CertificateNumber int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    col_ExportedReport varbinary(max) NOT NULL
);
