-- SeltaLor branch office database (Microsoft SQL Server, T-SQL).
-- Only the tables and procedures that the program's login and main windows use.
-- Dates are DATETIME values holding a day (no time of day).

CREATE TABLE BRANCHMAST (
    BRID        NVARCHAR(10)  NOT NULL PRIMARY KEY,
    BRNAME      NVARCHAR(100) NOT NULL,
    BRSHORTNAME NVARCHAR(10)  NOT NULL
);
GO

CREATE TABLE USERMAST (
    AGID       NVARCHAR(10)  NOT NULL PRIMARY KEY,
    AGNAME     NVARCHAR(100) NOT NULL,
    USERNAME   NVARCHAR(50)  NOT NULL,
    PASSWORD   NVARCHAR(50)  NOT NULL,
    BRID       NVARCHAR(10)  NOT NULL,
    HOAPPROVAL NCHAR(1)      NOT NULL DEFAULT 'N'
);
GO

-- The branch's current entry (working) date; the date change moves it on by one day.
CREATE TABLE branchdetails (
    BRID    NVARCHAR(10) NOT NULL PRIMARY KEY,
    ENTRYDT DATETIME     NOT NULL
);
GO

CREATE TABLE Settings (
    BRID  NVARCHAR(10) NOT NULL PRIMARY KEY,
    ACCNO NVARCHAR(20) NOT NULL
);
GO

-- One row per branch and day whose reconciliation is complete.
CREATE TABLE TOTALRECON (
    RDATE          DATETIME     NOT NULL,
    BRID           NVARCHAR(10) NOT NULL,
    TICKETSUPDATED NCHAR(1)     NOT NULL DEFAULT 'N',
    PRIMARY KEY (RDATE, BRID)
);
GO

-- One row per branch and cash book day.
CREATE TABLE CB_ENTRYTOTAL (
    BRID              NVARCHAR(10) NOT NULL,
    CBDATE            DATETIME     NOT NULL,
    CASHRECEIPTPOSTED NCHAR(1)     NOT NULL DEFAULT 'N',
    CHQREALIZEPOSTED  NCHAR(1)     NOT NULL DEFAULT 'N',
    PRIMARY KEY (BRID, CBDATE)
);
GO

CREATE PROCEDURE BZ_GetAllBranches
AS
BEGIN
    SELECT BRID, BRNAME FROM BRANCHMAST ORDER BY BRID;
END
GO

CREATE PROCEDURE Bz_GetLoginDetails @UserName NVARCHAR(50), @Password NVARCHAR(50), @BrId NVARCHAR(10)
AS
BEGIN
    SELECT AGID, USERNAME, BRID, HOAPPROVAL
    FROM USERMAST
    WHERE USERNAME = @UserName AND PASSWORD = @Password AND BRID = @BrId;
END
GO

CREATE PROCEDURE BZ_GetEntryDate @BrId NVARCHAR(10)
AS
BEGIN
    SELECT ENTRYDT FROM branchdetails WHERE BRID = @BrId;
END
GO

CREATE PROCEDURE BZ_DefaultAccNo
AS
BEGIN
    SELECT ACCNO FROM Settings;
END
GO

-- Day end: post the cash receipts of the branch's cash book for its entry date.
CREATE PROCEDURE BZ_P_RECEIPT_CASH @BrId NVARCHAR(10)
AS
BEGIN
    UPDATE CB_ENTRYTOTAL SET CASHRECEIPTPOSTED = 'Y'
    WHERE BRID = @BrId
      AND CBDATE = (SELECT ENTRYDT FROM branchdetails WHERE BRID = @BrId);
END
GO

-- Day end: post the cheque realisations of the branch's cash book for its entry date.
CREATE PROCEDURE P_RECEIPT_CHQREALIZE @BrId NVARCHAR(10)
AS
BEGIN
    UPDATE CB_ENTRYTOTAL SET CHQREALIZEPOSTED = 'Y'
    WHERE BRID = @BrId
      AND CBDATE = (SELECT ENTRYDT FROM branchdetails WHERE BRID = @BrId);
END
GO

-- Day end: mark the tickets of the reconciled day as updated.
CREATE PROCEDURE BZ_UpdateRconTicketDetails @RDate DATETIME, @BrId NVARCHAR(10)
AS
BEGIN
    UPDATE TOTALRECON SET TICKETSUPDATED = 'Y'
    WHERE RDATE = @RDate AND BRID = @BrId;
END
GO

-- Day end: move the entry date on by one day.
CREATE PROCEDURE BZ_UpdateBranchDetails
AS
BEGIN
    UPDATE branchdetails SET ENTRYDT = DATEADD(day, 1, ENTRYDT);
END
GO
