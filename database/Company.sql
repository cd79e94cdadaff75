-- Company.sql: schema and starting data of a company catalog, the one that each company account
-- gets (named after the Account, e.g. HS61). It holds the SQL Server mirror of the HP3000 data
-- sets ([<BASE>_<SET>] with [RECORD-LOC]), AMS2_OPTIONS and AMS2_TABLE, and every stored procedure
-- the parts call on the company catalog: the grid views of UCGridMain (one per MOD_* module), the
-- InfoWin lists, the screens (A6150, A1100, UCA6170) and the Today dashboards.
-- HP dates are text yyyyMMdd; HP money and yardage are whole numbers in cents/hundredths.
-- Vendors, contractors and customers are read from PUB (PUB.dbo.ALNETO_VENDOR, PUB.dbo.NABASE_NA).
-- Run it inside the empty company catalog (no USE / CREATE DATABASE here).

SET NOCOUNT ON
GO

CREATE TABLE dbo.AMS2_OPTIONS (
    [OPT-NO] smallint NOT NULL PRIMARY KEY,
    [OPT-FLAG] smallint NOT NULL,
    [DESCRIPTION] varchar(40) NOT NULL,
    [RECORD-LOC] bigint NOT NULL
)
GO

-- Code tables: [TABLE-KEY] is the table number followed by the code (e.g. 'FS' + 'A ').
-- Read by position: 3 LITERAL, 4 RECORD-LOC.
CREATE TABLE dbo.AMS2_TABLE (
    HOUSE varchar(2) NOT NULL,
    [TABLE-NO] varchar(2) NOT NULL,
    [TABLE-KEY] varchar(20) NOT NULL,
    [LITERAL] varchar(30) NOT NULL,
    [RECORD-LOC] bigint NOT NULL
)
GO

CREATE TABLE dbo.[AMS2_RECORD-LOC] (
    [REC-LOC-KEY] varchar(2) NOT NULL PRIMARY KEY,
    [RECORD-LOC] bigint NOT NULL
)
GO

-- Size scales: SIZES holds the 12 size names, 4 characters each.
CREATE TABLE dbo.AMS2_SIZES (
    [SIZE SCALE] varchar(2) NOT NULL PRIMARY KEY,
    SIZES varchar(48) NOT NULL,
    S1 varchar(4) NOT NULL, S2 varchar(4) NOT NULL, S3 varchar(4) NOT NULL, S4 varchar(4) NOT NULL,
    S5 varchar(4) NOT NULL, S6 varchar(4) NOT NULL, S7 varchar(4) NOT NULL, S8 varchar(4) NOT NULL,
    S9 varchar(4) NOT NULL, S10 varchar(4) NOT NULL, S11 varchar(4) NOT NULL, S12 varchar(4) NOT NULL
)
GO

