-- The clinic database (SQL Server). Run it in a database made with an Arabic collation,
-- for example: CREATE DATABASE clinicDatabase COLLATE Arabic_CI_AS
-- so that the char columns keep Arabic text.

CREATE TABLE dbo.AVAILABLE_DRUGS (
    ITEM_NO nvarchar(4) NOT NULL,
    UNIT_NO nvarchar(3) NOT NULL,
    QUANTITY int NOT NULL,
    EX_DATE datetime NOT NULL,
    PRICE float NOT NULL,
    ENTRY_SN nvarchar(4) NOT NULL
)
GO

CREATE TABLE dbo.CLINIC_EMP_TABLE (
    EM_NO nchar(11) NOT NULL,
    HEALTH_NO nchar(8) NOT NULL,
    BLOOD_GROUB char(3) NOT NULL,
    FAMILY_HISTORY char(200) NULL,
    ALLERGIES char(200) NULL,
    PERCENTAGE float NOT NULL,
    CONSTRAINT PK_CLINIC_EMP_TABLE PRIMARY KEY (HEALTH_NO)
)
GO

CREATE TABLE dbo.CLINIC_STUDENT_TABLE (
    ST_NO nvarchar(11) NOT NULL,
    HEALTH_NO nvarchar(8) NOT NULL,
    BLOOD_GROUP nvarchar(3) NOT NULL,
    FAMILY_HISTORY nvarchar(200) NULL,
    ALLERGIES nvarchar(200) NULL,
    CONSTRAINT PK_CLINIC_STUDENT_TABLE PRIMARY KEY (HEALTH_NO)
)
GO

CREATE TABLE dbo.CLINIC_STUFF_TABLE (
    EM_NO nchar(4) NOT NULL,
    EM_NAME char(50) NOT NULL,
    JOB_TITLE char(50) NOT NULL,
    EM_POWER tinyint NOT NULL,
    EM_PASS char(7) NOT NULL,
    EM_ID char(10) NOT NULL,
    ACTIVE tinyint NOT NULL,
    CONSTRAINT PK_CLINIC_STUFF_TABLE PRIMARY KEY (EM_NO)
)
GO

CREATE TABLE dbo.COLLEGE_EMP_TABLE (
    EM_NO nvarchar(11) NOT NULL,
    EM_NAME nvarchar(60) NOT NULL,
    WORKING int NOT NULL
)
GO

CREATE TABLE dbo.COLLEGE_ST_TABLE (
    ST_NO nvarchar(11) NULL,
    LOACL_PHONE nvarchar(20) NULL,
    CELL_PHONE nvarchar(20) NULL,
    SEX nvarchar(10) NULL,
    PROGRAM nvarchar(60) NULL,
    ST_NAME nvarchar(100) NULL,
    ISPAID int NULL,
    SPEC nvarchar(60) NULL
)
GO

CREATE TABLE dbo.DISTRUCT_PH_TABLE (
    UNIT_NO nvarchar(3) NULL,
    QUANTITY int NULL,
    DISTRUCT_RESON nvarchar(300) NULL,
    EM_NO nvarchar(4) NULL,
    ITEM_NO nvarchar(4) NULL,
    ENTRY_SN nvarchar(10) NULL,
    DISDATE datetime NULL
)
GO

CREATE TABLE dbo.ENTRY_PH_TABLE (
    UNIT_NO nvarchar(3) NULL,
    QUANTITY int NULL,
    EX_DATE datetime NULL,
    ITEM_NO nvarchar(4) NULL,
    ENTRY_DIR nvarchar(60) NULL,
    PRICE float NULL,
    EN_DATE datetime NULL,
    MY_SN nchar(4) NULL
)
GO

CREATE TABLE dbo.FORM_TABLE (
    OPRATION_DATE datetime NOT NULL,
    HEALTH_NO nvarchar(8) NOT NULL,
    OPERATION_TYPE int NOT NULL,
    ID_FORM nvarchar(10) NOT NULL
)
GO

