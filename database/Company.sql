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
    CATEGORY varchar(2) NOT NULL,
    [GROUP] varchar(2) NOT NULL,
    STATUS varchar(2) NOT NULL,
    STYLE varchar(8) NOT NULL,
    [SIZE-SCALE] varchar(2) NOT NULL,
    [PROJ-SCALE] varchar(2) NOT NULL,
    [LEAD-TIME] varchar(2) NOT NULL,
    [OUT-OF-STOCK] varchar(2) NOT NULL,
    [PRICE-1] int NOT NULL,
    [COST-ACTUAL] int NOT NULL,
    [FAB-COST] int NOT NULL,
    [LABOR-COST] int NOT NULL,
    WEIGHT int NOT NULL,
    [INV-QTY] int NOT NULL,
    INV1 int NOT NULL, INV2 int NOT NULL, INV3 int NOT NULL, INV4 int NOT NULL, INV5 int NOT NULL,
    INV6 int NOT NULL, INV7 int NOT NULL, INV8 int NOT NULL, INV9 int NOT NULL, INV10 int NOT NULL,
    INV11 int NOT NULL, INV12 int NOT NULL,
    [NEXT-DATE-AVAIL] varchar(8) NOT NULL,
    [CONTR-NO] varchar(6) NOT NULL,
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

-- Contractors, as the Today WIP queries name them.
CREATE VIEW dbo.CONTRACTORS AS
SELECT [ACCOUNT-NO] AS [CONTR-NO], NAME FROM PUB.dbo.ALNETO_VENDOR WHERE [VENDOR-TYPE] = 'C'
GO

-- ================================================================ code tables, options

-- InfoWin lists 'TABLE xx' and A8110: the codes of one table.
CREATE PROCEDURE dbo.GetTABLE @TableNo varchar(2)
AS
BEGIN
    SET NOCOUNT ON
    SELECT SUBSTRING([TABLE-KEY], 3, 18) AS CODE, [LITERAL] AS VALUE, HOUSE, [RECORD-LOC]
    FROM dbo.AMS2_TABLE WHERE [TABLE-NO] = @TableNo ORDER BY [TABLE-KEY]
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