CREATE TABLE dbo.AMS2_FAB (
    HOUSE varchar(2) NOT NULL,
    [FABRIC/CLR] varchar(12) NOT NULL,
    [FAB-DESCR] varchar(8) NOT NULL,
    [MILL-NO] varchar(6) NOT NULL,
    PATTERN varchar(8) NOT NULL,
    [FAB-UN-MEAS] varchar(2) NOT NULL,
    [FAB-COST] int NOT NULL,
    [FAB-SOLD] int NOT NULL,
    [FAB-CUT] int NOT NULL,
    [FAB-RECD] int NOT NULL,
    [FAB-PURCH] int NOT NULL,
    [FAB-TREND_1] int NOT NULL,
    [FAB-TREND_2] int NOT NULL,
    [FAB-TREND_3] int NOT NULL,
    [FAB-TREND_4] int NOT NULL,
    [FAB-PLAN] int NOT NULL,
    [GROUP] varchar(2) NOT NULL,
    LOCATION varchar(2) NOT NULL,
    FABRIC varchar(8) NOT NULL,
    SEASON varchar(2) NOT NULL,
    [LEAD-TIME] varchar(2) NOT NULL,
    [FAB-OP-INVEN] int NOT NULL,
    [FAB-ACT-INVEN] int NOT NULL,
    [CONV-FACTOR] int NOT NULL,
    [PO-PURCH-TOTAL] int NOT NULL,
    [RESTART-FLAG] varchar(2) NOT NULL,
    [STD-COST] int NOT NULL,
    DIVISION varchar(2) NOT NULL,
    [FAB-TYPE] varchar(2) NOT NULL,
    STATUS varchar(2) NOT NULL,
    [DAMAGED-GOODS] int NOT NULL,
    WIDTH varchar(2) NOT NULL,
    CONTENT varchar(2) NOT NULL,
    ORIGIN varchar(2) NOT NULL,
    CARE varchar(2) NOT NULL,
    [FLAME-RES] varchar(2) NOT NULL,
    [FAB-ISSUED] int NOT NULL,
    [VENDOR-ITEM] varchar(16) NOT NULL,
    [FAB-TRAN-IN] int NOT NULL,
    [FAB-TRAN-OUT] int NOT NULL,
    FILLER20 varchar(20) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Pictures of materials (A6150 screen).
CREATE TABLE dbo.AMS2_FAB_NET (
    FABRIC_CLR varchar(12) NOT NULL PRIMARY KEY,
    PICTURE varbinary(max) NULL
)
GO

-- Material lots and their quality control (A6130, A6170).
CREATE TABLE dbo.AMS2_LOTS (
    [FABRIC/CLR] varchar(12) NOT NULL,
    LOCATION varchar(2) NOT NULL,
    [LOT-NO] varchar(8) NOT NULL,
    [CUT-NO] varchar(5) NOT NULL,
    WEIGHT int NOT NULL,
    [CUTABLE-WIDTH] int NOT NULL,
    [SHRINK-WIDTH] int NOT NULL,
    [SHRINK-LENGTH] int NOT NULL,
    TORQUE int NOT NULL,
    [YDS-RECD] int NOT NULL,
    [YDS-USED] int NOT NULL,
    [RECD-DATE] varchar(8) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.AMS2_PO (
    [PO-NO] varchar(6) NOT NULL,
    [FABRIC/CLR] varchar(12) NOT NULL,
    [MILL-NO] varchar(6) NOT NULL,
    [ORDER-NO] varchar(12) NOT NULL,
    [PO-DATE] varchar(8) NOT NULL,
    [DELIV-DATE] varchar(8) NOT NULL,
    [QTY-PURCH] int NOT NULL,
    [QTY-RECD] int NOT NULL,
    [RECEIPT-NO] varchar(6) NOT NULL,
    [RECEIPT-DATE] varchar(8) NOT NULL,
    STATUS varchar(2) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Styles (products) in the item order of the HP set, as A1100's ShowStyleInfo lists them.
-- Money in cents, WEIGHT in hundredths.
CREATE TABLE dbo.AMS2_STYLES (
    HOUSE varchar(2) NOT NULL,
    [STYLE/CLR] varchar(12) NOT NULL,
    TP varchar(2) NOT NULL,
    [DESCR-1] varchar(8) NOT NULL,
    [DESCR-2] varchar(8) NOT NULL,
    [LONG-DESCR] varchar(30) NOT NULL,
    [NRMA-COLOR] varchar(4) NOT NULL,
    SEASON varchar(2) NOT NULL,
    DIVISION varchar(2) NOT NULL,
    [COOR-GRP] varchar(2) NOT NULL,
    [PROJ-SALES] int NOT NULL,
    CATEGORY varchar(2) NOT NULL,
    INV1 int NOT NULL, INV2 int NOT NULL, INV3 int NOT NULL, INV4 int NOT NULL, INV5 int NOT NULL,
    INV6 int NOT NULL, INV7 int NOT NULL, INV8 int NOT NULL, INV9 int NOT NULL, INV10 int NOT NULL,
    INV11 int NOT NULL, INV12 int NOT NULL,
    [CURR-ORDERS] int NOT NULL,
    [GROUP] varchar(2) NOT NULL,
    [CURR-CUTS] int NOT NULL,
    [COST-ACTUAL] int NOT NULL,
    STATUS varchar(2) NOT NULL,
    STYLE varchar(8) NOT NULL,
    [PLAN-CUT] int NOT NULL,
    [SIZE-SCALE] varchar(2) NOT NULL,
    [PRICE-1] int NOT NULL,
    [LABOR-COST] int NOT NULL,
    [PROJ-SCALE] varchar(2) NOT NULL,
    [PROJ-UNITS] int NOT NULL,
    [HOLD-FROM-ALLOC] varchar(2) NOT NULL,
    [OUT-OF-STOCK] varchar(2) NOT NULL,
    [VALID-SIZES] varchar(12) NOT NULL,
    [KEY-SIZES] varchar(12) NOT NULL,
    [NEXT-DATE-AVAIL] varchar(8) NOT NULL,
    WEIGHT int NOT NULL,
    [COMM-RATE] int NOT NULL,
    [ACCUM-CUTS] int NOT NULL,
    [ACCUM-ORDS] int NOT NULL,
    [INV-QTY] int NOT NULL,
    [RESTART-FLAG] int NOT NULL,
    CODE varchar(2) NOT NULL,
    [ORIG-QTY] int NOT NULL,
    [CONTR-NO] varchar(6) NOT NULL,
    [OVERSELL-PCT] smallint NOT NULL,
    [LEAD-TIME] varchar(2) NOT NULL,
    [IMPORT-FLAG] varchar(2) NOT NULL,
    [STYLE-GRP] varchar(2) NOT NULL,
    [COMM-CODE] varchar(2) NOT NULL,
    [WIP-TRACK-FLAG] varchar(2) NOT NULL,
    [ACCUM-RCTS] int NOT NULL,
    [SPEC-PRICE] int NOT NULL,
    [FAB-COST] int NOT NULL,
    [CURR-SHIPPED] int NOT NULL,
    RETURNS int NOT NULL,
    FILLER20 varchar(20) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Notes, pictures and sketches of styles (VelveTec notes tab, views).
CREATE TABLE dbo.AMS2_STYLES_NET (
    [STYLE/CLR] varchar(12) NOT NULL PRIMARY KEY,
    NOTES varchar(max) NULL,
    PICTURE varbinary(max) NULL,
    SKETCH varbinary(max) NULL
)
GO

-- Bill of materials: materials per style.
CREATE TABLE dbo.AMS2_XREF (
    [STYLE/CLR] varchar(12) NOT NULL,
    [FABRIC/CLR] varchar(12) NOT NULL,
    [FAB-BASE] varchar(2) NOT NULL,
    [QTY-PER-UNIT] int NOT NULL,
    [UNIT-COST] int NOT NULL,
    [MILL-NAME] varchar(20) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.AMS2_SLSM (
    [SLSM-NO] varchar(4) NOT NULL PRIMARY KEY,
    NAME varchar(30) NOT NULL,
    TERRITORY varchar(20) NOT NULL,
    PHONE varchar(12) NOT NULL,
    EMAIL varchar(36) NOT NULL,
    [COMM-RATE] int NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.AMS2_ORDERS (
    [ORDER-NO] varchar(12) NOT NULL PRIMARY KEY,
    [CUST-NO] varchar(6) NOT NULL,
    [BILL-TO-NO] varchar(6) NOT NULL,
    PO varchar(15) NOT NULL,
    DEPT varchar(6) NOT NULL,
    TERMS varchar(2) NOT NULL,
    [SLSM-NO] varchar(4) NOT NULL,
    STATUS varchar(1) NOT NULL,
    PRIORITY varchar(2) NOT NULL,
    [ORDER-TYPE] varchar(1) NOT NULL,
    [ORDER-DATE] varchar(8) NOT NULL,
    [START-DATE] varchar(8) NOT NULL,
    [CANCEL-DATE] varchar(8) NOT NULL,
    [SHIP-VIA] varchar(10) NOT NULL,
    [SPEC-INST] varchar(30) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Order lines: quantities per size, picking ticket and invoice.
CREATE TABLE dbo.AMS2_LINES (
    [ORDER-NO] varchar(12) NOT NULL,
    [LINE-NO] varchar(3) NOT NULL,
    [STYLE/CLR] varchar(12) NOT NULL,
    STATUS varchar(1) NOT NULL,
    PRICE int NOT NULL,
    [ORIG-QTY] int NOT NULL,
    [SHIP-QTY] int NOT NULL,
    [CO-CX-QTY] int NOT NULL,
    [CU-CX-QTY] int NOT NULL,
    Q1 int NOT NULL, Q2 int NOT NULL, Q3 int NOT NULL, Q4 int NOT NULL, Q5 int NOT NULL, Q6 int NOT NULL,
    Q7 int NOT NULL, Q8 int NOT NULL, Q9 int NOT NULL, Q10 int NOT NULL, Q11 int NOT NULL, Q12 int NOT NULL,
    [PT-NO] varchar(6) NOT NULL,
    [PT-DATE] varchar(8) NOT NULL,
    [INVOICE-NO] varchar(6) NOT NULL,
    [CUT-NO] varchar(5) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Invoices (TYPE I) and credit memos (TYPE C).
CREATE TABLE dbo.AMS2_INVOICES (
    [INVOICE-NO] varchar(6) NOT NULL PRIMARY KEY,
    TYPE varchar(1) NOT NULL,
    [ORDER-NO] varchar(12) NOT NULL,
    [CUST-NO] varchar(6) NOT NULL,
    [INV-DATE] varchar(8) NOT NULL,
    QTY int NOT NULL,
    AMOUNT int NOT NULL,
    TERMS varchar(2) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.AMS2_RA (
    [RTN-AUTHORIZE-NO] varchar(6) NOT NULL PRIMARY KEY,
    [CUST-NO] varchar(6) NOT NULL,
    [INVOICE-NO] varchar(6) NOT NULL,
    [RA-DATE] varchar(8) NOT NULL,
    QTY int NOT NULL,
    AMOUNT int NOT NULL,
    REASON varchar(20) NOT NULL,
    STATUS varchar(1) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Cuts (work in process), domestic and import (IMPORT-FLAG Y).
CREATE TABLE dbo.AMS2_WIP (
    [CUT-NO] varchar(5) NOT NULL,
    [SPLIT-NO] varchar(2) NOT NULL,
    [STYLE/CLR] varchar(12) NOT NULL,
    STYLE varchar(8) NOT NULL,
    [REF-NO] varchar(12) NOT NULL,
    MARKER varchar(8) NOT NULL,
    STATUS varchar(1) NOT NULL,
    [CONTR-NO] varchar(6) NOT NULL,
    [FABRIC/CLR] varchar(12) NOT NULL,
    LOCATION varchar(2) NOT NULL,
    YIELD int NOT NULL,
    [TOTAL-CUT] int NOT NULL,
    CU1 int NOT NULL, CU2 int NOT NULL, CU3 int NOT NULL, CU4 int NOT NULL, CU5 int NOT NULL, CU6 int NOT NULL,
    CU7 int NOT NULL, CU8 int NOT NULL, CU9 int NOT NULL, CU10 int NOT NULL, CU11 int NOT NULL, CU12 int NOT NULL,
    [PROJ-CUT-DATE] varchar(8) NOT NULL,
    [CUT-DATE] varchar(8) NOT NULL,
    [IN-PROC] varchar(8) NOT NULL,
    [ORIG-COMPL] varchar(8) NOT NULL,
    [COMPL-DATE] varchar(8) NOT NULL,
    [PROC-CODE] varchar(2) NOT NULL,
    [PROC-CONTR-NO] varchar(6) NOT NULL,
    [UNIT-COST] int NOT NULL,
    [IMPORT-FLAG] varchar(1) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Import shipments and receipts of import cuts (I3080, I3200/I3580).
CREATE TABLE dbo.AMS2_IMPORT (
    [CUT-NO] varchar(5) NOT NULL,
    [SPLIT-NO] varchar(2) NOT NULL,
    Container varchar(15) NOT NULL,
    Vessel varchar(20) NOT NULL,
    VesselPlaneCode varchar(2) NOT NULL,
    BillOfLading varchar(20) NOT NULL,
    TrustReceipt varchar(10) NOT NULL,
    LetterOfCredit varchar(15) NOT NULL,
    BankCollect varchar(1) NOT NULL,
    EntryNo varchar(12) NOT NULL,
    Lot varchar(8) NOT NULL,
    Cartons int NOT NULL,
    PortOfShipment varchar(20) NOT NULL,
    PortOfEntry varchar(20) NOT NULL,
    EntryDate varchar(8) NOT NULL,
    CustomsFiledDate varchar(8) NOT NULL,
    BrokerDate varchar(8) NOT NULL,
    DateAvailable varchar(8) NOT NULL,
    InvoiceNo varchar(10) NOT NULL,
    InvoiceDate varchar(8) NOT NULL,
    ReceiptNo varchar(6) NOT NULL,
    ReceiptDate varchar(8) NOT NULL,
    ReceivingCode varchar(2) NOT NULL,
    R1 int NOT NULL, R2 int NOT NULL, R3 int NOT NULL, R4 int NOT NULL, R5 int NOT NULL, R6 int NOT NULL,
    R7 int NOT NULL, R8 int NOT NULL, R9 int NOT NULL, R10 int NOT NULL, R11 int NOT NULL, R12 int NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- Receipts of domestic cuts by quality (REC-CODE: blank first, D damaged, S second, I incomplete, L lost).
CREATE TABLE dbo.AMS2_WIPREC (
    [CUT-NO] varchar(5) NOT NULL,
    [STYLE/CLR] varchar(12) NOT NULL,
    [REC-CODE] varchar(1) NOT NULL,
    [REC-DATE] varchar(8) NOT NULL,
    S1 int NOT NULL, S2 int NOT NULL, S3 int NOT NULL, S4 int NOT NULL, S5 int NOT NULL, S6 int NOT NULL,
    S7 int NOT NULL, S8 int NOT NULL, S9 int NOT NULL, S10 int NOT NULL, S11 int NOT NULL, S12 int NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.EDI_NA_XREF (
    [CUST-NO] varchar(6) NOT NULL,
    [EDI-ID] varchar(15) NOT NULL,
    QUALIFIER varchar(2) NOT NULL,
    [RETAILER] varchar(20) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.EDI_NRMA_COLORS (
    [COLOR-CODE] varchar(4) NOT NULL,
    [NRMA-CODE] varchar(3) NOT NULL,
    DESCRIPTION varchar(20) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.EDI_SIZE_XREF (
    HOUSE varchar(2) NOT NULL,
    DIVISION varchar(2) NOT NULL,
    [SIZE-SCALE] varchar(2) NOT NULL,
    [SIZE-BUCKET] varchar(2) NOT NULL,
    [NRF-SIZE] varchar(5) NOT NULL,
    DESCRIPTION varchar(10) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.EDI_BUYER_ITEMS (
    [CUST-NO] varchar(6) NOT NULL,
    [BUYER-ITEM] varchar(20) NOT NULL,
    [STYLE/CLR] varchar(12) NOT NULL,
    [SIZE-BUCKET] varchar(2) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.EDI_UPC (
    [UPC-NUMBER] varchar(12) NOT NULL PRIMARY KEY,
    HOUSE varchar(2) NOT NULL,
    [STYLE/CLR] varchar(12) NOT NULL,
    [SIZE-BUCKET] varchar(2) NOT NULL,
    [NRF-COLOR] varchar(3) NOT NULL,
    [NRF-SIZE] varchar(5) NOT NULL,
    STATUS varchar(1) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

CREATE TABLE dbo.GL_DETAIL (
    ACCOUNT varchar(10) NOT NULL,
    DESCRIPTION varchar(30) NOT NULL,
    PERIOD varchar(6) NOT NULL,
    [JOURNAL] varchar(4) NOT NULL,
    DEBIT decimal(12,2) NOT NULL,
    CREDIT decimal(12,2) NOT NULL
)
GO

-- Contract terms of agreement per house (TMA3485).
CREATE TABLE dbo.DALREREL_Import_Agreement (
    HOUSE varchar(2) NOT NULL PRIMARY KEY,
    Agreement varchar(max) NOT NULL
)
GO

-- Contractors, as the Today WIP queries name them: code table 12 of the company, which TELRENOR
-- keeps with one row per contractor (key '12' + ACCOUNT-NO, literal NAME; table 34 holds the
-- material vendors the same way), so the view stays inside the company catalog.
CREATE VIEW dbo.CONTRACTORS AS
SELECT SUBSTRING([TABLE-KEY], 3, 6) AS [CONTR-NO], [LITERAL] AS NAME
FROM dbo.AMS2_TABLE WHERE SUBSTRING([TABLE-KEY], 1, 2) = '12'
GO

-- ================================================================ views of Today's WIP (UCTodayWIP)
-- A cut belongs to the month of its completion date: YEARMONTH is that yyyyMM as a number (the
-- dashboard compares it with an unquoted number). Open WIP: the cuts whose STATUS is not D
-- (delivered), STATUS A planning, B being issued, C contracting. Delivered WIP: the receipts
-- (AMS2_WIPREC) with STATUS = REC-CODE: blank first quality, D damaged, S second, I incomplete,
-- L lost. CANCEL is the completion date: datetime in the contractor views, 'yyyy-MM-dd' text in
-- the day views (the calendar appends a time to it).

CREATE VIEW dbo.[TODAY CONTRACTOR OPEN] AS
SELECT w.[CONTR-NO], c.NAME, w.[CUT-NO], w.STATUS, w.[TOTAL-CUT] AS UNITS,
       CAST(w.[TOTAL-CUT] * w.[UNIT-COST] AS money) / 100 AS COST,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH,
       CASE WHEN w.[COMPL-DATE] > '19000101' THEN CONVERT(datetime, SUBSTRING(w.[COMPL-DATE], 1, 4) + '-' +
            SUBSTRING(w.[COMPL-DATE], 5, 2) + '-' + SUBSTRING(w.[COMPL-DATE], 7, 2), 120) END AS CANCEL
FROM dbo.AMS2_WIP w LEFT JOIN dbo.CONTRACTORS c ON c.[CONTR-NO] = w.[CONTR-NO]
WHERE w.STATUS <> 'D'
GO

CREATE VIEW dbo.[TODAY CONTRACTOR DELIVERED] AS
SELECT w.[CONTR-NO], c.NAME, r.[CUT-NO], r.[REC-CODE] AS STATUS,
       r.S1 + r.S2 + r.S3 + r.S4 + r.S5 + r.S6 + r.S7 + r.S8 + r.S9 + r.S10 + r.S11 + r.S12 AS UNITS,
       CAST((r.S1 + r.S2 + r.S3 + r.S4 + r.S5 + r.S6 + r.S7 + r.S8 + r.S9 + r.S10 + r.S11 + r.S12)
            * w.[UNIT-COST] AS money) / 100 AS COST,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH,
       CASE WHEN w.[COMPL-DATE] > '19000101' THEN CONVERT(datetime, SUBSTRING(w.[COMPL-DATE], 1, 4) + '-' +
            SUBSTRING(w.[COMPL-DATE], 5, 2) + '-' + SUBSTRING(w.[COMPL-DATE], 7, 2), 120) END AS CANCEL
FROM dbo.AMS2_WIPREC r
INNER JOIN dbo.AMS2_WIP w ON w.[CUT-NO] = r.[CUT-NO] AND w.[STYLE/CLR] = r.[STYLE/CLR]
LEFT JOIN dbo.CONTRACTORS c ON c.[CONTR-NO] = w.[CONTR-NO]
GO

CREATE VIEW dbo.[TODAY DAY WIP OPEN] AS
SELECT w.STATUS, w.[TOTAL-CUT] AS UNITS, CAST(w.[TOTAL-CUT] * w.[UNIT-COST] AS money) / 100 AS COST,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH,
       SUBSTRING(w.[COMPL-DATE], 1, 4) + '-' + SUBSTRING(w.[COMPL-DATE], 5, 2) + '-' + SUBSTRING(w.[COMPL-DATE], 7, 2) AS CANCEL
FROM dbo.AMS2_WIP w
WHERE w.STATUS <> 'D' AND w.[COMPL-DATE] > '19000101'
GO

CREATE VIEW dbo.[TODAY DAY WIP DELIVERED] AS
SELECT r.[REC-CODE] AS STATUS,
       r.S1 + r.S2 + r.S3 + r.S4 + r.S5 + r.S6 + r.S7 + r.S8 + r.S9 + r.S10 + r.S11 + r.S12 AS UNITS,
       CAST((r.S1 + r.S2 + r.S3 + r.S4 + r.S5 + r.S6 + r.S7 + r.S8 + r.S9 + r.S10 + r.S11 + r.S12)
            * w.[UNIT-COST] AS money) / 100 AS COST,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH,
       SUBSTRING(w.[COMPL-DATE], 1, 4) + '-' + SUBSTRING(w.[COMPL-DATE], 5, 2) + '-' + SUBSTRING(w.[COMPL-DATE], 7, 2) AS CANCEL
FROM dbo.AMS2_WIPREC r
INNER JOIN dbo.AMS2_WIP w ON w.[CUT-NO] = r.[CUT-NO] AND w.[STYLE/CLR] = r.[STYLE/CLR]
WHERE w.[COMPL-DATE] > '19000101'
GO

-- Open and delivered units and cost of each contractor (KIND O open, R received).
CREATE VIEW dbo.[TODAY WIP MOVES] AS
SELECT 'O' AS KIND, [CONTR-NO], STATUS, UNITS, COST, YEARMONTH FROM dbo.[TODAY CONTRACTOR OPEN]
UNION ALL
SELECT 'R' AS KIND, [CONTR-NO], STATUS, UNITS, COST, YEARMONTH FROM dbo.[TODAY CONTRACTOR DELIVERED]
GO

CREATE VIEW dbo.[TOP CONTRACTOR UNITS] AS
SELECT c.NAME, SUM(CASE WHEN m.KIND = 'O' THEN m.UNITS ELSE 0 END) AS [OPEN],
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS NOT IN ('D', 'S', 'L', 'I') THEN m.UNITS ELSE 0 END) AS FIRSTS,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'D' THEN m.UNITS ELSE 0 END) AS DAMAGES,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'S' THEN m.UNITS ELSE 0 END) AS SECONDS,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'L' THEN m.UNITS ELSE 0 END) AS LOST,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'I' THEN m.UNITS ELSE 0 END) AS INCOMPLETE,
       m.[CONTR-NO], m.YEARMONTH
FROM dbo.[TODAY WIP MOVES] m INNER JOIN dbo.CONTRACTORS c ON c.[CONTR-NO] = m.[CONTR-NO]
GROUP BY c.NAME, m.[CONTR-NO], m.YEARMONTH
GO

CREATE VIEW dbo.[TOP CONTRACTOR COSTS] AS
SELECT c.NAME, SUM(CASE WHEN m.KIND = 'O' THEN m.COST ELSE CAST(0 AS money) END) AS [OPEN],
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS NOT IN ('D', 'S', 'L', 'I') THEN m.COST ELSE CAST(0 AS money) END) AS FIRSTS,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'D' THEN m.COST ELSE CAST(0 AS money) END) AS DAMAGES,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'S' THEN m.COST ELSE CAST(0 AS money) END) AS SECONDS,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'L' THEN m.COST ELSE CAST(0 AS money) END) AS LOST,
       SUM(CASE WHEN m.KIND = 'R' AND m.STATUS = 'I' THEN m.COST ELSE CAST(0 AS money) END) AS INCOMPLETE,
       m.[CONTR-NO], m.YEARMONTH
FROM dbo.[TODAY WIP MOVES] m INNER JOIN dbo.CONTRACTORS c ON c.[CONTR-NO] = m.[CONTR-NO]
GROUP BY c.NAME, m.[CONTR-NO], m.YEARMONTH
GO

-- WIP detail by size (key CUT_STYLE_CLR = CUT-NO + STYLE/CLR, as the header query builds it);
-- received pieces count against the cut, so a cut's sizes add up to its balance.
CREATE VIEW dbo.[TODAY WIP DETAIL CUT] AS
SELECT w.[CUT-NO] + w.[STYLE/CLR] AS CUT_STYLE_CLR, 'CUT' AS DESCR, w.STATUS,
       w.CU1 AS S1, w.CU2 AS S2, w.CU3 AS S3, w.CU4 AS S4, w.CU5 AS S5, w.CU6 AS S6,
       w.CU7 AS S7, w.CU8 AS S8, w.CU9 AS S9, w.CU10 AS S10, w.CU11 AS S11, w.CU12 AS S12,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH, ' ' AS [REC-CODE]
FROM dbo.AMS2_WIP w
GO

CREATE VIEW dbo.[TODAY WIP DETAIL FIRST] AS
SELECT r.[CUT-NO] + r.[STYLE/CLR] AS CUT_STYLE_CLR, 'FIRST QUALITY' AS DESCR, w.STATUS,
       -r.S1 AS S1, -r.S2 AS S2, -r.S3 AS S3, -r.S4 AS S4, -r.S5 AS S5, -r.S6 AS S6,
       -r.S7 AS S7, -r.S8 AS S8, -r.S9 AS S9, -r.S10 AS S10, -r.S11 AS S11, -r.S12 AS S12,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH, r.[REC-CODE]
FROM dbo.AMS2_WIPREC r INNER JOIN dbo.AMS2_WIP w ON w.[CUT-NO] = r.[CUT-NO] AND w.[STYLE/CLR] = r.[STYLE/CLR]
WHERE r.[REC-CODE] NOT IN ('D', 'S', 'L', 'I')
GO

CREATE VIEW dbo.[TODAY WIP DETAIL SECOND] AS
SELECT r.[CUT-NO] + r.[STYLE/CLR] AS CUT_STYLE_CLR, 'SECOND QUALITY' AS DESCR, w.STATUS,
       -r.S1 AS S1, -r.S2 AS S2, -r.S3 AS S3, -r.S4 AS S4, -r.S5 AS S5, -r.S6 AS S6,
       -r.S7 AS S7, -r.S8 AS S8, -r.S9 AS S9, -r.S10 AS S10, -r.S11 AS S11, -r.S12 AS S12,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH, r.[REC-CODE]
FROM dbo.AMS2_WIPREC r INNER JOIN dbo.AMS2_WIP w ON w.[CUT-NO] = r.[CUT-NO] AND w.[STYLE/CLR] = r.[STYLE/CLR]
WHERE r.[REC-CODE] IN ('D', 'S', 'L', 'I')
GO

-- Cuts of the month by style/color and by customer (the lines the cuts are allocated to).
-- DOLLARS: units at the style price (lines: at the line price); COST: at the cut's unit cost.
CREATE VIEW dbo.[TOP STYLE COLOR] AS
SELECT SUBSTRING(w.[STYLE/CLR], 1, 8) AS STYLE, SUBSTRING(w.[STYLE/CLR], 9, 4) AS COLOR, s.[DESCR-2],
       SUM(w.[TOTAL-CUT]) AS UNITS, CAST(SUM(w.[TOTAL-CUT] * w.[UNIT-COST]) AS money) / 100 AS COST,
       CAST(SUM(w.[TOTAL-CUT] * s.[PRICE-1]) AS money) / 100 AS DOLLARS,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH
FROM dbo.AMS2_WIP w LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = w.[STYLE/CLR]
GROUP BY SUBSTRING(w.[STYLE/CLR], 1, 8), SUBSTRING(w.[STYLE/CLR], 9, 4), s.[DESCR-2],
         CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int)
GO

CREATE VIEW dbo.[TOP CUSTOMER] AS
SELECT o.[BILL-TO-NO], c.NAME, SUM(l.[ORIG-QTY]) AS UNITS,
       CAST(SUM(l.[ORIG-QTY] * w.[UNIT-COST]) AS money) / 100 AS COST,
       CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS DOLLARS,
       CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int) AS YEARMONTH
FROM dbo.AMS2_WIP w
INNER JOIN dbo.AMS2_LINES l ON l.[CUT-NO] = w.[CUT-NO]
INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[BILL-TO-NO]
GROUP BY o.[BILL-TO-NO], c.NAME, CAST(SUBSTRING(w.[COMPL-DATE], 1, 6) AS int)
GO

-- Per style/color: open cuts by size and open (not invoiced) order lines by size (ShowStyleInfo).
CREATE VIEW dbo.STYLE_OPEN_WIP AS
SELECT [STYLE/CLR], SUM(CU1) AS WIP1, SUM(CU2) AS WIP2, SUM(CU3) AS WIP3, SUM(CU4) AS WIP4, SUM(CU5) AS WIP5,
       SUM(CU6) AS WIP6, SUM(CU7) AS WIP7, SUM(CU8) AS WIP8, SUM(CU9) AS WIP9, SUM(CU10) AS WIP10,
       SUM(CU11) AS WIP11, SUM(CU12) AS WIP12, SUM([TOTAL-CUT]) AS TotalWIP
FROM dbo.AMS2_WIP WHERE STATUS <> 'D'
GROUP BY [STYLE/CLR]
GO

CREATE VIEW dbo.STYLE_OPEN_ORDERS AS
SELECT [STYLE/CLR], SUM(Q1) AS O1, SUM(Q2) AS O2, SUM(Q3) AS O3, SUM(Q4) AS O4, SUM(Q5) AS O5, SUM(Q6) AS O6,
       SUM(Q7) AS O7, SUM(Q8) AS O8, SUM(Q9) AS O9, SUM(Q10) AS O10, SUM(Q11) AS O11, SUM(Q12) AS O12,
       SUM(Q1 + Q2 + Q3 + Q4 + Q5 + Q6 + Q7 + Q8 + Q9 + Q10 + Q11 + Q12) AS TotalOrders,
       SUM([ORIG-QTY]) AS Units, CAST(SUM([ORIG-QTY] * PRICE) AS money) / 100 AS DOLLARS
FROM dbo.AMS2_LINES WHERE [INVOICE-NO] = ''
GROUP BY [STYLE/CLR]
GO

-- ================================================================ code tables, options

-- InfoWin lists 'TABLE xx' and A8110: the codes of one table (chosen by the key's first two
-- characters, as [TABLE-NO] may be stored with a trailing blank). Table 03 (terms) splits its
-- literal as FormTable joins it back: description 10, discount 4, type 1, days 3, due day 2.
CREATE PROCEDURE dbo.GetTABLE @TableNo varchar(2)
AS
BEGIN
    SET NOCOUNT ON
    IF @TableNo = '03'
        SELECT SUBSTRING([TABLE-KEY], 3, 2) AS CODE, SUBSTRING([LITERAL], 1, 10) AS VALUE,
               SUBSTRING([LITERAL], 11, 4) AS DISCOUNT, SUBSTRING([LITERAL], 15, 1) AS [DISC-TYPE],
               SUBSTRING([LITERAL], 16, 3) AS DAYS, SUBSTRING([LITERAL], 19, 2) AS [DUE-DAY], HOUSE, [RECORD-LOC]
        FROM dbo.AMS2_TABLE WHERE SUBSTRING([TABLE-KEY], 1, 2) = @TableNo ORDER BY [TABLE-KEY]
    ELSE
        SELECT SUBSTRING([TABLE-KEY], 3, 18) AS CODE, [LITERAL] AS VALUE, HOUSE, [RECORD-LOC]
        FROM dbo.AMS2_TABLE WHERE SUBSTRING([TABLE-KEY], 1, 2) = @TableNo ORDER BY [TABLE-KEY]
END
GO

-- Lists of InfoWin: process ('STATUS' list is called as EXEC [STATUS]).
CREATE PROCEDURE dbo.[STATUS]
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING([TABLE-KEY], 3, 2) AS [Status], [LITERAL] AS [Description]
    FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = 'FS' ORDER BY [TABLE-KEY]
END
GO

CREATE PROCEDURE dbo.GetSIZES
AS
BEGIN
    SET NOCOUNT ON
    SELECT [SIZE SCALE], SIZES FROM dbo.AMS2_SIZES ORDER BY [SIZE SCALE]
END
GO

CREATE PROCEDURE dbo.GetSizeHeadings
AS
BEGIN
    SET NOCOUNT ON
    SELECT [SIZE SCALE], SIZES FROM dbo.AMS2_SIZES ORDER BY [SIZE SCALE]
END
GO

CREATE PROCEDURE dbo.GetLaborCodes
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING([TABLE-KEY], 3, 4) AS LaborCode, [LITERAL] AS [Description]
    FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = 'LC' ORDER BY [TABLE-KEY]
END
GO

CREATE PROCEDURE dbo.GetWashingCodes
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING([TABLE-KEY], 3, 4) AS WashCode, [LITERAL] AS [Description]
    FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = 'WC' ORDER BY [TABLE-KEY]
END
GO

CREATE PROCEDURE dbo.GetSendoutCodes
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING([TABLE-KEY], 3, 4) AS SendoutCode, [LITERAL] AS [Description]
    FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = 'PL' ORDER BY [TABLE-KEY]
END
GO

CREATE PROCEDURE dbo.GetMarker
AS
BEGIN
    SET NOCOUNT ON
    SELECT DISTINCT MARKER AS [MARKER-NO], [STYLE/CLR] AS [Product], YIELD
    FROM dbo.AMS2_WIP WHERE MARKER <> '' ORDER BY MARKER
END
GO

CREATE PROCEDURE dbo.GetMarkerIns
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING([TABLE-KEY], 3, 8) AS MarkerIns, [LITERAL] AS [Description]
    FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = 'MI' ORDER BY [TABLE-KEY]
END
GO

-- ================================================================ Products views

-- A6150 Materials (also the InfoWin list GetFabricList).
CREATE PROCEDURE dbo.GetFabricList
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(f.[FABRIC/CLR], 1, 8) AS [Material ID], SUBSTRING(f.[FABRIC/CLR], 9, 4) AS Color,
           n.PICTURE AS Picture, f.[FAB-DESCR] AS [Description], f.[MILL-NO] AS [Supplier ID],
           CAST(f.[FAB-COST] AS money) / 100 AS Price, f.[FAB-TYPE] AS [Type], f.PATTERN AS Pattern,
           f.[FAB-UN-MEAS] AS [Unit Of Measure], f.LOCATION AS Location, f.[LEAD-TIME] AS [Lead Time],
           f.DIVISION AS Division, f.SEASON AS Season, f.[GROUP] AS [Group], f.STATUS AS Status,
           f.WIDTH AS Width, f.CONTENT AS [Content ID], f.ORIGIN AS [Origin ID], d.[LITERAL] AS [Color Description]
    FROM dbo.AMS2_FAB f
    LEFT JOIN dbo.AMS2_FAB_NET n ON n.FABRIC_CLR = f.[FABRIC/CLR]
    LEFT JOIN dbo.AMS2_TABLE d ON d.[TABLE-NO] = '86' AND SUBSTRING(d.[TABLE-KEY], 3, 12) = f.[FABRIC/CLR]
    ORDER BY f.[FABRIC/CLR]
END
GO

-- A6500 Material Purchasing; called as GetFabricPOs ' ' (all POs) or with one PO number.
CREATE PROCEDURE dbo.GetFabricPOs @PO varchar(6) = ' '
AS
BEGIN
    SET NOCOUNT ON
    SELECT p.[PO-NO] AS [Purchase Order], SUBSTRING(p.[FABRIC/CLR], 1, 8) AS [Material ID],
           SUBSTRING(p.[FABRIC/CLR], 9, 4) AS Color, p.[MILL-NO] AS [Supplier ID], v.NAME AS [Supplier Name],
           p.[ORDER-NO] AS [Order ID], p.[PO-DATE] AS OrderDate, p.[DELIV-DATE] AS [Current Delivery Date],
           f.[FAB-DESCR] AS [Fabric Description], d.[LITERAL] AS [Color Descr], f.[FAB-TYPE] AS [FAB-TYPE],
           p.STATUS AS STATUS, p.[QTY-PURCH] AS Purchased, p.[QTY-RECD] AS Received,
           p.[QTY-PURCH] - p.[QTY-RECD] AS [Open To Recv], p.[RECEIPT-NO] AS [Receipt #],
           p.[RECEIPT-DATE] AS [Receipt Date]
    FROM dbo.AMS2_PO p
    LEFT JOIN dbo.AMS2_FAB f ON f.[FABRIC/CLR] = p.[FABRIC/CLR]
    LEFT JOIN dbo.AMS2_TABLE d ON d.[TABLE-NO] = '86' AND SUBSTRING(d.[TABLE-KEY], 3, 12) = p.[FABRIC/CLR]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = p.[MILL-NO] AND v.[VENDOR-TYPE] = 'M'
    WHERE @PO = ' ' OR @PO = '' OR p.[PO-NO] = @PO
    ORDER BY p.[PO-NO]
END
GO

-- Fabric receipts (Crystal report FabricReciever).
CREATE PROCEDURE dbo.GetFabricReciepts
AS
BEGIN
    SET NOCOUNT ON
    SELECT [PO-NO], [FABRIC/CLR], [MILL-NO], [QTY-PURCH], [QTY-RECD], [RECEIPT-NO], [RECEIPT-DATE]
    FROM dbo.AMS2_PO ORDER BY [PO-NO]
END
GO

-- A6170 Material Inventory.
CREATE PROCEDURE dbo.GetFabricInventory
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(f.[FABRIC/CLR], 1, 8) AS [Material ID], SUBSTRING(f.[FABRIC/CLR], 9, 4) AS Color,
           f.[FAB-DESCR] AS [Description], f.LOCATION AS Location, f.[FAB-UN-MEAS] AS [Unit Of Measure],
           f.[FAB-PURCH] AS Purchased, f.[FAB-RECD] AS Recieved, f.[FAB-CUT] AS Cut, f.[FAB-ISSUED] AS Issued,
           f.[FAB-ACT-INVEN] AS Inventory, f.[PO-PURCH-TOTAL] AS [Open PO], n.PICTURE AS Picture
    FROM dbo.AMS2_FAB f LEFT JOIN dbo.AMS2_FAB_NET n ON n.FABRIC_CLR = f.[FABRIC/CLR]
    ORDER BY f.[FABRIC/CLR]
END
GO

-- A6130 Material Lots (InfoWin reads columns 0, 1 and 6).
CREATE PROCEDURE dbo.GetFabricLots
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(l.[FABRIC/CLR], 1, 8) AS [Material ID], SUBSTRING(l.[FABRIC/CLR], 9, 4) AS Color,
           l.LOCATION AS Location, f.[FAB-DESCR] AS [Description], l.[RECD-DATE] AS [Recieved Date],
           l.[CUT-NO] AS [Cut Number], l.[LOT-NO] AS Lot, l.WEIGHT AS Weight,
           CAST(l.[CUTABLE-WIDTH] AS decimal(9,2)) / 100 AS [Cutable Width],
           CAST(l.[SHRINK-WIDTH] AS decimal(9,2)) / 100 AS [Shrinkage Width],
           CAST(l.[SHRINK-LENGTH] AS decimal(9,2)) / 100 AS [Shrinkage Length],
           CAST(l.TORQUE AS decimal(9,2)) / 100 AS [Torque %],
           CAST(l.[YDS-RECD] AS decimal(12,2)) / 100 AS [Recieved Yards],
           CAST(l.[YDS-USED] AS decimal(12,2)) / 100 AS [Used Yards],
           CAST(l.[YDS-RECD] - l.[YDS-USED] AS decimal(12,2)) / 100 AS Available
    FROM dbo.AMS2_LOTS l LEFT JOIN dbo.AMS2_FAB f ON f.[FABRIC/CLR] = l.[FABRIC/CLR]
    ORDER BY l.[FABRIC/CLR], l.[LOT-NO]
END
GO

-- A1100 Products (InfoWin reads columns 0-1, Product ID, Color, Size ID, Picture, Sketch).
CREATE PROCEDURE dbo.GetStyleClr
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(s.[STYLE/CLR], 1, 8) AS [Product ID], SUBSTRING(s.[STYLE/CLR], 9, 4) AS Color,
           n.PICTURE AS Picture, n.SKETCH AS Sketch, CAST(s.[PRICE-1] AS money) / 100 AS Price,
           s.SEASON AS Season, s.DIVISION AS Division, s.[GROUP] AS [Group], s.[DESCR-1] AS [Descr_ One],
           s.[DESCR-2] AS [Descr_ Two], s.[LONG-DESCR] AS [Description], s.STATUS AS Status,
           s.[OUT-OF-STOCK] AS [Out Of Stock], s.[NEXT-DATE-AVAIL] AS [Available Date], s.CATEGORY AS Category,
           s.TP AS [Type], s.[SIZE-SCALE] AS [Size ID], z.S1 AS [Size 1], z.S2 AS [Size 2], z.S3 AS [Size 3],
           z.S4 AS [Size 4], z.S5 AS [Size 5], z.S6 AS [Size 6], z.S7 AS [Size 7], z.S8 AS [Size 8],
           z.S9 AS [Size 9], z.S10 AS [Size 10], z.S11 AS [Size 11], z.S12 AS [Size 12]
    FROM dbo.AMS2_STYLES s
    LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = s.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_SIZES z ON z.[SIZE SCALE] = s.[SIZE-SCALE]
    ORDER BY s.[STYLE/CLR]
END
GO

-- A1120 Bill of Materials.
CREATE PROCEDURE dbo.GetXREF
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(x.[STYLE/CLR], 1, 8) AS [Product ID], SUBSTRING(x.[STYLE/CLR], 9, 4) AS Color,
           s.[LONG-DESCR] AS [Description], SUBSTRING(x.[FABRIC/CLR], 1, 8) AS [Material ID],
           SUBSTRING(x.[FABRIC/CLR], 9, 4) AS [Material Color], x.[FAB-BASE] AS [Group],
           CAST(x.[QTY-PER-UNIT] AS decimal(9,2)) / 100 AS Yield,
           CAST(x.[UNIT-COST] AS money) / 100 AS [Material Cost], x.[MILL-NAME] AS Vendor
    FROM dbo.AMS2_XREF x LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = x.[STYLE/CLR]
    ORDER BY x.[STYLE/CLR], x.[FABRIC/CLR]
END
GO

-- A1400 Cost Sheets (InfoWin reads Product ID, Color, Picture, Sketch).
CREATE PROCEDURE dbo.GetCostSheets
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(s.[STYLE/CLR], 1, 8) AS [Product ID], SUBSTRING(s.[STYLE/CLR], 9, 4) AS Color,
           n.PICTURE AS Picture, n.SKETCH AS Sketch, s.[LONG-DESCR] AS [Description],
           CAST(s.[FAB-COST] AS money) / 100 AS [Material Cost], CAST(s.[LABOR-COST] AS money) / 100 AS [Labor Cost],
           CAST(s.[COST-ACTUAL] AS money) / 100 AS [Total Cost], CAST(s.[PRICE-1] AS money) / 100 AS Price,
           CAST(s.[PRICE-1] - s.[COST-ACTUAL] AS money) / 100 AS Margin
    FROM dbo.AMS2_STYLES s LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = s.[STYLE/CLR]
    ORDER BY s.[STYLE/CLR]
END
GO

-- TELRENOR Vendor List (InfoWin list; column 0 is the vendor number).
CREATE PROCEDURE dbo.GetVendorList
AS
BEGIN
    SET NOCOUNT ON
    SELECT [ACCOUNT-NO] AS [Vendor ID], NAME AS Name, [VENDOR-TYPE] AS [Type], [CONTACT-NAME] AS Contact,
           TELEPHONE AS Phone, FAX AS Fax, CITY AS City, STATE AS State, COUNTRY AS Country,
           [REGULAR-TERMS] AS Terms, STATUS AS Status, EMAIL AS Email
    FROM PUB.dbo.ALNETO_VENDOR ORDER BY [ACCOUNT-NO]
END
GO

-- ================================================================ Commerce views and lists

-- A4150 Salespeople.
CREATE PROCEDURE dbo.GetSALESREP
AS
BEGIN
    SET NOCOUNT ON
    SELECT [SLSM-NO] AS [Salesperson ID], NAME AS [Salesperson Name], TERRITORY AS Territory, PHONE AS Phone,
           EMAIL AS Email, CAST([COMM-RATE] AS decimal(5,2)) / 100 AS [Commission %]
    FROM dbo.AMS2_SLSM ORDER BY [SLSM-NO]
END
GO

-- A7100 Contacts (also the InfoWin list and the typed GetCustomerList adapter).
CREATE PROCEDURE dbo.GetCustomerList
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUST-NO] AS [Contact ID], NAME AS Name, [ADDRESS-1] AS Address, [ADDRESS-2] AS [Address cont],
           CITY AS City, STATE AS State, [ZIP-CODE] AS [Zip Code], COUNTRY AS Country, PHONE AS Phone,
           [BILL-TO-NO] AS [Bill To ID], [PAY-FROM-NO] AS [Pay From ID], [SHIP-TO-NO] AS [Ship To ID],
           [CORP-NO] AS [Corporate ID], REGION AS Region, TERMS AS Terms, [CREDIT-LIMIT] AS CreditLimit,
           STATUS AS Status, [DATE-OPEN] AS DateOpen, [DUNS-NO] AS DunsNo, FACTORED AS Factored,
           [FACTOR-NO] AS FactorNo, '' AS BillInstruct1, '' AS BillInstruct2, '' AS BillInstruct3,
           [SLSM-NO] AS SalesRep, '' AS ShipInstruct1, '' AS ShipInstruct2, '' AS ShipInstruct3,
           '' AS ShipInstruct4, BUYER AS Buyer, PRIORITY AS Priority, [SHIP-VIA] AS ShipVia1, '' AS ShipVia2,
           '' AS ShipVia3, '' AS SpecialInst, 'A' AS CreditStatus, 0 AS Weight1, 0 AS Weight2, 0 AS Weight3,
           [DATE-OPEN] AS DateLastEntry, CATEGORY AS Category, [VENDOR-NO] AS VendorNo, 'N' AS Consolidated
    FROM PUB.dbo.NABASE_NA ORDER BY [CUST-NO]
END
GO

CREATE PROCEDURE dbo.GetCustomerNames
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUST-NO] AS [Contact ID], NAME AS Name, CITY AS City, STATE AS State FROM PUB.dbo.NABASE_NA ORDER BY NAME
END
GO

CREATE PROCEDURE dbo.GetBILLTO
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUST-NO] AS [Contact ID], NAME AS Name, CITY AS City, STATE AS State
    FROM PUB.dbo.NABASE_NA WHERE [BILL-TO-NO] = [CUST-NO] ORDER BY [CUST-NO]
END
GO

CREATE PROCEDURE dbo.GetPAYFROM
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUST-NO] AS [Contact ID], NAME AS Name, CITY AS City, STATE AS State
    FROM PUB.dbo.NABASE_NA WHERE [PAY-FROM-NO] = [CUST-NO] ORDER BY [CUST-NO]
END
GO

CREATE PROCEDURE dbo.GetSHIPTO
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUST-NO] AS [Contact ID], NAME AS Name, CITY AS City, STATE AS State
    FROM PUB.dbo.NABASE_NA ORDER BY [CUST-NO]
END
GO

CREATE PROCEDURE dbo.GetCORPCustomers
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUST-NO] AS [Contact ID], NAME AS Name, CITY AS City, STATE AS State
    FROM PUB.dbo.NABASE_NA WHERE [CORP-NO] = [CUST-NO] ORDER BY [CUST-NO]
END
GO

CREATE PROCEDURE dbo.GetStatuses
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING([TABLE-KEY], 3, 2) AS [Status], [LITERAL] AS [Description]
    FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = 'FS' ORDER BY [TABLE-KEY]
END
GO

-- A2000 Customer Orders (InfoWin reads Order ID and column 1).
CREATE PROCEDURE dbo.GetOrders
AS
BEGIN
    SET NOCOUNT ON
    SELECT o.[ORDER-NO] AS [Order ID], o.[CUST-NO] AS [Contact ID], c.NAME AS Name, o.PO, o.DEPT,
           o.STATUS AS Status, o.TERMS AS Terms, o.[SLSM-NO] AS Salesperson, o.[ORDER-DATE] AS [Order Date],
           o.[START-DATE] AS [Start Date], o.[CANCEL-DATE] AS [Cancel Date],
           SUM(l.[ORIG-QTY]) AS [ORIG-QTY], CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS [Original Amount],
           SUM(l.[SHIP-QTY]) AS [Invoice Units], CAST(SUM(l.[SHIP-QTY] * l.PRICE) AS money) / 100 AS [Shipped Dollars],
           CAST(SUM((l.[ORIG-QTY] - l.[SHIP-QTY] - l.[CO-CX-QTY] - l.[CU-CX-QTY]) * l.PRICE) AS money) / 100 AS [Open Dollars],
           SUM(l.[CO-CX-QTY]) AS [Company CX Units], CAST(SUM(l.[CO-CX-QTY] * l.PRICE) AS money) / 100 AS [Company CX Dollars],
           SUM(l.[CU-CX-QTY]) AS [Customer CX Units], CAST(SUM(l.[CU-CX-QTY] * l.PRICE) AS money) / 100 AS [Customer CX Dollars]
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE o.[ORDER-TYPE] <> 'B'
    GROUP BY o.[ORDER-NO], o.[CUST-NO], c.NAME, o.PO, o.DEPT, o.STATUS, o.TERMS, o.[SLSM-NO], o.[ORDER-DATE],
             o.[START-DATE], o.[CANCEL-DATE]
    ORDER BY o.[ORDER-NO]
END
GO

-- A5001 Bulk Orders.
CREATE PROCEDURE dbo.GetBulkOrders
AS
BEGIN
    SET NOCOUNT ON
    SELECT o.[ORDER-NO] AS [Order ID], o.[CUST-NO] AS [Contact ID], c.NAME AS Name, o.PO, o.STATUS AS Status,
           o.[START-DATE] AS [Start Date], o.[CANCEL-DATE] AS [Cancel Date],
           SUM(l.[ORIG-QTY]) AS [Original Units], CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS [Original Dollars],
           SUM(l.[SHIP-QTY]) AS [Invoiced Units], CAST(SUM(l.[SHIP-QTY] * l.PRICE) AS money) / 100 AS [Invoiced Dollars],
           CAST(SUM((l.[ORIG-QTY] - l.[SHIP-QTY] - l.[CO-CX-QTY] - l.[CU-CX-QTY]) * l.PRICE) AS money) / 100 AS [Open Dollars],
           SUM(l.[CO-CX-QTY]) AS [Company CX Units], CAST(SUM(l.[CO-CX-QTY] * l.PRICE) AS money) / 100 AS [Company CX Dollars],
           SUM(l.[CU-CX-QTY]) AS [Customer CX Units], CAST(SUM(l.[CU-CX-QTY] * l.PRICE) AS money) / 100 AS [Customer CX Dollars]
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE o.[ORDER-TYPE] = 'B'
    GROUP BY o.[ORDER-NO], o.[CUST-NO], c.NAME, o.PO, o.STATUS, o.[START-DATE], o.[CANCEL-DATE]
    ORDER BY o.[ORDER-NO]
END
GO

-- Customer order log (InfoWin: 0 order, 1 customer, 2 PO).
CREATE PROCEDURE dbo.GetCustLog
AS
BEGIN
    SET NOCOUNT ON
    SELECT [ORDER-NO] AS [Order ID], [CUST-NO] AS [Contact ID], PO, STATUS AS Status, [CANCEL-DATE] AS [Cancel Date]
    FROM dbo.AMS2_ORDERS WHERE [ORDER-TYPE] <> 'B' ORDER BY [ORDER-NO]
END
GO

-- Bulk order log (InfoWin: 0 customer, 1 order, 3 PO).
CREATE PROCEDURE dbo.GetBulkCustLog
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUST-NO] AS [Contact ID], [ORDER-NO] AS [Order ID], STATUS AS Status, PO, [CANCEL-DATE] AS [Cancel Date]
    FROM dbo.AMS2_ORDERS WHERE [ORDER-TYPE] = 'B' ORDER BY [ORDER-NO]
END
GO

-- MPC242 Orders Holding For Release (status H).
CREATE PROCEDURE dbo.GetHoldOrders
AS
BEGIN
    SET NOCOUNT ON
    SELECT o.[ORDER-NO] AS [Order ID], o.[CUST-NO] AS [Contact ID], c.NAME AS Name, o.PO, o.DEPT,
           o.[ORDER-DATE] AS [Order Date], o.[START-DATE] AS [Start Date], o.[CANCEL-DATE] AS [Cancel Date],
           SUM(l.[ORIG-QTY]) AS Units, CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS Dollars
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE o.STATUS = 'H'
    GROUP BY o.[ORDER-NO], o.[CUST-NO], c.NAME, o.PO, o.DEPT, o.[ORDER-DATE], o.[START-DATE], o.[CANCEL-DATE]
    ORDER BY o.[ORDER-NO]
END
GO

-- ================================================================ EDI views

CREATE PROCEDURE dbo.GetEDI_NA_XREF
AS
BEGIN
    SET NOCOUNT ON
    SELECT x.[CUST-NO] AS [Contact ID], c.NAME AS Name, x.RETAILER AS Retailer, x.[EDI-ID] AS [EDI ID],
           x.QUALIFIER AS Qualifier
    FROM dbo.EDI_NA_XREF x LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = x.[CUST-NO]
    ORDER BY x.[CUST-NO]
END
GO

CREATE PROCEDURE dbo.GetEDI_NRMA_Colors
AS
BEGIN
    SET NOCOUNT ON
    SELECT [COLOR-CODE] AS [Color Code], [NRMA-CODE] AS [NRMA Code], DESCRIPTION AS [Description]
    FROM dbo.EDI_NRMA_COLORS ORDER BY [COLOR-CODE]
END
GO

CREATE PROCEDURE dbo.GetEDI_SIZE_XREF
AS
BEGIN
    SET NOCOUNT ON
    SELECT HOUSE AS House, DIVISION AS Division, [SIZE-SCALE] AS [Size Scale], [SIZE-BUCKET] AS [Size Bucket],
           [NRF-SIZE] AS [NRF Size Code], DESCRIPTION AS [Size Description]
    FROM dbo.EDI_SIZE_XREF ORDER BY HOUSE, DIVISION, [SIZE-SCALE], [SIZE-BUCKET]
END
GO

CREATE PROCEDURE dbo.GetEDI_Buyer_Items
AS
BEGIN
    SET NOCOUNT ON
    SELECT b.[CUST-NO] AS [Contact ID], b.[BUYER-ITEM] AS [Buyer Item], SUBSTRING(b.[STYLE/CLR], 1, 8) AS [Product ID],
           SUBSTRING(b.[STYLE/CLR], 9, 4) AS Color, b.[SIZE-BUCKET] AS [Size Bucket], s.[LONG-DESCR] AS [Description]
    FROM dbo.EDI_BUYER_ITEMS b LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = b.[STYLE/CLR]
    ORDER BY b.[CUST-NO], b.[BUYER-ITEM]
END
GO

-- A1750 UPC Codes (Inovis CSV reads UPC-NUMBER, Product ID, Color, LONG-DESCR, ITEM-DESCR, HOUSE,
-- NRF Color Code, Color Description, NRF Size Code, Size Description, STATUS, SIZE BUCKET and the
-- option columns [LEAD-TIME], [PROJ-SCALE], [COOR-GRP], [GROUP], CATEGORY, DIVISION).
CREATE PROCEDURE dbo.GetEDI_UPC_Numbers
AS
BEGIN
    SET NOCOUNT ON
    SELECT u.[UPC-NUMBER], SUBSTRING(u.[STYLE/CLR], 1, 8) AS [Product ID], SUBSTRING(u.[STYLE/CLR], 9, 4) AS Color,
           u.[SIZE-BUCKET] AS [SIZE BUCKET], u.[NRF-COLOR] AS [NRF Color Code], n.DESCRIPTION AS [Color Description],
           u.[NRF-SIZE] AS [NRF Size Code], z.DESCRIPTION AS [Size Description], u.STATUS, u.HOUSE,
           s.[LONG-DESCR], s.[DESCR-1] AS [ITEM-DESCR], s.[LEAD-TIME], s.[PROJ-SCALE], s.[COOR-GRP], s.[GROUP],
           s.CATEGORY, s.DIVISION
    FROM dbo.EDI_UPC u
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = u.[STYLE/CLR]
    LEFT JOIN dbo.EDI_NRMA_COLORS n ON n.[COLOR-CODE] = SUBSTRING(u.[STYLE/CLR], 9, 4)
    LEFT JOIN dbo.EDI_SIZE_XREF z ON z.HOUSE = u.HOUSE AND z.DIVISION = s.DIVISION
         AND z.[SIZE-SCALE] = s.[SIZE-SCALE] AND z.[SIZE-BUCKET] = u.[SIZE-BUCKET]
    ORDER BY u.[UPC-NUMBER]
END
GO

-- ================================================================ Production views

-- A3510 Contractors (column 0 is the contractor number).
CREATE PROCEDURE dbo.GETContractor
AS
BEGIN
    SET NOCOUNT ON
    SELECT v.[ACCOUNT-NO] AS [Contractor ID], v.NAME AS Name, v.[CONTACT-NAME] AS Contact, v.TELEPHONE AS Phone,
           v.CITY AS City, v.COUNTRY AS Country, v.[PROCESS-CODE] AS [Process], v.STATUS AS Status,
           COUNT(w.[CUT-NO]) AS Cuts, SUM(w.[TOTAL-CUT]) AS [Total Cut]
    FROM PUB.dbo.ALNETO_VENDOR v LEFT JOIN dbo.AMS2_WIP w ON w.[CONTR-NO] = v.[ACCOUNT-NO] AND w.STATUS <> 'D'
    WHERE v.[VENDOR-TYPE] = 'C'
    GROUP BY v.[ACCOUNT-NO], v.NAME, v.[CONTACT-NAME], v.TELEPHONE, v.CITY, v.COUNTRY, v.[PROCESS-CODE], v.STATUS
    ORDER BY v.[ACCOUNT-NO]
END
GO

-- InfoWin list of cuts: 0 cut, 1 style/color (12), 2 contractor.
CREATE PROCEDURE dbo.GetWIP
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUT-NO] AS [Cut Number], [STYLE/CLR] AS [Product], [CONTR-NO] AS Contractor, STATUS AS Status,
           [TOTAL-CUT] AS [Total Cut]
    FROM dbo.AMS2_WIP ORDER BY [CUT-NO]