CREATE TABLE dbo.HEALTH_EM_TABLE (
    HEALTH_NO nvarchar(8) NOT NULL,
    ILL_NO nvarchar(4) NOT NULL,
    T_NO nvarchar(3) NOT NULL,
    VISTE_DATE datetime NOT NULL,
    E_NO nvarchar(4) NOT NULL
)
GO

CREATE TABLE dbo.HEALTH_TABLE (
    HEALTH_NO nvarchar(8) NOT NULL,
    ILL_NO nvarchar(4) NOT NULL,
    T_NO nvarchar(3) NOT NULL,
    VISTE_DATE datetime NOT NULL,
    EM_NO nvarchar(4) NOT NULL
)
GO

CREATE TABLE dbo.ILLNESS_TABLE (
    ILL_NO nvarchar(4) NOT NULL,
    ILL_NAME nvarchar(120) NOT NULL,
    CONSTRAINT PK_ILLNESS_TABLE PRIMARY KEY (ILL_NO)
)
GO

CREATE TABLE dbo.ITEM_TABLE (
    ITEM_NO nvarchar(4) NOT NULL,
    ITEM_NAME char(90) NOT NULL,
    CONSTRAINT PK_ITEM_TABLE PRIMARY KEY (ITEM_NO)
)
GO

CREATE TABLE dbo.OUTGOING_EMP_PH_TABLE (
    HEALTH_NO nvarchar(8) NOT NULL,
    OUT_DATE datetime NOT NULL,
    UNIT_NO nvarchar(3) NOT NULL,
    ITEM_NO nvarchar(4) NOT NULL,
    QUANTITY int NOT NULL,
    EM_NO nvarchar(4) NOT NULL,
    ENTRY_SN nvarchar(10) NOT NULL
)
GO

CREATE TABLE dbo.OUTGOING_ST_PH_TABLE (
    OUT_DATE datetime NOT NULL,
    UNIT_NO nvarchar(3) NOT NULL,
    QUANTITY int NOT NULL,
    HEALTH_NO nvarchar(8) NOT NULL,
    EM_NO nvarchar(4) NOT NULL,
    ITEM_NO nvarchar(4) NOT NULL,
    EBTRY_SN nvarchar(10) NOT NULL
)
GO

CREATE TABLE dbo.TREATMENT_TABLE (
    T_NO nvarchar(3) NOT NULL,
    T_NAME nvarchar(120) NOT NULL,
    CONSTRAINT PK_TREATMENT_TABLE PRIMARY KEY (T_NO)
)
GO

CREATE TABLE dbo.UNIT_TABLE (
    UNIT_NO nvarchar(3) NOT NULL,
    UNIT_NAME nchar(90) NOT NULL,
    CONSTRAINT PK_UNIT_TABLE PRIMARY KEY (UNIT_NO)
)
GO

CREATE TABLE dbo.VIC_EMP_TABLE (
    HEALTH_NO nvarchar(8) NOT NULL,
    DIGNOSIS nvarchar(300) NOT NULL,
    VIC_DATE datetime NOT NULL,
    TREATMENT_HAND nvarchar(100) NOT NULL,
    DAYS int NOT NULL,
    OOFICAIL_DOCTOR nvarchar(60) NOT NULL
)
GO

CREATE TABLE dbo.VIC_ST_TABLE (
    HEALTH_NO nvarchar(8) NOT NULL,
    DIGNOSIS nvarchar(300) NOT NULL,
    VIC_DATE datetime NOT NULL,
    TREATMENT_HAND nvarchar(100) NOT NULL,
    DAYS int NOT NULL,
    OFFICAIL_DOCTOR nvarchar(60) NOT NULL
)
GO

-- The first staff account, to sign in with: admin / admin
INSERT INTO dbo.CLINIC_STUFF_TABLE (EM_NO, EM_NAME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID, ACTIVE)
VALUES (N'1', N'مدير النظام', N'مدير النظام', 1, 'admin', 'admin', 1)
GO
