-- 003_RalriTec/Database/schema.sql
-- Tables and views of the Pribetia database (MariaDB dialect), in the shape the program's SQL text,
-- typed DataSets and stored procedures use (see survey/db.md section 2).
-- Loaded first by tools/db.sh, then procs/*.sql, then seed.sql.
-- Types: money -> DECIMAL(19,4), bit -> TINYINT(1), float -> DOUBLE, real -> FLOAT,
-- (small)datetime -> DATETIME, ntext / nvarchar(max) -> LONGTEXT. Column lengths follow the typed
-- DataSets (MaxLength) where they give one. The database collation is case-insensitive like SQL
-- Server's default, and lower_case_table_names=1 makes dbo.Users and USERS the same table.

SET NAMES utf8mb4;

-- =====================================================================================
-- fnBit(x): x as a bit. An expression result (CASE, IF, comparison) reaches the program as an
-- integer, and VB compares 1 = True as False (True is -1); a TINYINT(1) value reaches it as a
-- Boolean. Procedures that return a flag the caller compares with True return fnBit(...).
-- =====================================================================================

CREATE FUNCTION fnBit(x INT) RETURNS TINYINT(1) DETERMINISTIC RETURN x <> 0;

-- =====================================================================================
-- Transactions (the TransID every posting carries) and their types (Enums.enumTRANSTYPEID)
-- =====================================================================================

CREATE TABLE TRANSTYPES (
    ID              INT NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE TRANSACTIONS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    TransTypeID     INT NULL,
    TransDate       DATETIME NULL,
    UserID          VARCHAR(20) NULL,
    CreateDate      DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    Cancelled       TINYINT(1) NOT NULL DEFAULT 0,
    KEY IX_TRANSACTIONS_Type (TransTypeID)
);

-- =====================================================================================
-- Clients and matters
-- =====================================================================================

CREATE TABLE CLIENTS (
    AccountNo       VARCHAR(10) NOT NULL PRIMARY KEY,
    Surname         VARCHAR(50) NULL,
    Forename        VARCHAR(50) NULL,
    Contact         VARCHAR(50) NULL,
    Address1        VARCHAR(50) NULL,
    Address2        VARCHAR(50) NULL,
    Address3        VARCHAR(50) NULL,
    Address4        VARCHAR(50) NULL,
    PhoneHome       VARCHAR(30) NULL,
    PhoneWork       VARCHAR(30) NULL,
    Mobile          VARCHAR(30) NULL,
    Fax             VARCHAR(30) NULL,
    Email           VARCHAR(100) NULL,
    FeeEarner       VARCHAR(5) NULL,
    ClientType      VARCHAR(5) NULL,
    CreateDate      DATETIME NULL,
    Comments        LONGTEXT NULL,
    Archived        TINYINT(1) NOT NULL DEFAULT 0
);

CREATE TABLE CLIENTADDRESS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    AccountNo       VARCHAR(10) NOT NULL,
    Surname         VARCHAR(50) NULL,
    Forename        VARCHAR(50) NULL,
    Contact         VARCHAR(50) NULL,
    Address1        VARCHAR(50) NULL,
    Address2        VARCHAR(50) NULL,
    Address3        VARCHAR(50) NULL,
    Address4        VARCHAR(50) NULL,
    PhoneHome       VARCHAR(30) NULL,
    PhoneWork       VARCHAR(30) NULL,
    Mobile          VARCHAR(30) NULL,
    Fax             VARCHAR(30) NULL,
    Email           VARCHAR(100) NULL,
    KEY IX_CLIENTADDRESS_AccountNo (AccountNo)
);

CREATE TABLE CLIENTEXTRADETAILFIELDS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Caption         VARCHAR(50) NULL,
    FieldType       VARCHAR(20) NULL
);

CREATE TABLE CLIENTEXTRADETAILS (
    AccountNo       CHAR(10) NOT NULL PRIMARY KEY,
    Field1          VARCHAR(500) NULL,
    Field2          VARCHAR(500) NULL,
    Field3          VARCHAR(500) NULL,
    Field4          VARCHAR(500) NULL,
    Field5          VARCHAR(500) NULL,
    Field6          VARCHAR(500) NULL,
    Field7          VARCHAR(500) NULL,
    Field8          VARCHAR(500) NULL,
    Field9          VARCHAR(500) NULL,
    Field10         VARCHAR(500) NULL
);

CREATE TABLE MATTERS (
    AccountNo       VARCHAR(10) NOT NULL,
    MatterNo        VARCHAR(10) NOT NULL PRIMARY KEY,
    Description     VARCHAR(60) NULL,
    OurRef          VARCHAR(20) NULL,
    YourRef         VARCHAR(20) NULL,
    Type            VARCHAR(5) NULL,
    SubType         VARCHAR(5) NULL,
    Staff           VARCHAR(5) NULL,
    Current1        VARCHAR(10) NOT NULL DEFAULT '',
    Current2        VARCHAR(10) NULL,
    Deposit1        VARCHAR(10) NULL,
    Deposit2        VARCHAR(10) NULL,
    CreateDate      DATETIME NULL,
    Agreed          VARCHAR(20) NULL,
    Archived        TINYINT(1) NULL DEFAULT 0,
    Comments        LONGTEXT NULL,
    KEY IX_MATTERS_AccountNo (AccountNo),
    KEY IX_MATTERS_OurRef (OurRef)
);

CREATE TABLE MATTEREXTRADETAILFIELDS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Caption         VARCHAR(50) NULL,
    FieldType       VARCHAR(20) NULL
);

CREATE TABLE MATTEREXTRADETAILS (
    MatterNo        VARCHAR(50) NOT NULL PRIMARY KEY,
    Field1          VARCHAR(500) NULL,
    Field2          VARCHAR(500) NULL,
    Field3          VARCHAR(500) NULL,
    Field4          VARCHAR(500) NULL,
    Field5          VARCHAR(500) NULL,
    Field6          VARCHAR(500) NULL,
    Field7          VARCHAR(500) NULL,
    Field8          VARCHAR(500) NULL,
    Field9          VARCHAR(500) NULL,
    Field10         VARCHAR(500) NULL
);

-- =====================================================================================
-- Client account (client bank ledger)
-- =====================================================================================

CREATE TABLE CLIENTBANK (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Date            DATETIME NULL,
    RefNo           VARCHAR(25) NULL,
    AccNo           VARCHAR(10) NULL,
    MatterNo        VARCHAR(10) NULL,
    Name            VARCHAR(30) NULL,
    Bank            VARCHAR(10) NULL,
    Amount          DECIMAL(19,4) NULL,
    Staff           VARCHAR(5) NULL,
    Detail          VARCHAR(50) NULL,
    Detail2         VARCHAR(50) NULL,
    CorD            VARCHAR(2) NULL,          -- C1 / C2 (current) or D1 / D2 (deposit)
    Type            VARCHAR(1) NULL,          -- P payment / R receipt
    ODFlag          VARCHAR(1) NULL,
    Ticked          TINYINT(1) NULL DEFAULT 0,
    TPRCode         VARCHAR(10) NULL,
    TPRFlag         VARCHAR(1) NULL,
    IncomeType      VARCHAR(1) NULL,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    CBCategory      VARCHAR(10) NULL,
    CBCategoryAllocTransNo INT NULL,
    TransID         INT NULL,
    IsTransfer      TINYINT(1) NULL DEFAULT 0,
    IncludeInReturn TINYINT(1) NULL DEFAULT 0,
    Cancelled       TINYINT(1) NULL DEFAULT 0,
    RecDate         DATETIME NULL,            -- set when reconciled
    KEY IX_CLIENTBANK_Matter (AccNo, MatterNo),
    KEY IX_CLIENTBANK_TransID (TransID)
);

-- =====================================================================================
-- Office account: disbursements, bills (debtors), pro-forma, cash received
-- =====================================================================================

CREATE TABLE DISBURSEMENTS (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RefNo           VARCHAR(20) NULL,
    Date            DATETIME NULL,
    AccNo           VARCHAR(10) NULL,
    MatterNo        VARCHAR(10) NULL,
    Name            VARCHAR(30) NULL,
    SuppCode        VARCHAR(10) NULL,
    NomCode         VARCHAR(3) NULL,
    LogCode         VARCHAR(3) NULL,
    Outlay          VARCHAR(3) NULL,          -- outlay analysis code
    Vat             VARCHAR(1) NULL,
    Amount          DECIMAL(19,4) NULL,
    VatAmount       DECIMAL(19,4) NULL,
    TotalAmount     DECIMAL(19,4) NULL,
    Detail1         VARCHAR(50) NULL,
    Detail2         VARCHAR(50) NULL,
    Detail3         VARCHAR(50) NULL,
    Detail4         VARCHAR(50) NULL,
    Detail5         VARCHAR(50) NULL,
    Billed          TINYINT(1) NULL DEFAULT 0,
    Invoice         VARCHAR(10) NULL,
    Type            VARCHAR(1) NULL,          -- O outlay / E expense
    ChequeNo        VARCHAR(20) NULL,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    ForeignVat      DOUBLE NULL,
    ForeignTotal    DOUBLE NULL,
    TransID         INT NULL,
    BankCode        VARCHAR(10) NULL,
    IncludeInReturn TINYINT(1) NULL DEFAULT 0,
    IsMemo          TINYINT(1) NULL DEFAULT 0,
    Linked          TINYINT(1) NULL DEFAULT 0, -- posted from a supplier invoice (linked disbursement)
    Allocated       DECIMAL(19,4) NULL DEFAULT 0,
    Cancelled       TINYINT(1) NULL DEFAULT 0,
    WrittenOff      TINYINT(1) NULL DEFAULT 0,
    WriteOffTransID INT NULL,
    KEY IX_DISBURSEMENTS_Matter (AccNo, MatterNo),
    KEY IX_DISBURSEMENTS_TransID (TransID)
);

-- Bills (Type I) and cash received against matters (Type R)
CREATE TABLE DEBTORS (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RefNo           VARCHAR(10) NULL,
    Date            DATETIME NULL,
    AccNo           VARCHAR(10) NOT NULL DEFAULT '',
    MatterNo        VARCHAR(10) NOT NULL DEFAULT '',
    Name            VARCHAR(30) NULL,
    NomCode         VARCHAR(50) NULL,
    LogCode         VARCHAR(3) NULL,
    Amount          DECIMAL(19,4) NULL,
    Vat             VARCHAR(1) NULL,
    VatAmount       DECIMAL(19,4) NULL,
    TotalAmount     DECIMAL(19,4) NULL,
    Detail1         VARCHAR(50) NULL,
    Detail2         VARCHAR(50) NULL,
    Detail3         VARCHAR(50) NULL,
    Detail4         VARCHAR(50) NULL,
    Detail5         VARCHAR(50) NULL,
    Type            VARCHAR(1) NULL,
    Allocated       DECIMAL(19,4) NULL DEFAULT 0,
    TransID         INT NULL,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    ForeignVat      DOUBLE NULL,
    ForeignTotal    DOUBLE NULL,
    DiscountAmount  DECIMAL(19,4) NULL,
    ClientAddressID INT NULL,
    AnalysisCode    VARCHAR(20) NULL,
    AnalysisIsSplit TINYINT(1) NULL DEFAULT 0,
    AnalysisCodeSplit   LONGTEXT NULL,
    AnalysisAmountSplit LONGTEXT NULL,
    Lodged          TINYINT(1) NULL DEFAULT 0,
    Cancelled       TINYINT(1) NULL DEFAULT 0,
    KEY IX_DEBTORS_Matter (AccNo, MatterNo),
    KEY IX_DEBTORS_TransID (TransID)
);

CREATE TABLE DEBTORS_PROFORMA (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RefNo           VARCHAR(10) NULL,
    Date            DATETIME NULL,
    AccNo           VARCHAR(10) NOT NULL,
    MatterNo        VARCHAR(10) NOT NULL,
    Name            VARCHAR(30) NULL,
    NomCode         VARCHAR(50) NULL,
    LogCode         VARCHAR(3) NULL,
    Amount          DECIMAL(19,4) NULL,
    Vat             VARCHAR(1) NULL,
    VatAmount       DECIMAL(19,4) NULL,
    TotalAmount     DECIMAL(19,4) NULL,
    Detail1         LONGTEXT NULL,
    Detail2         VARCHAR(50) NULL,
    Detail3         VARCHAR(50) NULL,
    Detail4         VARCHAR(50) NULL,
    Detail5         VARCHAR(50) NULL,
    Type            VARCHAR(1) NULL,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    ForeignVat      DOUBLE NULL,
    ForeignTotal    DOUBLE NULL,
    Allocated       DECIMAL(19,4) NULL,
    TransID         INT NULL,
    FeeAmount       DOUBLE NULL,
    OutlayAmount    DOUBLE NULL,
    ClientAcAmount  DOUBLE NULL,
    KEY IX_DEBTORS_PROFORMA_Matter (AccNo, MatterNo)
);

-- Lines of a bill (the ;-lists of spDirectBillingAdd / spProformaBillingAdd)
CREATE TABLE DEBTORSITEMS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    InvoiceNo       INT NOT NULL,             -- DEBTORS.Number or DEBTORS_PROFORMA.Number
    Proforma        TINYINT(1) NOT NULL DEFAULT 0,
    LineNo          INT NULL,
    Date            DATETIME NULL,
    Detail          VARCHAR(255) NULL,
    Type            VARCHAR(1) NULL,          -- F fee / O outlay / ...
    Amount          DECIMAL(19,4) NULL,
    Vat             VARCHAR(1) NULL,
    VatAmount       DECIMAL(19,4) NULL,
    TotalAmount     DECIMAL(19,4) NULL,
    DisbNo          INT NULL,                 -- DISBURSEMENTS.Number billed by this line
    KEY IX_DEBTORSITEMS_Invoice (InvoiceNo, Proforma)
);

-- Receipts allocated to bills (spDoSaleAllocations / spDoSaleDeAllocations)
CREATE TABLE SALEALLOCATIONS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    ReceiptNo       INT NOT NULL,             -- DEBTORS.Number of the receipt
    InvoiceNo       INT NOT NULL,             -- DEBTORS.Number of the bill
    Amount          DECIMAL(19,4) NULL,
    Date            DATETIME NULL,
    KEY IX_SALEALLOCATIONS_Receipt (ReceiptNo),
    KEY IX_SALEALLOCATIONS_Invoice (InvoiceNo)
);

-- =====================================================================================
-- Office bank and cash book
-- =====================================================================================

-- Cheque payments (Type P) and cash receipts (Type R) of the office bank / cash accounts
CREATE TABLE CASH (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Date            DATETIME NULL,
    RefNo           VARCHAR(20) NULL,
    Payee           VARCHAR(50) NULL,
    Detail          VARCHAR(50) NULL,
    Amount          DECIMAL(19,4) NULL,
    Ticked          TINYINT(1) NULL DEFAULT 0,
    Lodgement       VARCHAR(10) NULL,
    LogCode         VARCHAR(3) NULL,          -- bank / cash nominal (760, 770, ...)
    NomCode         VARCHAR(3) NULL,
    Type            VARCHAR(1) NULL,
    Cancel          VARCHAR(1) NULL,
    MatterNo        VARCHAR(10) NULL,
    AccNo           VARCHAR(10) NULL,
    TprCode         VARCHAR(5) NULL,
    TprFlag         VARCHAR(1) NULL,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    TransID         INT NULL,
    BankCode        VARCHAR(10) NULL,
    IncludeInReturn TINYINT(1) NULL DEFAULT 0,
    NominalIsSplit  TINYINT(1) NULL DEFAULT 0,
    NominalSplit    LONGTEXT NULL,
    AmountSplit     LONGTEXT NULL,
    Description     VARCHAR(100) NULL,
    RecurringID     INT NULL,
    RecDate         DATETIME NULL,            -- set when reconciled
    KEY IX_CASH_Type (Type),
    KEY IX_CASH_TransID (TransID)
);

CREATE TABLE RECONCILIATIONS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RecType         VARCHAR(12) NULL,         -- C or O (client / office) and the bank code
    OpeningBalDate  DATETIME NULL,
    OpeningBal      DECIMAL(19,4) NULL,
    ClosingBalDate  DATETIME NULL,
    ClosingBal      DECIMAL(19,4) NULL,
    CreateDate      DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    KEY IX_RECONCILIATIONS_RecType (RecType)
);

-- =====================================================================================
-- Nominal ledger
-- =====================================================================================

CREATE TABLE NOMINAL (
    Code            VARCHAR(3) NOT NULL PRIMARY KEY,
    Description     VARCHAR(30) NULL,
    Debit           DECIMAL(19,4) NULL DEFAULT 0,
    Credit          DECIMAL(19,4) NULL DEFAULT 0,
    Comparative     DECIMAL(19,4) NULL DEFAULT 0,
    `Current`       DECIMAL(19,4) NULL DEFAULT 0,
    Month1          DECIMAL(19,4) NULL DEFAULT 0,
    Month2          DECIMAL(19,4) NULL DEFAULT 0,
    Month3          DECIMAL(19,4) NULL DEFAULT 0,
    Month4          DECIMAL(19,4) NULL DEFAULT 0,
    Month5          DECIMAL(19,4) NULL DEFAULT 0,
    Month6          DECIMAL(19,4) NULL DEFAULT 0,
    Month7          DECIMAL(19,4) NULL DEFAULT 0,
    Month8          DECIMAL(19,4) NULL DEFAULT 0,
    Month9          DECIMAL(19,4) NULL DEFAULT 0,
    Month10         DECIMAL(19,4) NULL DEFAULT 0,
    Month11         DECIMAL(19,4) NULL DEFAULT 0,
    Month12         DECIMAL(19,4) NULL DEFAULT 0,
    FeeEarner       VARCHAR(5) NULL,
    Category        VARCHAR(5) NULL,
    ForeignDebit    DECIMAL(19,4) NULL DEFAULT 0,
    ForeignCredit   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignComparative DECIMAL(19,4) NULL DEFAULT 0,
    ForeignCurrent  DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth1   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth2   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth3   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth4   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth5   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth6   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth7   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth8   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth9   DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth10  DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth11  DECIMAL(19,4) NULL DEFAULT 0,
    ForeignMonth12  DECIMAL(19,4) NULL DEFAULT 0,
    ForeignCurr     VARCHAR(10) NULL,
    IsSystem        TINYINT(1) NOT NULL DEFAULT 0
);

-- Nominal postings (accruals and prepayments are TRANS rows too)
CREATE TABLE TRANS (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Date            DATETIME NOT NULL,
    RefNo           VARCHAR(10) NULL,
    Detail          VARCHAR(50) NULL,
    Amount          DECIMAL(19,4) NULL,
    LogCode         VARCHAR(3) NULL,
    NomCode         VARCHAR(3) NULL,
    Type            VARCHAR(1) NULL,
    ForeignAmt      DOUBLE NULL,
    ForeignCurr     VARCHAR(10) NULL,
    TransID         INT NULL,
    KEY IX_TRANS_NomCode (NomCode),
    KEY IX_TRANS_TransID (TransID)
);

CREATE TABLE JOURNAL (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Date            DATETIME NOT NULL,
    Code            VARCHAR(3) NOT NULL,
    Debit           DECIMAL(19,4) NULL DEFAULT 0,
    Credit          DECIMAL(19,4) NULL DEFAULT 0,
    Detail          VARCHAR(50) NULL,
    RefNo           VARCHAR(10) NULL,
    Memo            TINYINT(1) NULL DEFAULT 0,
    Type            VARCHAR(1) NULL,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    ForeignCredit   DOUBLE NULL,
    TransID         INT NULL,
    RecurringID     INT NULL,
    KEY IX_JOURNAL_TransID (TransID)
);

CREATE TABLE RECURRINGJOURNALHEADER (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Description     VARCHAR(100) NULL,
    Amount          DECIMAL(19,4) NULL,
    DateStart       DATETIME NULL,
    `Interval`      INT NULL,
    Iterations      INT NULL,
    Completed       TINYINT(1) NULL DEFAULT 0,
    Cancelled       TINYINT(1) NULL DEFAULT 0
);

-- The debit / credit lines of a recurring journal
CREATE TABLE RECURRINGJOURNALLINES (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RecurringID     INT NOT NULL,
    Code            VARCHAR(3) NULL,
    Detail          VARCHAR(50) NULL,
    Debit           DECIMAL(19,4) NULL DEFAULT 0,
    Credit          DECIMAL(19,4) NULL DEFAULT 0,
    KEY IX_RECURRINGJOURNALLINES_Recurring (RecurringID)
);

CREATE TABLE RECURRINGJOURNALDUE (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RecurringID     INT NULL,
    Date            DATETIME NULL,
    Description     VARCHAR(100) NULL,
    Amount          DECIMAL(19,4) NULL,
    KEY IX_RECURRINGJOURNALDUE_Recurring (RecurringID)
);

-- =====================================================================================
-- Recurring cheque payments
-- =====================================================================================

CREATE TABLE RECURRINGCASH (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Description     VARCHAR(100) NULL,
    RefNo           VARCHAR(10) NULL,
    Payee           VARCHAR(50) NULL,
    Detail          VARCHAR(50) NULL,
    Amount          DECIMAL(19,4) NULL,
    Lodgement       VARCHAR(10) NULL,
    LogCode         VARCHAR(3) NULL,
    NomCode         VARCHAR(3) NULL,
    Type            VARCHAR(1) NULL,
    MatterNo        VARCHAR(10) NULL,
    TprCode         VARCHAR(5) NULL,
    TprFlag         VARCHAR(1) NULL,
    TickDate        DATETIME NULL,
    DateStart       DATETIME NULL,
    `Interval`      INT NULL,
    Iterations      INT NULL,
    Completed       TINYINT(1) NULL DEFAULT 0,
    Cancelled       TINYINT(1) NULL DEFAULT 0
);

CREATE TABLE RECURRINGCASHDUE (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Description     VARCHAR(100) NULL,
    Date            DATETIME NULL,
    RefNo           VARCHAR(10) NULL,
    Payee           VARCHAR(50) NULL,
    Detail          VARCHAR(50) NULL,
    Amount          DECIMAL(19,4) NULL,
    Ticked          TINYINT(1) NULL DEFAULT 0,
    Lodgement       VARCHAR(10) NULL,
    LogCode         VARCHAR(3) NULL,
    NomCode         VARCHAR(3) NULL,
    Type            VARCHAR(1) NULL,
    Cancel          VARCHAR(1) NULL,
    MatterNo        VARCHAR(10) NULL,
    TprCode         VARCHAR(5) NULL,
    TprFlag         VARCHAR(1) NULL,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    TransID         INT NULL,
    TickDate        DATETIME NULL,
    RecurringID     INT NULL,
    KEY IX_RECURRINGCASHDUE_Recurring (RecurringID)
);

-- =====================================================================================
-- Purchase ledger
-- =====================================================================================

CREATE TABLE SUPPLIERS (
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Name            VARCHAR(50) NULL,
    Address1        VARCHAR(50) NULL,
    Address2        VARCHAR(50) NULL,
    Address3        VARCHAR(50) NULL,
    Address4        VARCHAR(50) NULL,
    Phone           VARCHAR(30) NULL,
    Fax             VARCHAR(30) NULL,
    Contact         VARCHAR(50) NULL,
    TaxRef          VARCHAR(20) NULL,
    ServCode        VARCHAR(10) NULL,         -- 3rd party service code
    CorN            VARCHAR(1) NULL,          -- C creditor / N non-creditor
    VatCode         VARCHAR(1) NULL,
    AnalysisCode    VARCHAR(20) NULL
);

-- Purchase invoices (Type I) and payments (Type P)
CREATE TABLE PURCHASES (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RefNo           VARCHAR(10) NULL,
    Date            DATETIME NULL,
    SuppCode        VARCHAR(5) NULL,
    NomCode         VARCHAR(3) NULL,
    LogCode         VARCHAR(3) NULL,
    Amount          DECIMAL(19,4) NULL,
    Vat             VARCHAR(1) NULL,
    VatAmt          DECIMAL(19,4) NULL,
    TotAmt          DECIMAL(19,4) NULL,
    Detail1         VARCHAR(50) NULL,
    Detail2         VARCHAR(50) NULL,
    Detail3         VARCHAR(50) NULL,
    Detail4         VARCHAR(50) NULL,
    Detail5         VARCHAR(50) NULL,
    Type            VARCHAR(1) NULL,
    Paid            TINYINT(1) NOT NULL DEFAULT 0,
    Allocate        DECIMAL(19,4) NULL DEFAULT 0,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    ForeignVat      DOUBLE NULL,
    ForeignTot      DOUBLE NULL,
    TransID         INT NULL,
    RecurringID     INT NULL,
    Description     VARCHAR(100) NULL,
    BankCode        VARCHAR(10) NULL,
    ChequeNo        VARCHAR(20) NULL,
    IncludeInReturn TINYINT(1) NULL DEFAULT 0,
    DiscAmount      DECIMAL(19,4) NULL,
    AnalysisCode    VARCHAR(20) NULL,
    AnalysisIsSplit TINYINT(1) NULL DEFAULT 0,
    AnalysisCodeSplit   LONGTEXT NULL,
    AnalysisAmountSplit LONGTEXT NULL,
    VatIsSplit      TINYINT(1) NULL DEFAULT 0,
    VatCodeSplit    LONGTEXT NULL,
    VatAmountSplit  LONGTEXT NULL,
    KEY IX_PURCHASES_Supp (SuppCode, Type),
    KEY IX_PURCHASES_TransID (TransID)
);

-- Payments allocated to purchase invoices (spDoPurchaseAllocations)
CREATE TABLE PURCHASEALLOCATIONS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    PaymentNo       INT NOT NULL,             -- PURCHASES.Number of the payment
    InvoiceNo       INT NOT NULL,             -- PURCHASES.Number of the invoice
    Amount          DECIMAL(19,4) NULL,
    Date            DATETIME NULL,
    KEY IX_PURCHASEALLOCATIONS_Payment (PaymentNo),
    KEY IX_PURCHASEALLOCATIONS_Invoice (InvoiceNo)
);

-- Recurring purchase invoices (Type I) and payments (Type P)
CREATE TABLE RECURRINGPURCHASES (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Description     VARCHAR(100) NULL,
    RefNo           CHAR(10) NULL,
    SuppCode        VARCHAR(5) NULL,
    DateStart       DATETIME NULL,
    `Interval`      INT NULL,
    Iterations      INT NULL,
    Type            VARCHAR(1) NULL,
    LogCode         VARCHAR(3) NULL,
    Amount          DECIMAL(19,4) NULL,
    VatCode         VARCHAR(1) NULL,
    Detail1         VARCHAR(50) NULL,
    Detail2         VARCHAR(50) NULL,
    Detail3         VARCHAR(50) NULL,
    Detail4         VARCHAR(50) NULL,
    Detail5         VARCHAR(50) NULL,
    Completed       TINYINT(1) NULL DEFAULT 0,
    Cancelled       TINYINT(1) NULL DEFAULT 0,
    BankCode        VARCHAR(10) NULL
);

CREATE TABLE RECURRINGPURCHASESDUE (
    Number          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RefNo           VARCHAR(10) NULL,
    Date            DATETIME NULL,
    SuppCode        VARCHAR(5) NULL,
    NomCode         VARCHAR(3) NULL,
    LogCode         VARCHAR(3) NULL,
    Amount          DECIMAL(19,4) NULL,
    Vat             VARCHAR(1) NULL,
    VatAmt          DECIMAL(19,4) NULL,
    TotAmt          DECIMAL(19,4) NULL,
    Detail1         VARCHAR(50) NULL,
    Detail2         VARCHAR(50) NULL,
    Detail3         VARCHAR(50) NULL,
    Detail4         VARCHAR(50) NULL,
    Detail5         VARCHAR(50) NULL,
    Type            VARCHAR(1) NULL,
    Paid            TINYINT(1) NULL DEFAULT 0,
    Allocate        DECIMAL(19,4) NULL DEFAULT 0,
    ForeignCurr     VARCHAR(5) NULL,
    ForeignAmt      DOUBLE NULL,
    ForeignVat      DOUBLE NULL,
    ForeignTot      DOUBLE NULL,
    TransID         INT NULL,
    RecurringID     INT NULL,
    BankCode        VARCHAR(3) NULL,
    KEY IX_RECURRINGPURCHASESDUE_Recurring (RecurringID)
);

-- =====================================================================================
-- Time recording
-- =====================================================================================

CREATE TABLE `TIME` (
    TimeID          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Date            DATETIME NOT NULL,
    RefNo           VARCHAR(10) NULL,
    AccNo           VARCHAR(10) NOT NULL,
    Matter          VARCHAR(10) NOT NULL,
    Name            VARCHAR(40) NULL,
    Staff           VARCHAR(5) NOT NULL,
    Dept            VARCHAR(5) NULL,
    Work            VARCHAR(5) NULL,
    Units           FLOAT NULL,
    Rate            VARCHAR(1) NULL,
    Value           DECIMAL(19,4) NULL,
    Cost            DECIMAL(19,4) NULL,
    PostBy          VARCHAR(5) NULL,
    Detail          VARCHAR(50) NULL,
    Billed          TINYINT(1) NOT NULL DEFAULT 0,
    Invoice         VARCHAR(10) NULL,
    PorN            VARCHAR(1) NULL,
    ForeignValue    DECIMAL(19,4) NULL,
    ForeignCost     DECIMAL(19,4) NULL,
    ForeignCurr     VARCHAR(10) NULL,
    KEY IX_TIME_Matter (AccNo, Matter)
);

-- =====================================================================================
-- Lookup lists (spListItem* address them by name; every one has Code and Description)
-- =====================================================================================

CREATE TABLE BANK (            -- client bank accounts
    Code            VARCHAR(10) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE CBCATEGORY (      -- client bank categories
    Code            VARCHAR(10) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE CLIENTTYPE (
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE CURRENCY (
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Name            VARCHAR(30) NULL,
    Description     VARCHAR(30) NULL,         -- spListItem* read and write Description
    ForeignValue    DECIMAL(19,4) NULL DEFAULT 1,
    LocalValue      DECIMAL(19,4) NULL DEFAULT 1,
    Fixed           TINYINT(1) NULL DEFAULT 0,
    Base            TINYINT(1) NULL DEFAULT 0,
    Euro            TINYINT(1) NULL DEFAULT 0,
    Symbol          VARCHAR(5) NULL
);

CREATE TABLE DEPARTMENT (
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE MATTERSUBTYPES (
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE MATTERTYPE (
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE OUTLAYANAL (      -- outlay analysis codes
    Code            VARCHAR(3) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE POSTDETAIL (      -- standard posting details
    Code            VARCHAR(10) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE STAFF (           -- staff / fee earners
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Name            VARCHAR(30) NULL,
    Description     VARCHAR(30) NULL,         -- spListItem* read and write Description
    Rate1           DECIMAL(19,4) NULL DEFAULT 0,
    Rate2           DECIMAL(19,4) NULL DEFAULT 0,
    Cost            DECIMAL(19,4) NULL DEFAULT 0,
    WorkCode        VARCHAR(5) NULL,
    DepartCode      VARCHAR(5) NULL,
    Comment         LONGTEXT NULL,
    ForeignRate1    DECIMAL(19,4) NULL,
    ForeignRate2    DECIMAL(19,4) NULL,
    ForeignCost     DECIMAL(19,4) NULL,
    ForeignCurr     VARCHAR(10) NULL
);

CREATE TABLE THIRDPARTY (      -- 3rd party return service codes
    Code            VARCHAR(10) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

CREATE TABLE VATRATES (
    Code            VARCHAR(1) NOT NULL PRIMARY KEY,
    Rate            FLOAT NULL,
    Description     VARCHAR(30) NULL          -- spListItem* read and write Description
);

CREATE TABLE WORKTYPES (
    Code            VARCHAR(5) NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL,
    PorN            VARCHAR(1) NULL           -- P productive / N non-productive
);

-- =====================================================================================
-- Users, groups, permissions, grid layouts
-- =====================================================================================

CREATE TABLE USERGROUPS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    GroupName       VARCHAR(50) NOT NULL
);

CREATE TABLE USERS (
    UserId          VARCHAR(20) NOT NULL PRIMARY KEY,
    Browser         TINYINT(1) NULL DEFAULT 0,
    GroupID         INT NULL,
    Password        VARCHAR(50) NULL,         -- compared as entered (spValidateLogin)
    Name            VARCHAR(50) NOT NULL,
    Address1        VARCHAR(50) NULL,
    Address2        VARCHAR(50) NULL,
    Address3        VARCHAR(50) NULL,
    Address4        VARCHAR(50) NULL,
    PhoneHome       VARCHAR(30) NULL,
    PhoneWork       VARCHAR(30) NULL,
    Fax             VARCHAR(30) NULL,
    Email           VARCHAR(100) NULL,
    WebPermissions  LONGTEXT NULL             -- spWebSetPermissions
);

-- The permission tree of frmUserPermissions; PermissionName is the Tag of the menu item or
-- button it governs (ctlPermissions shows an item when the user's Permissions text contains it).
CREATE TABLE PERMISSIONS (
    ID              INT NOT NULL PRIMARY KEY,
    ParentID        INT NULL,
    PermissionName  VARCHAR(50) NOT NULL,
    Caption         VARCHAR(100) NULL,
    Browser         TINYINT(1) NOT NULL DEFAULT 1, -- may be granted to a browser (read-only) user
    SortOrder       INT NULL,
    UNIQUE KEY UX_PERMISSIONS_Name (PermissionName),
    KEY IX_PERMISSIONS_Parent (ParentID)
);

CREATE TABLE USERPERMISSIONS (
    UserID          VARCHAR(20) NOT NULL,
    PermissionID    INT NOT NULL,
    PRIMARY KEY (UserID, PermissionID)
);

CREATE TABLE USERGRIDFIELDS (
    UserID          VARCHAR(20) NOT NULL,
    GridID          VARCHAR(50) NOT NULL,
    FieldName       VARCHAR(50) NOT NULL,
    Visible         TINYINT(1) NULL DEFAULT 1,
    Width           INT NULL,
    SortOrder       INT NULL,
    PRIMARY KEY (UserID, GridID, FieldName)
);

-- =====================================================================================
-- System: settings, version, licence, registration, practice details, errors, updates
-- =====================================================================================

CREATE TABLE SETTINGSCATEGORIES (
    ID              INT NOT NULL PRIMARY KEY,
    Description     VARCHAR(50) NULL
);

-- Values are text: booleans "TRUE"/"FALSE", numbers as digits, dates yyyy-mm-dd
-- (clsSystemSetting converts them).
CREATE TABLE SYSTEMSETTINGS (
    SettingKey      VARCHAR(50) NOT NULL PRIMARY KEY,
    SettingType     VARCHAR(20) NULL,         -- STRING, NUMERIC, BOOLEAN, DATE
    CurrentValue    VARCHAR(255) NULL,
    CategoryID      INT NULL,
    Description     VARCHAR(100) NULL
);

CREATE TABLE VERSION (
    Number          DOUBLE NOT NULL PRIMARY KEY,  -- compared with the program's Major.Minor
    Name            VARCHAR(50) NULL,
    Description     VARCHAR(255) NULL,
    ReleaseDate     DATETIME NULL
);

-- One row: the serialized clsLicence XML (spLicenceLoad / spLicenceSave)
CREATE TABLE LICENCE (
    ID              INT NOT NULL PRIMARY KEY,
    Licence         LONGTEXT NULL,
    UpdateDate      DATETIME NULL
);

-- One row: the serialized clsRegistration XML (spRegistrationLoad / spRegistrationSave)
CREATE TABLE REGISTRATION (
    ID              INT NOT NULL PRIMARY KEY,
    Registration    LONGTEXT NULL,
    UpdateDate      DATETIME NULL
);

-- One row: the practice's name and address (spPracticeDetailsLoad / Save, spRegistrationSave)
CREATE TABLE PRACTICEDETAILS (
    ID              INT NOT NULL PRIMARY KEY,
    Name            VARCHAR(100) NULL,
    Address1        VARCHAR(50) NULL,
    Address2        VARCHAR(50) NULL,
    Address3        VARCHAR(50) NULL,
    Address4        VARCHAR(50) NULL,
    VatNo           VARCHAR(20) NULL,
    SupPaid         VARCHAR(20) NULL
);

CREATE TABLE SYSTEMERRORS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    CurrentUser     VARCHAR(50) NULL,
    ErrorDate       DATETIME NULL,
    ErrorType       VARCHAR(50) NULL,
    ErrorNo         INT NULL,
    ShortDescription VARCHAR(255) NULL,
    FullDescription LONGTEXT NULL
);

CREATE TABLE STARTUPUPDATES (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    VersionNumber   DOUBLE NULL,
    DeploymentType  VARCHAR(20) NULL,
    OperationMode   VARCHAR(20) NULL,
    Command         VARCHAR(255) NULL,
    Path            VARCHAR(255) NULL,
    UpdateName      VARCHAR(100) NULL,
    UserPrompt      VARCHAR(255) NULL,
    RequireRestart  TINYINT(1) NULL DEFAULT 0,
    ShowProgress    TINYINT(1) NULL DEFAULT 0,
    ShowProgressWidth INT NULL,
    InstallChecks   VARCHAR(255) NULL
);

CREATE TABLE STARTUPUPDATESINSTALLED (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    UpdateID        INT NOT NULL,
    HostName        VARCHAR(100) NOT NULL,
    InstallDate     DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    UNIQUE KEY UX_STARTUPUPDATESINSTALLED (UpdateID, HostName)
);

-- =====================================================================================
-- Law Society forms (spLawSocietyFormLoad / spLawSocietyFormEntryLoad). The reports catalog REPORTS
-- and the report work tables are created and filled by procs/reports.sql.
-- =====================================================================================

CREATE TABLE LAWSOCIETYFORMS (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Description     VARCHAR(100) NULL,
    TemplateFileName VARCHAR(255) NULL,
    DefaultOutputFileName VARCHAR(255) NULL,
    StoredProcedure VARCHAR(100) NULL,
    FromDateToken   VARCHAR(50) NULL,
    ToDateToken     VARCHAR(50) NULL,
    PageHeader      VARCHAR(255) NULL
);

CREATE TABLE LAWSOCIETYFORMENTRIES (
    ID              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    FormID          INT NOT NULL,
    SortOrder       INT NULL,
    Type            VARCHAR(20) NULL,         -- Label, TextBox, CheckBox, ...
    Description     VARCHAR(255) NULL,
    Token           VARCHAR(50) NULL,
    ParameterName   VARCHAR(50) NULL,
    MaxInputSize    INT NULL,
    AddVerticalSpaceAfter TINYINT(1) NULL,
    AddFiller       TINYINT(1) NULL,
    FillerString    VARCHAR(10) NULL,
    FillerOrientation VARCHAR(10) NULL,
    FillerTotalSize INT NULL,
    FillerPrefixSize INT NULL,
    LabelBold       TINYINT(1) NULL,
    LabelHeightFactor INT NULL,
    LabelOrientation VARCHAR(10) NULL,
    ShowBackDateValue TINYINT(1) NULL,
    MultiValue      TINYINT(1) NULL,
    MultiValueNumber INT NULL,
    MultiValueExtraPage TINYINT(1) NULL,
    MultiValueExtraPageTitle VARCHAR(100) NULL,
    ChkBoxGroupId   INT NULL,
    ChkBoxChecked   TINYINT(1) NULL,
    ChkBoxFormTitle VARCHAR(100) NULL,
    ChkBoxFormDescription VARCHAR(255) NULL,
    ChkBoxFormToken VARCHAR(50) NULL,
    ChkBoxFormRequired TINYINT(1) NULL,
    ChkBoxHeightFactor INT NULL,
    KEY IX_LAWSOCIETYFORMENTRIES_Form (FormID)
);

-- =====================================================================================
-- Views named by the typed DataSets
-- =====================================================================================

CREATE VIEW vwCashReceipt AS
    SELECT Number, Date, RefNo, Payee, Detail, Amount, Ticked, Lodgement, LogCode, NomCode, Type,
           Cancel, MatterNo, TprCode, TprFlag, ForeignCurr, ForeignAmt, TransID
    FROM CASH WHERE Type = 'R';

CREATE VIEW vwChequePayment AS
    SELECT Number, Date, RefNo, Payee, Detail, Amount, Ticked, Lodgement, LogCode, NomCode, Type,
           Cancel, MatterNo, TprCode, TprFlag, ForeignCurr, ForeignAmt, TransID
    FROM CASH WHERE Type = 'P';

CREATE VIEW viewCashReceived AS
    SELECT Number, RefNo, Date AS QueryDate, AccNo, MatterNo, Name, NomCode, LogCode, Amount, Vat,
           VatAmount, TotalAmount, Detail1, Detail2, Detail3, Detail4, Detail5, Type
    FROM DEBTORS WHERE Type = 'R';

CREATE VIEW vwClientTransfer AS
    SELECT Number, Date, RefNo, AccNo, MatterNo, Name, Bank, Amount, Staff, Detail, Detail2, CorD,
           Type, ODFlag, Ticked, TPRCode, TPRFlag, IncomeType, ForeignCurr, ForeignAmt, TransID,
           IsTransfer
    FROM CLIENTBANK WHERE IsTransfer = 1;

CREATE VIEW vwPurchaseInvoice AS
    SELECT Number, RefNo, Date, SuppCode, NomCode, LogCode, Amount, Vat, VatAmt, TotAmt, Detail1,
           Detail2, Detail3, Detail4, Detail5, Type, Paid, Allocate, ForeignCurr, ForeignAmt,
           ForeignVat, ForeignTot
    FROM PURCHASES WHERE Type = 'I';

CREATE VIEW vwPurchasePayment AS
    SELECT p.Number, p.RefNo, p.Date, p.SuppCode, p.NomCode, p.LogCode, p.Amount, p.Vat, p.VatAmt,
           p.TotAmt, p.Detail1, p.Detail2, p.Detail3, p.Detail4, p.Detail5, p.Type, p.Paid,
           p.Allocate, p.ForeignCurr, p.ForeignAmt, p.ForeignVat, p.ForeignTot, s.Name AS SuppName
    FROM PURCHASES p LEFT JOIN SUPPLIERS s ON s.Code = p.SuppCode
    WHERE p.Type = 'P';