END
GO

-- A6240 WIP Required: open order lines and the material they need.
CREATE PROCEDURE dbo.GetWipRequired
AS
BEGIN
    SET NOCOUNT ON
    SELECT l.[ORDER-NO] AS [Order ID], l.[LINE-NO] AS Line, SUBSTRING(l.[STYLE/CLR], 1, 8) AS Style,
           SUBSTRING(l.[STYLE/CLR], 9, 4) AS Color, s.[LONG-DESCR] AS [Style Description], n.PICTURE AS Picture,
           c.NAME AS Customer, o.PO, o.PRIORITY AS Priority, o.[CANCEL-DATE] AS [Completion Date],
           o.STATUS AS APPROVED, SUBSTRING(x.[FABRIC/CLR], 1, 8) AS [Material ID], f.[FAB-DESCR] AS [Fabric Description],
           CAST(x.[QTY-PER-UNIT] AS decimal(9,2)) / 100 AS Yield,
           CAST(x.[QTY-PER-UNIT] * l.[ORIG-QTY] AS decimal(12,2)) / 100 AS Usage, l.[ORIG-QTY] AS QTY,
           l.Q1 AS ORD1, l.Q2 AS ORD2, l.Q3 AS ORD3, l.Q4 AS ORD4, l.Q5 AS ORD5, l.Q6 AS ORD6,
           l.Q7 AS ORD7, l.Q8 AS ORD8, l.Q9 AS ORD9, l.Q10 AS ORD10, l.Q11 AS ORD11, l.Q12 AS ORD12,
           z.S1, z.S2, z.S3, z.S4, z.S5, z.S6, z.S7, z.S8, z.S9, z.S10, z.S11, z.S12
    FROM dbo.AMS2_LINES l
    INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = l.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = l.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_SIZES z ON z.[SIZE SCALE] = s.[SIZE-SCALE]
    LEFT JOIN dbo.AMS2_XREF x ON x.[STYLE/CLR] = l.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_FAB f ON f.[FABRIC/CLR] = x.[FABRIC/CLR]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE l.[CUT-NO] = '' AND l.STATUS <> 'S'
    ORDER BY l.[ORDER-NO], l.[LINE-NO]
