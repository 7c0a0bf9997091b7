-- HCPdll database schema (T-SQL). Run once against an empty database (the library's connection
-- names the catalog HCP). Tables and columns follow dsHCP and its table adapters:
--   tblAddress   a practitioner's physical and postal address and contact numbers
--   tblMHCP      the health care practitioners; FK_AddressID points at tblAddress,
--                fk_Values_Dicipline holds the numeric code (tDes1) of an 'HCP Type' value
--   tblValueList the pick lists of the entry form, grouped by tDescriptor
--   lstViewHCP   the main grid: practitioner, address and discipline in one row
-- text columns are not compared by the adapters' concurrency checks; the nvarchar ones are.

CREATE TABLE tblAddress (
    id          bigint IDENTITY(1,1) PRIMARY KEY,
    tType       nvarchar(15) NULL,
    tPhAd1      text NULL,
    tPhAd2      text NULL,
    tPhAd3      text NULL,
    tPhAd4      text NULL,
    tPhPosCode  text NULL,
    tPosAd1     text NULL,
    tPosAd2     text NULL,
    tPosAd3     text NULL,
    tPosAd4     text NULL,
    tPosCode    text NULL,
    tTelNo      text NULL,
    tFaxNo      text NULL,
    tCelNo      text NULL,
    tEmail      text NULL
);

CREATE TABLE tblMHCP (
    id                  bigint IDENTITY(1,1) PRIMARY KEY,
    nGrpPracNo          nvarchar(7) NULL,
    nPracNo             nvarchar(7) NOT NULL,
    nPartnerNo          nvarchar(2) NULL,
    nSAMDONo            text NULL,
    tTitle              nvarchar(12) NULL,
    tInitials           nvarchar(12) NULL,
    tPracticeName       nvarchar(255) NULL,
    tSurname            nvarchar(30) NULL,
    tLanguage           nvarchar(20) NULL,
    tID                 nvarchar(13) NULL,
    tIDType             text NULL,
    tCountry            nvarchar(max) NULL,
    tProvince           nvarchar(max) NULL,
    tPlanCode           nvarchar(4) NULL,
    tPayMethod          nchar(10) NULL,
    tBank               text NULL,
    tBnkAccName         text NULL,
    tBnkBranch          text NULL,
    tBnkBranchCode      text NULL,
    tBnkAccNo           text NULL,
    tBnkAccType         text NULL,
    dRegStartDate       datetime NULL,
    dRegEndDate         datetime NULL,
    dSusStartDate       datetime NULL,
    DSusEndDate         datetime NULL,
    tStatus             nvarchar(15) NULL,
    tLUPUser            text NULL,
    tLUPDate            datetime NULL,
    FK_AddressID        bigint NULL,
    tVATNo              text NULL,
    tPayStatus          nvarchar(20) NULL,
    fk_Values_Dicipline bigint NULL,
    CONSTRAINT FK_tblMHCP_tblAddress FOREIGN KEY (FK_AddressID) REFERENCES tblAddress (id)
);

CREATE TABLE tblValueList (
    id          bigint IDENTITY(1,1) PRIMARY KEY,
    tDescriptor nvarchar(15) NOT NULL,
    tDes1       nvarchar(15) NULL,
    tDes2       nvarchar(15) NULL,
    tValue      nvarchar(75) NULL
);
GO

-- DisplayName: the practice name, or the surname when there is none.
CREATE VIEW lstViewHCP AS
SELECT m.id, m.nGrpPracNo, m.nPartnerNo, m.nSAMDONo, m.tPracticeName, m.tSurname, m.tInitials,
       m.tIDType, m.tID, m.dRegStartDate, m.dRegEndDate, m.dSusStartDate, m.tStatus, m.tTitle,
       m.nPracNo, CONVERT(nvarchar(3), m.fk_Values_Dicipline) AS fk_Values_Dicipline, m.tLanguage,
       m.tCountry, m.tProvince, m.tPlanCode, m.tPayMethod, m.tBank, m.tBnkAccName, m.tBnkBranch,
       m.tBnkBranchCode, m.tBnkAccNo, m.tBnkAccType, m.DSusEndDate, m.tLUPUser, m.tLUPDate,
       m.FK_AddressID, a.tType, a.tPhAd1, a.tPhAd2, a.tPhAd3, a.tPhAd4, a.tPhPosCode, a.tPosAd1,
       a.tPosAd2, a.tPosAd3, a.tPosAd4, a.tPosCode, a.tTelNo, a.tFaxNo, a.tCelNo, a.tEmail,
       m.tVATNo,
       COALESCE(NULLIF(m.tPracticeName, ''), m.tSurname) AS DisplayName,
       v.tDes1, v.tValue, v.tDescriptor
FROM tblMHCP AS m
LEFT JOIN tblAddress AS a ON a.id = m.FK_AddressID
LEFT JOIN tblValueList AS v
       ON v.tDescriptor = 'HCP Type'
      AND v.tDes1 = CONVERT(nvarchar(15), m.fk_Values_Dicipline);
GO

-- Pick lists. 'HCP Type' keeps the discipline code in tDes1 (stored in tblMHCP.fk_Values_Dicipline).
INSERT INTO tblValueList (tDescriptor, tDes1, tDes2, tValue) VALUES
    ('HCP Type', '14', NULL, 'General Practitioner'),
    ('HCP Type', '16', NULL, 'Gynaecologist'),
    ('HCP Type', '32', NULL, 'Paediatrician'),
    ('HCP Type', '54', NULL, 'Dentist'),
    ('HCP Type', '70', NULL, 'Optometrist'),
    ('HCP Type', '72', NULL, 'Physiotherapist'),
    ('HCP Type', '86', NULL, 'Psychologist'),
    ('Language', 'EN', NULL, 'English'),
    ('Language', 'AF', NULL, 'Afrikaans'),
    ('Language', 'ZU', NULL, 'isiZulu'),
    ('Language', 'XH', NULL, 'isiXhosa'),
    ('Language', 'ST', NULL, 'Sesotho'),
    ('PayMethod', 'EFT', NULL, 'EFT'),
    ('PayMethod', 'CHQ', NULL, 'Cheque'),
    ('PayMethod', 'CSH', NULL, 'Cash'),
    ('Province', 'EC', NULL, 'Eastern Cape'),
    ('Province', 'FS', NULL, 'Free State'),
    ('Province', 'GP', NULL, 'Gauteng'),
    ('Province', 'KZN', NULL, 'KwaZulu-Natal'),
    ('Province', 'LP', NULL, 'Limpopo'),
    ('Province', 'MP', NULL, 'Mpumalanga'),
    ('Province', 'NW', NULL, 'North West'),
    ('Province', 'NC', NULL, 'Northern Cape'),
    ('Province', 'WC', NULL, 'Western Cape');
GO
