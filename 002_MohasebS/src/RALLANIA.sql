-- RALLANIA: MohasebS's database, as a plain script that the SQL Server stand-in
-- (stubs/SqlServer) runs through SQLite when the database does not exist yet:
--   mono SqlServer.exe <data folder> RALLANIA.sql
-- Tables: those that frmMain's new-file job empties, and COMPANY, TELEPHONE and USERS. Columns
-- and types come from the SQL in 002's screens and their parameters (SqlDbType): Int, Float,
-- DateTime and Image parameters give int, float, datetime and image columns, NVarChar ones
-- nvarchar, except where the SQL needs numbers (MAX of a serial, SUM of amounts, < on a serial).
-- EMPLOYEES, EXTRAWORK, SALARIES, STOCKS and STOCKSITEMS, which 002's SQL names only to empty
-- them, take MohasebA's columns (003_MohasebA/src/MOHASEB.sql) in order.
-- Serials are int primary keys; a line's own key (MOVD1, LITM1, SITM1, BITM1), which the code
-- never inserts, is an identity (INTEGER PRIMARY KEY AUTOINCREMENT). Text compares as
-- Arabic_CI_AS does: case and trailing blanks ignored (the stand-in's collation).

CREATE TABLE ACCOUNTSTREE (
    ACC1 int NOT NULL PRIMARY KEY,
    ACC2 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC3 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC4 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC5 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC6 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC7 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC8 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC9 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC10 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC11 nvarchar(255) COLLATE Arabic_CI_AS,
    ACC12 nvarchar(255) COLLATE Arabic_CI_AS
);

CREATE TABLE ASSETS (
    ASS1 int NOT NULL PRIMARY KEY,
    ASS2 nvarchar(255) COLLATE Arabic_CI_AS,
    ASS3 nvarchar(255) COLLATE Arabic_CI_AS,
    ASS4 datetime,
    ASS5 float,
    ASS6 float,
    ASS7 float,
    ASS8 nvarchar(255) COLLATE Arabic_CI_AS,
    ASS9 nvarchar(255) COLLATE Arabic_CI_AS,
    ASS10 nvarchar(255) COLLATE Arabic_CI_AS,
    ASS11 nvarchar(255) COLLATE Arabic_CI_AS
);

-- BNK5 the bank, BNK8 and BNK9 debit and credit (summed per bank).
CREATE TABLE BANKS (
    BNK1 int NOT NULL PRIMARY KEY,
    BNK2 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK3 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK4 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK5 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK6 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK7 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK8 float,
    BNK9 float,
    BNK10 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK11 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK12 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK13 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK14 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK15 nvarchar(255) COLLATE Arabic_CI_AS,
    BNK16 nvarchar(255) COLLATE Arabic_CI_AS
);

-- Purchase invoices (BUY2 the invoice number) and their lines.
CREATE TABLE BUYS (
    BUY1 int NOT NULL PRIMARY KEY,
    BUY2 int,
    BUY3 datetime,
    BUY4 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY5 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY6 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY7 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY8 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY9 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY10 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY11 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY12 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY13 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY14 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY15 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY16 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY17 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY18 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY19 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY20 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY21 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY22 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY23 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY24 nvarchar(255) COLLATE Arabic_CI_AS,
    BUY25 nvarchar(255) COLLATE Arabic_CI_AS
);

CREATE TABLE BUYSITEMS (
    BITM1 INTEGER PRIMARY KEY AUTOINCREMENT,
    BITM2 int,
    BITM3 nvarchar(255) COLLATE Arabic_CI_AS,
    BITM4 nvarchar(255) COLLATE Arabic_CI_AS,
    BITM5 float,
    BITM6 float,
    BITM7 float,
    BUY2 int
);

CREATE TABLE CASHIER (
    CSH1 int NOT NULL PRIMARY KEY,
    CSH2 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH3 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH4 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH5 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH6 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH7 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH8 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH9 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH10 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH11 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH12 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH13 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH14 nvarchar(255) COLLATE Arabic_CI_AS,
    CSH15 nvarchar(255) COLLATE Arabic_CI_AS
);

-- CMP7 the logo.
CREATE TABLE COMPANY (
    CMP1 int NOT NULL PRIMARY KEY,
    CMP2 nvarchar(255) COLLATE Arabic_CI_AS,
    CMP3 nvarchar(255) COLLATE Arabic_CI_AS,
    CMP4 nvarchar(255) COLLATE Arabic_CI_AS,
    CMP5 nvarchar(255) COLLATE Arabic_CI_AS,
    CMP6 nvarchar(255) COLLATE Arabic_CI_AS,
    CMP7 image
);

-- CMS2 the name, CMS10 the balance.
CREATE TABLE CUSTOMERS (
    CMS1 int NOT NULL PRIMARY KEY,
    CMS2 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS3 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS4 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS5 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS6 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS7 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS8 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS9 nvarchar(255) COLLATE Arabic_CI_AS,
    CMS10 float
);

-- CMV2 the customer, CMV10 and CMV11 debit and credit (summed per customer).
CREATE TABLE CUSTOMERSMOVE (
    CMV1 int NOT NULL PRIMARY KEY,
    CMV2 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV3 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV4 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV5 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV6 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV7 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV8 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV9 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV10 float,
    CMV11 float,
    CMV12 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV13 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV14 nvarchar(255) COLLATE Arabic_CI_AS,
    CMV15 nvarchar(255) COLLATE Arabic_CI_AS
);

-- MohasebA's EMPLOYEES: EMP4 the birth date, EMP10 and EMP11 the first and last day of work.
CREATE TABLE EMPLOYEES (
    EMP1 int NOT NULL PRIMARY KEY,
    EMP2 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP3 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP4 datetime,
    EMP5 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP6 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP7 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP8 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP9 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP10 datetime,
    EMP11 datetime,
    EMP12 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP13 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP14 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP15 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP16 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP17 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP18 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP19 nvarchar(255) COLLATE Arabic_CI_AS,
    EMP20 nvarchar(255) COLLATE Arabic_CI_AS
);

-- MohasebA's EXTRAWORK: EXW4 and EXW5 the times in and out, EXW6 and EXW7 the hours.
CREATE TABLE EXTRAWORK (
    EXW1 int NOT NULL PRIMARY KEY,
    EXW2 nvarchar(255) COLLATE Arabic_CI_AS,
    EXW3 nvarchar(255) COLLATE Arabic_CI_AS,
    EXW4 datetime,
    EXW5 datetime,
    EXW6 float,
    EXW7 float,
    EXW8 nvarchar(255) COLLATE Arabic_CI_AS,
    EXW9 nvarchar(255) COLLATE Arabic_CI_AS,
    EXW10 nvarchar(255) COLLATE Arabic_CI_AS
);

CREATE TABLE GENERALBALANCE (
    GBLN1 int NOT NULL PRIMARY KEY,
    GBLN2 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN3 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN4 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN5 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN6 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN7 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN8 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN9 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN10 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN11 nvarchar(255) COLLATE Arabic_CI_AS,
    GBLN12 nvarchar(255) COLLATE Arabic_CI_AS
);

CREATE TABLE INCOMEMENU (
    IMNU1 int NOT NULL PRIMARY KEY,
    IMNU2 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU3 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU4 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU5 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU6 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU7 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU8 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU9 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU10 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU11 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU12 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU13 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU14 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU15 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU16 nvarchar(255) COLLATE Arabic_CI_AS,
    IMNU17 nvarchar(255) COLLATE Arabic_CI_AS
);

-- Letters of credit (LOC2 the letter's number) and their lines.
CREATE TABLE LETTEROFCREDITS (
    LOC1 int NOT NULL PRIMARY KEY,
    LOC2 int,
    LOC3 datetime,
    LOC4 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC5 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC6 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC7 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC8 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC9 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC10 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC11 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC12 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC13 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC14 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC15 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC16 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC17 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC18 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC19 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC20 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC21 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC22 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC23 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC24 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC25 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC26 nvarchar(255) COLLATE Arabic_CI_AS,
    LOC27 nvarchar(255) COLLATE Arabic_CI_AS
);

-- LITM5 price, LITM6 quantity, LITM7 discount percent.
CREATE TABLE LETTEROFCREDITSITEMS (
    LITM1 INTEGER PRIMARY KEY AUTOINCREMENT,
    LITM2 int,
    LITM3 nvarchar(255) COLLATE Arabic_CI_AS,
    LITM4 nvarchar(255) COLLATE Arabic_CI_AS,
    LITM5 float,
    LITM6 float,
    LITM7 float,
    LOC2 int
);

-- Journal entries (MOV2 the entry's number) and their lines (MOVD5 debit, MOVD6 credit).
CREATE TABLE MOVES (
    MOV1 int NOT NULL PRIMARY KEY,
    MOV2 int,
    MOV3 datetime,
    MOV4 nvarchar(255) COLLATE Arabic_CI_AS,
    MOV5 nvarchar(255) COLLATE Arabic_CI_AS,
    MOV6 nvarchar(255) COLLATE Arabic_CI_AS,
    MOV7 nvarchar(255) COLLATE Arabic_CI_AS,
    MOV8 nvarchar(255) COLLATE Arabic_CI_AS,
    MOV9 nvarchar(255) COLLATE Arabic_CI_AS
);

CREATE TABLE MOVESDATA (
    MOVD1 INTEGER PRIMARY KEY AUTOINCREMENT,
    MOVD2 int,
    MOVD3 nvarchar(255) COLLATE Arabic_CI_AS,
    MOVD4 nvarchar(255) COLLATE Arabic_CI_AS,
    MOVD5 float,
    MOVD6 float,
    MOVD7 nvarchar(255) COLLATE Arabic_CI_AS,
    MOV2 int
);

-- MohasebA's SALARIES: SAL4 to SAL24 the amounts.
CREATE TABLE SALARIES (
    SAL1 int NOT NULL PRIMARY KEY,
    SAL2 nvarchar(255) COLLATE Arabic_CI_AS,
    SAL3 nvarchar(255) COLLATE Arabic_CI_AS,
    SAL4 float,
    SAL5 float,
    SAL6 float,
    SAL7 float,
    SAL8 float,
    SAL9 float,
    SAL10 float,
    SAL11 float,
    SAL12 float,
    SAL13 float,
    SAL14 float,
    SAL15 float,
    SAL16 float,
    SAL17 float,
    SAL18 float,
    SAL19 float,
    SAL20 float,
    SAL21 float,
    SAL22 float,
    SAL23 float,
    SAL24 float,
    SAL25 nvarchar(255) COLLATE Arabic_CI_AS,
    SAL26 nvarchar(255) COLLATE Arabic_CI_AS,
    SAL27 nvarchar(255) COLLATE Arabic_CI_AS
);

-- Sales invoices (SLS2 the invoice number) and their lines.
CREATE TABLE SALES (
    SLS1 int NOT NULL PRIMARY KEY,
    SLS2 int,
    SLS3 datetime,
    SLS4 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS5 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS6 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS7 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS8 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS9 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS10 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS11 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS12 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS13 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS14 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS15 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS16 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS17 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS18 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS19 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS20 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS21 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS22 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS23 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS24 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS25 nvarchar(255) COLLATE Arabic_CI_AS,
    SLS26 nvarchar(255) COLLATE Arabic_CI_AS
);

CREATE TABLE SALESEMPLOYEES (
    SEMP1 int NOT NULL PRIMARY KEY,
    SEMP2 nvarchar(255) COLLATE Arabic_CI_AS,
    SEMP3 nvarchar(255) COLLATE Arabic_CI_AS,
    SEMP4 nvarchar(255) COLLATE Arabic_CI_AS,
    SEMP5 nvarchar(255) COLLATE Arabic_CI_AS,
    SEMP6 nvarchar(255) COLLATE Arabic_CI_AS
);

CREATE TABLE SALESITEMS (
    SITM1 INTEGER PRIMARY KEY AUTOINCREMENT,
    SITM2 int,
    SITM3 nvarchar(255) COLLATE Arabic_CI_AS,
    SITM4 nvarchar(255) COLLATE Arabic_CI_AS,
    SITM5 float,
    SITM6 float,
    SITM7 float,
    SLS2 int
);

-- MohasebA's STOCKS: STK4 the order's date, STK16 to STK18 user, reviewer, review date.
CREATE TABLE STOCKS (
    STK1 int NOT NULL PRIMARY KEY,
    STK2 nvarchar(255) COLLATE Arabic_CI_AS,
    STK3 float,
    STK4 datetime,
    STK5 nvarchar(255) COLLATE Arabic_CI_AS,
    STK6 nvarchar(255) COLLATE Arabic_CI_AS,
    STK7 nvarchar(255) COLLATE Arabic_CI_AS,
    STK8 nvarchar(255) COLLATE Arabic_CI_AS,
    STK9 float,
    STK10 float,
    STK11 float,
    STK12 float,
    STK13 float,
    STK14 nvarchar(255) COLLATE Arabic_CI_AS,
    STK15 float,
    STK16 nvarchar(255) COLLATE Arabic_CI_AS,
    STK17 nvarchar(255) COLLATE Arabic_CI_AS,
    STK18 nvarchar(255) COLLATE Arabic_CI_AS
);

-- MohasebA's STOCKSITEMS. Sales, purchases and letters of credit look an item up by SKITM5 and
-- take SKITM4 and SKITM8 into the line.
CREATE TABLE STOCKSITEMS (
    SKITM1 int NOT NULL PRIMARY KEY,
    SKITM2 float,
    SKITM3 nvarchar(255) COLLATE Arabic_CI_AS,
    SKITM4 float,
    SKITM5 nvarchar(255) COLLATE Arabic_CI_AS,
    SKITM6 float,
    SKITM7 float,
    SKITM8 float,
    SKITM9 float,
    SKITM10 float,
    SKITM11 nvarchar(255) COLLATE Arabic_CI_AS,
    SKITM12 nvarchar(255) COLLATE Arabic_CI_AS,
    SKITM13 nvarchar(255) COLLATE Arabic_CI_AS,
    SKITM14 nvarchar(255) COLLATE Arabic_CI_AS
);

-- SPLY2 the name, SPLY10 the balance.
CREATE TABLE SUPPLIERS (
    SPLY1 int NOT NULL PRIMARY KEY,
    SPLY2 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY3 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY4 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY5 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY6 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY7 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY8 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY9 nvarchar(255) COLLATE Arabic_CI_AS,
    SPLY10 float
);

-- SMOV2 the supplier, SMOV10 and SMOV11 debit and credit (summed per supplier).
CREATE TABLE SUPPLIERSMOVE (
    SMOV1 int NOT NULL PRIMARY KEY,
    SMOV2 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV3 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV4 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV5 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV6 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV7 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV8 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV9 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV10 float,
    SMOV11 float,
    SMOV12 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV13 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV14 nvarchar(255) COLLATE Arabic_CI_AS,
    SMOV15 nvarchar(255) COLLATE Arabic_CI_AS
);

-- TEL2 name, TEL3 address, TEL4 telephone, TEL5 job, TEL6 notes.
CREATE TABLE TELEPHONE (
    TEL1 int NOT NULL PRIMARY KEY,
    TEL2 nvarchar(255) COLLATE Arabic_CI_AS,
    TEL3 nvarchar(255) COLLATE Arabic_CI_AS,
    TEL4 nvarchar(255) COLLATE Arabic_CI_AS,
    TEL5 nvarchar(255) COLLATE Arabic_CI_AS,
    TEL6 nvarchar(255) COLLATE Arabic_CI_AS
);

-- USR2 name, USR3 password, USR4 its confirmation; USR5 to USR16 the rights (1 yes, 0 no) as
-- frmUsers' boxes give them: the menus file, sales, purchases, cash, general accounts, assets,
-- stocks, employees, and the save, edit, delete and reviewer buttons.
CREATE TABLE USERS (
    USR1 int NOT NULL PRIMARY KEY,
    USR2 nvarchar(255) COLLATE Arabic_CI_AS,
    USR3 nvarchar(255) COLLATE Arabic_CI_AS,
    USR4 nvarchar(255) COLLATE Arabic_CI_AS,
    USR5 int,
    USR6 int,
    USR7 int,
    USR8 int,
    USR9 int,
    USR10 int,
    USR11 int,
    USR12 int,
    USR13 int,
    USR14 int,
    USR15 int,
    USR16 int
);

-- The first user, holding every right.
INSERT INTO USERS (USR1, USR2, USR3, USR4, USR5, USR6, USR7, USR8, USR9, USR10, USR11, USR12, USR13, USR14, USR15, USR16)
VALUES (1, 'admin', 'admin', 'admin', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);