END
GO

-- A3700 WIP Allocated to Orders.
CREATE PROCEDURE dbo.GetWIPAllocated
AS
BEGIN
    SET NOCOUNT ON
    SELECT w.[CUT-NO] AS [Cut Number], SUBSTRING(w.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(w.[STYLE/CLR], 9, 4) AS Color,
           c.NAME AS Customer, w.[CUT-NO] + w.[STYLE/CLR] AS CUT_STYLE_CLR, w.[TOTAL-CUT] AS [Total Cut],
           l.[ORIG-QTY] AS QTY, n.PICTURE AS Picture, w.[CONTR-NO] AS [Contractor ID], v.NAME AS Name,
           w.[PROJ-CUT-DATE] AS [Projected Date], w.[ORIG-COMPL] AS [Original Complete Date],
           w.[PROC-CODE] AS [PROC-CODE], p.[LITERAL] AS [Process], l.[ORDER-NO] AS [Order ID], l.[LINE-NO] AS Line,
           o.PO, w.[CUT-DATE] AS [Cut Date], w.[COMPL-DATE] AS [Complete Date],
           w.[PROC-CONTR-NO] AS [Process Contractor], s.[LONG-DESCR] AS [Style Description], w.STATUS AS Status,
           w.[IN-PROC] AS [InProcess Date], SUBSTRING(w.[COMPL-DATE], 1, 6) AS YEARMONTH, pv.NAME AS [P Contractor Name]
    FROM dbo.AMS2_WIP w
    INNER JOIN dbo.AMS2_LINES l ON l.[CUT-NO] = w.[CUT-NO]
    INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = w.[CONTR-NO] AND v.[VENDOR-TYPE] = 'C'
    LEFT JOIN PUB.dbo.ALNETO_VENDOR pv ON pv.[ACCOUNT-NO] = w.[PROC-CONTR-NO] AND pv.[VENDOR-TYPE] = 'C'
    LEFT JOIN dbo.AMS2_TABLE p ON p.[TABLE-NO] = 'PL' AND SUBSTRING(p.[TABLE-KEY], 3, 2) = w.[PROC-CODE]
    ORDER BY w.[CUT-NO], l.[ORDER-NO]
END
GO

-- A6130C Production Lots: material lots issued to cuts.
CREATE PROCEDURE dbo.GetWIPLots
AS
BEGIN
    SET NOCOUNT ON
    SELECT l.[CUT-NO] AS [Cut Number], SUBSTRING(l.[FABRIC/CLR], 1, 8) AS [Material ID],
           SUBSTRING(l.[FABRIC/CLR], 9, 4) AS Color, l.[LOT-NO] AS Lot, l.LOCATION AS Location,
           CAST(l.[YDS-USED] AS decimal(12,2)) / 100 AS YARDAGE, l.[RECD-DATE] AS [Recieved Date]
    FROM dbo.AMS2_LOTS l WHERE l.[CUT-NO] <> ''
    ORDER BY l.[CUT-NO], l.[FABRIC/CLR]
END
GO

-- A3070 Domestic Manufacturing (columns of the typed table GetProduction).
CREATE PROCEDURE dbo.GetProduction
AS
BEGIN
    SET NOCOUNT ON
    SELECT w.[CUT-NO] + w.[STYLE/CLR] AS CUT_STYLE_CLR, w.[CUT-NO] AS [Cut Number], w.[REF-NO] AS [Reference Number],
           SUBSTRING(w.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(w.[STYLE/CLR], 9, 4) AS Color,
           s.[LONG-DESCR] AS [Style Description], n.PICTURE AS Picture, w.MARKER AS Marker, w.[TOTAL-CUT] AS [Total Cut],
           w.STATUS AS Status, w.[CONTR-NO] AS Contractor, v.NAME AS Name, SUBSTRING(w.[FABRIC/CLR], 1, 8) AS [Material ID],
           w.LOCATION AS Location, SUBSTRING(w.[FABRIC/CLR], 9, 4) AS Xref, CAST(w.YIELD AS decimal(9,2)) / 100 AS Yield,
           CAST(w.YIELD * w.[TOTAL-CUT] / 100 AS int) AS Req, w.[PROJ-CUT-DATE] AS [Projected Date], w.[CUT-DATE] AS [Cut Date],
           w.[IN-PROC] AS [InProcess Date], w.[ORIG-COMPL] AS [Original Complete Date], w.[COMPL-DATE] AS [Complete Date],
           SUBSTRING(w.[COMPL-DATE], 1, 6) AS YEARMONTH,
           w.CU1, w.CU2, w.CU3, w.CU4, w.CU5, w.CU6, w.CU7, w.CU8, w.CU9, w.CU10, w.CU11, w.CU12,
           z.S1, z.S2, z.S3, z.S4, z.S5, z.S6, z.S7, z.S8, z.S9, z.S10, z.S11, z.S12,
           w.[PROC-CODE] AS [PROC-CODE], p.[LITERAL] AS [Process], w.[PROC-CONTR-NO] AS [Process Contractor],
           pv.NAME AS [P Contractor Name]
    FROM dbo.AMS2_WIP w
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_SIZES z ON z.[SIZE SCALE] = s.[SIZE-SCALE]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = w.[CONTR-NO] AND v.[VENDOR-TYPE] = 'C'
    LEFT JOIN PUB.dbo.ALNETO_VENDOR pv ON pv.[ACCOUNT-NO] = w.[PROC-CONTR-NO] AND pv.[VENDOR-TYPE] = 'C'
    LEFT JOIN dbo.AMS2_TABLE p ON p.[TABLE-NO] = 'PL' AND SUBSTRING(p.[TABLE-KEY], 3, 2) = w.[PROC-CODE]
    WHERE w.[IMPORT-FLAG] <> 'Y'
    ORDER BY w.[CUT-NO]
END
GO

-- I3080 Import Manufacturing (also an InfoWin list).
CREATE PROCEDURE dbo.GetProductionImport
AS
BEGIN
    SET NOCOUNT ON
    SELECT w.[CUT-NO] AS [Cut Number], w.[SPLIT-NO] AS [Split No], SUBSTRING(w.[STYLE/CLR], 1, 8) AS Style,
           SUBSTRING(w.[STYLE/CLR], 9, 4) AS Color, s.[LONG-DESCR] AS [Style Description], n.PICTURE AS Picture,
           w.[CONTR-NO] AS Contractor, v.NAME AS Name, w.STATUS AS Status, w.[TOTAL-CUT] AS [Total Cut],
           i.TrustReceipt, i.Container, i.Vessel, i.BillOfLading, i.LetterOfCredit, w.[ORIG-COMPL] AS [Original Complete Date],
           w.[COMPL-DATE] AS [Complete Date], CAST(w.[UNIT-COST] AS money) / 100 AS [Unit Cost],
           w.CU1, w.CU2, w.CU3, w.CU4, w.CU5, w.CU6, w.CU7, w.CU8, w.CU9, w.CU10, w.CU11, w.CU12,
           w.[CUT-NO] + w.[STYLE/CLR] AS CUT_STYLE_CLR
    FROM dbo.AMS2_WIP w
    LEFT JOIN dbo.AMS2_IMPORT i ON i.[CUT-NO] = w.[CUT-NO] AND i.[SPLIT-NO] = w.[SPLIT-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = w.[CONTR-NO] AND v.[VENDOR-TYPE] = 'C'
    WHERE w.[IMPORT-FLAG] = 'Y'
    ORDER BY w.[CUT-NO], w.[SPLIT-NO]
END
GO

-- InfoWin list of import shipments (bills of lading).
CREATE PROCEDURE dbo.GetProductionImportBOL
AS
BEGIN
    SET NOCOUNT ON
    SELECT [CUT-NO] AS [Cut Number], [SPLIT-NO] AS [Split No], Cartons, LetterOfCredit, Container, Vessel, EntryNo,
           BillOfLading, BankCollect, TrustReceipt, Lot
    FROM dbo.AMS2_IMPORT ORDER BY [CUT-NO], [SPLIT-NO]
END
GO

-- I3580 Import Recievers (module MOD_I3200).
CREATE PROCEDURE dbo.GetImportReciepts
AS
BEGIN
    SET NOCOUNT ON
    SELECT i.[CUT-NO] AS [Cut Number], i.[SPLIT-NO] AS [Split No], w.[CUT-NO] + w.[STYLE/CLR] AS CUT_STYLE_CLR,
           SUBSTRING(w.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(w.[STYLE/CLR], 9, 4) AS Color,
           s.[LONG-DESCR] AS [Style Description], n.PICTURE AS Picture, w.[CONTR-NO] AS Contractor, v.NAME AS NAME,
           i.ReceiptNo, i.ReceiptDate, i.ReceivingCode, i.EntryDate, i.BillOfLading, i.Container, i.Lot, i.EntryNo,
           i.Cartons, i.CustomsFiledDate, i.BrokerDate, i.DateAvailable, i.InvoiceDate, i.InvoiceNo, i.BankCollect,
           o.TERMS AS Terms, i.TrustReceipt, i.LetterOfCredit, i.VesselPlaneCode, i.Vessel, i.PortOfShipment,
           i.PortOfEntry,
           i.R1 + i.R2 + i.R3 + i.R4 + i.R5 + i.R6 + i.R7 + i.R8 + i.R9 + i.R10 + i.R11 + i.R12 AS TotalReceived,
           i.R1, i.R2, i.R3, i.R4, i.R5, i.R6, i.R7, i.R8, i.R9, i.R10, i.R11, i.R12,
           z.S1, z.S2, z.S3, z.S4, z.S5, z.S6, z.S7, z.S8, z.S9, z.S10, z.S11, z.S12
    FROM dbo.AMS2_IMPORT i
    INNER JOIN dbo.AMS2_WIP w ON w.[CUT-NO] = i.[CUT-NO] AND w.[SPLIT-NO] = i.[SPLIT-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_SIZES z ON z.[SIZE SCALE] = s.[SIZE-SCALE]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = w.[CONTR-NO] AND v.[VENDOR-TYPE] = 'C'
    LEFT JOIN dbo.AMS2_LINES l ON l.[CUT-NO] = w.[CUT-NO]
    LEFT JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    WHERE i.ReceiptNo <> ''
    ORDER BY i.[CUT-NO], i.[SPLIT-NO]
END
GO

-- ================================================================ Billing and accounting views

-- B0000 Orders Not Allocated: lines without a picking ticket.
CREATE PROCEDURE dbo.GetB0000
AS
BEGIN
    SET NOCOUNT ON
    SELECT l.[ORDER-NO] AS [Order ID], l.[LINE-NO] AS [Line #], o.[CUST-NO] AS [Contact ID], c.NAME AS Name, o.PO,
           SUBSTRING(l.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(l.[STYLE/CLR], 9, 4) AS Color, l.[ORIG-QTY] AS Units,
           CAST(l.[ORIG-QTY] * l.PRICE AS money) / 100 AS Dollars, o.[START-DATE] AS [Start Date],
           o.[CANCEL-DATE] AS [Cancel Date], l.STATUS AS Status
    FROM dbo.AMS2_LINES l
    INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE l.[PT-NO] = '' AND l.STATUS <> 'S'
    ORDER BY l.[ORDER-NO], l.[LINE-NO]
END
GO

-- A5220 Allocation: lines on a picking ticket.
CREATE PROCEDURE dbo.GetA5220
AS
BEGIN
    SET NOCOUNT ON
    SELECT l.[ORDER-NO] AS [Order ID], l.[LINE-NO] AS Line, l.[PT-NO] AS [Picking Ticket], l.[PT-DATE] AS [Ticket Date],
           o.[CUST-NO] AS [Contact ID], c.NAME AS Name, o.PO, SUBSTRING(l.[STYLE/CLR], 1, 8) AS Style,
           SUBSTRING(l.[STYLE/CLR], 9, 4) AS Color, l.[ORIG-QTY] AS Units,
           CAST(l.[ORIG-QTY] * l.PRICE AS money) / 100 AS Dollars, o.[SHIP-VIA] AS [Ship Via], l.STATUS AS Status
    FROM dbo.AMS2_LINES l
    INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE l.[PT-NO] <> ''
    ORDER BY l.[PT-NO], l.[ORDER-NO], l.[LINE-NO]
END
GO

-- AINQ6 Invoices.
CREATE PROCEDURE dbo.GetInvoices
AS
BEGIN
    SET NOCOUNT ON
    SELECT i.[INVOICE-NO] AS Invoice, i.[ORDER-NO] AS [Order ID], i.[CUST-NO] AS [Contact ID], c.NAME AS Name,
           i.[INV-DATE] AS [Invoice Date], i.QTY AS Qty, CAST(i.AMOUNT AS money) / 100 AS Amount, i.TERMS AS Terms
    FROM dbo.AMS2_INVOICES i LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = i.[CUST-NO]
    WHERE i.TYPE = 'I'
    ORDER BY i.[INVOICE-NO]
END
GO

-- AINQ7 Credit Memos.
CREATE PROCEDURE dbo.GetCreditMemos
AS
BEGIN
    SET NOCOUNT ON
    SELECT i.[INVOICE-NO] AS [Credit Memo], i.[ORDER-NO] AS [Order ID], i.[CUST-NO] AS [Contact ID], c.NAME AS Name,
           i.[INV-DATE] AS [Credit Date], i.TERMS AS Terms, i.QTY AS Qty, CAST(i.AMOUNT AS money) / 100 AS Amount
    FROM dbo.AMS2_INVOICES i LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = i.[CUST-NO]
    WHERE i.TYPE = 'C'
    ORDER BY i.[INVOICE-NO]
END
GO

-- A8900 Return Authorizations.
CREATE PROCEDURE dbo.GetRAHeader
AS
BEGIN
    SET NOCOUNT ON
    SELECT r.[RTN-AUTHORIZE-NO], r.[CUST-NO] AS [Contact ID], c.NAME AS Name, r.[INVOICE-NO] AS Invoice,
           r.[RA-DATE] AS [RA Date], r.QTY AS Qty, CAST(r.AMOUNT AS money) / 100 AS Amount, r.REASON AS Reason,
           r.STATUS AS Status
    FROM dbo.AMS2_RA r LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = r.[CUST-NO]
    ORDER BY r.[RTN-AUTHORIZE-NO]
END
GO

-- GL General Ledger.
CREATE PROCEDURE dbo.GetGLView
AS
BEGIN
    SET NOCOUNT ON
    SELECT ACCOUNT AS Account, DESCRIPTION AS [Description], PERIOD AS Period, [JOURNAL] AS Journal,
           DEBIT AS Debit, CREDIT AS Credit, DEBIT - CREDIT AS Balance
    FROM dbo.GL_DETAIL ORDER BY ACCOUNT, PERIOD
END
GO

-- ================================================================ Today's Orders (UCToday)
-- Dates come as short-date text; orders are chosen by cancel date. CANCEL and START are returned
-- as yyyy-MM-dd text (the dashboard appends a time to them).

CREATE PROCEDURE dbo.GetYears
AS
BEGIN
    SET NOCOUNT ON
    SELECT DISTINCT SUBSTRING([CANCEL-DATE], 1, 4) AS [YEAR] FROM dbo.AMS2_ORDERS ORDER BY [YEAR]
END
GO

CREATE PROCEDURE dbo.GetToday @FromDate datetime, @ToDate datetime
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT l.STATUS, SUM(l.[ORIG-QTY]) AS UNITS, CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS DOLLARS
    FROM dbo.AMS2_LINES l INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T
    GROUP BY l.STATUS ORDER BY l.STATUS
END
GO

-- Column 0 the salesperson's name, column 9 the salesperson number.
CREATE PROCEDURE dbo.GetTOPSLSMs @FromDate datetime, @ToDate datetime
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT s.NAME, SUM(l.[ORIG-QTY]) AS UNITS, CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS DOLLARS,
           COUNT(DISTINCT o.[ORDER-NO]) AS ORDERS, COUNT(DISTINCT o.[CUST-NO]) AS CUSTOMERS, s.TERRITORY,
           s.PHONE, s.EMAIL, CAST(s.[COMM-RATE] AS decimal(5,2)) / 100 AS COMMISSION, s.[SLSM-NO]
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    INNER JOIN dbo.AMS2_SLSM s ON s.[SLSM-NO] = o.[SLSM-NO]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T
    GROUP BY s.NAME, s.TERRITORY, s.PHONE, s.EMAIL, s.[COMM-RATE], s.[SLSM-NO]
    ORDER BY DOLLARS DESC
END
GO

CREATE PROCEDURE dbo.GetTOPStyleColor @FromDate datetime, @ToDate datetime
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT SUBSTRING(l.[STYLE/CLR], 1, 8) AS STYLE, SUBSTRING(l.[STYLE/CLR], 9, 4) AS COLOR, s.[DESCR-2],
           SUM(l.[ORIG-QTY]) AS UNITS, CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS DOLLARS
    FROM dbo.AMS2_LINES l
    INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = l.[STYLE/CLR]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T
    GROUP BY l.[STYLE/CLR], s.[DESCR-2]
    ORDER BY DOLLARS DESC
END
GO

CREATE PROCEDURE dbo.GetTOPCustomers @FromDate datetime, @ToDate datetime
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT c.NAME, o.[BILL-TO-NO], SUM(l.[ORIG-QTY]) AS UNITS, CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS DOLLARS
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[BILL-TO-NO]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T
    GROUP BY c.NAME, o.[BILL-TO-NO]
    ORDER BY DOLLARS DESC
END
GO

-- One row per cancel day; @Status is a LIKE pattern ('%' for all, 'A%' for one status).
CREATE PROCEDURE dbo.GETTODAYCALENDAR @FromDate datetime, @ToDate datetime, @Status varchar(10) = '%'
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT SUBSTRING(o.[CANCEL-DATE], 1, 4) + '-' + SUBSTRING(o.[CANCEL-DATE], 5, 2) + '-' + SUBSTRING(o.[CANCEL-DATE], 7, 2) AS CANCEL,
           SUM(l.[ORIG-QTY]) AS UNITS, CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS DOLLARS
    FROM dbo.AMS2_ORDERS o INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T AND l.STATUS LIKE @Status
    GROUP BY o.[CANCEL-DATE] ORDER BY o.[CANCEL-DATE]
END
GO

CREATE PROCEDURE dbo.GetTodayCustomers @FromDate datetime, @ToDate datetime
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT o.[BILL-TO-NO] AS CorpID, c.NAME, o.[ORDER-NO] AS OrderID, o.STATUS, SUM(l.[ORIG-QTY]) AS UNITS,
           CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS DOLLARS,
           SUBSTRING(o.[START-DATE], 1, 4) + '-' + SUBSTRING(o.[START-DATE], 5, 2) + '-' + SUBSTRING(o.[START-DATE], 7, 2) AS START,
           SUBSTRING(o.[CANCEL-DATE], 1, 4) + '-' + SUBSTRING(o.[CANCEL-DATE], 5, 2) + '-' + SUBSTRING(o.[CANCEL-DATE], 7, 2) AS CANCEL
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[BILL-TO-NO]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T
    GROUP BY o.[BILL-TO-NO], c.NAME, o.[ORDER-NO], o.STATUS, o.[START-DATE], o.[CANCEL-DATE]
    ORDER BY o.[CANCEL-DATE]
END
GO

CREATE PROCEDURE dbo.GETAINQ3ORDERS @FromDate datetime, @ToDate datetime
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT o.[ORDER-NO] AS OrderID, c.NAME, o.PO, o.DEPT, o.PRIORITY AS Priority, o.[SPEC-INST] AS [Special Instuctions],
           o.TERMS, SUBSTRING(o.[CANCEL-DATE], 1, 6) AS YEARMONTH,
           CAST(o.[CANCEL-DATE] AS datetime) AS [Completion Date],
           o.STATUS, o.[BILL-TO-NO] AS CorpID
    FROM dbo.AMS2_ORDERS o LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[BILL-TO-NO]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T
    ORDER BY o.[ORDER-NO]
END
GO

-- By position: 5 size scale, 6-17 the quantities of sizes 1-12.
CREATE PROCEDURE dbo.GETAINQ3DETAIL @FromDate datetime, @ToDate datetime
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @F char(8), @T char(8)
    SET @F = CONVERT(char(8), @FromDate, 112)
    SET @T = CONVERT(char(8), @ToDate, 112)
    SELECT l.[ORDER-NO] AS OrderID, SUBSTRING(o.[CANCEL-DATE], 1, 6) AS YEARMONTH, l.[ORIG-QTY] AS Units,
           CAST(l.[ORIG-QTY] * l.PRICE AS money) / 100 AS DOLLARS, l.[STYLE/CLR] AS STYLE, s.[SIZE-SCALE] AS [SIZE SCALE],
           l.Q1 AS S1, l.Q2 AS S2, l.Q3 AS S3, l.Q4 AS S4, l.Q5 AS S5, l.Q6 AS S6,
           l.Q7 AS S7, l.Q8 AS S8, l.Q9 AS S9, l.Q10 AS S10, l.Q11 AS S11, l.Q12 AS S12,
           l.[INVOICE-NO] AS Invoice, l.[PT-NO] AS [Pick Ticket], o.[SHIP-VIA] AS [Ship Via], l.STATUS
    FROM dbo.AMS2_LINES l
    INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = l.[STYLE/CLR]
    WHERE o.[CANCEL-DATE] BETWEEN @F AND @T
    ORDER BY l.[ORDER-NO], l.[LINE-NO]
END
GO

-- ================================================================ Today's WIP (UCTodayWIP)

CREATE PROCEDURE dbo.GetYearsWIP
AS
BEGIN
    SET NOCOUNT ON
    SELECT DISTINCT SUBSTRING([COMPL-DATE], 1, 4) AS [YEAR] FROM dbo.AMS2_WIP ORDER BY [YEAR]
END
GO

-- @YearMonth is yyyyMM; units and cost by status: the open cuts (A, B, C) and the receipts
-- (blank first quality, D, S, I, L) of the month, from the day views above.
CREATE PROCEDURE dbo.GetTodayWip @YearMonth varchar(6)
AS
BEGIN
    SET NOCOUNT ON
    SELECT STATUS, SUM(UNITS) AS UNITS, SUM(COST) AS COST, YEARMONTH
    FROM dbo.[TODAY DAY WIP OPEN] WHERE YEARMONTH = @YearMonth
    GROUP BY STATUS, YEARMONTH
    UNION ALL
    SELECT STATUS, SUM(UNITS) AS UNITS, SUM(COST) AS COST, YEARMONTH
    FROM dbo.[TODAY DAY WIP DELIVERED] WHERE YEARMONTH = @YearMonth
    GROUP BY STATUS, YEARMONTH
    ORDER BY STATUS
END
GO

-- ================================================================ screens

-- A6150 material screen: one material/color at one location, with the literals of its codes.
CREATE PROCEDURE dbo.GetA6150F01 @House char(2), @FabricClr char(12), @Location char(2)
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(f.[FABRIC/CLR], 1, 8) AS Material, SUBSTRING(f.[FABRIC/CLR], 9, 4) AS Color, f.LOCATION AS Location,
           f.WIDTH AS Width, f.[FAB-UN-MEAS] AS UnitOfMeasure, CAST(f.[CONV-FACTOR] AS decimal(18,2)) / 100 AS ConversionFactor,
           f.[LEAD-TIME] AS LeadTime, CAST(f.[STD-COST] AS decimal(18,2)) / 100 AS StandardCost,
           CAST(f.[FAB-COST] AS decimal(18,2)) / 100 AS ActualCost, f.STATUS AS Status, ts.[LITERAL] AS StatusLit,
           d.[LITERAL] AS LongDescription, f.[FAB-DESCR] AS Description, f.PATTERN AS Pattern, f.[MILL-NO] AS Vendor,
           v.NAME AS VendorName, tl.[LITERAL] AS LocationLit, f.ORIGIN AS Origin, tor.[LITERAL] AS OriginLit,
           CAST(f.[FAB-ACT-INVEN] AS varchar(11)) AS Inventory, f.SEASON AS Season, tse.[LITERAL] AS SeasonLit,
           CAST(f.[PO-PURCH-TOTAL] AS varchar(11)) AS OpenPO, f.DIVISION AS Division, tdi.[LITERAL] AS DivisionLit,
           CAST(f.[FAB-RECD] AS varchar(11)) AS Receipts, f.[FAB-TYPE] AS [Type], tty.[LITERAL] AS TypeLit,
           CAST(f.[FAB-ISSUED] AS varchar(11)) AS IssuedYDS, f.[GROUP] AS [Group], tgr.[LITERAL] AS GroupLit,
           CAST(f.[FAB-CUT] AS varchar(11)) AS ActualCUT, f.CONTENT AS Content, tco.[LITERAL] AS ContentLit,
           CAST(f.[FAB-TRAN-IN] AS varchar(11)) AS TranferedIn, f.CARE AS Care, tca.[LITERAL] AS CareLit,
           CAST(f.[FAB-TRAN-OUT] AS varchar(11)) AS TransferedOut, f.[FLAME-RES] AS FlameRes,
           f.[VENDOR-ITEM] AS VendorItem, f.HOUSE AS House, f.[RECORD-LOC] AS RecordLoc
    FROM dbo.AMS2_FAB f
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = f.[MILL-NO] AND v.[VENDOR-TYPE] = 'M'
    LEFT JOIN dbo.AMS2_TABLE d ON d.[TABLE-NO] = '86' AND SUBSTRING(d.[TABLE-KEY], 3, 12) = f.[FABRIC/CLR]
    LEFT JOIN dbo.AMS2_TABLE ts ON ts.[TABLE-NO] = 'FS' AND SUBSTRING(ts.[TABLE-KEY], 3, 2) = f.STATUS
    LEFT JOIN dbo.AMS2_TABLE tl ON tl.[TABLE-NO] = '26' AND SUBSTRING(tl.[TABLE-KEY], 3, 2) = f.LOCATION
    LEFT JOIN dbo.AMS2_TABLE tor ON tor.[TABLE-NO] = 'FO' AND SUBSTRING(tor.[TABLE-KEY], 3, 2) = f.ORIGIN
    LEFT JOIN dbo.AMS2_TABLE tse ON tse.[TABLE-NO] = '96' AND SUBSTRING(tse.[TABLE-KEY], 3, 2) = f.SEASON
    LEFT JOIN dbo.AMS2_TABLE tdi ON tdi.[TABLE-NO] = '95' AND SUBSTRING(tdi.[TABLE-KEY], 3, 2) = f.DIVISION
    LEFT JOIN dbo.AMS2_TABLE tty ON tty.[TABLE-NO] = 'FT' AND SUBSTRING(tty.[TABLE-KEY], 3, 2) = f.[FAB-TYPE]
    LEFT JOIN dbo.AMS2_TABLE tgr ON tgr.[TABLE-NO] = '25' AND SUBSTRING(tgr.[TABLE-KEY], 3, 2) = f.[GROUP]
    LEFT JOIN dbo.AMS2_TABLE tco ON tco.[TABLE-NO] = '98' AND SUBSTRING(tco.[TABLE-KEY], 3, 2) = f.CONTENT
    LEFT JOIN dbo.AMS2_TABLE tca ON tca.[TABLE-NO] = 'FW' AND SUBSTRING(tca.[TABLE-KEY], 3, 2) = f.CARE
    WHERE f.[FABRIC/CLR] = @FabricClr AND (f.LOCATION = @Location OR @Location = '  ' OR @Location = '')
END
GO

-- A6150's added material: @SC_RECORD_LOC is the host FAB row's record location; its table-86 row took the next one.
CREATE PROCEDURE dbo.PutA6150F01 @SC_HOUSE char(2), @SC_FABRIC char(8), @SC_CLR char(4), @SC_LOCATION char(2),
    @SC_WIDTH char(2), @SC_UM char(2), @SC_CONV_FACT decimal(18,2), @SC_LEAD_TIME char(2), @SC_STD_COST money,
    @SC_ACT_COST money, @SC_STATUS char(2), @SC_LONG_DESCR char(30), @SC_DESCR char(8), @SC_PATTERN char(8),
    @SC_VENDOR char(6), @SC_ORIGIN char(2), @SC_SEASON char(2), @SC_DIVISION char(2), @SC_TYPE char(2),
    @SC_GROUP char(2), @SC_CONTENT char(2), @SC_CARE char(2), @SC_FLAME_RES char(2), @SC_VENDOR_ITEM char(16),
    @SC_RECORD_LOC bigint
AS
BEGIN
    SET NOCOUNT ON
    INSERT INTO dbo.AMS2_FAB (HOUSE, [FABRIC/CLR], [FAB-DESCR], [MILL-NO], PATTERN, [FAB-UN-MEAS], [FAB-COST], [FAB-SOLD],
        [FAB-CUT], [FAB-RECD], [FAB-PURCH], [FAB-TREND_1], [FAB-TREND_2], [FAB-TREND_3], [FAB-TREND_4], [FAB-PLAN], [GROUP],
        LOCATION, FABRIC, SEASON, [LEAD-TIME], [FAB-OP-INVEN], [FAB-ACT-INVEN], [CONV-FACTOR], [PO-PURCH-TOTAL],
        [RESTART-FLAG], [STD-COST], DIVISION, [FAB-TYPE], STATUS, [DAMAGED-GOODS], WIDTH, CONTENT, ORIGIN, CARE,
        [FLAME-RES], [FAB-ISSUED], [VENDOR-ITEM], [FAB-TRAN-IN], [FAB-TRAN-OUT], FILLER20, [RECORD-LOC])
    VALUES (@SC_HOUSE, @SC_FABRIC + @SC_CLR, @SC_DESCR, @SC_VENDOR, @SC_PATTERN, @SC_UM, CAST(@SC_ACT_COST * 100 AS int),
        0, 0, 0, 0, 0, 0, 0, 0, 0, @SC_GROUP, @SC_LOCATION, @SC_FABRIC, @SC_SEASON, @SC_LEAD_TIME, 0, 0,
        CAST(@SC_CONV_FACT * 100 AS int), 0, '', CAST(@SC_STD_COST * 100 AS int), @SC_DIVISION, @SC_TYPE, @SC_STATUS, 0,
        @SC_WIDTH, @SC_CONTENT, @SC_ORIGIN, @SC_CARE, @SC_FLAME_RES, 0, @SC_VENDOR_ITEM, 0, 0, '', @SC_RECORD_LOC)
    IF NOT EXISTS (SELECT * FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = '86' AND [TABLE-KEY] = '86' + @SC_FABRIC + @SC_CLR)
        INSERT INTO dbo.AMS2_TABLE (HOUSE, [TABLE-NO], [TABLE-KEY], [LITERAL], [RECORD-LOC])
        VALUES (@SC_HOUSE, '86', '86' + @SC_FABRIC + @SC_CLR, @SC_LONG_DESCR, @SC_RECORD_LOC + 1)
END
GO

CREATE PROCEDURE dbo.UpdateA6150F01 @SC_HOUSE char(2), @SC_FABRIC char(8), @SC_CLR char(4), @SC_LOCATION char(2),
    @SC_WIDTH char(2), @SC_UM char(2), @SC_CONV_FACT decimal(18,2), @SC_LEAD_TIME char(2), @SC_STD_COST money,
    @SC_ACT_COST money, @SC_STATUS char(2), @SC_LONG_DESCR char(30), @SC_DESCR char(8), @SC_PATTERN char(8),
    @SC_VENDOR char(6), @SC_ORIGIN char(2), @SC_SEASON char(2), @SC_DIVISION char(2), @SC_TYPE char(2),
    @SC_GROUP char(2), @SC_CONTENT char(2), @SC_CARE char(2), @SC_FLAME_RES char(2), @SC_VENDOR_ITEM char(16),
    @SC_RECORD_LOC bigint
AS
BEGIN
    SET NOCOUNT ON
    UPDATE dbo.AMS2_FAB SET HOUSE = @SC_HOUSE, [FABRIC/CLR] = @SC_FABRIC + @SC_CLR, [FAB-DESCR] = @SC_DESCR,
        [MILL-NO] = @SC_VENDOR, PATTERN = @SC_PATTERN, [FAB-UN-MEAS] = @SC_UM, [FAB-COST] = CAST(@SC_ACT_COST * 100 AS int),
        [GROUP] = @SC_GROUP, LOCATION = @SC_LOCATION, FABRIC = @SC_FABRIC, SEASON = @SC_SEASON, [LEAD-TIME] = @SC_LEAD_TIME,
        [CONV-FACTOR] = CAST(@SC_CONV_FACT * 100 AS int), [STD-COST] = CAST(@SC_STD_COST * 100 AS int),
        DIVISION = @SC_DIVISION, [FAB-TYPE] = @SC_TYPE, STATUS = @SC_STATUS, WIDTH = @SC_WIDTH, CONTENT = @SC_CONTENT,
        ORIGIN = @SC_ORIGIN, CARE = @SC_CARE, [FLAME-RES] = @SC_FLAME_RES, [VENDOR-ITEM] = @SC_VENDOR_ITEM
    WHERE [RECORD-LOC] = @SC_RECORD_LOC
    UPDATE dbo.AMS2_TABLE SET [LITERAL] = @SC_LONG_DESCR WHERE [TABLE-NO] = '86' AND [TABLE-KEY] = '86' + @SC_FABRIC + @SC_CLR
END
GO

CREATE PROCEDURE dbo.DeleteA6150F01 @House char(2), @Fabric char(8), @Color char(4), @Location char(2), @RecordLoc bigint
AS
BEGIN
    SET NOCOUNT ON
    DELETE FROM dbo.AMS2_FAB WHERE [RECORD-LOC] = @RecordLoc
    IF NOT EXISTS (SELECT * FROM dbo.AMS2_FAB WHERE [FABRIC/CLR] = @Fabric + @Color)
        DELETE FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = '86' AND [TABLE-KEY] = '86' + @Fabric + @Color
END
GO

-- A1100 product screen (StyleInfoDataSet.ShowStyleInfo, 115 columns): the style row, the literals
-- of its codes, notes and pictures, its size names, open cuts (WIP1-12) and open orders (O1-12).
CREATE PROCEDURE dbo.ShowStyleInfo @StyleClr char(12)
AS
BEGIN
    SET NOCOUNT ON
    SELECT s.HOUSE, s.[STYLE/CLR], s.TP, s.[DESCR-1], s.[DESCR-2], s.[LONG-DESCR], s.[NRMA-COLOR], s.SEASON,
           tse.[LITERAL] AS SeasonName, s.DIVISION, tdi.[LITERAL] AS DivisionName, s.[COOR-GRP],
           CAST(s.[PRICE-1] AS decimal(12,2)) / 100 AS Price, CAST(s.[COST-ACTUAL] AS decimal(12,2)) / 100 AS Cost,
           s.[PROJ-SALES], s.CATEGORY, s.INV1, s.INV2, s.INV3, s.INV4, s.INV5, s.INV6, s.INV7, s.INV8, s.INV9,
           s.INV10, s.INV11, s.INV12, s.[CURR-ORDERS], s.[GROUP], tgr.[LITERAL] AS GroupName, s.[CURR-CUTS],
           s.[COST-ACTUAL], s.STATUS, s.STYLE, s.[PLAN-CUT], s.[SIZE-SCALE], s.[PRICE-1], s.[LABOR-COST],
           s.[PROJ-SCALE], s.[PROJ-UNITS], s.[HOLD-FROM-ALLOC], s.[OUT-OF-STOCK], s.[VALID-SIZES], s.[KEY-SIZES],
           s.[NEXT-DATE-AVAIL], CAST(s.WEIGHT AS decimal(12,2)) / 100 AS Weight, s.[COMM-RATE], s.[ACCUM-CUTS],
           s.[ACCUM-ORDS], s.[INV-QTY], s.[RESTART-FLAG], s.CODE, s.[ORIG-QTY], s.[CONTR-NO], s.[OVERSELL-PCT],
           s.[LEAD-TIME], s.[IMPORT-FLAG], s.[STYLE-GRP], s.[COMM-CODE], s.[WIP-TRACK-FLAG], s.[ACCUM-RCTS],
           s.[SPEC-PRICE], s.[FAB-COST], s.[CURR-SHIPPED], s.RETURNS, s.FILLER20, s.[RECORD-LOC],
           n.SKETCH, n.PICTURE, n.NOTES, ISNULL(o.Units, 0) AS Units, ISNULL(o.DOLLARS, 0) AS DOLLARS,
           z.S1 AS [Size 1], z.S2 AS [Size 2], z.S3 AS [Size 3], z.S4 AS [Size 4], z.S5 AS [Size 5],
           z.S6 AS [Size 6], z.S7 AS [Size 7], z.S8 AS [Size 8], z.S9 AS [Size 9], z.S10 AS [Size 10],
           z.S11 AS [Size 11], z.S12 AS [Size 12], z.SIZES, ISNULL(w.TotalWIP, 0) AS TotalWIP,
           (SELECT MIN(x.[FABRIC/CLR]) FROM dbo.AMS2_XREF x WHERE x.[STYLE/CLR] = s.[STYLE/CLR]) AS MaterialSelf,
           SUBSTRING(s.[STYLE/CLR], 9, 4) AS COLOR, c.DESCRIPTION AS ColorDescription,
           ISNULL(w.WIP1, 0) AS WIP1, ISNULL(w.WIP2, 0) AS WIP2, ISNULL(w.WIP3, 0) AS WIP3, ISNULL(w.WIP4, 0) AS WIP4,
           ISNULL(w.WIP5, 0) AS WIP5, ISNULL(w.WIP6, 0) AS WIP6, ISNULL(w.WIP7, 0) AS WIP7, ISNULL(w.WIP8, 0) AS WIP8,
           ISNULL(w.WIP9, 0) AS WIP9, ISNULL(w.WIP10, 0) AS WIP10, ISNULL(w.WIP11, 0) AS WIP11, ISNULL(w.WIP12, 0) AS WIP12,
           ISNULL(o.O1, 0) AS O1, ISNULL(o.O2, 0) AS O2, ISNULL(o.O3, 0) AS O3, ISNULL(o.O4, 0) AS O4,
           ISNULL(o.O5, 0) AS O5, ISNULL(o.O6, 0) AS O6, ISNULL(o.O7, 0) AS O7, ISNULL(o.O8, 0) AS O8,
           ISNULL(o.O9, 0) AS O9, ISNULL(o.O10, 0) AS O10, ISNULL(o.O11, 0) AS O11, ISNULL(o.O12, 0) AS O12,
           ISNULL(o.TotalOrders, 0) AS TotalOrders
    FROM dbo.AMS2_STYLES s
    LEFT JOIN dbo.AMS2_STYLES_NET n ON n.[STYLE/CLR] = s.[STYLE/CLR]
    LEFT JOIN dbo.AMS2_SIZES z ON z.[SIZE SCALE] = s.[SIZE-SCALE]
    LEFT JOIN dbo.STYLE_OPEN_WIP w ON w.[STYLE/CLR] = s.[STYLE/CLR]
    LEFT JOIN dbo.STYLE_OPEN_ORDERS o ON o.[STYLE/CLR] = s.[STYLE/CLR]
    LEFT JOIN dbo.EDI_NRMA_COLORS c ON c.[COLOR-CODE] = SUBSTRING(s.[STYLE/CLR], 9, 4)
    LEFT JOIN dbo.AMS2_TABLE tse ON tse.[TABLE-NO] = '96' AND SUBSTRING(tse.[TABLE-KEY], 3, 2) = s.SEASON
    LEFT JOIN dbo.AMS2_TABLE tdi ON tdi.[TABLE-NO] = '95' AND SUBSTRING(tdi.[TABLE-KEY], 3, 2) = s.DIVISION
    LEFT JOIN dbo.AMS2_TABLE tgr ON tgr.[TABLE-NO] = '25' AND SUBSTRING(tgr.[TABLE-KEY], 3, 2) = s.[GROUP]
    WHERE s.[STYLE/CLR] = @StyleClr
END
GO

-- TELRENOR A6910 business contact of one account (vendors live in PUB); HP dates yyyyMMdd
-- become datetime, blank or zero dates NULL.
CREATE PROCEDURE dbo.GetA6910F01 @AccountNo varchar(6)
AS
BEGIN
    SET NOCOUNT ON
    SELECT [ACCOUNT-NO] AS AccountNo, [VENDOR-TYPE] AS VendorType, [FACTOR-NO] AS FactorNo, NAME AS Name,
           [ADDRESS-1] AS Address1, [ADDRESS-2] AS Address2, CITY AS City, STATE AS State, [ZIP-CODE] AS ZipCode,
           COUNTRY AS Country, [CONTACT-NAME] AS ContactName, TELEPHONE AS Telephone, MOBIL AS Mobil, FAX AS Fax,
           [GARMENT-REG] AS GarmentReg,
           CASE WHEN [GR-EXP-DATE] > '19000101' THEN CONVERT(datetime, SUBSTRING([GR-EXP-DATE], 1, 4) + '-' +
                SUBSTRING([GR-EXP-DATE], 5, 2) + '-' + SUBSTRING([GR-EXP-DATE], 7, 2), 120) END AS GrExpDate,
           [PROCESS-CODE] AS ProcessCode,
           CASE WHEN [DATE-LAST-ORDER] > '19000101' THEN CONVERT(datetime, SUBSTRING([DATE-LAST-ORDER], 1, 4) + '-' +
                SUBSTRING([DATE-LAST-ORDER], 5, 2) + '-' + SUBSTRING([DATE-LAST-ORDER], 7, 2), 120) END AS DateLastOrder,
           STATUS AS Status, NOTES AS Notes, [REGULAR-TERMS] AS RegularTerms,
           CASE WHEN [DATE-CREATED] > '19000101' THEN CONVERT(datetime, SUBSTRING([DATE-CREATED], 1, 4) + '-' +
                SUBSTRING([DATE-CREATED], 5, 2) + '-' + SUBSTRING([DATE-CREATED], 7, 2), 120) END AS DateCreated,
           CASE WHEN [DATE-LAST-CHANGD] > '19000101' THEN CONVERT(datetime, SUBSTRING([DATE-LAST-CHANGD], 1, 4) + '-' +
                SUBSTRING([DATE-LAST-CHANGD], 5, 2) + '-' + SUBSTRING([DATE-LAST-CHANGD], 7, 2), 120) END AS DateLastChanged,
           [WORKERS-COMP-NO] AS WorkersCompNumber, [POLICY-NO] AS PolicyNo,
           CASE WHEN [POLICY-EXP-DATE] > '19000101' THEN CONVERT(datetime, SUBSTRING([POLICY-EXP-DATE], 1, 4) + '-' +
                SUBSTRING([POLICY-EXP-DATE], 5, 2) + '-' + SUBSTRING([POLICY-EXP-DATE], 7, 2), 120) END AS PolicyExpDate,
           EMAIL AS Email, WEBSITE AS Website, FILLER20 AS Filler20, [RECORD-LOC] AS RecordLoc
    FROM PUB.dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @AccountNo
    ORDER BY [VENDOR-TYPE]
END
GO

-- UCA6170 Material Inventory: header (one row per material/color), detail (per location),
-- detail2 (quality control of the lots).
CREATE PROCEDURE dbo.GetA6170Header
AS
BEGIN
    SET NOCOUNT ON
    SELECT f.[FABRIC/CLR], n.PICTURE AS Picture, SUBSTRING(f.[FABRIC/CLR], 1, 8) AS [Material ID], f.[FAB-DESCR] AS [Description],
           f.PATTERN AS Pattern, SUBSTRING(f.[FABRIC/CLR], 9, 4) AS Color, f.[MILL-NO] AS [Supplier ID],
           d.[LITERAL] AS [Long Description], d.[LITERAL] AS [Color Description], v.NAME AS Supplier, f.SEASON AS Season,
           f.DIVISION AS Division, f.[GROUP] AS [Group], f.CONTENT AS [Content ID], f.ORIGIN AS [Origin ID],
           f.[FAB-TYPE] AS [Type], tco.[LITERAL] AS [Content Description], tor.[LITERAL] AS [Origin Description],
           CAST(f.[FAB-COST] AS money) / 100 AS Price, f.STATUS AS Status, f.[FAB-UN-MEAS] AS [Unit Of Measure],
           f.WIDTH AS Width, f.[LEAD-TIME] AS [Lead Time], f.[FAB-PURCH] AS Purchased, f.[FAB-RECD] AS Recieved,
           f.[FAB-CUT] AS Cut
    FROM dbo.AMS2_FAB f
    LEFT JOIN dbo.AMS2_FAB_NET n ON n.FABRIC_CLR = f.[FABRIC/CLR]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = f.[MILL-NO] AND v.[VENDOR-TYPE] = 'M'
    LEFT JOIN dbo.AMS2_TABLE d ON d.[TABLE-NO] = '86' AND SUBSTRING(d.[TABLE-KEY], 3, 12) = f.[FABRIC/CLR]
    LEFT JOIN dbo.AMS2_TABLE tor ON tor.[TABLE-NO] = 'FO' AND SUBSTRING(tor.[TABLE-KEY], 3, 2) = f.ORIGIN
    LEFT JOIN dbo.AMS2_TABLE tco ON tco.[TABLE-NO] = '98' AND SUBSTRING(tco.[TABLE-KEY], 3, 2) = f.CONTENT
    ORDER BY f.[FABRIC/CLR]
END
GO

CREATE PROCEDURE dbo.GetA6170Detail
AS
BEGIN
    SET NOCOUNT ON
    SELECT l.[FABRIC/CLR], l.LOCATION AS Location, COUNT(l.[LOT-NO]) AS Lots,
           CAST(SUM(l.[YDS-RECD]) AS decimal(12,2)) / 100 AS [Recieved Yards],
           CAST(SUM(l.[YDS-USED]) AS decimal(12,2)) / 100 AS [Used Yards],
           CAST(SUM(l.[YDS-RECD] - l.[YDS-USED]) AS decimal(12,2)) / 100 AS Available
    FROM dbo.AMS2_LOTS l GROUP BY l.[FABRIC/CLR], l.LOCATION ORDER BY l.[FABRIC/CLR], l.LOCATION
END
GO

CREATE PROCEDURE dbo.GetA6170Detail2 @FabricClr varchar(12) = ''
AS
BEGIN
    SET NOCOUNT ON
    SELECT l.[FABRIC/CLR], l.LOCATION AS Location, SUBSTRING(l.[FABRIC/CLR], 1, 8) AS [Material ID], l.[LOT-NO] AS Lot,
           l.WEIGHT AS Weight, CAST(l.[CUTABLE-WIDTH] AS decimal(9,2)) / 100 AS [Cutable Width],
           CAST(l.[SHRINK-WIDTH] AS decimal(9,2)) / 100 AS [Shrinkage Width],
           CAST(l.[SHRINK-LENGTH] AS decimal(9,2)) / 100 AS [Shrinkage Length],
           CAST(l.TORQUE AS decimal(9,2)) / 100 AS [Torque %]
    FROM dbo.AMS2_LOTS l
    WHERE @FabricClr = '' OR l.[FABRIC/CLR] = @FabricClr
    ORDER BY l.[FABRIC/CLR], l.LOCATION, l.[LOT-NO]
END
GO

-- ================================================================ starting rows (a few samples)

INSERT INTO dbo.AMS2_OPTIONS VALUES (1896, 0, 'UPC LEAD-TIME AS DESCRIPTION', 1)
INSERT INTO dbo.AMS2_OPTIONS VALUES (1897, 0, 'UPC PROJ-SCALE AS DESCRIPTION', 2)
INSERT INTO dbo.AMS2_OPTIONS VALUES (1898, 0, 'UPC COOR-GRP AS DESCRIPTION', 3)
INSERT INTO dbo.AMS2_OPTIONS VALUES (1899, 0, 'UPC GROUP AS DESCRIPTION', 4)
INSERT INTO dbo.AMS2_OPTIONS VALUES (1900, 0, 'UPC CATEGORY AS DESCRIPTION', 5)
INSERT INTO dbo.AMS2_OPTIONS VALUES (1901, 0, 'UPC DIVISION AS DESCRIPTION', 6)
INSERT INTO dbo.AMS2_OPTIONS VALUES (2175, 0, 'NO VENDOR CODE TABLES', 7)
INSERT INTO dbo.AMS2_OPTIONS VALUES (2213, 0, 'I3080 SECOND SCREEN', 8)
INSERT INTO dbo.AMS2_OPTIONS VALUES (2217, 0, 'UPC ITEM-DESCR', 9)
GO

INSERT INTO dbo.[AMS2_RECORD-LOC] VALUES ('00', 5000)
GO

INSERT INTO dbo.AMS2_TABLE VALUES ('61', '03', '0301', 'NET 30    0000003000', 101)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '03', '0302', 'NET 60    0000006000', 102)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '26', '2601', 'MAIN WAREHOUSE', 103)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '26', '2602', 'CUTTING ROOM', 104)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'FS', 'FSA ', 'ACTIVE', 105)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'FS', 'FSI ', 'INACTIVE', 106)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'FO', 'FOUS', 'UNITED STATES', 107)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'FO', 'FOCN', 'CHINA', 108)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '96', '9624', 'FALL 2024', 109)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '95', '9501', 'WOMENS', 110)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '95', '9502', 'MENS', 111)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'FT', 'FTKN', 'KNIT', 112)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'FT', 'FTWV', 'WOVEN', 113)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '25', '2501', 'TOPS', 114)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '25', '2502', 'BOTTOMS', 115)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '98', '9801', '100% COTTON', 116)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '98', '9802', '65/35 POLY COTTON', 117)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'FW', 'FW01', 'MACHINE WASH COLD', 118)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'PL', 'PLSW', 'SEWING', 119)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'PL', 'PLPR', 'PRESSING', 120)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'LC', 'LC01', 'SEW TOP', 121)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'WC', 'WC01', 'STONE WASH', 122)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'MI', 'MI000001', 'LAY FACE UP', 123)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '12', '12C00200', 'SEW RIGHT CONTRACTORS', 127)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '12', '12C00210', 'PRESS AND FOLD SA', 128)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '34', '34M00100', 'TEXTILE MILLS INC', 129)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '34', '34M00110', 'KNIT FABRICS LTD', 130)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', 'ED', 'EDSC61', 'EXAMPLE APPAREL', 124)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '86', '86JERSEY01BLK ', 'COTTON JERSEY BLACK', 125)
INSERT INTO dbo.AMS2_TABLE VALUES ('61', '86', '86TWILL200NAVY', 'COTTON TWILL NAVY', 126)
GO

