-- 003_RalriTec/Database/procs/reports.sql
-- Reports: the report catalog (REPORTS rows, spGetReports, spReportLoad), the ledger cards
-- (spLedgerCard, spClientBankLedger) and the report pre-processing procedures (spReportPP*) that
-- compute the report work tables the report files (003_RalriTec/reports/*.rpt) read.
-- MariaDB dialect; parameters p_X for the code's @X; NULL or '' = not given.
--
-- Conventions:
-- * Every run gets a session id (RPTSESSION.ID). A pre-processing procedure empties its own Kind of
--   the work tables RPTLINES / RPTBALANCES, writes its rows with that Kind and the session id, and
--   returns the session id (ExecuteScalar: non-zero = done). The report file selects its Kind.
-- * Ledger cards (RPTLEDGER) are kept by session: spLedgerCard / spClientBankLedger return the
--   session the viewer filters (SessionID); spReportPPClientBalancesDetailed returns the group
--   session of all its matters (GroupSessionID).
-- * A matter's ledger (vwREPORTLEDGER): office side = disbursements paid (debit, a write-off credits
--   what was unbilled), bills (DEBTORS Type I: fees and VAT, debit; the outlays billed were already
--   debited as disbursements), cash received and discounts (other DEBTORS types, credit); client side
--   = CLIENTBANK receipts (credit) and payments (debit), C = current (C1/C2), D = deposit (D1/D2).
--   Cancelled rows are left out.
-- * The nominal ledger is TRANS: one row per side, Amount + debit / - credit on NomCode.
--   NOMINAL.Category INC / EXP are income and expenditure, ASSET / LIAB / CAP the balance sheet.
-- * Ages are days from the entry's date to the as-at date: 0-30, 31-60, 61-90, over 90.

-- -----------------------------------------------------------------------------------------
-- The catalog and the report work tables
-- -----------------------------------------------------------------------------------------

-- Columns of office.sql that the ledger view reads (added there too).
ALTER TABLE DISBURSEMENTS ADD COLUMN IF NOT EXISTS WrittenOff TINYINT(1) NULL DEFAULT 0;
ALTER TABLE DISBURSEMENTS ADD COLUMN IF NOT EXISTS WriteOffTransID INT NULL;

-- The report catalog: one row per node of the frmReports tree (a folder has no ReportFilename), with
-- the report's definition as spReportLoad returns it (the options frmReports shows).
CREATE TABLE IF NOT EXISTS REPORTS (
    ID                           INT NOT NULL PRIMARY KEY,
    ParentID                     INT NULL,
    ReportName                   VARCHAR(100) NULL,
    SortOrder                    INT NULL,
    BankAccountCaption           VARCHAR(100) NULL,
    BudgetMthNoCaption           VARCHAR(100) NULL,
    Check123Redirect             VARCHAR(100) NULL,
    Check12Redirect              VARCHAR(100) NULL,
    Check13Redirect              VARCHAR(100) NULL,
    Check1Caption                VARCHAR(100) NULL,
    Check1Default                TINYINT(1) NOT NULL DEFAULT 0,
    Check1Redirect               VARCHAR(100) NULL,
    Check23Redirect              VARCHAR(100) NULL,
    Check2Caption                VARCHAR(100) NULL,
    Check2Default                TINYINT(1) NOT NULL DEFAULT 0,
    Check2Redirect               VARCHAR(100) NULL,
    Check3Caption                VARCHAR(100) NULL,
    Check3Default                TINYINT(1) NOT NULL DEFAULT 0,
    Check3Redirect               VARCHAR(100) NULL,
    ClientTypeCaption            VARCHAR(100) NULL,
    CutoffLimitCaption           VARCHAR(100) NULL,
    FeeEarnerCaption             VARCHAR(100) NULL,
    FromAmountCaption            VARCHAR(100) NULL,
    FromClientCaption            VARCHAR(100) NULL,
    FromDateCaption              VARCHAR(100) NULL,
    FromFeeEarnerCaption         VARCHAR(100) NULL,
    FromMatterCaption            VARCHAR(100) NULL,
    FromNominalCaption           VARCHAR(100) NULL,
    FromRefCaption               VARCHAR(100) NULL,
    FromStaffCaption             VARCHAR(100) NULL,
    FromSupplierCaption          VARCHAR(100) NULL,
    FromTransNoCaption           VARCHAR(100) NULL,
    GroupBy1Caption              VARCHAR(100) NULL,
    GroupBy2Caption              VARCHAR(100) NULL,
    GroupByRedirect              VARCHAR(100) NULL,
    HideFromAmount               TINYINT(1) NOT NULL DEFAULT 0,
    HideFromDate                 TINYINT(1) NOT NULL DEFAULT 0,
    MatterSubTypeCaption         VARCHAR(100) NULL,
    MatterTypeCaption            VARCHAR(100) NULL,
    NominalCaption               VARCHAR(100) NULL,
    NominalCategoryCaption       VARCHAR(100) NULL,
    NominalDefault               VARCHAR(100) NULL,
    OutlayAnalysisCaption        VARCHAR(100) NULL,
    PreProcess                   INT NULL,
    Rad1Caption1                 VARCHAR(100) NULL,
    Rad1Caption2                 VARCHAR(100) NULL,
    Rad1Caption3                 VARCHAR(100) NULL,
    Rad1Default                  INT NULL,
    Rad1Heading                  VARCHAR(100) NULL,
    Rad2Caption1                 VARCHAR(100) NULL,
    Rad2Caption2                 VARCHAR(100) NULL,
    Rad2Caption3                 VARCHAR(100) NULL,
    Rad2Default                  INT NULL,
    Rad2Heading                  VARCHAR(100) NULL,
    Rad3Caption1                 VARCHAR(100) NULL,
    Rad3Caption2                 VARCHAR(100) NULL,
    Rad3Caption3                 VARCHAR(100) NULL,
    Rad3Default                  INT NULL,
    Rad3Heading                  VARCHAR(100) NULL,
    ReportFilename               VARCHAR(255) NULL,
    ShowAmountRange              TINYINT(1) NOT NULL DEFAULT 0,
    ShowBankAccountSelection     TINYINT(1) NOT NULL DEFAULT 0,
    ShowBudgetMthNo              TINYINT(1) NOT NULL DEFAULT 0,
    ShowCheck1                   TINYINT(1) NOT NULL DEFAULT 0,
    ShowCheck2                   TINYINT(1) NOT NULL DEFAULT 0,
    ShowCheck3                   TINYINT(1) NOT NULL DEFAULT 0,
    ShowClientExtraDetails       TINYINT(1) NOT NULL DEFAULT 0,
    ShowClientRange              TINYINT(1) NOT NULL DEFAULT 0,
    ShowClientTypeSelection      TINYINT(1) NOT NULL DEFAULT 0,
    ShowCutoffLimit              TINYINT(1) NOT NULL DEFAULT 0,
    ShowDateRange                TINYINT(1) NOT NULL DEFAULT 0,
    ShowFeeEarnerRange           TINYINT(1) NOT NULL DEFAULT 0,
    ShowFeeEarnerSelection       TINYINT(1) NOT NULL DEFAULT 0,
    ShowGroupBy                  TINYINT(1) NOT NULL DEFAULT 0,
    ShowMatterExtraDetails       TINYINT(1) NOT NULL DEFAULT 0,
    ShowMatterRange              TINYINT(1) NOT NULL DEFAULT 0,
    ShowMatterSubtypeSelection   TINYINT(1) NOT NULL DEFAULT 0,
    ShowMatterTypeSelection      TINYINT(1) NOT NULL DEFAULT 0,
    ShowNominalCategorySelection TINYINT(1) NOT NULL DEFAULT 0,
    ShowNominalRange             TINYINT(1) NOT NULL DEFAULT 0,
    ShowNominalSelection         TINYINT(1) NOT NULL DEFAULT 0,
    ShowOutlayAnalysisSelection  TINYINT(1) NOT NULL DEFAULT 0,
    ShowRad1                     TINYINT(1) NOT NULL DEFAULT 0,
    ShowRad2                     TINYINT(1) NOT NULL DEFAULT 0,
    ShowRad3                     TINYINT(1) NOT NULL DEFAULT 0,
    ShowRefRange                 TINYINT(1) NOT NULL DEFAULT 0,
    ShowSortBy                   TINYINT(1) NOT NULL DEFAULT 0,
    ShowStaffRange               TINYINT(1) NOT NULL DEFAULT 0,
    ShowStaffSelection           TINYINT(1) NOT NULL DEFAULT 0,
    ShowSupplierRange            TINYINT(1) NOT NULL DEFAULT 0,
    ShowSupplierSelection        TINYINT(1) NOT NULL DEFAULT 0,
    ShowTransNoRange             TINYINT(1) NOT NULL DEFAULT 0,
    ShowYEPractice               TINYINT(1) NOT NULL DEFAULT 0,
    SortBy1Caption               VARCHAR(100) NULL,
    SortBy1Expression            VARCHAR(255) NULL,
    SortBy2Caption               VARCHAR(100) NULL,
    SortBy2Expression            VARCHAR(255) NULL,
    SortBy3Caption               VARCHAR(100) NULL,
    SortBy3Expression            VARCHAR(255) NULL,
    SortByDefault                INT NULL,
    StaffCaption                 VARCHAR(100) NULL,
    SupplierCaption              VARCHAR(100) NULL,
    ToAmountCaption              VARCHAR(100) NULL,
    ToClientCaption              VARCHAR(100) NULL,
    ToDateCaption                VARCHAR(100) NULL,
    ToFeeEarnerCaption           VARCHAR(100) NULL,
    ToMatterCaption              VARCHAR(100) NULL,
    ToNominalCaption             VARCHAR(100) NULL,
    ToRefCaption                 VARCHAR(100) NULL,
    ToStaffCaption               VARCHAR(100) NULL,
    ToSupplierCaption            VARCHAR(100) NULL,
    ToTransNoCaption             VARCHAR(100) NULL,
    YEPracticeCaption            VARCHAR(100) NULL,
    KEY IX_REPORTS_Parent (ParentID)
);

CREATE TABLE IF NOT EXISTS RPTSESSION (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Kind            VARCHAR(40) NULL,
    CreateDate      DATETIME NULL DEFAULT CURRENT_TIMESTAMP
);

-- Ledger card lines (ledgermatter1-3.rpt)
CREATE TABLE IF NOT EXISTS RPTLEDGER (
    LineNo          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    SessionID       INT NOT NULL,
    GroupSessionID  INT NULL,
    Client          VARCHAR(10) NULL,
    ClientName      VARCHAR(110) NULL,
    Matter          VARCHAR(10) NULL,
    MatterDescription VARCHAR(60) NULL,
    TransDate       DATETIME NULL,
    RefNo           VARCHAR(25) NULL,
    Detail          VARCHAR(255) NULL,
    OfficeDebit     DECIMAL(19,4) NOT NULL DEFAULT 0,
    OfficeCredit    DECIMAL(19,4) NOT NULL DEFAULT 0,
    OfficeBalance   DECIMAL(19,4) NOT NULL DEFAULT 0,
    ClientDebit     DECIMAL(19,4) NOT NULL DEFAULT 0,
    ClientCredit    DECIMAL(19,4) NOT NULL DEFAULT 0,
    ClientBalance   DECIMAL(19,4) NOT NULL DEFAULT 0,
    KEY IX_RPTLEDGER_Session (SessionID),
    KEY IX_RPTLEDGER_Group (GroupSessionID)
);

-- One row per transaction line (listings, nominal details, statements, invoices ...)
CREATE TABLE IF NOT EXISTS RPTLINES (
    LineNo          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    SessionID       INT NOT NULL,
    Kind            VARCHAR(40) NOT NULL,
    TransNo         INT NULL,
    TransDate       DATETIME NULL,
    RefNo           VARCHAR(25) NULL,
    Code            VARCHAR(20) NULL,
    Name            VARCHAR(110) NULL,
    Matter          VARCHAR(10) NULL,
    MatterDescription VARCHAR(60) NULL,
    FeeEarner       VARCHAR(5) NULL,
    Category        VARCHAR(30) NULL,
    Category2       VARCHAR(30) NULL,
    Detail          VARCHAR(500) NULL,
    Detail2         VARCHAR(100) NULL,
    Amount          DECIMAL(19,4) NULL,
    VatAmount       DECIMAL(19,4) NULL,
    TotalAmount     DECIMAL(19,4) NULL,
    Allocated       DECIMAL(19,4) NULL,
    Outstanding     DECIMAL(19,4) NULL,
    Debit           DECIMAL(19,4) NULL,
    Credit          DECIMAL(19,4) NULL,
    Balance         DECIMAL(19,4) NULL,
    ForeignAmount   DECIMAL(19,4) NULL,
    KEY IX_RPTLINES_Kind (Kind)
);

-- One row per account (client / matter / supplier / nominal code / bank)
CREATE TABLE IF NOT EXISTS RPTBALANCES (
    LineNo          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    SessionID       INT NOT NULL,
    Kind            VARCHAR(40) NOT NULL,
    Section         VARCHAR(30) NULL,
    Code            VARCHAR(20) NULL,
    Name            VARCHAR(110) NULL,
    Matter          VARCHAR(10) NULL,
    MatterDescription VARCHAR(60) NULL,
    FeeEarner       VARCHAR(5) NULL,
    Category        VARCHAR(30) NULL,
    Category2       VARCHAR(30) NULL,
    RefNo           VARCHAR(25) NULL,
    TransDate       DATETIME NULL,
    Units           DOUBLE NULL,
    Opening         DECIMAL(19,4) NULL,
    Debit           DECIMAL(19,4) NULL,
    Credit          DECIMAL(19,4) NULL,
    Balance         DECIMAL(19,4) NULL,
    Current30       DECIMAL(19,4) NULL,
    Days60          DECIMAL(19,4) NULL,
    Days90          DECIMAL(19,4) NULL,
    Over90          DECIMAL(19,4) NULL,
    Budget          DECIMAL(19,4) NULL,
    Variance        DECIMAL(19,4) NULL,
    Comparative     DECIMAL(19,4) NULL,
    OfficeBalance   DECIMAL(19,4) NULL,
    ClientBalance   DECIMAL(19,4) NULL,
    DepositBalance  DECIMAL(19,4) NULL,
    KEY IX_RPTBALANCES_Kind (Kind)
);

-- Every entry of a matter's office and client ledgers (see the conventions above)
CREATE OR REPLACE VIEW vwREPORTLEDGER AS
    SELECT 'O' AS Ledger, d.AccNo, d.MatterNo, d.Date AS TransDate, d.RefNo,
           COALESCE(d.Detail1, IF(d.Type = 'I', 'Bill', 'Cash received')) AS Detail,
           IF(d.Type = 'I', COALESCE(d.TotalAmount, 0) - COALESCE((SELECT SUM(i.TotalAmount) FROM DEBTORSITEMS i
                  WHERE i.InvoiceNo = d.Number AND i.Proforma = 0 AND COALESCE(i.DisbNo, 0) > 0), 0), 0) AS Debit,
           IF(d.Type = 'I', 0, COALESCE(d.TotalAmount, d.Amount, 0)) AS Credit,
           COALESCE(d.Allocated, 0) AS Allocated, d.Type, 'DEBTORS' AS Source, d.Number AS SourceNo
    FROM DEBTORS d WHERE COALESCE(d.Cancelled, 0) = 0
    UNION ALL
    SELECT 'O', s.AccNo, s.MatterNo, s.Date, s.RefNo, COALESCE(s.Detail1, 'Disbursement'),
           COALESCE(s.Amount, 0), 0, 0, s.Type, 'DISBURSEMENTS', s.Number
    FROM DISBURSEMENTS s WHERE COALESCE(s.Cancelled, 0) = 0 AND COALESCE(s.IsMemo, 0) = 0
    UNION ALL
    SELECT 'O', s.AccNo, s.MatterNo, COALESCE(t.TransDate, s.Date), s.RefNo, 'Disbursement written off',
           0, COALESCE(s.Amount, 0) - COALESCE(s.Allocated, 0), 0, s.Type, 'WRITEOFF', s.Number
    FROM DISBURSEMENTS s LEFT JOIN TRANSACTIONS t ON t.ID = s.WriteOffTransID
    WHERE COALESCE(s.Cancelled, 0) = 0 AND COALESCE(s.IsMemo, 0) = 0 AND COALESCE(s.WrittenOff, 0) = 1
    UNION ALL
    SELECT IF(b.CorD LIKE 'D%', 'D', 'C'), b.AccNo, b.MatterNo, b.Date, b.RefNo, COALESCE(b.Detail, ''),
           IF(b.Type = 'P', COALESCE(b.Amount, 0), 0), IF(b.Type = 'P', 0, COALESCE(b.Amount, 0)), 0, b.Type,
           'CLIENTBANK', b.Number
    FROM CLIENTBANK b WHERE COALESCE(b.Cancelled, 0) = 0;

DELIMITER $$

-- -----------------------------------------------------------------------------------------
-- The catalog
-- -----------------------------------------------------------------------------------------

-- The reports under @ParentID (top level when not given), in menu order.
DROP PROCEDURE IF EXISTS spGetReports $$
CREATE PROCEDURE spGetReports(IN p_ParentID INT)
BEGIN
    SELECT ID, ReportName FROM REPORTS
    WHERE (p_ParentID IS NULL AND ParentID IS NULL) OR ParentID = p_ParentID
    ORDER BY SortOrder, ID;
END $$

-- One report's definition: every column of REPORTS (clsReportParameters reads them by name).
DROP PROCEDURE IF EXISTS spReportLoad $$
CREATE PROCEDURE spReportLoad(IN p_ID INT)
BEGIN
    SELECT * FROM REPORTS WHERE ID = p_ID;
END $$

-- -----------------------------------------------------------------------------------------
-- Helpers (called only from the procedures below)
-- -----------------------------------------------------------------------------------------

-- A new session of the given kind; the kind's earlier rows are dropped.
DROP PROCEDURE IF EXISTS spReportStart $$
CREATE PROCEDURE spReportStart(IN p_Kind VARCHAR(40), OUT p_SessionID INT)
BEGIN
    INSERT INTO RPTSESSION (Kind) VALUES (p_Kind);
    SET p_SessionID = LAST_INSERT_ID();
    DELETE FROM RPTLINES WHERE Kind = p_Kind;
    DELETE FROM RPTBALANCES WHERE Kind = p_Kind;
END $$

-- Balances of every matter as at a date, into the temporary table tmpRptBal.
DROP PROCEDURE IF EXISTS spReportMatterBalances $$
CREATE PROCEDURE spReportMatterBalances(IN p_AsAt DATETIME)
BEGIN
    DROP TEMPORARY TABLE IF EXISTS tmpRptBal;
    CREATE TEMPORARY TABLE tmpRptBal (
        MatterNo VARCHAR(10) NOT NULL PRIMARY KEY,
        OfficeBalance DECIMAL(19,4), ClientBalance DECIMAL(19,4), DepositBalance DECIMAL(19,4),
        LastDate DATETIME, LastClientDate DATETIME);
    INSERT INTO tmpRptBal
    SELECT MatterNo,
           SUM(IF(Ledger = 'O', Debit - Credit, 0)),
           SUM(IF(Ledger = 'C', Credit - Debit, 0)),
           SUM(IF(Ledger = 'D', Credit - Debit, 0)),
           MAX(TransDate), MAX(IF(Ledger <> 'O', TransDate, NULL))
    FROM vwREPORTLEDGER
    WHERE TransDate < DATE_ADD(DATE(p_AsAt), INTERVAL 1 DAY) AND MatterNo <> ''
    GROUP BY MatterNo;
END $$

-- Ledger card lines of the matters in tmpRptMatters, into RPTLEDGER with running balances.
-- p_dFrom given: an opening balance line, then the entries from that date. p_ClientOnly: client
-- ledger only. p_SuppressAllocated: bills and receipts fully allocated are left out.
DROP PROCEDURE IF EXISTS spReportLedgerFill $$
CREATE PROCEDURE spReportLedgerFill(IN p_SessionID INT, IN p_GroupSessionID INT, IN p_dFrom DATETIME,
    IN p_dAsAt DATETIME, IN p_ClientOnly TINYINT, IN p_SuppressAllocated TINYINT)
BEGIN
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_dAsAt, '2050-01-01')), INTERVAL 1 DAY);
    DECLARE v_From DATETIME DEFAULT DATE(p_dFrom);

    INSERT INTO RPTLEDGER (SessionID, GroupSessionID, Client, ClientName, Matter, MatterDescription, TransDate,
                           RefNo, Detail, OfficeDebit, OfficeCredit, ClientDebit, ClientCredit)
    SELECT p_SessionID, p_GroupSessionID, m.AccountNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           m.MatterNo, m.Description, e.TransDate, e.RefNo, e.Detail,
           IF(e.Ledger = 'O', e.Debit, 0), IF(e.Ledger = 'O', e.Credit, 0),
           IF(e.Ledger <> 'O', e.Debit, 0), IF(e.Ledger <> 'O', e.Credit, 0)
    FROM (
        SELECT Ledger, MatterNo, v_From AS TransDate, '' AS RefNo, 'Opening balance' AS Detail,
               GREATEST(SUM(Debit - Credit), 0) AS Debit, GREATEST(SUM(Credit - Debit), 0) AS Credit,
               0 AS Ord, 0 AS SourceNo
        FROM vwREPORTLEDGER
        WHERE v_From IS NOT NULL AND TransDate < v_From AND (p_ClientOnly = 0 OR Ledger <> 'O')
        GROUP BY Ledger, MatterNo
        UNION ALL
        SELECT Ledger, MatterNo, TransDate, RefNo, Detail, Debit, Credit, 1, SourceNo
        FROM vwREPORTLEDGER
        WHERE TransDate < v_To AND (v_From IS NULL OR TransDate >= v_From)
              AND (p_ClientOnly = 0 OR Ledger <> 'O')
              AND (COALESCE(p_SuppressAllocated, 0) = 0 OR Source <> 'DEBTORS' OR Allocated < GREATEST(Debit, Credit))
    ) e
    JOIN tmpRptMatters t ON t.MatterNo = e.MatterNo
    JOIN MATTERS m ON m.MatterNo = e.MatterNo
    LEFT JOIN CLIENTS c ON c.AccountNo = m.AccountNo
    ORDER BY m.AccountNo, m.MatterNo, e.Ord, e.TransDate, e.SourceNo;

    UPDATE RPTLEDGER l
    JOIN (SELECT LineNo,
                 SUM(OfficeDebit - OfficeCredit) OVER (PARTITION BY Matter ORDER BY LineNo) AS OB,
                 SUM(ClientCredit - ClientDebit) OVER (PARTITION BY Matter ORDER BY LineNo) AS CB
          FROM RPTLEDGER WHERE SessionID = p_SessionID) x ON x.LineNo = l.LineNo
    SET l.OfficeBalance = x.OB, l.ClientBalance = x.CB;
END $$

-- A new ledger card session; ledger card rows older than a day are dropped.
DROP PROCEDURE IF EXISTS spReportLedgerStart $$
CREATE PROCEDURE spReportLedgerStart(IN p_Kind VARCHAR(40), OUT p_SessionID INT)
BEGIN
    DELETE l FROM RPTLEDGER l JOIN RPTSESSION s ON s.ID = l.SessionID
    WHERE s.CreateDate < DATE_SUB(NOW(), INTERVAL 1 DAY);
    INSERT INTO RPTSESSION (Kind) VALUES (p_Kind);
    SET p_SessionID = LAST_INSERT_ID();
    DROP TEMPORARY TABLE IF EXISTS tmpRptMatters;
    CREATE TEMPORARY TABLE tmpRptMatters (MatterNo VARCHAR(10) NOT NULL PRIMARY KEY);
END $$

-- -----------------------------------------------------------------------------------------
-- Ledger cards
-- -----------------------------------------------------------------------------------------

-- The office and client ledger card of a client's matters (or one matter, or the matter with our
-- reference) as at a date; returns the session id the report reads.
DROP PROCEDURE IF EXISTS spLedgerCard $$
CREATE PROCEDURE spLedgerCard(IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_POurRef VARCHAR(20),
    IN p_SuppressAllocated TINYINT, IN p_dAsAt DATETIME)
BEGIN
    DECLARE v_Session INT;
    CALL spReportLedgerStart('LEDGERCARD', v_Session);
    INSERT INTO tmpRptMatters (MatterNo)
    SELECT MatterNo FROM MATTERS
    WHERE (NULLIF(p_Client, '') IS NULL OR AccountNo = p_Client)
      AND (NULLIF(p_Matter, '') IS NULL OR MatterNo = p_Matter)
      AND (NULLIF(p_POurRef, '') IS NULL OR OurRef = p_POurRef)
      AND COALESCE(p_Client, p_Matter, p_POurRef, '') <> '';
    CALL spReportLedgerFill(v_Session, NULL, NULL, p_dAsAt, 0, p_SuppressAllocated);
    SELECT v_Session AS SessionID;
END $$

-- The client account ledger of a client's matters (or one matter) up to @dTo, from @dFrom with an
-- opening balance when given; returns the session id.
DROP PROCEDURE IF EXISTS spClientBankLedger $$
CREATE PROCEDURE spClientBankLedger(IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_dFrom DATETIME, IN p_dTo DATETIME)
BEGIN
    DECLARE v_Session INT;
    CALL spReportLedgerStart('CLIENTBANKLEDGER', v_Session);
    INSERT INTO tmpRptMatters (MatterNo)
    SELECT MatterNo FROM MATTERS
    WHERE (NULLIF(p_Client, '') IS NULL OR AccountNo = p_Client)
      AND (NULLIF(p_Matter, '') IS NULL OR MatterNo = p_Matter)
      AND COALESCE(p_Client, p_Matter, '') <> '';
    CALL spReportLedgerFill(v_Session, NULL, p_dFrom, p_dTo, 1, 0);
    SELECT v_Session AS SessionID;
END $$

-- -----------------------------------------------------------------------------------------
-- Report pre-processing (dbReportPrep)
-- -----------------------------------------------------------------------------------------

-- Office bills with what is paid and outstanding.
DROP PROCEDURE IF EXISTS spReportPPOfficeInvoiceListing $$
CREATE PROCEDURE spReportPPOfficeInvoiceListing()
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('OFFICEINVOICES', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, FeeEarner, Detail,
                          Amount, VatAmount, TotalAmount, Allocated, Outstanding)
    SELECT v_Session, 'OFFICEINVOICES', d.Number, d.Date, d.RefNo, d.AccNo, d.Name, d.MatterNo, m.Staff, d.Detail1,
           d.Amount, d.VatAmount, d.TotalAmount, COALESCE(d.Allocated, 0),
           COALESCE(d.TotalAmount, 0) - COALESCE(d.Allocated, 0)
    FROM DEBTORS d LEFT JOIN MATTERS m ON m.MatterNo = d.MatterNo
    WHERE d.Type = 'I' AND COALESCE(d.Cancelled, 0) = 0
    ORDER BY d.Date, d.Number;
    SELECT v_Session AS SessionID;
END $$

-- Bills outstanding at @dAsAt (less the receipts dated by then allocated to them), aged; one row
-- per matter (summary) or per bill (detailed).
DROP PROCEDURE IF EXISTS spReportAgedDebtors $$
CREATE PROCEDURE spReportAgedDebtors(IN p_Kind VARCHAR(40), IN p_Proforma TINYINT, IN p_Detailed TINYINT,
    IN p_dAsAt DATETIME, IN p_FromFeeEarner VARCHAR(5), IN p_ToFeeEarner VARCHAR(5), IN p_FromRef VARCHAR(25), IN p_ToRef VARCHAR(25))
BEGIN
    DECLARE v_Session INT;
    DECLARE v_AsAt DATETIME DEFAULT DATE(COALESCE(p_dAsAt, NOW()));
    CALL spReportStart(p_Kind, v_Session);

    DROP TEMPORARY TABLE IF EXISTS tmpRptAged;
    CREATE TEMPORARY TABLE tmpRptAged AS
    SELECT b.AccNo, b.MatterNo, b.RefNo, b.Date, b.Name, m.Staff,
           b.TotalAmount - b.Paid AS Outstanding, DATEDIFF(v_AsAt, DATE(b.Date)) AS Age
    FROM (SELECT d.AccNo, d.MatterNo, d.RefNo, d.Date, d.Name, COALESCE(d.TotalAmount, 0) AS TotalAmount,
                 IF(EXISTS (SELECT 1 FROM SALEALLOCATIONS a WHERE a.InvoiceNo = d.Number),
                    (SELECT COALESCE(SUM(a.Amount), 0) FROM SALEALLOCATIONS a JOIN DEBTORS r ON r.Number = a.ReceiptNo
                     WHERE a.InvoiceNo = d.Number AND r.Date < DATE_ADD(v_AsAt, INTERVAL 1 DAY)),
                    COALESCE(d.Allocated, 0)) AS Paid
          FROM DEBTORS d
          WHERE p_Proforma = 0 AND d.Type = 'I' AND COALESCE(d.Cancelled, 0) = 0 AND d.Date < DATE_ADD(v_AsAt, INTERVAL 1 DAY)
          UNION ALL
          SELECT d.AccNo, d.MatterNo, d.RefNo, d.Date, d.Name, COALESCE(d.TotalAmount, 0), COALESCE(d.Allocated, 0)
          FROM DEBTORS_PROFORMA d
          WHERE p_Proforma = 1 AND COALESCE(d.Type, 'I') = 'I' AND d.Date < DATE_ADD(v_AsAt, INTERVAL 1 DAY)) b
    LEFT JOIN MATTERS m ON m.MatterNo = b.MatterNo
    WHERE b.TotalAmount - b.Paid <> 0
      AND (NULLIF(p_FromFeeEarner, '') IS NULL OR m.Staff >= p_FromFeeEarner)
      AND (NULLIF(p_ToFeeEarner, '') IS NULL OR m.Staff <= p_ToFeeEarner)
      AND (NULLIF(p_FromRef, '') IS NULL OR b.AccNo >= p_FromRef)
      AND (NULLIF(p_ToRef, '') IS NULL OR b.AccNo <= p_ToRef);

    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, FeeEarner, RefNo, TransDate,
                             Balance, Current30, Days60, Days90, Over90)
    SELECT v_Session, p_Kind, t.AccNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           t.MatterNo, MAX(t.Staff), IF(p_Detailed = 1, MAX(t.RefNo), NULL), IF(p_Detailed = 1, MAX(t.Date), NULL),
           SUM(t.Outstanding),
           SUM(IF(t.Age <= 30, t.Outstanding, 0)), SUM(IF(t.Age BETWEEN 31 AND 60, t.Outstanding, 0)),
           SUM(IF(t.Age BETWEEN 61 AND 90, t.Outstanding, 0)), SUM(IF(t.Age > 90, t.Outstanding, 0))
    FROM tmpRptAged t LEFT JOIN CLIENTS c ON c.AccountNo = t.AccNo
    GROUP BY t.AccNo, t.MatterNo, IF(p_Detailed = 1, CONCAT(t.RefNo, '|', t.Date), '')
    ORDER BY t.AccNo, t.MatterNo, MAX(t.Date);
    DROP TEMPORARY TABLE IF EXISTS tmpRptAged;
    SELECT v_Session AS SessionID;
END $$

DROP PROCEDURE IF EXISTS spReportPPAgedDebtorsSummary $$
CREATE PROCEDURE spReportPPAgedDebtorsSummary(IN p_dAsAt DATETIME, IN p_FromFeeEarner VARCHAR(5), IN p_ToFeeEarner VARCHAR(5),
    IN p_FromRef VARCHAR(25), IN p_ToRef VARCHAR(25))
BEGIN
    CALL spReportAgedDebtors('AGEDDEBTORSSUMMARY', 0, 0, p_dAsAt, p_FromFeeEarner, p_ToFeeEarner, p_FromRef, p_ToRef);
END $$

DROP PROCEDURE IF EXISTS spReportPPAgedDebtorsDetailed $$
CREATE PROCEDURE spReportPPAgedDebtorsDetailed(IN p_dAsAt DATETIME, IN p_FromFeeEarner VARCHAR(5), IN p_ToFeeEarner VARCHAR(5),
    IN p_FromRef VARCHAR(25), IN p_ToRef VARCHAR(25))
BEGIN
    CALL spReportAgedDebtors('AGEDDEBTORSDETAILED', 0, 1, p_dAsAt, p_FromFeeEarner, p_ToFeeEarner, p_FromRef, p_ToRef);
END $$

DROP PROCEDURE IF EXISTS spReportPPProfAgedDebtorsSummary $$
CREATE PROCEDURE spReportPPProfAgedDebtorsSummary(IN p_dAsAt DATETIME, IN p_FromFeeEarner VARCHAR(5), IN p_ToFeeEarner VARCHAR(5),
    IN p_FromRef VARCHAR(25), IN p_ToRef VARCHAR(25))
BEGIN
    CALL spReportAgedDebtors('PROFAGEDDEBTORSSUMMARY', 1, 0, p_dAsAt, p_FromFeeEarner, p_ToFeeEarner, p_FromRef, p_ToRef);
END $$

DROP PROCEDURE IF EXISTS spReportPPProfAgedDebtorsDetailed $$
CREATE PROCEDURE spReportPPProfAgedDebtorsDetailed(IN p_dAsAt DATETIME, IN p_FromFeeEarner VARCHAR(5), IN p_ToFeeEarner VARCHAR(5),
    IN p_FromRef VARCHAR(25), IN p_ToRef VARCHAR(25))
BEGIN
    CALL spReportAgedDebtors('PROFAGEDDEBTORSDETAILED', 1, 1, p_dAsAt, p_FromFeeEarner, p_ToFeeEarner, p_FromRef, p_ToRef);
END $$

-- Purchase invoices dated @FromDate..@ToDate still unpaid at @TransDate, aged at @TransDate.
DROP PROCEDURE IF EXISTS spReportPPAgedCreditors $$
CREATE PROCEDURE spReportPPAgedCreditors(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_TransDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_AsAt DATETIME DEFAULT DATE(COALESCE(p_TransDate, p_ToDate, NOW()));
    CALL spReportStart('AGEDCREDITORS', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, RefNo, TransDate, Balance, Current30, Days60, Days90, Over90)
    SELECT v_Session, 'AGEDCREDITORS', t.SuppCode, s.Name, t.RefNo, t.Date, t.Outstanding,
           IF(t.Age <= 30, t.Outstanding, 0), IF(t.Age BETWEEN 31 AND 60, t.Outstanding, 0),
           IF(t.Age BETWEEN 61 AND 90, t.Outstanding, 0), IF(t.Age > 90, t.Outstanding, 0)
    FROM (SELECT p.SuppCode, p.RefNo, p.Date, DATEDIFF(v_AsAt, DATE(p.Date)) AS Age,
                 COALESCE(p.TotAmt, 0) - COALESCE((SELECT SUM(a.Amount) FROM PURCHASEALLOCATIONS a
                                                    WHERE a.InvoiceNo = p.Number AND a.Date < DATE_ADD(v_AsAt, INTERVAL 1 DAY)),
                                                   p.Allocate, 0) AS Outstanding
          FROM PURCHASES p
          WHERE p.Type = 'I' AND p.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
            AND p.Date < DATE_ADD(DATE(COALESCE(p_ToDate, v_AsAt)), INTERVAL 1 DAY)
            AND p.Date < DATE_ADD(v_AsAt, INTERVAL 1 DAY)) t
    LEFT JOIN SUPPLIERS s ON s.Code = t.SuppCode
    WHERE t.Outstanding <> 0
    ORDER BY t.SuppCode, t.Date;
    SELECT v_Session AS SessionID;
END $$

-- Every nominal posting in the period with an opening balance line and a running balance per code.
DROP PROCEDURE IF EXISTS spReportPPNominalDetails $$
CREATE PROCEDURE spReportPPNominalDetails(IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY);
    CALL spReportStart('NOMINALDETAILS', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Detail, Debit, Credit)
    SELECT v_Session, 'NOMINALDETAILS', x.Number, x.Date, x.RefNo, x.NomCode, n.Description, x.Detail,
           GREATEST(x.Amount, 0), GREATEST(-x.Amount, 0)
    FROM (SELECT 0 AS Ord, 0 AS Number, v_From AS Date, '' AS RefNo, NomCode, 'Balance brought forward' AS Detail,
                 SUM(Amount) AS Amount
          FROM TRANS WHERE Date < v_From AND COALESCE(Type, 'N') NOT IN ('A', 'P') GROUP BY NomCode HAVING SUM(Amount) <> 0
          UNION ALL
          SELECT 1, Number, Date, RefNo, NomCode, Detail, Amount
          FROM TRANS WHERE Date >= v_From AND Date < v_To AND COALESCE(Type, 'N') NOT IN ('A', 'P')) x
    LEFT JOIN NOMINAL n ON n.Code = x.NomCode
    ORDER BY x.NomCode, x.Ord, x.Date, x.Number;
    UPDATE RPTLINES l
    JOIN (SELECT LineNo, SUM(Debit - Credit) OVER (PARTITION BY Code ORDER BY LineNo) AS Bal
          FROM RPTLINES WHERE Kind = 'NOMINALDETAILS') x ON x.LineNo = l.LineNo
    SET l.Balance = x.Bal;
    SELECT v_Session AS SessionID;
END $$

-- A bill and its lines (invoice[N].rpt, parameter InvoiceNo = DEBTORS.Number).
DROP PROCEDURE IF EXISTS spReportInvoiceLines $$
CREATE PROCEDURE spReportInvoiceLines(IN p_Kind VARCHAR(40), IN p_Proforma TINYINT, IN p_InvoiceNo INT)
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart(p_Kind, v_Session);
    DROP TEMPORARY TABLE IF EXISTS tmpRptBill;
    CREATE TEMPORARY TABLE tmpRptBill AS
    SELECT Number, RefNo, Date, AccNo, MatterNo, Name, Detail1, Amount, VatAmount, TotalAmount
    FROM DEBTORS WHERE p_Proforma = 0 AND Number = p_InvoiceNo
    UNION ALL
    SELECT Number, RefNo, Date, AccNo, MatterNo, Name, Detail1, Amount, VatAmount, TotalAmount
    FROM DEBTORS_PROFORMA WHERE p_Proforma = 1 AND Number = p_InvoiceNo;

    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, MatterDescription, Detail,
                          Amount, VatAmount, TotalAmount)
    SELECT v_Session, p_Kind, b.Number, COALESCE(i.Date, b.Date), b.RefNo, b.AccNo,
           COALESCE(NULLIF(b.Name, ''), TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, '')))),
           b.MatterNo, m.Description, COALESCE(i.Detail, b.Detail1),
           COALESCE(i.Amount, b.Amount), COALESCE(i.VatAmount, b.VatAmount), COALESCE(i.TotalAmount, b.TotalAmount)
    FROM tmpRptBill b
    LEFT JOIN DEBTORSITEMS i ON i.InvoiceNo = b.Number AND i.Proforma = p_Proforma
    LEFT JOIN CLIENTS c ON c.AccountNo = b.AccNo
    LEFT JOIN MATTERS m ON m.MatterNo = b.MatterNo
    ORDER BY i.LineNo, i.ID;
    DROP TEMPORARY TABLE IF EXISTS tmpRptBill;
    SELECT v_Session AS SessionID;
END $$

DROP PROCEDURE IF EXISTS spReportPPInvoice $$
CREATE PROCEDURE spReportPPInvoice(IN p_InvoiceNo INT)
BEGIN
    CALL spReportInvoiceLines('INVOICE', 0, p_InvoiceNo);
END $$

DROP PROCEDURE IF EXISTS spReportPPProfPrntInvoice $$
CREATE PROCEDURE spReportPPProfPrntInvoice(IN p_InvoiceNo INT)
BEGIN
    CALL spReportInvoiceLines('PROFPRNTINVOICE', 1, p_InvoiceNo);
END $$

-- Balance of each nominal code over the period: debit or credit.
DROP PROCEDURE IF EXISTS spReportPPTrialBalance $$
CREATE PROCEDURE spReportPPTrialBalance(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_NominalCategory VARCHAR(5))
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('TRIALBALANCE', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Category, Debit, Credit, Balance)
    SELECT v_Session, 'TRIALBALANCE', t.NomCode, n.Description, n.Category,
           GREATEST(SUM(t.Amount), 0), GREATEST(-SUM(t.Amount), 0), SUM(t.Amount)
    FROM TRANS t LEFT JOIN NOMINAL n ON n.Code = t.NomCode
    WHERE t.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND t.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
      AND COALESCE(t.Type, 'N') NOT IN ('A', 'P')
      AND (NULLIF(p_NominalCategory, '') IS NULL OR n.Category = p_NominalCategory)
    GROUP BY t.NomCode, n.Description, n.Category
    HAVING SUM(t.Amount) <> 0
    ORDER BY t.NomCode;
    SELECT v_Session AS SessionID;
END $$

-- Nominal balances for the balance sheet / income and expenditure into tmpRptNom:
-- Amount = postings from p_From to p_To (p_From NULL = from the start), Comparative = the same a year earlier.
DROP PROCEDURE IF EXISTS spReportNominalPeriod $$
CREATE PROCEDURE spReportNominalPeriod(IN p_From DATETIME, IN p_To DATETIME)
BEGIN
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_To, '2050-01-01')), INTERVAL 1 DAY);
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_From, '1900-01-01'));
    DROP TEMPORARY TABLE IF EXISTS tmpRptNom;
    CREATE TEMPORARY TABLE tmpRptNom AS
    SELECT n.Code, n.Description, n.Category,
           COALESCE(SUM(IF(t.Date >= v_From AND t.Date < v_To, t.Amount, 0)), 0) AS Amount,
           COALESCE(SUM(IF(t.Date >= DATE_SUB(v_From, INTERVAL 1 YEAR) AND t.Date < DATE_SUB(v_To, INTERVAL 1 YEAR), t.Amount, 0)), 0) AS Comparative
    FROM NOMINAL n LEFT JOIN TRANS t ON t.NomCode = n.Code AND COALESCE(t.Type, 'N') NOT IN ('A', 'P')
    GROUP BY n.Code, n.Description, n.Category;
END $$

-- Balance sheet as at @ToDate: assets (debit balances), liabilities and capital (credit
-- balances), with the income and expenditure result to date in capital.
DROP PROCEDURE IF EXISTS spReportPPBalanceSheet $$
CREATE PROCEDURE spReportPPBalanceSheet(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_PrintComp TINYINT, IN p_NominalCategory VARCHAR(5))
BEGIN
    DECLARE v_Session INT;
    DECLARE v_Comp TINYINT DEFAULT COALESCE(p_PrintComp, 0);
    CALL spReportStart('BALANCESHEET', v_Session);
    CALL spReportNominalPeriod(NULL, p_ToDate);
    INSERT INTO RPTBALANCES (SessionID, Kind, Section, Code, Name, Category, Balance, Comparative)
    SELECT v_Session, 'BALANCESHEET', s.Section, s.Code, s.Description, s.Category, s.Balance, IF(v_Comp = 1, s.Comparative, NULL)
    FROM (SELECT CASE Category WHEN 'ASSET' THEN '1 Assets' WHEN 'LIAB' THEN '2 Liabilities' ELSE '3 Capital' END AS Section,
                 Code, Description, Category,
                 IF(Category = 'ASSET', Amount, -Amount) AS Balance, IF(Category = 'ASSET', Comparative, -Comparative) AS Comparative
          FROM tmpRptNom
          WHERE Category IN ('ASSET', 'LIAB', 'CAP') AND (Amount <> 0 OR (v_Comp = 1 AND Comparative <> 0))
            AND (NULLIF(p_NominalCategory, '') IS NULL OR Category = p_NominalCategory)
          UNION ALL
          SELECT '3 Capital', '', 'Income and expenditure to date', 'I&E', -SUM(Amount), -SUM(Comparative)
          FROM tmpRptNom
          WHERE Category IN ('INC', 'EXP') AND (NULLIF(p_NominalCategory, '') IS NULL OR p_NominalCategory IN ('CAP'))) s
    ORDER BY s.Section, s.Code = '', s.Code;
    SELECT v_Session AS SessionID;
END $$

-- Income (credit balances) and expenditure (debit balances) of the period and the surplus.
DROP PROCEDURE IF EXISTS spReportPPIncNExp $$
CREATE PROCEDURE spReportPPIncNExp(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_PrintComp TINYINT, IN p_NominalCategory VARCHAR(5))
BEGIN
    DECLARE v_Session INT;
    DECLARE v_Comp TINYINT DEFAULT COALESCE(p_PrintComp, 0);
    CALL spReportStart('INCNEXP', v_Session);
    CALL spReportNominalPeriod(p_FromDate, p_ToDate);
    INSERT INTO RPTBALANCES (SessionID, Kind, Section, Code, Name, Category, Balance, Comparative)
    SELECT v_Session, 'INCNEXP', s.Section, s.Code, s.Description, s.Category, s.Balance, IF(v_Comp = 1, s.Comparative, NULL)
    FROM (SELECT IF(Category = 'INC', '1 Income', '2 Expenditure') AS Section, Code, Description, Category,
                 IF(Category = 'INC', -Amount, Amount) AS Balance, IF(Category = 'INC', -Comparative, Comparative) AS Comparative
          FROM tmpRptNom
          WHERE Category IN ('INC', 'EXP') AND (Amount <> 0 OR (v_Comp = 1 AND Comparative <> 0))
            AND (NULLIF(p_NominalCategory, '') IS NULL OR Category = p_NominalCategory)
          UNION ALL
          SELECT '3 Surplus', '', 'Surplus (deficit) for the period', '', -SUM(Amount), -SUM(Comparative)
          FROM tmpRptNom WHERE Category IN ('INC', 'EXP')) s
    ORDER BY s.Section, s.Code;
    SELECT v_Session AS SessionID;
END $$

-- Income and expenditure of the period against the budget of month @BudgetMth (NOMINAL.MonthN),
-- with the year to date from the day after the practice year end a year before @YEPractice.
DROP PROCEDURE IF EXISTS spReportPPMgtAcnt $$
CREATE PROCEDURE spReportPPMgtAcnt(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_BudgetMth INT, IN p_YEPractice DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY);
    DECLARE v_YearStart DATETIME DEFAULT DATE_ADD(DATE_SUB(DATE(COALESCE(p_YEPractice, NOW())), INTERVAL 1 YEAR), INTERVAL 1 DAY);
    CALL spReportStart('MGTACCOUNTS', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Section, Code, Name, Category, Balance, Budget, Variance, Comparative)
    SELECT v_Session, 'MGTACCOUNTS', x.Section, x.Code, x.Description, x.Category, x.Actual, x.Budget, x.Actual - x.Budget, x.YTD
    FROM (SELECT IF(n.Category = 'INC', '1 Income', '2 Expenditure') AS Section, n.Code, n.Description, n.Category,
                 IF(n.Category = 'INC', -1, 1) * COALESCE(SUM(IF(t.Date >= v_From AND t.Date < v_To, t.Amount, 0)), 0) AS Actual,
                 IF(n.Category = 'INC', -1, 1) * COALESCE(SUM(IF(t.Date >= v_YearStart AND t.Date < v_To, t.Amount, 0)), 0) AS YTD,
                 CASE p_BudgetMth WHEN 1 THEN n.Month1 WHEN 2 THEN n.Month2 WHEN 3 THEN n.Month3 WHEN 4 THEN n.Month4
                      WHEN 5 THEN n.Month5 WHEN 6 THEN n.Month6 WHEN 7 THEN n.Month7 WHEN 8 THEN n.Month8
                      WHEN 9 THEN n.Month9 WHEN 10 THEN n.Month10 WHEN 11 THEN n.Month11 WHEN 12 THEN n.Month12
                      ELSE 0 END AS Budget
          FROM NOMINAL n LEFT JOIN TRANS t ON t.NomCode = n.Code AND COALESCE(t.Type, 'N') NOT IN ('A', 'P')
          WHERE n.Category IN ('INC', 'EXP')
          GROUP BY n.Code, n.Description, n.Category) x
    WHERE x.Actual <> 0 OR x.YTD <> 0 OR COALESCE(x.Budget, 0) <> 0
    ORDER BY x.Section, x.Code;
    SELECT v_Session AS SessionID;
END $$

-- Suppliers paid at least @CutoffLimit in the period on entries included in the 3rd party return.
DROP PROCEDURE IF EXISTS spReportPP3rdPartyList $$
CREATE PROCEDURE spReportPP3rdPartyList(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_FromSupplier VARCHAR(10),
    IN p_ToSupplier VARCHAR(10), IN p_CutoffLimit DOUBLE)
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('3RDPARTYLIST', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Category, Category2, Balance)
    SELECT v_Session, '3RDPARTYLIST', s.Code, s.Name, s.TaxRef, s.ServCode, SUM(p.TotAmt)
    FROM PURCHASES p JOIN SUPPLIERS s ON s.Code = p.SuppCode
    WHERE p.Type = 'P' AND COALESCE(p.IncludeInReturn, 0) = 1
      AND p.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND p.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
      AND (NULLIF(p_FromSupplier, '') IS NULL OR s.Code >= p_FromSupplier)
      AND (NULLIF(p_ToSupplier, '') IS NULL OR s.Code <= p_ToSupplier)
    GROUP BY s.Code, s.Name, s.TaxRef, s.ServCode
    HAVING SUM(p.TotAmt) >= COALESCE(p_CutoffLimit, 0)
    ORDER BY s.Code;
    SELECT v_Session AS SessionID;
END $$

-- Client money of matters with 3rd party returns (CLIENTBANK rows included in the return, or with
-- a 3rd party code): Form 8-2 per matter over the cut-off, Form 8-3 each transaction.
DROP PROCEDURE IF EXISTS spReportPP3rdPartyForm82 $$
CREATE PROCEDURE spReportPP3rdPartyForm82(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_FromClient VARCHAR(10),
    IN p_ToClient VARCHAR(10), IN p_CutoffLimit DOUBLE)
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('FORM82', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, Category, Credit, Debit, Balance)
    SELECT v_Session, 'FORM82', b.AccNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))), b.MatterNo,
           MAX(b.TPRCode), SUM(IF(b.Type = 'P', 0, b.Amount)), SUM(IF(b.Type = 'P', b.Amount, 0)),
           SUM(IF(b.Type = 'P', -b.Amount, b.Amount))
    FROM CLIENTBANK b LEFT JOIN CLIENTS c ON c.AccountNo = b.AccNo
    WHERE COALESCE(b.Cancelled, 0) = 0 AND (COALESCE(b.IncludeInReturn, 0) = 1 OR COALESCE(b.TPRCode, '') <> '')
      AND b.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND b.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
      AND (NULLIF(p_FromClient, '') IS NULL OR b.AccNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR b.AccNo <= p_ToClient)
    GROUP BY b.AccNo, b.MatterNo, c.Forename, c.Surname
    HAVING SUM(IF(b.Type = 'P', 0, b.Amount)) >= COALESCE(p_CutoffLimit, 0)
    ORDER BY b.AccNo, b.MatterNo;
    SELECT v_Session AS SessionID;
END $$

DROP PROCEDURE IF EXISTS spReportPP3rdPartyForm83 $$
CREATE PROCEDURE spReportPP3rdPartyForm83(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_FromClient VARCHAR(10), IN p_ToClient VARCHAR(10))
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('FORM83', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, Category, Detail, Credit, Debit)
    SELECT v_Session, 'FORM83', b.Number, b.Date, b.RefNo, b.AccNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           b.MatterNo, b.TPRCode, b.Detail, IF(b.Type = 'P', 0, b.Amount), IF(b.Type = 'P', b.Amount, 0)
    FROM CLIENTBANK b LEFT JOIN CLIENTS c ON c.AccountNo = b.AccNo
    WHERE COALESCE(b.Cancelled, 0) = 0 AND (COALESCE(b.IncludeInReturn, 0) = 1 OR COALESCE(b.TPRCode, '') <> '')
      AND b.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND b.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
      AND (NULLIF(p_FromClient, '') IS NULL OR b.AccNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR b.AccNo <= p_ToClient)
    ORDER BY b.AccNo, b.MatterNo, b.Date, b.Number;
    SELECT v_Session AS SessionID;
END $$

-- Client account per matter and bank: opening balance, receipts and payments in the period, balance.
DROP PROCEDURE IF EXISTS spReportPPcaClientBalances $$
CREATE PROCEDURE spReportPPcaClientBalances(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_FromClient VARCHAR(10),
    IN p_ToClient VARCHAR(10), IN p_BankAc VARCHAR(10), IN p_FeeEarner VARCHAR(5))
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY);
    CALL spReportStart('CACLIENTBALANCES', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, Category, FeeEarner, Opening, Credit, Debit, Balance)
    SELECT v_Session, 'CACLIENTBALANCES', b.AccNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           b.MatterNo, b.Bank, m.Staff,
           SUM(IF(b.Date < v_From, IF(b.Type = 'P', -b.Amount, b.Amount), 0)),
           SUM(IF(b.Date >= v_From AND b.Type <> 'P', b.Amount, 0)),
           SUM(IF(b.Date >= v_From AND b.Type = 'P', b.Amount, 0)),
           SUM(IF(b.Type = 'P', -b.Amount, b.Amount))
    FROM CLIENTBANK b
    LEFT JOIN MATTERS m ON m.MatterNo = b.MatterNo
    LEFT JOIN CLIENTS c ON c.AccountNo = b.AccNo
    WHERE COALESCE(b.Cancelled, 0) = 0 AND b.Date < v_To
      AND (NULLIF(p_FromClient, '') IS NULL OR b.AccNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR b.AccNo <= p_ToClient)
      AND (NULLIF(p_BankAc, '') IS NULL OR b.Bank = p_BankAc)
      AND (NULLIF(p_FeeEarner, '') IS NULL OR m.Staff = p_FeeEarner)
    GROUP BY b.AccNo, b.MatterNo, b.Bank, m.Staff, c.Forename, c.Surname
    HAVING SUM(IF(b.Type = 'P', -b.Amount, b.Amount)) <> 0 OR SUM(IF(b.Date >= v_From, 1, 0)) > 0
    ORDER BY b.AccNo, b.MatterNo, b.Bank;
    SELECT v_Session AS SessionID;
END $$

-- Each client bank account: opening balance, receipts, payments and the balance at @ToDate.
DROP PROCEDURE IF EXISTS spReportPPBankBalances $$
CREATE PROCEDURE spReportPPBankBalances(IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY);
    CALL spReportStart('BANKBALANCES', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Opening, Credit, Debit, Balance)
    SELECT v_Session, 'BANKBALANCES', k.Code, k.Description,
           COALESCE(SUM(IF(b.Date < v_From, IF(b.Type = 'P', -b.Amount, b.Amount), 0)), 0),
           COALESCE(SUM(IF(b.Date >= v_From AND b.Type <> 'P', b.Amount, 0)), 0),
           COALESCE(SUM(IF(b.Date >= v_From AND b.Type = 'P', b.Amount, 0)), 0),
           COALESCE(SUM(IF(b.Type = 'P', -b.Amount, b.Amount)), 0)
    FROM BANK k
    LEFT JOIN CLIENTBANK b ON b.Bank = k.Code AND COALESCE(b.Cancelled, 0) = 0 AND b.Date < v_To
    GROUP BY k.Code, k.Description
    ORDER BY k.Code;
    SELECT v_Session AS SessionID;
END $$

-- VAT on the sales paid in the period (the VAT share of each allocation of a receipt to a bill,
-- dated by the allocation, or by the receipt for the "by cash received" report) and on the
-- purchases of the period (invoice dates, or payment allocations when VATPURCHASES is C).
DROP PROCEDURE IF EXISTS spReportVatAnalysis $$
CREATE PROCEDURE spReportVatAnalysis(IN p_Kind VARCHAR(40), IN p_ByReceipt TINYINT, IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY);
    DECLARE v_Purch VARCHAR(5) DEFAULT COALESCE((SELECT CurrentValue FROM SYSTEMSETTINGS WHERE SettingKey = 'VATPURCHASES'), 'I');
    CALL spReportStart(p_Kind, v_Session);

    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Category, Category2, Amount, VatAmount, TotalAmount)
    SELECT v_Session, p_Kind, d.Number, IF(p_ByReceipt = 1, r.Date, a.Date), d.RefNo, d.AccNo, d.Name, 'Sales', d.Vat,
           a.Amount - ROUND(a.Amount * COALESCE(d.VatAmount, 0) / NULLIF(d.TotalAmount, 0), 2),
           ROUND(a.Amount * COALESCE(d.VatAmount, 0) / NULLIF(d.TotalAmount, 0), 2), a.Amount
    FROM SALEALLOCATIONS a
    JOIN DEBTORS d ON d.Number = a.InvoiceNo
    LEFT JOIN DEBTORS r ON r.Number = a.ReceiptNo
    WHERE IF(p_ByReceipt = 1, r.Date, a.Date) >= v_From AND IF(p_ByReceipt = 1, r.Date, a.Date) < v_To
    ORDER BY 5;

    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Category, Category2, Amount, VatAmount, TotalAmount)
    SELECT v_Session, p_Kind, p.Number, p.Date, p.RefNo, p.SuppCode, s.Name, 'Purchases', p.Vat, p.Amount, p.VatAmt, p.TotAmt
    FROM PURCHASES p LEFT JOIN SUPPLIERS s ON s.Code = p.SuppCode
    WHERE v_Purch <> 'C' AND p.Type = 'I' AND p.Date >= v_From AND p.Date < v_To
    UNION ALL
    SELECT v_Session, p_Kind, p.Number, a.Date, p.RefNo, p.SuppCode, s.Name, 'Purchases', p.Vat,
           a.Amount - ROUND(a.Amount * COALESCE(p.VatAmt, 0) / NULLIF(p.TotAmt, 0), 2),
           ROUND(a.Amount * COALESCE(p.VatAmt, 0) / NULLIF(p.TotAmt, 0), 2), a.Amount
    FROM PURCHASEALLOCATIONS a JOIN PURCHASES p ON p.Number = a.InvoiceNo LEFT JOIN SUPPLIERS s ON s.Code = p.SuppCode
    WHERE v_Purch = 'C' AND a.Date >= v_From AND a.Date < v_To;
    SELECT v_Session AS SessionID;
END $$

DROP PROCEDURE IF EXISTS spReportPPVatAnalysisManualAlloc $$
CREATE PROCEDURE spReportPPVatAnalysisManualAlloc(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_Type VARCHAR(1))
BEGIN
    CALL spReportVatAnalysis('VATANALYSIS', 0, p_FromDate, p_ToDate);
END $$

DROP PROCEDURE IF EXISTS spReportPPVatAnalysisManualAllocByCashRec $$
CREATE PROCEDURE spReportPPVatAnalysisManualAllocByCashRec(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_Type VARCHAR(1))
BEGIN
    CALL spReportVatAnalysis('VATANALYSISCASH', 1, p_FromDate, p_ToDate);
END $$

-- Ledger cards of every matter of the clients in range with a balance at @dAsAt; returns the group
-- session (frmReports opens ledgermatter1.rpt on it).
DROP PROCEDURE IF EXISTS spReportPPClientBalancesDetailed $$
CREATE PROCEDURE spReportPPClientBalancesDetailed(IN p_FromClient VARCHAR(10), IN p_ToClient VARCHAR(10), IN p_dAsAt DATETIME)
BEGIN
    DECLARE v_Session INT;
    CALL spReportLedgerStart('CLIENTBALANCESDETAILED', v_Session);
    CALL spReportMatterBalances(COALESCE(p_dAsAt, NOW()));
    INSERT INTO tmpRptMatters (MatterNo)
    SELECT m.MatterNo FROM MATTERS m JOIN tmpRptBal b ON b.MatterNo = m.MatterNo
    WHERE (b.OfficeBalance <> 0 OR b.ClientBalance <> 0 OR b.DepositBalance <> 0)
      AND (NULLIF(p_FromClient, '') IS NULL OR m.AccountNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR m.AccountNo <= p_ToClient);
    CALL spReportLedgerFill(v_Session, v_Session, NULL, p_dAsAt, 0, 0);
    SELECT v_Session AS SessionID;
END $$

-- Office, client and deposit balances of each matter at @UpToDate, the client balance between
-- @MinAmount and @MaxAmount (0 = no upper limit).
DROP PROCEDURE IF EXISTS spReportPPClientBalanceSummary $$
CREATE PROCEDURE spReportPPClientBalanceSummary(IN p_UpToDate DATETIME, IN p_MinAmount DECIMAL(19,4), IN p_MaxAmount DECIMAL(19,4),
    IN p_FromClient VARCHAR(10), IN p_ToClient VARCHAR(10), IN p_FeeEarner VARCHAR(5), IN p_ClientBank VARCHAR(10))
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('CLIENTBALANCESUMMARY', v_Session);
    CALL spReportMatterBalances(COALESCE(p_UpToDate, NOW()));
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, MatterDescription, FeeEarner, TransDate,
                             OfficeBalance, ClientBalance, DepositBalance)
    SELECT v_Session, 'CLIENTBALANCESUMMARY', m.AccountNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           m.MatterNo, m.Description, m.Staff, b.LastDate, b.OfficeBalance, b.ClientBalance, b.DepositBalance
    FROM tmpRptBal b JOIN MATTERS m ON m.MatterNo = b.MatterNo LEFT JOIN CLIENTS c ON c.AccountNo = m.AccountNo
    WHERE (b.OfficeBalance <> 0 OR b.ClientBalance <> 0 OR b.DepositBalance <> 0)
      AND b.ClientBalance >= COALESCE(p_MinAmount, 0)
      AND (COALESCE(p_MaxAmount, 0) = 0 OR b.ClientBalance <= p_MaxAmount)
      AND (NULLIF(p_FromClient, '') IS NULL OR m.AccountNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR m.AccountNo <= p_ToClient)
      AND (NULLIF(p_FeeEarner, '') IS NULL OR m.Staff = p_FeeEarner)
      AND (NULLIF(p_ClientBank, '') IS NULL OR p_ClientBank IN (m.Current1, m.Current2, m.Deposit1, m.Deposit2))
    ORDER BY m.AccountNo, m.MatterNo;
    SELECT v_Session AS SessionID;
END $$

-- Time recorded against fees billed, per matter, in the period.
DROP PROCEDURE IF EXISTS spReportPPTimeVsBilled $$
CREATE PROCEDURE spReportPPTimeVsBilled(IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY);
    CALL spReportStart('TIMEVSBILLED', v_Session);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Matter, FeeEarner, Units, Debit, Credit, Balance)
    SELECT v_Session, 'TIMEVSBILLED', m.AccountNo, m.MatterNo, m.Staff, SUM(x.Units), SUM(x.TimeValue), SUM(x.Billed),
           SUM(x.TimeValue) - SUM(x.Billed)
    FROM (SELECT Matter AS MatterNo, COALESCE(Units, 0) AS Units, COALESCE(Value, 0) AS TimeValue, 0 AS Billed
          FROM `TIME` WHERE Date >= v_From AND Date < v_To
          UNION ALL
          SELECT MatterNo, 0, 0, COALESCE(Amount, 0)
          FROM DEBTORS WHERE Type = 'I' AND COALESCE(Cancelled, 0) = 0 AND Date >= v_From AND Date < v_To) x
    JOIN MATTERS m ON m.MatterNo = x.MatterNo
    GROUP BY m.AccountNo, m.MatterNo, m.Staff
    ORDER BY m.AccountNo, m.MatterNo;
    SELECT v_Session AS SessionID;
END $$

-- Statement lines: bills with what is outstanding and cash received, per client and matter.
DROP PROCEDURE IF EXISTS spReportPPPrintStatements $$
CREATE PROCEDURE spReportPPPrintStatements(IN p_FromClient VARCHAR(10), IN p_ToClient VARCHAR(10), IN p_FromFeeEarner VARCHAR(5),
    IN p_ToFeeEarner VARCHAR(5), IN p_SHOWUNALLOCATEDONLY TINYINT)
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('STATEMENTS', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, FeeEarner, Detail, Debit, Credit, Outstanding)
    SELECT v_Session, 'STATEMENTS', d.Number, d.Date, d.RefNo, d.AccNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           d.MatterNo, m.Staff, COALESCE(d.Detail1, IF(d.Type = 'I', 'Bill', 'Cash received')),
           IF(d.Type = 'I', d.TotalAmount, 0), IF(d.Type = 'I', 0, COALESCE(d.TotalAmount, d.Amount)),
           IF(d.Type = 'I', 1, -1) * (COALESCE(d.TotalAmount, d.Amount, 0) - COALESCE(d.Allocated, 0))
    FROM DEBTORS d
    LEFT JOIN MATTERS m ON m.MatterNo = d.MatterNo
    LEFT JOIN CLIENTS c ON c.AccountNo = d.AccNo
    WHERE COALESCE(d.Cancelled, 0) = 0
      AND (NULLIF(p_FromClient, '') IS NULL OR d.AccNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR d.AccNo <= p_ToClient)
      AND (NULLIF(p_FromFeeEarner, '') IS NULL OR m.Staff >= p_FromFeeEarner)
      AND (NULLIF(p_ToFeeEarner, '') IS NULL OR m.Staff <= p_ToFeeEarner)
      AND (COALESCE(p_SHOWUNALLOCATEDONLY, 0) = 0 OR COALESCE(d.TotalAmount, d.Amount, 0) - COALESCE(d.Allocated, 0) <> 0)
    ORDER BY d.AccNo, d.MatterNo, d.Date, d.Number;
    SELECT v_Session AS SessionID;
END $$

-- Matters owing the office (debit) while client money is held for them (credit) at @UpToDate.
DROP PROCEDURE IF EXISTS spReportPPMatterDrCr $$
CREATE PROCEDURE spReportPPMatterDrCr(IN p_FromClient VARCHAR(10), IN p_ToClient VARCHAR(10), IN p_FeeEarner VARCHAR(5), IN p_UpToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('MATTERDRCR', v_Session);
    CALL spReportMatterBalances(COALESCE(p_UpToDate, NOW()));
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, MatterDescription, FeeEarner, OfficeBalance, ClientBalance)
    SELECT v_Session, 'MATTERDRCR', m.AccountNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           m.MatterNo, m.Description, m.Staff, b.OfficeBalance, b.ClientBalance + b.DepositBalance
    FROM tmpRptBal b JOIN MATTERS m ON m.MatterNo = b.MatterNo LEFT JOIN CLIENTS c ON c.AccountNo = m.AccountNo
    WHERE b.OfficeBalance > 0 AND b.ClientBalance + b.DepositBalance > 0
      AND (NULLIF(p_FromClient, '') IS NULL OR m.AccountNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR m.AccountNo <= p_ToClient)
      AND (NULLIF(p_FeeEarner, '') IS NULL OR m.Staff = p_FeeEarner)
    ORDER BY m.AccountNo, m.MatterNo;
    SELECT v_Session AS SessionID;
END $$

-- Open matters with no entry after @ToDate (or none at all), with their balances.
DROP PROCEDURE IF EXISTS spReportPPDormantMatters $$
CREATE PROCEDURE spReportPPDormantMatters(IN p_ToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_To DATETIME DEFAULT DATE(COALESCE(p_ToDate, NOW()));
    CALL spReportStart('DORMANTMATTERS', v_Session);
    CALL spReportMatterBalances('2050-01-01');
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, MatterDescription, FeeEarner, TransDate, OfficeBalance, ClientBalance)
    SELECT v_Session, 'DORMANTMATTERS', m.AccountNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           m.MatterNo, m.Description, m.Staff, b.LastDate, COALESCE(b.OfficeBalance, 0),
           COALESCE(b.ClientBalance, 0) + COALESCE(b.DepositBalance, 0)
    FROM MATTERS m LEFT JOIN tmpRptBal b ON b.MatterNo = m.MatterNo LEFT JOIN CLIENTS c ON c.AccountNo = m.AccountNo
    WHERE COALESCE(m.Archived, 0) = 0 AND (b.LastDate IS NULL OR b.LastDate < DATE_ADD(v_To, INTERVAL 1 DAY))
    ORDER BY b.LastDate, m.AccountNo, m.MatterNo;
    SELECT v_Session AS SessionID;
END $$

-- Clients / matters whose extra detail field @ID (column Field<ID>) lies in the range given for
-- its type: text @FromC..@ToC, date @FromD..@ToD, number @FromN..@ToN (0 = no upper limit).
DROP PROCEDURE IF EXISTS spReportExtraDetail $$
CREATE PROCEDURE spReportExtraDetail(IN p_Kind VARCHAR(40), IN p_Matter TINYINT, IN p_ID INT, IN p_FromC VARCHAR(500),
    IN p_ToC VARCHAR(500), IN p_FromD DATETIME, IN p_ToD DATETIME, IN p_FromN DOUBLE, IN p_ToN DOUBLE)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_Type VARCHAR(20);
    DECLARE v_Caption VARCHAR(50);
    CALL spReportStart(p_Kind, v_Session);
    IF p_Matter = 1 THEN
        SELECT FieldType, Caption INTO v_Type, v_Caption FROM MATTEREXTRADETAILFIELDS WHERE ID = p_ID;
    ELSE
        SELECT FieldType, Caption INTO v_Type, v_Caption FROM CLIENTEXTRADETAILFIELDS WHERE ID = p_ID;
    END IF;

    DROP TEMPORARY TABLE IF EXISTS tmpRptExtra;
    CREATE TEMPORARY TABLE tmpRptExtra AS
    SELECT IF(p_Matter = 1, m.AccountNo, e.AccountNo) AS AccNo, IF(p_Matter = 1, e.AccountNo, NULL) AS MatterNo,
           CASE p_ID WHEN 1 THEN e.Field1 WHEN 2 THEN e.Field2 WHEN 3 THEN e.Field3 WHEN 4 THEN e.Field4
                WHEN 5 THEN e.Field5 WHEN 6 THEN e.Field6 WHEN 7 THEN e.Field7 WHEN 8 THEN e.Field8
                WHEN 9 THEN e.Field9 WHEN 10 THEN e.Field10 END AS Value
    FROM (SELECT AccountNo, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10
          FROM CLIENTEXTRADETAILS WHERE p_Matter = 0
          UNION ALL
          SELECT MatterNo, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10
          FROM MATTEREXTRADETAILS WHERE p_Matter = 1) e
    LEFT JOIN MATTERS m ON p_Matter = 1 AND m.MatterNo = e.AccountNo;

    INSERT INTO RPTLINES (SessionID, Kind, Code, Name, Matter, MatterDescription, Category, Detail)
    SELECT v_Session, p_Kind, x.AccNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))), x.MatterNo,
           m.Description, v_Caption, x.Value
    FROM tmpRptExtra x LEFT JOIN CLIENTS c ON c.AccountNo = x.AccNo LEFT JOIN MATTERS m ON m.MatterNo = x.MatterNo
    WHERE COALESCE(x.Value, '') <> ''
      AND CASE v_Type
            WHEN 'D' THEN COALESCE(STR_TO_DATE(x.Value, '%d/%m/%Y'), STR_TO_DATE(x.Value, '%Y-%m-%d'))
                          BETWEEN DATE(COALESCE(p_FromD, '1900-01-01')) AND DATE(COALESCE(p_ToD, '2050-01-01'))
            WHEN 'N' THEN CAST(x.Value AS DECIMAL(19,4)) >= COALESCE(p_FromN, 0)
                          AND (COALESCE(p_ToN, 0) = 0 OR CAST(x.Value AS DECIMAL(19,4)) <= p_ToN)
            ELSE (NULLIF(p_FromC, '') IS NULL OR x.Value >= p_FromC) AND (NULLIF(p_ToC, '') IS NULL OR x.Value <= p_ToC)
          END
    ORDER BY x.AccNo, x.MatterNo;
    DROP TEMPORARY TABLE IF EXISTS tmpRptExtra;
    SELECT v_Session AS SessionID;
END $$

DROP PROCEDURE IF EXISTS spReportPPClientExtraDetail $$
CREATE PROCEDURE spReportPPClientExtraDetail(IN p_ID INT, IN p_FromC VARCHAR(500), IN p_ToC VARCHAR(500), IN p_FromD DATETIME,
    IN p_ToD DATETIME, IN p_FromN DOUBLE, IN p_ToN DOUBLE)
BEGIN
    CALL spReportExtraDetail('CLIENTEXTRADETAIL', 0, p_ID, p_FromC, p_ToC, p_FromD, p_ToD, p_FromN, p_ToN);
END $$

DROP PROCEDURE IF EXISTS spReportPPMatterExtraDetail $$
CREATE PROCEDURE spReportPPMatterExtraDetail(IN p_ID INT, IN p_FromC VARCHAR(500), IN p_ToC VARCHAR(500), IN p_FromD DATETIME,
    IN p_ToD DATETIME, IN p_FromN DOUBLE, IN p_ToN DOUBLE)
BEGIN
    CALL spReportExtraDetail('MATTEREXTRADETAIL', 1, p_ID, p_FromC, p_ToC, p_FromD, p_ToD, p_FromN, p_ToN);
END $$

-- Entries in a foreign currency in the period, from every ledger.
DROP PROCEDURE IF EXISTS spReportPPForeignCurrency $$
CREATE PROCEDURE spReportPPForeignCurrency(IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    DECLARE v_To DATETIME DEFAULT DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY);
    CALL spReportStart('FOREIGNCURRENCY', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Category, Category2, Detail, ForeignAmount, Amount)
    SELECT v_Session, 'FOREIGNCURRENCY', x.Number, x.Date, x.RefNo, x.Code, x.ForeignCurr, x.Ledger, x.Detail, x.ForeignAmt, x.Amount
    FROM (SELECT Number, Date, RefNo, AccNo AS Code, ForeignCurr, 'Client account' AS Ledger, Detail, ForeignAmt,
                 IF(Type = 'P', -Amount, Amount) AS Amount
          FROM CLIENTBANK WHERE COALESCE(Cancelled, 0) = 0
          UNION ALL
          SELECT Number, Date, RefNo, LogCode, ForeignCurr, 'Bank and cash', Detail, ForeignAmt, IF(Type = 'P', -Amount, Amount)
          FROM CASH WHERE COALESCE(Cancel, 'N') <> 'Y'
          UNION ALL
          SELECT Number, Date, RefNo, AccNo, ForeignCurr, IF(Type = 'I', 'Bills', 'Cash received'), Detail1, ForeignTotal, TotalAmount
          FROM DEBTORS WHERE COALESCE(Cancelled, 0) = 0
          UNION ALL
          SELECT Number, Date, RefNo, AccNo, ForeignCurr, 'Disbursements', Detail1, ForeignTotal, TotalAmount
          FROM DISBURSEMENTS WHERE COALESCE(Cancelled, 0) = 0
          UNION ALL
          SELECT Number, Date, RefNo, SuppCode, ForeignCurr, IF(Type = 'I', 'Purchase invoices', 'Purchase payments'), Detail1, ForeignTot, TotAmt
          FROM PURCHASES) x
    WHERE COALESCE(x.ForeignCurr, '') <> '' AND x.ForeignCurr <> (SELECT COALESCE(MAX(Code), '') FROM CURRENCY WHERE Base = 1)
      AND x.Date >= v_From AND x.Date < v_To
    ORDER BY x.ForeignCurr, x.Date, x.Number;
    SELECT v_Session AS SessionID;
END $$

-- Client money held at @dAsAt per matter, aged by the date of the matter's last client entry.
DROP PROCEDURE IF EXISTS spReportPPAgedBalances $$
CREATE PROCEDURE spReportPPAgedBalances(IN p_dAsAt DATETIME)
BEGIN
    DECLARE v_Session INT;
    DECLARE v_AsAt DATETIME DEFAULT DATE(COALESCE(p_dAsAt, NOW()));
    CALL spReportStart('AGEDBALANCES', v_Session);
    CALL spReportMatterBalances(v_AsAt);
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, TransDate, Balance, Current30, Days60, Days90, Over90)
    SELECT v_Session, 'AGEDBALANCES', m.AccountNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))), m.MatterNo,
           x.LastClientDate, x.Bal,
           IF(x.Age <= 30, x.Bal, 0), IF(x.Age BETWEEN 31 AND 60, x.Bal, 0), IF(x.Age BETWEEN 61 AND 90, x.Bal, 0), IF(x.Age > 90, x.Bal, 0)
    FROM (SELECT MatterNo, LastClientDate, ClientBalance + DepositBalance AS Bal,
                 DATEDIFF(v_AsAt, DATE(LastClientDate)) AS Age FROM tmpRptBal) x
    JOIN MATTERS m ON m.MatterNo = x.MatterNo LEFT JOIN CLIENTS c ON c.AccountNo = m.AccountNo
    WHERE x.Bal <> 0
    ORDER BY m.AccountNo, m.MatterNo;
    SELECT v_Session AS SessionID;
END $$

-- Proforma bills of the clients in range and the period (fee earner of the matter when given).
DROP PROCEDURE IF EXISTS spReportPPProfInvoice $$
CREATE PROCEDURE spReportPPProfInvoice(IN p_FromClient VARCHAR(10), IN p_ToClient VARCHAR(10), IN p_FromDate DATETIME,
    IN p_ToDate DATETIME, IN p_FeeEarner VARCHAR(5))
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('PROFINVOICES', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, FeeEarner, Detail,
                          Amount, VatAmount, TotalAmount, Allocated, Outstanding)
    SELECT v_Session, 'PROFINVOICES', d.Number, d.Date, d.RefNo, d.AccNo, d.Name, d.MatterNo, m.Staff, d.Detail2,
           d.Amount, d.VatAmount, d.TotalAmount, COALESCE(d.Allocated, 0), COALESCE(d.TotalAmount, 0) - COALESCE(d.Allocated, 0)
    FROM DEBTORS_PROFORMA d LEFT JOIN MATTERS m ON m.MatterNo = d.MatterNo
    WHERE COALESCE(d.Type, 'I') = 'I'
      AND d.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND d.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
      AND (NULLIF(p_FromClient, '') IS NULL OR d.AccNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR d.AccNo <= p_ToClient)
      AND (NULLIF(p_FeeEarner, '') IS NULL OR m.Staff = p_FeeEarner)
    ORDER BY d.Date, d.Number;
    SELECT v_Session AS SessionID;
END $$

-- Client account receipts / payments in the period for stamp duty: rows whose client bank category
-- or 3rd party code is described as stamp duty.
DROP PROCEDURE IF EXISTS spReportStampDuty $$
CREATE PROCEDURE spReportStampDuty(IN p_Kind VARCHAR(40), IN p_Type VARCHAR(1), IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart(p_Kind, v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, Detail, Amount)
    SELECT v_Session, p_Kind, b.Number, b.Date, b.RefNo, b.AccNo, b.Name, b.MatterNo, b.Detail, b.Amount
    FROM CLIENTBANK b
    LEFT JOIN CBCATEGORY k ON k.Code = b.CBCategory
    LEFT JOIN THIRDPARTY t ON t.Code = b.TPRCode
    WHERE COALESCE(b.Cancelled, 0) = 0 AND b.Type = p_Type
      AND (k.Description LIKE '%stamp%' OR t.Description LIKE '%stamp%')
      AND b.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND b.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
    ORDER BY b.Date, b.Number;
    SELECT v_Session AS SessionID;
END $$

DROP PROCEDURE IF EXISTS spReportPPStampDutyReceipts $$
CREATE PROCEDURE spReportPPStampDutyReceipts(IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    CALL spReportStampDuty('STAMPDUTYRECEIPTS', 'R', p_FromDate, p_ToDate);
END $$

DROP PROCEDURE IF EXISTS spReportPPStampDutyPayments $$
CREATE PROCEDURE spReportPPStampDutyPayments(IN p_FromDate DATETIME, IN p_ToDate DATETIME)
BEGIN
    CALL spReportStampDuty('STAMPDUTYPAYMENTS', 'P', p_FromDate, p_ToDate);
END $$

-- Matters holding client money at @ToDate with no client entry from @FromDate to @ToDate.
DROP PROCEDURE IF EXISTS spReportPPUnchangedClientBals $$
CREATE PROCEDURE spReportPPUnchangedClientBals(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_FeeEarner VARCHAR(5))
BEGIN
    DECLARE v_Session INT;
    DECLARE v_From DATETIME DEFAULT DATE(COALESCE(p_FromDate, '1900-01-01'));
    CALL spReportStart('UNCHANGEDCLIENTBALS', v_Session);
    CALL spReportMatterBalances(COALESCE(p_ToDate, NOW()));
    INSERT INTO RPTBALANCES (SessionID, Kind, Code, Name, Matter, FeeEarner, TransDate, Balance)
    SELECT v_Session, 'UNCHANGEDCLIENTBALS', m.AccountNo, TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))),
           m.MatterNo, m.Staff, b.LastClientDate, b.ClientBalance + b.DepositBalance
    FROM tmpRptBal b JOIN MATTERS m ON m.MatterNo = b.MatterNo LEFT JOIN CLIENTS c ON c.AccountNo = m.AccountNo
    WHERE b.ClientBalance + b.DepositBalance <> 0 AND b.LastClientDate < v_From
      AND (NULLIF(p_FeeEarner, '') IS NULL OR m.Staff = p_FeeEarner)
    ORDER BY m.AccountNo, m.MatterNo;
    SELECT v_Session AS SessionID;
END $$

-- Disbursements of the period; @BILLED 1 all, 2 billed only, 3 unbilled only (the Rad2 choice).
DROP PROCEDURE IF EXISTS spReportPPOffcAcDisbursements $$
CREATE PROCEDURE spReportPPOffcAcDisbursements(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_FromClient VARCHAR(10),
    IN p_ToClient VARCHAR(10), IN p_OutlayAnal VARCHAR(3), IN p_FeeEarner VARCHAR(5), IN p_OfficeBank VARCHAR(10), IN p_BILLED VARCHAR(5))
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('DISBURSEMENTS', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, MatterDescription, FeeEarner,
                          Category, Category2, Detail, Detail2, Amount, VatAmount, TotalAmount)
    SELECT v_Session, 'DISBURSEMENTS', s.Number, s.Date, s.RefNo, s.AccNo, s.Name, s.MatterNo, m.Description, m.Staff,
           s.Outlay, IF(COALESCE(s.Billed, 0) = 1, CONCAT('Yes ', COALESCE(s.Invoice, '')), 'No'),
           CONCAT_WS(' ', s.Detail1, s.Detail2), '', s.Amount, s.VatAmount, s.TotalAmount
    FROM DISBURSEMENTS s LEFT JOIN MATTERS m ON m.MatterNo = s.MatterNo
    WHERE COALESCE(s.Cancelled, 0) = 0
      AND s.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND s.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
      AND (NULLIF(p_FromClient, '') IS NULL OR s.AccNo >= p_FromClient)
      AND (NULLIF(p_ToClient, '') IS NULL OR s.AccNo <= p_ToClient)
      AND (NULLIF(p_OutlayAnal, '') IS NULL OR s.Outlay = p_OutlayAnal)
      AND (NULLIF(p_FeeEarner, '') IS NULL OR m.Staff = p_FeeEarner)
      AND (NULLIF(p_OfficeBank, '') IS NULL OR s.LogCode = p_OfficeBank OR s.BankCode = p_OfficeBank)
      AND (COALESCE(p_BILLED, '1') NOT IN ('2', '3') OR (p_BILLED = '2') = (COALESCE(s.Billed, 0) = 1))
    ORDER BY s.Date, s.Number;
    SELECT v_Session AS SessionID;
END $$

-- Office bank and cash payments of the period, a line per nominal code of a split payment.
DROP PROCEDURE IF EXISTS spReportPPCashEntriesPayments $$
CREATE PROCEDURE spReportPPCashEntriesPayments(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_OFFICEBANK VARCHAR(10),
    IN p_SORTBYEXPR VARCHAR(255), IN p_GROUPBYREDIRECT TINYINT)
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('CASHPAYMENTS', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Name, Detail, Category, Code, Amount)
    WITH RECURSIVE parts (Number, n, Codes, Amounts, Code, Amount) AS (
        SELECT Number, 1, CONCAT(NominalSplit, ';'), CONCAT(AmountSplit, ';'),
               SUBSTRING_INDEX(NominalSplit, ';', 1), SUBSTRING_INDEX(AmountSplit, ';', 1)
        FROM CASH WHERE Type = 'P' AND COALESCE(NominalIsSplit, 0) = 1
        UNION ALL
        SELECT Number, n + 1, SUBSTRING(Codes, LOCATE(';', Codes) + 1), SUBSTRING(Amounts, LOCATE(';', Amounts) + 1),
               SUBSTRING_INDEX(SUBSTRING(Codes, LOCATE(';', Codes) + 1), ';', 1),
               SUBSTRING_INDEX(SUBSTRING(Amounts, LOCATE(';', Amounts) + 1), ';', 1)
        FROM parts WHERE LOCATE(';', SUBSTRING(Codes, LOCATE(';', Codes) + 1)) > 0
    )
    SELECT v_Session, 'CASHPAYMENTS', c.Number, c.Date, c.RefNo, c.Payee, c.Detail, c.LogCode,
           COALESCE(p.Code, c.NomCode), IF(p.Number IS NULL, c.Amount, CAST(p.Amount AS DECIMAL(19,4)))
    FROM CASH c LEFT JOIN parts p ON p.Number = c.Number AND p.Code <> ''
    WHERE c.Type = 'P' AND COALESCE(c.Cancel, 'N') <> 'Y'
      AND c.Date >= DATE(COALESCE(p_FromDate, '1900-01-01'))
      AND c.Date < DATE_ADD(DATE(COALESCE(p_ToDate, '2050-01-01')), INTERVAL 1 DAY)
      AND (NULLIF(p_OFFICEBANK, '') IS NULL OR c.LogCode = p_OFFICEBANK)
    ORDER BY c.Date, c.Number, p.n;
    SELECT v_Session AS SessionID;
END $$

-- Fees billed by matter type and subtype (every bill; the report selects the dates).
DROP PROCEDURE IF EXISTS spReportPPOfficeFEEAnalysisByMatterType $$
CREATE PROCEDURE spReportPPOfficeFEEAnalysisByMatterType()
BEGIN
    DECLARE v_Session INT;
    CALL spReportStart('FEEANALYSIS', v_Session);
    INSERT INTO RPTLINES (SessionID, Kind, TransNo, TransDate, RefNo, Code, Name, Matter, FeeEarner, Category, Category2,
                          Amount, VatAmount, TotalAmount)
    SELECT v_Session, 'FEEANALYSIS', d.Number, d.Date, d.RefNo, d.AccNo, d.Name, d.MatterNo, m.Staff,
           COALESCE(m.Type, ''), COALESCE(m.SubType, ''), d.Amount, d.VatAmount, d.TotalAmount
    FROM DEBTORS d LEFT JOIN MATTERS m ON m.MatterNo = d.MatterNo
    WHERE d.Type = 'I' AND COALESCE(d.Cancelled, 0) = 0
    ORDER BY m.Type, m.SubType, d.Date;
    SELECT v_Session AS SessionID;
END $$

DELIMITER ;

-- -----------------------------------------------------------------------------------------
-- The report catalog: the tree of frmReports, grouped as the Reports menus group them, with the
-- filters each report shows (generated together with the report files, so the two agree).
-- -----------------------------------------------------------------------------------------
-- BEGIN CATALOG (generated)
DELETE FROM REPORTS;
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (1, NULL, 'Client Reports', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (2, NULL, 'Office Account', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (3, NULL, 'Client Account', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (4, NULL, 'Purchase Ledger', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (5, NULL, 'Bank and Cash Entries', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (6, NULL, 'Nominal Ledger', 6);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (7, NULL, 'Time Recording', 7);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (8, NULL, '3rd Party Returns', 8);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (9, NULL, 'Proforma', 9);
REPLACE INTO REPORTS (ID, ParentID, ReportName, SortOrder) VALUES (10, NULL, 'Lookup Lists', 10);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowSortBy, SortBy1Caption, SortBy1Expression, SortBy2Caption, SortBy2Expression, SortBy3Caption, SortBy3Expression, SortOrder) VALUES (11, 1, 'Clients by take-on date', 'clientlist', NULL, 1, 'Taken on from', 'Taken on to', 1, 'From client', 'To client', 1, 'Take-on date', 'CLIENTS.CreateDate', 'Client code', 'CLIENTS.AccountNo', 'Surname', 'CLIENTS.Surname', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowClientTypeSelection, ClientTypeCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (12, 1, 'Clients by client type', 'clientsbytype', NULL, 1, 'Client type', 1, 'From client', 'To client', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowMatterTypeSelection, MatterTypeCaption, ShowMatterSubtypeSelection, MatterSubTypeCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (13, 1, 'Matters by matter type / subtype', 'mattersbytype', NULL, 1, 'Matter type', 1, 'Matter subtype', 1, 'From client', 'To client', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowClientExtraDetails, ShowDateRange, FromDateCaption, ToDateCaption, ShowRefRange, FromRefCaption, ToRefCaption, ShowAmountRange, FromAmountCaption, ToAmountCaption, SortOrder) VALUES (14, 1, 'Clients by extra detail', 'clientextradetail', 23, 1, 1, 'From date', 'To date', 1, 'From', 'To', 1, 'From', 'To', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowMatterExtraDetails, ShowDateRange, FromDateCaption, ToDateCaption, ShowRefRange, FromRefCaption, ToRefCaption, ShowAmountRange, FromAmountCaption, ToAmountCaption, SortOrder) VALUES (15, 1, 'Matters by extra detail', 'matterextradetail', 24, 1, 1, 'From date', 'To date', 1, 'From', 'To', 1, 'From', 'To', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowClientRange, FromClientCaption, ToClientCaption, ShowMatterRange, FromMatterCaption, ToMatterCaption, ShowFeeEarnerSelection, FeeEarnerCaption, SortOrder) VALUES (16, 1, 'Matter details', 'matterdetails', NULL, 1, 'From client', 'To client', 1, 'From matter', 'To matter', 1, 'Fee earner', 6);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowClientRange, FromClientCaption, ToClientCaption, ShowSortBy, SortBy1Caption, SortBy1Expression, SortBy2Caption, SortBy2Expression, SortOrder) VALUES (17, 1, 'Client addresses', 'clientaddresses', NULL, 1, 'From client', 'To client', 1, 'Client code', 'CLIENTS.AccountNo', 'Surname', 'CLIENTS.Surname', 7);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowFeeEarnerSelection, FeeEarnerCaption, ShowRefRange, FromRefCaption, ToRefCaption, ShowSortBy, SortBy1Caption, SortBy1Expression, SortBy2Caption, SortBy2Expression, SortBy3Caption, SortBy3Expression, SortOrder) VALUES (21, 2, 'Invoice listing', 'officeinvoicelisting', 1, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Fee earner', 1, 'From invoice no', 'To invoice no', 1, 'Date', 'RPTLINES.TransDate', 'Invoice no', 'RPTLINES.RefNo', 'Client', 'RPTLINES.Code', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowRefRange, FromRefCaption, ToRefCaption, SortOrder) VALUES (27, 2, 'Receipts listing', 'officereceipts', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'From ref', 'To ref', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowFeeEarnerRange, FromFeeEarnerCaption, ToFeeEarnerCaption, ShowRefRange, FromRefCaption, ToRefCaption, SortOrder) VALUES (23, 2, 'Aged debtors summary', 'ageddebtorssummary', 2, 1, 'From date', 'As at date', 1, 1, 'From fee earner', 'To fee earner', 1, 'From client', 'To client', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowFeeEarnerRange, FromFeeEarnerCaption, ToFeeEarnerCaption, ShowRefRange, FromRefCaption, ToRefCaption, SortOrder) VALUES (24, 2, 'Aged debtors detailed', 'ageddebtorsdetailed', 26, 1, 'From date', 'As at date', 1, 1, 'From fee earner', 'To fee earner', 1, 'From client', 'To client', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowMatterTypeSelection, MatterTypeCaption, ShowMatterSubtypeSelection, MatterSubTypeCaption, SortOrder) VALUES (25, 2, 'Fee analysis by matter type / subtype', 'feeanalysis', 39, 1, 'From date', 'To date', 1, 'Matter type', 1, 'Matter subtype', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (26, 2, 'VAT analysis', 'vatanalysis', 16, 1, 'From date', 'To date', 6);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (28, 2, 'VAT analysis by cash received', 'vatanalysiscash', 38, 1, 'From date', 'To date', 7);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (29, 2, 'Client balances (detail)', 'ledgermatter1', 17, 1, 'From date', 'As at date', 1, 1, 'From client', 'To client', 8);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowAmountRange, FromAmountCaption, ToAmountCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowFeeEarnerSelection, FeeEarnerCaption, ShowBankAccountSelection, BankAccountCaption, SortOrder) VALUES (30, 2, 'Client balances (summary)', 'clientbalancesummary', 18, 1, 'From date', 'As at date', 1, 1, 'Minimum balance', 'Maximum balance', 1, 'From client', 'To client', 1, 'Fee earner', 1, 'Client bank', 9);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowRad1, Rad1Heading, Rad1Caption1, Rad1Caption2, Rad1Default, ShowCheck3, Check3Caption, Check3Redirect, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowOutlayAnalysisSelection, OutlayAnalysisCaption, ShowFeeEarnerSelection, FeeEarnerCaption, ShowNominalSelection, NominalCaption, ShowRad2, Rad2Heading, Rad2Caption1, Rad2Caption2, Rad2Caption3, Rad2Default, ShowSortBy, SortBy1Caption, SortBy1Expression, SortBy2Caption, SortBy2Expression, SortBy3Caption, SortBy3Expression, SortOrder) VALUES (36, 2, 'Disbursements', 'disbursementslist', 35, 1, 'Layout', 'Standard', 'Sign-off specification', 1, 1, 'Sign-off specification', 'disbursementssignoff', 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Outlay analysis', 1, 'Fee earner', 1, 'Office bank', 1, 'Show', 'All', 'Billed', 'Unbilled', 1, 1, 'Date', 'RPTLINES.TransDate', 'Client', 'RPTLINES.Code', 'Outlay', 'RPTLINES.Category', 10);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowOutlayAnalysisSelection, OutlayAnalysisCaption, ShowFeeEarnerSelection, FeeEarnerCaption, ShowNominalSelection, NominalCaption, ShowRad2, Rad2Heading, Rad2Caption1, Rad2Caption2, Rad2Caption3, Rad2Default, SortOrder) VALUES (31, 2, 'Outlay analysis', 'outlayanalysisreport', 35, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Outlay analysis', 1, 'Fee earner', 1, 'Office bank', 1, 'Show', 'All', 'Billed', 'Unbilled', 1, 11);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowClientRange, FromClientCaption, ToClientCaption, ShowFeeEarnerRange, FromFeeEarnerCaption, ToFeeEarnerCaption, ShowCheck1, Check1Caption, SortOrder) VALUES (32, 2, 'Print statements', 'statements', 20, 1, 'From client', 'To client', 1, 'From fee earner', 'To fee earner', 1, 'Show unallocated items only', 12);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowTransNoRange, FromTransNoCaption, ToTransNoCaption, ShowNominalSelection, NominalCaption, SortOrder) VALUES (35, 2, 'Print cheques', 'officacntprntchq', 15, 1, 'From date', 'To date', 1, 'From no', 'To no', 1, 'Office bank', 13);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowFeeEarnerSelection, FeeEarnerCaption, SortOrder) VALUES (37, 2, 'Outstanding WIP', 'wipoutstanding', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Fee earner', 14);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowClientRange, FromClientCaption, ToClientCaption, ShowFeeEarnerRange, FromFeeEarnerCaption, ToFeeEarnerCaption, ShowFeeEarnerSelection, FeeEarnerCaption, SortOrder) VALUES (38, 2, 'Matter Dr/Cr', 'matterdrcr', 21, 1, 'From date', 'As at date', 1, 1, 'From client', 'To client', 1, 'From fee earner', 'To fee earner', 1, 'Fee earner', 15);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, SortOrder) VALUES (39, 2, 'Dormant matters', 'dormantmatters', 22, 1, 'From date', 'No entries since', 1, 16);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowSupplierRange, FromSupplierCaption, ToSupplierCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (122, 2, 'Linked disbursements', 'linkeddisbursements', NULL, 1, 'From date', 'To date', 1, 'From supplier', 'To supplier', 1, 'From client', 'To client', 17);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowBankAccountSelection, BankAccountCaption, SortOrder) VALUES (41, 3, 'Receipts listing', 'clientreceipts', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Client bank', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowBankAccountSelection, BankAccountCaption, SortOrder) VALUES (42, 3, 'Payments listing', 'clientpayments', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Client bank', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowBankAccountSelection, BankAccountCaption, ShowFeeEarnerSelection, FeeEarnerCaption, SortOrder) VALUES (43, 3, 'Client balances', 'caclientbalances', 13, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Client bank', 1, 'Fee earner', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (44, 3, 'Bank balances', 'bankbalances', 37, 1, 'From date', 'To date', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowTransNoRange, FromTransNoCaption, ToTransNoCaption, ShowBankAccountSelection, BankAccountCaption, SortOrder) VALUES (46, 3, 'Print cheques', 'clntacntprntchq', 14, 1, 'From date', 'To date', 1, 'From no', 'To no', 1, 'Client bank', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (45, 3, 'Transfer listings', 'clienttransfers', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 6);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, SortOrder) VALUES (47, 3, 'Aged balances', 'agedbalances', 27, 1, 'From date', 'As at date', 1, 7);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowFeeEarnerSelection, FeeEarnerCaption, SortOrder) VALUES (48, 3, 'Unchanged client balances', 'unchangedclientbalances', 34, 1, 'Unchanged from', 'Unchanged to', 1, 'Fee earner', 8);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (49, 3, 'Stamp duty receipts', 'stampdutyreceipts', 32, 1, 'From date', 'To date', 9);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (50, 3, 'Stamp duty payments', 'stampdutypayments', 33, 1, 'From date', 'To date', 10);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowBankAccountSelection, BankAccountCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (119, 3, 'Client bank account details', 'clientbankdetails', NULL, 1, 'From date', 'To date', 1, 'Client bank', 1, 'From client', 'To client', 11);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowBankAccountSelection, BankAccountCaption, SortOrder) VALUES (143, 3, 'Client bank reconciliation', 'clientreconciliation', NULL, 1, 'From date', 'As at date', 1, 'Client bank', 12);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowSupplierRange, FromSupplierCaption, ToSupplierCaption, SortOrder) VALUES (61, 4, 'Invoice listing', 'purchaseinvoicelisting', NULL, 1, 'From date', 'To date', 1, 'From supplier', 'To supplier', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowSupplierRange, FromSupplierCaption, ToSupplierCaption, SortOrder) VALUES (62, 4, 'Payment listing', 'purchasepaymentlisting', NULL, 1, 'From date', 'To date', 1, 'From supplier', 'To supplier', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (63, 4, 'Aged creditors', 'agedcreditors', 3, 1, 'Invoices from', 'Aged at', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowSupplierSelection, SupplierCaption, SortOrder) VALUES (118, 4, 'Supplier ledger card', 'purchaseinvoice', NULL, 1, 'From date', 'To date', 1, 'Supplier', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowNominalSelection, NominalCaption, SortOrder) VALUES (51, 5, 'Receipts', 'bankcashreceipts', NULL, 1, 'From date', 'To date', 1, 'Bank / cash account', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowNominalSelection, NominalCaption, ShowSortBy, SortBy1Caption, SortBy1Expression, SortBy2Caption, SortBy2Expression, SortBy3Caption, SortBy3Expression, SortOrder) VALUES (64, 5, 'Payments', 'bankcashpayments', 36, 1, 'From date', 'To date', 1, 'Bank / cash account', 1, 'Date', 'RPTLINES.TransDate', 'Cheque no', 'RPTLINES.RefNo', 'Nominal', 'RPTLINES.Code', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowNominalSelection, NominalCaption, SortOrder) VALUES (52, 5, 'Reconciliation', 'officereconciliation', NULL, 1, 'From date', 'As at date', 1, 'Bank account', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (53, 5, 'Cancelled cheques', 'cancelledcheques', NULL, 1, 'From date', 'To date', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowNominalCategorySelection, NominalCategoryCaption, SortOrder) VALUES (54, 6, 'Trial balance', 'trialbalance', 6, 1, 'From date', 'To date', 1, 'Nominal category', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowCheck1, Check1Caption, ShowNominalCategorySelection, NominalCategoryCaption, SortOrder) VALUES (55, 6, 'Balance sheet', 'balancesheet', 7, 1, 'From date', 'As at date', 1, 1, 'Print comparatives', 1, 'Nominal category', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowCheck1, Check1Caption, ShowNominalCategorySelection, NominalCategoryCaption, SortOrder) VALUES (56, 6, 'Income and expenditure', 'incomeexpenditure', 8, 1, 'From date', 'To date', 1, 'Print comparatives', 1, 'Nominal category', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowNominalSelection, NominalCaption, ShowNominalRange, FromNominalCaption, ToNominalCaption, SortOrder) VALUES (57, 6, 'Nominal details', 'nominaldetails', 4, 1, 'From date', 'To date', 1, 'Nominal code', 1, 'From code', 'To code', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowNominalRange, FromNominalCaption, ToNominalCaption, ShowNominalCategorySelection, NominalCategoryCaption, ShowSortBy, SortBy1Caption, SortBy1Expression, SortBy2Caption, SortBy2Expression, SortOrder) VALUES (58, 6, 'List of nominal codes', 'nominalcodes', NULL, 1, 'From code', 'To code', 1, 'Nominal category', 1, 'Code order', 'NOMINAL.Code', 'Description order', 'NOMINAL.Description', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowTransNoRange, FromTransNoCaption, ToTransNoCaption, ShowNominalRange, FromNominalCaption, ToNominalCaption, SortOrder) VALUES (60, 6, 'List journals', 'journallist', NULL, 1, 'From date', 'To date', 1, 'From journal', 'To journal', 1, 'From code', 'To code', 6);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowBudgetMthNo, BudgetMthNoCaption, ShowYEPractice, YEPracticeCaption, SortOrder) VALUES (59, 6, 'Management accounts', 'managementaccounts', 9, 1, 'From date', 'To date', 1, 'Budget month (1-12)', 1, 'Practice year end', 7);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowNominalRange, FromNominalCaption, ToNominalCaption, ShowNominalCategorySelection, NominalCategoryCaption, SortOrder) VALUES (120, 6, 'Budget', 'budget', NULL, 1, 'From code', 'To code', 1, 'Nominal category', 8);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (131, 6, 'Accruals', 'accruals', NULL, 1, 'From date', 'To date', 9);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (132, 6, 'Prepayments', 'prepayments', NULL, 1, 'From date', 'To date', 10);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (71, 7, 'WIP by client', 'wipbyclient', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowStaffRange, FromStaffCaption, ToStaffCaption, SortOrder) VALUES (72, 7, 'WIP by staff member', 'wipbystaff', NULL, 1, 'From date', 'To date', 1, 'From staff', 'To staff', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (73, 7, 'WIP by work type', 'wipbyworktype', NULL, 1, 'From date', 'To date', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (74, 7, 'WIP by department', 'wipbydepartment', NULL, 1, 'From date', 'To date', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (75, 7, 'Time vs billed', 'timevsbilled', 19, 1, 'From date', 'To date', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowSupplierRange, FromSupplierCaption, ToSupplierCaption, ShowCutoffLimit, CutoffLimitCaption, SortOrder) VALUES (81, 8, '3rd party balance list', 'thirdpartylist', 10, 1, 'From date', 'To date', 1, 'From supplier', 'To supplier', 1, 'Cut-off limit', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowSupplierRange, FromSupplierCaption, ToSupplierCaption, SortOrder) VALUES (82, 8, 'Form 46G', 'form46g', NULL, 1, 'From date', 'To date', 1, 'From supplier', 'To supplier', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, ShowCutoffLimit, CutoffLimitCaption, SortOrder) VALUES (83, 8, 'Form 8-2', 'form82', 11, 1, 'From date', 'To date', 1, 'From client', 'To client', 1, 'Cut-off limit', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (84, 8, 'Form 8-3', 'form83', 12, 1, 'From date', 'To date', 1, 'From client', 'To client', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, SortOrder) VALUES (85, 8, 'Foreign currency', 'foreigncurrency', 25, 1, 'From date', 'To date', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowClientRange, FromClientCaption, ToClientCaption, ShowDateRange, FromDateCaption, ToDateCaption, ShowFeeEarnerSelection, FeeEarnerCaption, SortOrder) VALUES (91, 9, 'Invoice listing', 'profinvoicelisting', 28, 1, 'From client', 'To client', 1, 'From date', 'To date', 1, 'Fee earner', 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowFeeEarnerRange, FromFeeEarnerCaption, ToFeeEarnerCaption, ShowRefRange, FromRefCaption, ToRefCaption, SortOrder) VALUES (92, 9, 'Aged debtors summary', 'profageddebtorssummary', 29, 1, 'From date', 'As at date', 1, 1, 'From fee earner', 'To fee earner', 1, 'From client', 'To client', 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, HideFromDate, ShowFeeEarnerRange, FromFeeEarnerCaption, ToFeeEarnerCaption, ShowRefRange, FromRefCaption, ToRefCaption, SortOrder) VALUES (93, 9, 'Aged debtors detailed', 'profageddebtorsdetailed', 30, 1, 'From date', 'As at date', 1, 1, 'From fee earner', 'To fee earner', 1, 'From client', 'To client', 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (94, 9, 'Receipts listing', 'profreceipts', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, ShowDateRange, FromDateCaption, ToDateCaption, ShowClientRange, FromClientCaption, ToClientCaption, SortOrder) VALUES (95, 9, 'Cash allocations report', 'cashallocations', NULL, 1, 'From date', 'To date', 1, 'From client', 'To client', 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (101, 10, 'Client Types', 'clienttypedetails', NULL, 1);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (102, 10, 'Matter Types', 'mattertypedetails', NULL, 2);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (103, 10, 'Matter Subtypes', 'mattersubtypedetails', NULL, 3);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (104, 10, 'Departments', 'deptcodedetail', NULL, 4);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (105, 10, 'Outlay Analysis Codes', 'outlayanalysis', NULL, 5);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (106, 10, 'Third Party Services', 'thirdpartyservice', NULL, 6);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (107, 10, 'Posting Details', 'postingdetail', NULL, 7);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (108, 10, 'Client Bank Accounts', 'reconciliation', NULL, 8);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (109, 10, 'Client Bank Transaction Categories', 'cbcategorydetails', NULL, 9);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (110, 10, 'Work Types', 'worktypelist', NULL, 10);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (111, 10, 'Fee Earners', 'stafflist', NULL, 11);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (112, 10, 'Vat Codes', 'vatratedetail', NULL, 12);
REPLACE INTO REPORTS (ID, ParentID, ReportName, ReportFilename, PreProcess, SortOrder) VALUES (113, 10, 'Currencies', 'currencydetail', NULL, 13);
-- END CATALOG