INSERT INTO dbo.AMS2_SIZES VALUES ('01', 'XS  S   M   L   XL  XXL                         ',
    'XS', 'S', 'M', 'L', 'XL', 'XXL', '', '', '', '', '', '')
INSERT INTO dbo.AMS2_SIZES VALUES ('02', '28  30  32  34  36  38  40                      ',
    '28', '30', '32', '34', '36', '38', '40', '', '', '', '', '')
GO

INSERT INTO dbo.AMS2_FAB VALUES ('61', 'JERSEY01BLK ', 'JERSEY', 'M00100', 'PLAIN', 'YD', 325, 0, 1200, 5000, 6000,
    0, 0, 0, 0, 0, '01', '01', 'JERSEY01', '24', '30', 0, 3800, 100, 1000, '', 300, '01', 'KN', 'A ', 0, '60',
    '01', 'US', '01', 'NO', 1200, 'MILL-J01', 0, 0, '', 3001)
INSERT INTO dbo.AMS2_FAB VALUES ('61', 'TWILL200NAVY', 'TWILL', 'M00110', 'TWILL', 'YD', 450, 0, 800, 3000, 4000,
    0, 0, 0, 0, 0, '02', '01', 'TWILL200', '24', '45', 0, 2200, 100, 1000, '', 425, '02', 'WV', 'A ', 0, '58',
    '02', 'CN', '01', 'NO', 800, 'MILL-T200', 0, 0, '', 3002)
GO

INSERT INTO dbo.AMS2_LOTS VALUES ('JERSEY01BLK ', '01', 'L0001', '10001', 180, 5800, 300, 450, 200, 250000, 120000, '20261010', 3101)
INSERT INTO dbo.AMS2_LOTS VALUES ('JERSEY01BLK ', '02', 'L0002', '', 182, 5850, 280, 400, 150, 250000, 0, '20261020', 3102)
INSERT INTO dbo.AMS2_LOTS VALUES ('TWILL200NAVY', '01', 'L0003', '10002', 240, 5600, 150, 300, 100, 300000, 80000, '20261025', 3103)
GO

INSERT INTO dbo.AMS2_PO VALUES ('500001', 'JERSEY01BLK ', 'M00100', '000000100001', '20261001', '20261110', 6000, 5000, 'R00001', '20261010', 'O ', 3201)
INSERT INTO dbo.AMS2_PO VALUES ('500002', 'TWILL200NAVY', 'M00110', '000000100002', '20261005', '20261120', 4000, 3000, 'R00002', '20261025', 'O ', 3202)
GO

INSERT INTO dbo.AMS2_STYLES VALUES ('61', '102T    ASH ', '01', 'TEE', 'CREW', 'CREW NECK TEE ASH', '020', '24', '01',
    '01', 1000, 'KT', 10, 40, 80, 90, 70, 50, 0, 0, 0, 0, 0, 0, 300, '01', 240, 550, 'A ', '102T', 500, '01', 1200, 150,
    '01', 1000, 'N', 'N', 'YYYYYY', 'NNYYNN', '20261220', 8, 500, 1200, 1500, 340, 0, 'A ', 1500, 'C00200', 10, '30',
    'N', 'KN', '01', 'Y', 1000, 0, 325, 1100, 5, '', 3301)
INSERT INTO dbo.AMS2_STYLES VALUES ('61', '205P    NAVY', '01', 'PANT', 'CHINO', 'CHINO PANT NAVY', '410', '24', '02',
    '02', 800, 'PT', 10, 20, 30, 30, 30, 20, 10, 0, 0, 0, 0, 0, 720, '02', 900, 1500, 'A ', '205P', 900, '02', 3500, 400,
    '02', 800, 'N', 'N', 'YYYYYYY', 'NNYYYNN', '20261215', 20, 450, 900, 720, 150, 0, 'A ', 720, 'C00210', 5, '45',
    'N', 'WV', '02', 'Y', 300, 0, 900, 60, 0, '', 3302)
GO

INSERT INTO dbo.AMS2_STYLES_NET VALUES ('102T    ASH ', 'Crew neck, rib collar.', NULL, NULL)
INSERT INTO dbo.AMS2_STYLES_NET VALUES ('205P    NAVY', 'Flat front chino.', NULL, NULL)
GO

INSERT INTO dbo.AMS2_XREF VALUES ('102T    ASH ', 'JERSEY01BLK ', '01', 125, 325, 'TEXTILE MILLS INC', 3401)
INSERT INTO dbo.AMS2_XREF VALUES ('205P    NAVY', 'TWILL200NAVY', '02', 180, 450, 'KNIT FABRICS LTD', 3402)
GO

INSERT INTO dbo.AMS2_SLSM VALUES ('0001', 'PAT SELLER', 'NORTHEAST', '212-555-0190', 'pat@example.com', 500, 3501)
INSERT INTO dbo.AMS2_SLSM VALUES ('0002', 'LEE SELLER', 'SOUTHEAST', '305-555-0191', 'lee@example.com', 450, 3502)
GO

INSERT INTO dbo.AMS2_ORDERS VALUES ('000000100001', '100001', '100001', 'PO-7781', '310', '01', '0001', 'A', '01', 'R',
    '20261002', '20261201', '20261230', 'UPS', 'SHIP COMPLETE', 3601)
INSERT INTO dbo.AMS2_ORDERS VALUES ('000000100002', '100010', '100010', 'PO-1200', '12', '02', '0002', 'H', '02', 'R',
    '20261010', '20261215', '20261215', 'UPS', '', 3602)
INSERT INTO dbo.AMS2_ORDERS VALUES ('000000100003', '100002', '100001', 'PO-7790', '310', '01', '0001', 'A', '01', 'B',
    '20261015', '20261201', '20261231', 'FEDEX', 'BULK', 3603)
GO

INSERT INTO dbo.AMS2_LINES VALUES ('000000100001', '001', '102T    ASH ', 'A', 1200, 240, 0, 0, 0,
    20, 40, 80, 60, 30, 10, 0, 0, 0, 0, 0, 0, 'P00001', '20261120', '', '10001', 3701)
INSERT INTO dbo.AMS2_LINES VALUES ('000000100001', '002', '205P    NAVY', 'I', 3500, 120, 60, 0, 0,
    0, 20, 30, 30, 20, 10, 10, 0, 0, 0, 0, 0, 'P00002', '20261121', 'I00001', '', 3702)
INSERT INTO dbo.AMS2_LINES VALUES ('000000100002', '001', '102T    ASH ', 'H', 1200, 60, 0, 0, 0,
    0, 10, 20, 20, 10, 0, 0, 0, 0, 0, 0, 0, '', '', '', '', 3703)
INSERT INTO dbo.AMS2_LINES VALUES ('000000100003', '001', '205P    NAVY', 'A', 3200, 600, 0, 0, 0,
    0, 100, 150, 150, 100, 60, 40, 0, 0, 0, 0, 0, '', '', '', '10003', 3704)
GO

INSERT INTO dbo.AMS2_INVOICES VALUES ('I00001', 'I', '000000100001', '100001', '20261125', 60, 210000, '01', 3801)
INSERT INTO dbo.AMS2_INVOICES VALUES ('C00001', 'C', '000000100001', '100001', '20261130', 5, 17500, '01', 3802)
GO

INSERT INTO dbo.AMS2_RA VALUES ('RA0001', '100001', 'I00001', '20261128', 5, 17500, 'DAMAGED', 'O', 3901)
GO

INSERT INTO dbo.AMS2_WIP VALUES ('10001', '01', '102T    ASH ', '102T', 'REF-1', 'MK102T', 'C', 'C00200', 'JERSEY01BLK ', '01',
    125, 240, 20, 40, 80, 60, 30, 10, 0, 0, 0, 0, 0, 0, '20261101', '20261105', '20261108', '20261201', '20261205',
    'SW', 'C00210', 275, 'N', 4001)
INSERT INTO dbo.AMS2_WIP VALUES ('10002', '01', '205P    NAVY', '205P', 'REF-2', 'MK205P', 'B', 'C00210', 'TWILL200NAVY', '01',
    180, 300, 0, 40, 60, 80, 60, 40, 20, 0, 0, 0, 0, 0, '20261110', '20261112', '20261115', '20261210', '20261212',
    'PR', 'C00200', 650, 'N', 4002)
INSERT INTO dbo.AMS2_WIP VALUES ('10003', '01', '205P    NAVY', '205P', 'REF-3', '', 'C', 'C00200', 'TWILL200NAVY', '01',
    180, 600, 0, 100, 150, 150, 100, 60, 40, 0, 0, 0, 0, 0, '20261101', '20261103', '20261106', '20261220', '20261222',
    '', '', 900, 'Y', 4003)
GO

INSERT INTO dbo.AMS2_IMPORT VALUES ('10003', '01', 'MSKU1234567', 'EVER GIVEN', 'OC', 'BOL-99881', 'TR-100', 'LC-5500', 'N',
    'ENT-0001', 'LOT-9', 40, 'SHANGHAI', 'LONG BEACH', '20261215', '20261216', '20261217', '20261220', 'INV-3300',
    '20261201', 'RC0001', '20261221', '01', 0, 100, 150, 150, 100, 60, 40, 0, 0, 0, 0, 0, 4101)
GO

INSERT INTO dbo.AMS2_WIPREC VALUES ('10001', '102T    ASH ', ' ', '20261205', 20, 38, 78, 58, 30, 10, 0, 0, 0, 0, 0, 0, 4201)
INSERT INTO dbo.AMS2_WIPREC VALUES ('10001', '102T    ASH ', 'D', '20261205', 0, 2, 2, 2, 0, 0, 0, 0, 0, 0, 0, 0, 4202)
GO

INSERT INTO dbo.EDI_NA_XREF VALUES ('100001', '0123456780000', '08', 'BIG STORE', 4301)
INSERT INTO dbo.EDI_NRMA_COLORS VALUES ('ASH ', '020', 'ASH GREY', 4401)
INSERT INTO dbo.EDI_NRMA_COLORS VALUES ('NAVY', '410', 'NAVY BLUE', 4402)
INSERT INTO dbo.EDI_SIZE_XREF VALUES ('61', '01', '01', '03', '00003', 'MEDIUM', 4501)
INSERT INTO dbo.EDI_SIZE_XREF VALUES ('61', '02', '02', '03', '00032', '32', 4502)
INSERT INTO dbo.EDI_BUYER_ITEMS VALUES ('100001', 'BS-TEE-ASH-M', '102T    ASH ', '03', 4601)
INSERT INTO dbo.EDI_UPC VALUES ('012345678905', '61', '102T    ASH ', '03', '020', '00003', 'N', 4701)
INSERT INTO dbo.EDI_UPC VALUES ('012345678912', '61', '205P    NAVY', '03', '410', '00032', 'A', 4702)
GO

INSERT INTO dbo.GL_DETAIL VALUES ('1100', 'ACCOUNTS RECEIVABLE', '202611', 'SJ', 2100.00, 0)
INSERT INTO dbo.GL_DETAIL VALUES ('4000', 'SALES', '202611', 'SJ', 0, 2100.00)
INSERT INTO dbo.GL_DETAIL VALUES ('1300', 'INVENTORY', '202611', 'PJ', 950.00, 0)
GO

INSERT INTO dbo.DALREREL_Import_Agreement VALUES ('61', 'Goods are shipped FOB port of origin. Payment by letter of credit.')
GO

-- ================================================================ Reports (UCMCP.MCP and VelveTec's Crystal reports)
-- One procedure per report: MCP runs Report<name> with the values it cuts from its ReportParameters;
-- the Reflection control's Documents tab runs ReportCostSheet, ReportCutTicket, ReportImportPO and
-- ReportReturnAuthorization (and GetFabricLots, GetFabricPOs, GetFabricReciepts, GetA5220).
-- Keys are compared without trailing blanks: a style/color key is 8 + 4 characters.

CREATE PROCEDURE dbo.ReportCostSheet @Style varchar(8), @Color varchar(4)
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(s.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(s.[STYLE/CLR], 9, 4) AS Color, s.[LONG-DESCR] AS [Description],
           SUBSTRING(x.[FABRIC/CLR], 1, 8) AS Material, SUBSTRING(x.[FABRIC/CLR], 9, 4) AS [Material Color],
           x.[MILL-NAME] AS Vendor, CAST(x.[QTY-PER-UNIT] AS decimal(9,2)) / 100 AS Yield,
           CAST(x.[UNIT-COST] AS money) / 100 AS [Unit Cost],
           CAST(x.[QTY-PER-UNIT] * x.[UNIT-COST] AS money) / 10000 AS [Material Cost],
           CAST(s.[LABOR-COST] AS money) / 100 AS [Labor Cost], CAST(s.[COST-ACTUAL] AS money) / 100 AS [Total Cost],
           CAST(s.[PRICE-1] AS money) / 100 AS Price
    FROM dbo.AMS2_STYLES s LEFT JOIN dbo.AMS2_XREF x ON x.[STYLE/CLR] = s.[STYLE/CLR]
    WHERE RTRIM(SUBSTRING(s.[STYLE/CLR], 1, 8)) = RTRIM(@Style) AND RTRIM(SUBSTRING(s.[STYLE/CLR], 9, 4)) = RTRIM(@Color)
    ORDER BY x.[FABRIC/CLR]
END
GO

CREATE PROCEDURE dbo.ReportOrderConfirmation @Order varchar(12)
AS
BEGIN
    SET NOCOUNT ON
    SELECT o.[ORDER-NO] AS [Order ID], c.NAME AS Customer, o.PO, o.[ORDER-DATE] AS [Order Date],
           o.[START-DATE] AS [Start Date], o.[CANCEL-DATE] AS [Cancel Date], o.[SHIP-VIA] AS [Ship Via],
           l.[LINE-NO] AS Line, SUBSTRING(l.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(l.[STYLE/CLR], 9, 4) AS Color,
           s.[LONG-DESCR] AS [Description], l.[ORIG-QTY] AS Units, CAST(l.PRICE AS money) / 100 AS Price,
           CAST(l.[ORIG-QTY] * l.PRICE AS money) / 100 AS Amount
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = l.[STYLE/CLR]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE RTRIM(o.[ORDER-NO]) = RTRIM(@Order)
    ORDER BY l.[LINE-NO]
END
GO

CREATE PROCEDURE dbo.ReportMaterialPO @PO varchar(6)
AS
BEGIN
    SET NOCOUNT ON
    SELECT p.[PO-NO] AS [Purchase Order], v.NAME AS Supplier, p.[PO-DATE] AS [Order Date], p.[DELIV-DATE] AS [Delivery Date],
           SUBSTRING(p.[FABRIC/CLR], 1, 8) AS Material, SUBSTRING(p.[FABRIC/CLR], 9, 4) AS Color,
           f.[FAB-DESCR] AS [Description], f.[FAB-UN-MEAS] AS Unit, p.[QTY-PURCH] AS Purchased, p.[QTY-RECD] AS Received,
           p.[QTY-PURCH] - p.[QTY-RECD] AS [Open], CAST(f.[FAB-COST] AS money) / 100 AS [Unit Cost],
           CAST(p.[QTY-PURCH] * f.[FAB-COST] AS money) / 100 AS Amount
    FROM dbo.AMS2_PO p
    LEFT JOIN dbo.AMS2_FAB f ON f.[FABRIC/CLR] = p.[FABRIC/CLR]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = p.[MILL-NO]
    WHERE RTRIM(p.[PO-NO]) = RTRIM(@PO)
    ORDER BY p.[FABRIC/CLR]
END
GO

CREATE PROCEDURE dbo.ReportCutTicket @Cut varchar(5)
AS
BEGIN
    SET NOCOUNT ON
    SELECT w.[CUT-NO] AS [Cut Number], w.[SPLIT-NO] AS Split, SUBSTRING(w.[STYLE/CLR], 1, 8) AS Style,
           SUBSTRING(w.[STYLE/CLR], 9, 4) AS Color, s.[LONG-DESCR] AS [Description], w.MARKER AS Marker,
           v.NAME AS Contractor, SUBSTRING(w.[FABRIC/CLR], 1, 8) AS Material, CAST(w.YIELD AS decimal(9,2)) / 100 AS Yield,
           w.[CUT-DATE] AS [Cut Date], w.[COMPL-DATE] AS [Complete Date], w.[TOTAL-CUT] AS [Total Cut],
           w.CU1, w.CU2, w.CU3, w.CU4, w.CU5, w.CU6, w.CU7, w.CU8, w.CU9, w.CU10, w.CU11, w.CU12
    FROM dbo.AMS2_WIP w
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = w.[CONTR-NO]
    WHERE RTRIM(w.[CUT-NO]) = RTRIM(@Cut)
    ORDER BY w.[SPLIT-NO]
END
GO

CREATE PROCEDURE dbo.ReportReturnAuthorization @RA varchar(6)
AS
BEGIN
    SET NOCOUNT ON
    SELECT r.[RTN-AUTHORIZE-NO] AS [RA Number], r.[CUST-NO] AS Customer, c.NAME AS Name, r.[INVOICE-NO] AS Invoice,
           r.[RA-DATE] AS [RA Date], r.QTY AS Units, CAST(r.AMOUNT AS money) / 100 AS Amount, r.REASON AS Reason,
           r.STATUS AS Status
    FROM dbo.AMS2_RA r LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = r.[CUST-NO]
    WHERE RTRIM(r.[RTN-AUTHORIZE-NO]) = RTRIM(@RA)
END
GO

CREATE PROCEDURE dbo.ReportImportPO @Cut varchar(6), @Split varchar(6) = ''
AS
BEGIN
    SET NOCOUNT ON
    SELECT w.[CUT-NO] AS [Cut Number], w.[SPLIT-NO] AS Split, v.NAME AS Vendor, SUBSTRING(w.[STYLE/CLR], 1, 8) AS Style,
           SUBSTRING(w.[STYLE/CLR], 9, 4) AS Color, s.[LONG-DESCR] AS [Description], w.[TOTAL-CUT] AS Units,
           CAST(w.[UNIT-COST] AS money) / 100 AS [Unit Cost], CAST(w.[TOTAL-CUT] * w.[UNIT-COST] AS money) / 100 AS Amount,
           w.[ORIG-COMPL] AS [Ship Date], i.Container, i.Vessel, i.PortOfShipment AS [Port Of Shipment],
           i.PortOfEntry AS [Port Of Entry], i.LetterOfCredit AS [Letter Of Credit]
    FROM dbo.AMS2_WIP w
    LEFT JOIN dbo.AMS2_IMPORT i ON i.[CUT-NO] = w.[CUT-NO] AND i.[SPLIT-NO] = w.[SPLIT-NO]
    LEFT JOIN dbo.AMS2_STYLES s ON s.[STYLE/CLR] = w.[STYLE/CLR]
    LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = w.[CONTR-NO]
    WHERE RTRIM(w.[CUT-NO]) = RTRIM(@Cut) AND (RTRIM(@Split) = '' OR RTRIM(w.[SPLIT-NO]) = RTRIM(@Split))
    ORDER BY w.[SPLIT-NO]
END
GO

CREATE PROCEDURE dbo.ReportMaterialInfo @Material varchar(8), @Color varchar(4)
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(f.[FABRIC/CLR], 1, 8) AS Material, SUBSTRING(f.[FABRIC/CLR], 9, 4) AS Color, f.[FAB-DESCR] AS [Description],
           f.PATTERN AS Pattern, v.NAME AS Supplier, f.LOCATION AS Location, f.[FAB-UN-MEAS] AS Unit,
           CAST(f.[FAB-COST] AS money) / 100 AS Cost, f.[FAB-PURCH] AS Purchased, f.[FAB-RECD] AS Received,
           f.[FAB-CUT] AS Cut, f.[FAB-ISSUED] AS Issued, f.[FAB-ACT-INVEN] AS Inventory, f.[PO-PURCH-TOTAL] AS [Open PO]
    FROM dbo.AMS2_FAB f LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = f.[MILL-NO]
    WHERE RTRIM(SUBSTRING(f.[FABRIC/CLR], 1, 8)) = RTRIM(@Material) AND RTRIM(SUBSTRING(f.[FABRIC/CLR], 9, 4)) = RTRIM(@Color)
    ORDER BY f.LOCATION
END
GO

CREATE PROCEDURE dbo.ReportStyleInfo @Style varchar(8), @Color varchar(4)
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(s.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(s.[STYLE/CLR], 9, 4) AS Color, s.[LONG-DESCR] AS [Description],
           s.SEASON AS Season, s.DIVISION AS Division, s.[GROUP] AS [Group], s.STATUS AS Status,
           CAST(s.[PRICE-1] AS money) / 100 AS Price, CAST(s.[COST-ACTUAL] AS money) / 100 AS Cost, s.WEIGHT AS Weight,
           s.[INV-QTY] AS Inventory, s.[NEXT-DATE-AVAIL] AS [Next Available]
    FROM dbo.AMS2_STYLES s
    WHERE RTRIM(SUBSTRING(s.[STYLE/CLR], 1, 8)) = RTRIM(@Style) AND RTRIM(SUBSTRING(s.[STYLE/CLR], 9, 4)) = RTRIM(@Color)
END
GO

CREATE PROCEDURE dbo.ReportStyleInfoOrders @Style varchar(8), @Color varchar(4)
AS
BEGIN
    SET NOCOUNT ON
    SELECT l.[ORDER-NO] AS [Order ID], l.[LINE-NO] AS Line, c.NAME AS Customer, o.PO, o.[START-DATE] AS [Start Date],
           o.[CANCEL-DATE] AS [Cancel Date], l.STATUS AS Status, l.[ORIG-QTY] AS Ordered, l.[SHIP-QTY] AS Shipped,
           l.[ORIG-QTY] - l.[SHIP-QTY] - l.[CO-CX-QTY] - l.[CU-CX-QTY] AS [Open], CAST(l.PRICE AS money) / 100 AS Price
    FROM dbo.AMS2_LINES l
    INNER JOIN dbo.AMS2_ORDERS o ON o.[ORDER-NO] = l.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE RTRIM(SUBSTRING(l.[STYLE/CLR], 1, 8)) = RTRIM(@Style) AND RTRIM(SUBSTRING(l.[STYLE/CLR], 9, 4)) = RTRIM(@Color)
    ORDER BY l.[ORDER-NO], l.[LINE-NO]
END
GO

CREATE PROCEDURE dbo.ReportStyleInfoWIP @Style varchar(8), @Color varchar(4)
AS
BEGIN
    SET NOCOUNT ON
    SELECT w.[CUT-NO] AS [Cut Number], w.[SPLIT-NO] AS Split, v.NAME AS Contractor, w.STATUS AS Status,
           w.[TOTAL-CUT] AS [Total Cut], w.[CUT-DATE] AS [Cut Date], w.[COMPL-DATE] AS [Complete Date],
           w.[IMPORT-FLAG] AS Import
    FROM dbo.AMS2_WIP w LEFT JOIN PUB.dbo.ALNETO_VENDOR v ON v.[ACCOUNT-NO] = w.[CONTR-NO]
    WHERE RTRIM(SUBSTRING(w.[STYLE/CLR], 1, 8)) = RTRIM(@Style) AND RTRIM(SUBSTRING(w.[STYLE/CLR], 9, 4)) = RTRIM(@Color)
    ORDER BY w.[CUT-NO], w.[SPLIT-NO]
END
GO

CREATE PROCEDURE dbo.ReportStyleInfoInventory @Style varchar(8), @Color varchar(4)
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING(s.[STYLE/CLR], 1, 8) AS Style, SUBSTRING(s.[STYLE/CLR], 9, 4) AS Color, s.[INV-QTY] AS Total,
           z.S1, s.INV1, z.S2, s.INV2, z.S3, s.INV3, z.S4, s.INV4, z.S5, s.INV5, z.S6, s.INV6,
           z.S7, s.INV7, z.S8, s.INV8, z.S9, s.INV9, z.S10, s.INV10, z.S11, s.INV11, z.S12, s.INV12
    FROM dbo.AMS2_STYLES s LEFT JOIN dbo.AMS2_SIZES z ON z.[SIZE SCALE] = s.[SIZE-SCALE]
    WHERE RTRIM(SUBSTRING(s.[STYLE/CLR], 1, 8)) = RTRIM(@Style) AND RTRIM(SUBSTRING(s.[STYLE/CLR], 9, 4)) = RTRIM(@Color)
END
GO

-- Reports bar item MPC242 "ORDERS ON HOLD FILE".
CREATE PROCEDURE dbo.ReportMPC242
AS
BEGIN
    SET NOCOUNT ON
    SELECT o.[ORDER-NO] AS [Order ID], o.[CUST-NO] AS Customer, c.NAME AS Name, o.PO, o.[ORDER-DATE] AS [Order Date],
           o.[START-DATE] AS [Start Date], o.[CANCEL-DATE] AS [Cancel Date], SUM(l.[ORIG-QTY]) AS Units,
           CAST(SUM(l.[ORIG-QTY] * l.PRICE) AS money) / 100 AS Dollars
    FROM dbo.AMS2_ORDERS o
    INNER JOIN dbo.AMS2_LINES l ON l.[ORDER-NO] = o.[ORDER-NO]
    LEFT JOIN PUB.dbo.NABASE_NA c ON c.[CUST-NO] = o.[CUST-NO]
    WHERE o.STATUS = 'H'
    GROUP BY o.[ORDER-NO], o.[CUST-NO], c.NAME, o.PO, o.[ORDER-DATE], o.[START-DATE], o.[CANCEL-DATE]
    ORDER BY o.[ORDER-NO]
END
GO
