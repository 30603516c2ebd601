-- 003_RalriTec/Database/procs/utilities.sql
-- Utilities: system settings, lookup lists (spListItem* by table name, staff, VAT rates,
-- currencies, work types), the period end routines, users, user groups, permissions, grid
-- layouts, and the browser-user permissions the support console sets.
-- MariaDB dialect; parameters p_X for the code's @X, NULL = not given. Each procedure returns
-- one result set at most, in the columns its caller reads; the callers count "a row came back" as
-- success, so a refused change returns no row.

DELIMITER $$

-- -----------------------------------------------------------------------------------------
-- System settings
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spGetSettingsCategories $$
CREATE PROCEDURE spGetSettingsCategories()
BEGIN
    SELECT ID, Description
    FROM SETTINGSCATEGORIES
    ORDER BY ID;
END $$

-- 1 when the key exists (and was set), 0 for an unknown key. clsSystemSetting writes a date as
-- the short date of the program's culture (MM/dd/yyyy here); a DATE setting is stored as
-- yyyy-mm-dd, the form the procedures read, and the program reads either.
DROP PROCEDURE IF EXISTS spSaveSystemSetting $$
CREATE PROCEDURE spSaveSystemSetting(
    IN p_Key   VARCHAR(50),
    IN p_Value VARCHAR(255))
BEGIN
    DECLARE v_Value VARCHAR(255) DEFAULT p_Value;
    IF (SELECT SettingType FROM SYSTEMSETTINGS WHERE SettingKey = p_Key) = 'DATE' THEN
        SET v_Value = IFNULL(DATE_FORMAT(COALESCE(STR_TO_DATE(p_Value, '%Y-%m-%d'), STR_TO_DATE(p_Value, '%m/%d/%Y')), '%Y-%m-%d'), p_Value);
    END IF;
    UPDATE SYSTEMSETTINGS SET CurrentValue = v_Value WHERE SettingKey = p_Key;
    SELECT fnBit(COUNT(*)) AS Saved FROM SYSTEMSETTINGS WHERE SettingKey = p_Key;
END $$

-- -----------------------------------------------------------------------------------------
-- Lookup lists addressed by name (frmLookup's groups). Only these names are accepted; the
-- name the code uses for work types (WORKTYPE) is the table WORKTYPES.
-- -----------------------------------------------------------------------------------------

DROP FUNCTION IF EXISTS fnListTable $$
CREATE FUNCTION fnListTable(p_Tablename VARCHAR(50)) RETURNS VARCHAR(50) DETERMINISTIC
    RETURN CASE UPPER(TRIM(p_Tablename))
        WHEN 'CLIENTTYPE'     THEN 'CLIENTTYPE'
        WHEN 'MATTERTYPE'     THEN 'MATTERTYPE'
        WHEN 'MATTERSUBTYPES' THEN 'MATTERSUBTYPES'
        WHEN 'DEPARTMENT'     THEN 'DEPARTMENT'
        WHEN 'OUTLAYANAL'     THEN 'OUTLAYANAL'
        WHEN 'THIRDPARTY'     THEN 'THIRDPARTY'
        WHEN 'WORKTYPE'       THEN 'WORKTYPES'
        WHEN 'WORKTYPES'      THEN 'WORKTYPES'
        WHEN 'BANK'           THEN 'BANK'
        WHEN 'POSTDETAIL'     THEN 'POSTDETAIL'
        WHEN 'CBCATEGORY'     THEN 'CBCATEGORY'
        WHEN 'STAFF'          THEN 'STAFF'
        WHEN 'VATRATES'       THEN 'VATRATES'
        WHEN 'CURRENCY'       THEN 'CURRENCY'
        ELSE NULL
    END $$

-- Adds the item; no row when the table is unknown, the code is empty or already there.
DROP PROCEDURE IF EXISTS spListItemAdd $$
CREATE PROCEDURE spListItemAdd(
    IN p_Tablename   VARCHAR(50),
    IN p_Code        VARCHAR(20),
    IN p_Description VARCHAR(100))
BEGIN
    DECLARE v_Table VARCHAR(50) DEFAULT fnListTable(p_Tablename);
    SET @v_Code = TRIM(IFNULL(p_Code, '')), @v_Description = p_Description, @v_Exists = 0;
    IF v_Table IS NOT NULL AND @v_Code <> '' THEN
        SET @v_SQL = CONCAT('SELECT COUNT(*) INTO @v_Exists FROM ', v_Table, ' WHERE Code = ?');
        PREPARE stmt FROM @v_SQL; EXECUTE stmt USING @v_Code; DEALLOCATE PREPARE stmt;
        IF @v_Exists = 0 THEN
            SET @v_SQL = CONCAT('INSERT INTO ', v_Table, ' (Code, Description) VALUES (?, ?)');
            PREPARE stmt FROM @v_SQL; EXECUTE stmt USING @v_Code, @v_Description; DEALLOCATE PREPARE stmt;
            SELECT fnBit(1) AS Added;
        END IF;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spListItemEdit $$
CREATE PROCEDURE spListItemEdit(
    IN p_Tablename   VARCHAR(50),
    IN p_Code        VARCHAR(20),
    IN p_Description VARCHAR(100))
BEGIN
    DECLARE v_Table VARCHAR(50) DEFAULT fnListTable(p_Tablename);
    SET @v_Code = TRIM(IFNULL(p_Code, '')), @v_Description = p_Description, @v_Exists = 0;
    IF v_Table IS NOT NULL THEN
        SET @v_SQL = CONCAT('SELECT COUNT(*) INTO @v_Exists FROM ', v_Table, ' WHERE Code = ?');
        PREPARE stmt FROM @v_SQL; EXECUTE stmt USING @v_Code; DEALLOCATE PREPARE stmt;
        IF @v_Exists > 0 THEN
            SET @v_SQL = CONCAT('UPDATE ', v_Table, ' SET Description = ? WHERE Code = ?');
            PREPARE stmt FROM @v_SQL; EXECUTE stmt USING @v_Description, @v_Code; DEALLOCATE PREPARE stmt;
            SELECT fnBit(1) AS Edited;
        END IF;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spListItemDelete $$
CREATE PROCEDURE spListItemDelete(
    IN p_Tablename VARCHAR(50),
    IN p_Code      VARCHAR(20))
BEGIN
    DECLARE v_Table VARCHAR(50) DEFAULT fnListTable(p_Tablename);
    SET @v_Code = TRIM(IFNULL(p_Code, '')), @v_Exists = 0;
    IF v_Table IS NOT NULL THEN
        SET @v_SQL = CONCAT('SELECT COUNT(*) INTO @v_Exists FROM ', v_Table, ' WHERE Code = ?');
        PREPARE stmt FROM @v_SQL; EXECUTE stmt USING @v_Code; DEALLOCATE PREPARE stmt;
        IF @v_Exists > 0 THEN
            SET @v_SQL = CONCAT('DELETE FROM ', v_Table, ' WHERE Code = ?');
            PREPARE stmt FROM @v_SQL; EXECUTE stmt USING @v_Code; DEALLOCATE PREPARE stmt;
            SELECT fnBit(1) AS Deleted;
        END IF;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spListItemLoad $$
CREATE PROCEDURE spListItemLoad(
    IN p_Tablename VARCHAR(50),
    IN p_Code      VARCHAR(20))
BEGIN
    DECLARE v_Table VARCHAR(50) DEFAULT fnListTable(p_Tablename);
    SET @v_Code = TRIM(IFNULL(p_Code, ''));
    IF v_Table IS NOT NULL THEN
        SET @v_SQL = CONCAT('SELECT Code, Description FROM ', v_Table, ' WHERE Code = ?');
        PREPARE stmt FROM @v_SQL; EXECUTE stmt USING @v_Code; DEALLOCATE PREPARE stmt;
    END IF;
END $$

-- Work types carry PorN (P productive / N non-productive) besides the description.
DROP PROCEDURE IF EXISTS spWorkTypeAdd $$
CREATE PROCEDURE spWorkTypeAdd(
    IN p_Code        VARCHAR(5),
    IN p_Description VARCHAR(50),
    IN p_PorN        VARCHAR(1))
BEGIN
    IF TRIM(IFNULL(p_Code, '')) <> '' AND NOT EXISTS (SELECT 1 FROM WORKTYPES WHERE Code = TRIM(p_Code)) THEN
        INSERT INTO WORKTYPES (Code, Description, PorN) VALUES (TRIM(p_Code), p_Description, NULLIF(p_PorN, ''));
        SELECT fnBit(1) AS Added;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spWorkTypeEdit $$
CREATE PROCEDURE spWorkTypeEdit(
    IN p_Code        VARCHAR(5),
    IN p_Description VARCHAR(50),
    IN p_PorN        VARCHAR(1))
BEGIN
    IF EXISTS (SELECT 1 FROM WORKTYPES WHERE Code = p_Code) THEN
        UPDATE WORKTYPES SET Description = p_Description, PorN = NULLIF(p_PorN, '') WHERE Code = p_Code;
        SELECT fnBit(1) AS Edited;
    END IF;
END $$

-- Staff (fee earners): the name is also kept as Description, which the list procedures read.
DROP PROCEDURE IF EXISTS spStaffAdd $$
CREATE PROCEDURE spStaffAdd(
    IN p_Code       VARCHAR(5),
    IN p_Name       VARCHAR(30),
    IN p_Rate1      DECIMAL(19,4),
    IN p_Rate2      DECIMAL(19,4),
    IN p_Cost       DECIMAL(19,4),
    IN p_WorkCode   VARCHAR(5),
    IN p_DepartCode VARCHAR(5),
    IN p_Comment    LONGTEXT)
BEGIN
    IF TRIM(IFNULL(p_Code, '')) <> '' AND NOT EXISTS (SELECT 1 FROM STAFF WHERE Code = TRIM(p_Code)) THEN
        INSERT INTO STAFF (Code, Name, Description, Rate1, Rate2, Cost, WorkCode, DepartCode, Comment)
        VALUES (TRIM(p_Code), p_Name, p_Name, IFNULL(p_Rate1, 0), IFNULL(p_Rate2, 0), IFNULL(p_Cost, 0),
                NULLIF(p_WorkCode, ''), NULLIF(p_DepartCode, ''), p_Comment);
        SELECT fnBit(1) AS Added;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spStaffEdit $$
CREATE PROCEDURE spStaffEdit(
    IN p_Code       VARCHAR(5),
    IN p_Name       VARCHAR(30),
    IN p_Rate1      DECIMAL(19,4),
    IN p_Rate2      DECIMAL(19,4),
    IN p_Cost       DECIMAL(19,4),
    IN p_WorkCode   VARCHAR(5),
    IN p_DepartCode VARCHAR(5),
    IN p_Comment    LONGTEXT)
BEGIN
    IF EXISTS (SELECT 1 FROM STAFF WHERE Code = p_Code) THEN
        UPDATE STAFF
        SET Name = p_Name, Description = p_Name, Rate1 = IFNULL(p_Rate1, 0), Rate2 = IFNULL(p_Rate2, 0),
            Cost = IFNULL(p_Cost, 0), WorkCode = NULLIF(p_WorkCode, ''), DepartCode = NULLIF(p_DepartCode, ''),
            Comment = p_Comment
        WHERE Code = p_Code;
        SELECT fnBit(1) AS Edited;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spStaffLoad $$
CREATE PROCEDURE spStaffLoad(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code, Name, Rate1, Rate2, Cost, WorkCode, DepartCode, Comment
    FROM STAFF
    WHERE Code = p_Code;
END $$

-- VAT rates
DROP PROCEDURE IF EXISTS spVatRateAdd $$
CREATE PROCEDURE spVatRateAdd(
    IN p_Code VARCHAR(1),
    IN p_Rate FLOAT)
BEGIN
    IF TRIM(IFNULL(p_Code, '')) <> '' AND NOT EXISTS (SELECT 1 FROM VATRATES WHERE Code = TRIM(p_Code)) THEN
        INSERT INTO VATRATES (Code, Rate, Description) VALUES (TRIM(p_Code), IFNULL(p_Rate, 0), CONCAT(IFNULL(p_Rate, 0), '%'));
        SELECT fnBit(1) AS Added;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spVatRateEdit $$
CREATE PROCEDURE spVatRateEdit(
    IN p_Code VARCHAR(1),
    IN p_Rate FLOAT)
BEGIN
    IF EXISTS (SELECT 1 FROM VATRATES WHERE Code = p_Code) THEN
        UPDATE VATRATES SET Rate = IFNULL(p_Rate, 0), Description = CONCAT(IFNULL(p_Rate, 0), '%') WHERE Code = p_Code;
        SELECT fnBit(1) AS Edited;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spVatRateLoad $$
CREATE PROCEDURE spVatRateLoad(IN p_Code VARCHAR(1))
BEGIN
    SELECT Code, Rate FROM VATRATES WHERE Code = p_Code;
END $$

-- Currencies: the name is also kept as Description, which the list procedures read.
DROP PROCEDURE IF EXISTS spCurrencyAdd $$
CREATE PROCEDURE spCurrencyAdd(
    IN p_Code         VARCHAR(5),
    IN p_Name         VARCHAR(30),
    IN p_ForeignValue DECIMAL(19,4),
    IN p_LocalValue   DECIMAL(19,4),
    IN p_Fixed        TINYINT(1),
    IN p_Base         TINYINT(1),
    IN p_Euro         TINYINT(1),
    IN p_Symbol       VARCHAR(5))
BEGIN
    IF TRIM(IFNULL(p_Code, '')) <> '' AND NOT EXISTS (SELECT 1 FROM CURRENCY WHERE Code = TRIM(p_Code)) THEN
        INSERT INTO CURRENCY (Code, Name, Description, ForeignValue, LocalValue, Fixed, Base, Euro, Symbol)
        VALUES (TRIM(p_Code), p_Name, p_Name, IFNULL(p_ForeignValue, 1), IFNULL(p_LocalValue, 1),
                IFNULL(p_Fixed, 0), IFNULL(p_Base, 0), IFNULL(p_Euro, 0), p_Symbol);
        SELECT fnBit(1) AS Added;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spCurrencyEdit $$
CREATE PROCEDURE spCurrencyEdit(
    IN p_Code         VARCHAR(5),
    IN p_Name         VARCHAR(30),
    IN p_ForeignValue DECIMAL(19,4),
    IN p_LocalValue   DECIMAL(19,4),
    IN p_Fixed        TINYINT(1),
    IN p_Base         TINYINT(1),
    IN p_Euro         TINYINT(1),
    IN p_Symbol       VARCHAR(5))
BEGIN
    IF EXISTS (SELECT 1 FROM CURRENCY WHERE Code = p_Code) THEN
        UPDATE CURRENCY
        SET Name = p_Name, Description = p_Name, ForeignValue = IFNULL(p_ForeignValue, 1),
            LocalValue = IFNULL(p_LocalValue, 1), Fixed = IFNULL(p_Fixed, 0), Base = IFNULL(p_Base, 0),
            Euro = IFNULL(p_Euro, 0), Symbol = p_Symbol
        WHERE Code = p_Code;
        SELECT fnBit(1) AS Edited;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spCurrencyLoad $$
CREATE PROCEDURE spCurrencyLoad(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code, Name, ForeignValue, LocalValue, Fixed, Base, Euro, Symbol
    FROM CURRENCY
    WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spGetAllCurrencies $$
CREATE PROCEDURE spGetAllCurrencies()
BEGIN
    SELECT Code, Name, ForeignValue, LocalValue, Fixed, Base, Euro, Symbol
    FROM CURRENCY
    ORDER BY Code;
END $$

-- -----------------------------------------------------------------------------------------
-- Period end routines: each clears the transactions dated up to p_dAsAt and brings what they
-- leave to an opening balance ("Balance b/f", dated p_dAsAt). Each returns one row when done.
-- -----------------------------------------------------------------------------------------

-- Nominal: the balance of each code up to the date; income and expenditure codes (categories
-- INC and EXP) are closed off to the I and E appropriation code p_IENomCode, every other code
-- keeps its balance. The postings and journals up to the date are replaced by one opening
-- posting per code with a balance.
DROP PROCEDURE IF EXISTS spPeriodEndClearNominal $$
CREATE PROCEDURE spPeriodEndClearNominal(
    IN p_dAsAt     DATETIME,
    IN p_IENomCode VARCHAR(3))
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_AsAt DATETIME DEFAULT DATE(p_dAsAt);

    IF p_dAsAt IS NOT NULL AND EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_IENomCode) THEN
        DROP TEMPORARY TABLE IF EXISTS tmpPeriodEndNominal;
        CREATE TEMPORARY TABLE tmpPeriodEndNominal (NomCode VARCHAR(3) PRIMARY KEY, Balance DECIMAL(19,4));

        INSERT INTO tmpPeriodEndNominal (NomCode, Balance)
        SELECT t.NomCode, SUM(t.Amount)
        FROM TRANS t
        WHERE DATE(t.Date) <= v_AsAt AND t.NomCode IS NOT NULL
        GROUP BY t.NomCode;

        -- income and expenditure to the appropriation code
        INSERT INTO tmpPeriodEndNominal (NomCode, Balance)
        SELECT p_IENomCode, IFNULL(SUM(b.Balance), 0)
        FROM tmpPeriodEndNominal b JOIN NOMINAL n ON n.Code = b.NomCode
        WHERE n.Category IN ('INC', 'EXP') AND b.NomCode <> p_IENomCode
        ON DUPLICATE KEY UPDATE Balance = tmpPeriodEndNominal.Balance + VALUES(Balance);

        UPDATE tmpPeriodEndNominal b JOIN NOMINAL n ON n.Code = b.NomCode
        SET b.Balance = 0
        WHERE n.Category IN ('INC', 'EXP') AND b.NomCode <> p_IENomCode;

        DELETE FROM TRANS WHERE DATE(Date) <= v_AsAt;
        DELETE FROM JOURNAL WHERE DATE(Date) <= v_AsAt;

        INSERT INTO TRANSACTIONS (TransTypeID, TransDate, UserID) VALUES (NULL, v_AsAt, NULL);
        SET v_TransID = LAST_INSERT_ID();

        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
        SELECT v_AsAt, 'B/F', 'Balance b/f', Balance, NULL, NomCode, 'N', v_TransID
        FROM tmpPeriodEndNominal
        WHERE Balance <> 0;

        DROP TEMPORARY TABLE tmpPeriodEndNominal;
        SELECT fnBit(1) AS Done;
    END IF;
END $$

-- Office: per matter, the settled items up to the date (billed or cancelled disbursements,
-- bills and receipts fully allocated, cancelled bills and receipts) are removed with their
-- allocations and bill lines; what they came to is kept as one opening item of the matter
-- (Type B, read as a credit like every non-bill item, so a debit balance is a negative amount).
DROP PROCEDURE IF EXISTS spPeriodEndClearOffice $$
CREATE PROCEDURE spPeriodEndClearOffice(IN p_dAsAt DATETIME)
BEGIN
    DECLARE v_AsAt DATETIME DEFAULT DATE(p_dAsAt);

    IF p_dAsAt IS NOT NULL THEN
        DROP TEMPORARY TABLE IF EXISTS tmpPeriodEndDisb;
        DROP TEMPORARY TABLE IF EXISTS tmpPeriodEndDebtors;
        DROP TEMPORARY TABLE IF EXISTS tmpPeriodEndOffice;

        CREATE TEMPORARY TABLE tmpPeriodEndDisb AS
        SELECT Number, AccNo, MatterNo, IF(IFNULL(Cancelled, 0) = 1, 0, IFNULL(TotalAmount, 0)) AS Debit
        FROM DISBURSEMENTS
        WHERE DATE(Date) <= v_AsAt AND (IFNULL(Billed, 0) = 1 OR IFNULL(Cancelled, 0) = 1);

        CREATE TEMPORARY TABLE tmpPeriodEndDebtors AS
        SELECT Number, AccNo, MatterNo,
               IF(IFNULL(Cancelled, 0) = 1, 0, IF(Type = 'I', IFNULL(TotalAmount, 0), -IFNULL(TotalAmount, 0))) AS Debit
        FROM DEBTORS
        WHERE DATE(Date) <= v_AsAt
          AND (IFNULL(Cancelled, 0) = 1 OR (Type IN ('I', 'R') AND IFNULL(Allocated, 0) >= IFNULL(TotalAmount, 0)));

        CREATE TEMPORARY TABLE tmpPeriodEndOffice AS
        SELECT AccNo, MatterNo, SUM(Debit) AS Debit
        FROM (SELECT AccNo, MatterNo, Debit FROM tmpPeriodEndDisb
              UNION ALL
              SELECT AccNo, MatterNo, Debit FROM tmpPeriodEndDebtors) x
        GROUP BY AccNo, MatterNo;

        DELETE FROM SALEALLOCATIONS
        WHERE ReceiptNo IN (SELECT Number FROM tmpPeriodEndDebtors)
           OR InvoiceNo IN (SELECT Number FROM tmpPeriodEndDebtors);
        DELETE FROM DEBTORSITEMS WHERE Proforma = 0 AND InvoiceNo IN (SELECT Number FROM tmpPeriodEndDebtors);
        DELETE FROM DEBTORS WHERE Number IN (SELECT Number FROM tmpPeriodEndDebtors);
        DELETE FROM DISBURSEMENTS WHERE Number IN (SELECT Number FROM tmpPeriodEndDisb);

        INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, Name, Amount, VatAmount, TotalAmount,
                             Detail1, Type, Allocated, Cancelled)
        SELECT 'B/F', v_AsAt, IFNULL(o.AccNo, ''), IFNULL(o.MatterNo, ''),
               LEFT(TRIM(CONCAT(IFNULL(c.Forename, ''), ' ', IFNULL(c.Surname, ''))), 30),
               -o.Debit, 0, -o.Debit, 'Balance b/f', 'B', -o.Debit, 0
        FROM tmpPeriodEndOffice o
        LEFT JOIN CLIENTS c ON c.AccountNo = o.AccNo
        WHERE o.Debit <> 0;

        DROP TEMPORARY TABLE tmpPeriodEndDisb;
        DROP TEMPORARY TABLE tmpPeriodEndDebtors;
        DROP TEMPORARY TABLE tmpPeriodEndOffice;
        SELECT fnBit(1) AS Done;
    END IF;
END $$

-- Client account: per matter, account (CorD) and bank, the entries up to the date become one
-- opening entry (a receipt for money held, a payment for an overdrawn account), reconciled.
-- p_ProcessAccountNo limits it to one client; not given, all clients.
DROP PROCEDURE IF EXISTS spPeriodEndClearClient $$
CREATE PROCEDURE spPeriodEndClearClient(
    IN p_ProcessAccountNo VARCHAR(10),
    IN p_dAsAt            DATETIME)
BEGIN
    DECLARE v_AsAt DATETIME DEFAULT DATE(p_dAsAt);
    DECLARE v_Client VARCHAR(10) DEFAULT NULLIF(TRIM(IFNULL(p_ProcessAccountNo, '')), '');

    IF p_dAsAt IS NOT NULL THEN
        DROP TEMPORARY TABLE IF EXISTS tmpPeriodEndClient;

        CREATE TEMPORARY TABLE tmpPeriodEndClient AS
        SELECT AccNo, MatterNo, CorD, Bank, MAX(Name) AS Name,
               SUM(IF(IFNULL(Cancelled, 0) = 1, 0, IF(Type = 'R', IFNULL(Amount, 0), -IFNULL(Amount, 0)))) AS Balance
        FROM CLIENTBANK
        WHERE DATE(Date) <= v_AsAt AND (v_Client IS NULL OR AccNo = v_Client)
        GROUP BY AccNo, MatterNo, CorD, Bank;

        DELETE FROM CLIENTBANK WHERE DATE(Date) <= v_AsAt AND (v_Client IS NULL OR AccNo = v_Client);

        INSERT INTO CLIENTBANK (Date, RefNo, AccNo, MatterNo, Name, Bank, Amount, Detail, CorD, Type,
                                ODFlag, Ticked, TPRFlag, IsTransfer, IncludeInReturn, Cancelled, RecDate)
        SELECT v_AsAt, 'B/F', AccNo, MatterNo, Name, Bank, ABS(Balance), 'Balance b/f', CorD,
               IF(Balance >= 0, 'R', 'P'), IF(Balance >= 0, 'N', 'Y'), 1, 'N', 0, 0, 0, v_AsAt
        FROM tmpPeriodEndClient
        WHERE Balance <> 0;

        DROP TEMPORARY TABLE tmpPeriodEndClient;
        SELECT fnBit(1) AS Done;
    END IF;
END $$

-- Purchases: per supplier, the settled items up to the date (invoices paid, payments fully
-- allocated) are removed with their allocations; what they came to is kept as one opening item
-- (Type B, a credit when positive like an invoice).
DROP PROCEDURE IF EXISTS spPeriodEndClearPurchases $$
CREATE PROCEDURE spPeriodEndClearPurchases(IN p_dAsAt DATETIME)
BEGIN
    DECLARE v_AsAt DATETIME DEFAULT DATE(p_dAsAt);

    IF p_dAsAt IS NOT NULL THEN
        DROP TEMPORARY TABLE IF EXISTS tmpPeriodEndPurch;
        DROP TEMPORARY TABLE IF EXISTS tmpPeriodEndSupp;

        CREATE TEMPORARY TABLE tmpPeriodEndPurch AS
        SELECT Number, SuppCode, IF(Type = 'I', IFNULL(TotAmt, 0), -IFNULL(TotAmt, 0)) AS Credit
        FROM PURCHASES
        WHERE DATE(Date) <= v_AsAt
          AND ((Type = 'I' AND (Paid = 1 OR IFNULL(Allocate, 0) >= IFNULL(TotAmt, 0)))
            OR (Type = 'P' AND IFNULL(Allocate, 0) >= IFNULL(TotAmt, 0)));

        CREATE TEMPORARY TABLE tmpPeriodEndSupp AS
        SELECT SuppCode, SUM(Credit) AS Credit FROM tmpPeriodEndPurch GROUP BY SuppCode;

        DELETE FROM PURCHASEALLOCATIONS
        WHERE PaymentNo IN (SELECT Number FROM tmpPeriodEndPurch)
           OR InvoiceNo IN (SELECT Number FROM tmpPeriodEndPurch);
        DELETE FROM PURCHASES WHERE Number IN (SELECT Number FROM tmpPeriodEndPurch);

        INSERT INTO PURCHASES (RefNo, Date, SuppCode, Amount, VatAmt, TotAmt, Detail1, Type, Paid, Allocate)
        SELECT 'B/F', v_AsAt, SuppCode, Credit, 0, Credit, 'Balance b/f', 'B', 1, Credit
        FROM tmpPeriodEndSupp
        WHERE Credit <> 0;

        DROP TEMPORARY TABLE tmpPeriodEndPurch;
        DROP TEMPORARY TABLE tmpPeriodEndSupp;
        SELECT fnBit(1) AS Done;
    END IF;
END $$

-- Third party returns: the entries up to the date are taken out of the return.
DROP PROCEDURE IF EXISTS spPeriodEndClearThirdParty $$
CREATE PROCEDURE spPeriodEndClearThirdParty(IN p_dAsAt DATETIME)
BEGIN
    DECLARE v_AsAt DATETIME DEFAULT DATE(p_dAsAt);

    IF p_dAsAt IS NOT NULL THEN
        UPDATE CLIENTBANK SET IncludeInReturn = 0, TPRFlag = 'N' WHERE DATE(Date) <= v_AsAt;
        UPDATE CASH SET IncludeInReturn = 0, TprFlag = 'N' WHERE DATE(Date) <= v_AsAt;
        UPDATE DISBURSEMENTS SET IncludeInReturn = 0 WHERE DATE(Date) <= v_AsAt;
        UPDATE PURCHASES SET IncludeInReturn = 0 WHERE DATE(Date) <= v_AsAt;
        SELECT fnBit(1) AS Done;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- User groups, users, passwords
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spUserGroupAdd $$
CREATE PROCEDURE spUserGroupAdd(IN p_GroupName VARCHAR(50))
BEGIN
    IF TRIM(IFNULL(p_GroupName, '')) <> '' THEN
        INSERT INTO USERGROUPS (GroupName) VALUES (TRIM(p_GroupName));
        SELECT LAST_INSERT_ID() AS ID;
    END IF;
END $$

-- A group that still has users is kept (no row).
DROP PROCEDURE IF EXISTS spUserGroupDelete $$
CREATE PROCEDURE spUserGroupDelete(IN p_GroupID INT)
BEGIN
    IF EXISTS (SELECT 1 FROM USERGROUPS WHERE ID = p_GroupID)
       AND NOT EXISTS (SELECT 1 FROM USERS WHERE GroupID = p_GroupID) THEN
        DELETE FROM USERGROUPS WHERE ID = p_GroupID;
        SELECT p_GroupID AS ID;
    END IF;
END $$

-- The group is given by ID or by name; no row when the user ID is empty or taken.
DROP PROCEDURE IF EXISTS spUserAdd $$
CREATE PROCEDURE spUserAdd(
    IN p_UserID    VARCHAR(20),
    IN p_Password  VARCHAR(50),
    IN p_GroupID   INT,
    IN p_GroupName VARCHAR(50),
    IN p_Name      VARCHAR(50),
    IN p_Browser   TINYINT(1))
BEGIN
    DECLARE v_GroupID INT DEFAULT p_GroupID;
    IF v_GroupID IS NULL AND p_GroupName IS NOT NULL THEN
        SELECT ID INTO v_GroupID FROM USERGROUPS WHERE GroupName = p_GroupName ORDER BY ID LIMIT 1;
    END IF;
    IF TRIM(IFNULL(p_UserID, '')) <> '' AND NOT EXISTS (SELECT 1 FROM USERS WHERE UserId = TRIM(p_UserID)) THEN
        INSERT INTO USERS (UserId, Browser, GroupID, Password, Name)
        VALUES (TRIM(p_UserID), IFNULL(p_Browser, 0), v_GroupID, p_Password, IFNULL(p_Name, ''));
        SELECT TRIM(p_UserID) AS UserID;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spUserDelete $$
CREATE PROCEDURE spUserDelete(IN p_UserID VARCHAR(20))
BEGIN
    IF EXISTS (SELECT 1 FROM USERS WHERE UserId = p_UserID) THEN
        DELETE FROM USERPERMISSIONS WHERE UserID = p_UserID;
        DELETE FROM USERGRIDFIELDS WHERE UserID = p_UserID;
        DELETE FROM USERS WHERE UserId = p_UserID;
        SELECT p_UserID AS UserID;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spUserSetPassword $$
CREATE PROCEDURE spUserSetPassword(
    IN p_UserID   VARCHAR(20),
    IN p_Password VARCHAR(50))
BEGIN
    IF EXISTS (SELECT 1 FROM USERS WHERE UserId = p_UserID) THEN
        UPDATE USERS SET Password = p_Password WHERE UserId = p_UserID;
        SELECT p_UserID AS UserID;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Permissions: the user's granted permissions become exactly the IDs of the ";"-list.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spSetPermissions $$
CREATE PROCEDURE spSetPermissions(
    IN p_UserID            VARCHAR(20),
    IN p_PermissionIDSplit LONGTEXT)
BEGIN
    DECLARE v_List LONGTEXT DEFAULT IFNULL(p_PermissionIDSplit, '');
    DECLARE v_Count INT;
    DECLARE i INT DEFAULT 1;
    DECLARE v_Item VARCHAR(20);

    IF EXISTS (SELECT 1 FROM USERS WHERE UserId = p_UserID) THEN
        SET v_Count = IF(v_List = '', 0, LENGTH(v_List) - LENGTH(REPLACE(v_List, ';', '')) + 1);
        DELETE FROM USERPERMISSIONS WHERE UserID = p_UserID;
        WHILE i <= v_Count DO
            SET v_Item = TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(v_List, ';', i), ';', -1));
            INSERT IGNORE INTO USERPERMISSIONS (UserID, PermissionID)
            SELECT p_UserID, ID FROM PERMISSIONS WHERE ID = CAST(v_Item AS INT) AND v_Item <> '';
            SET i = i + 1;
        END WHILE;
        SELECT COUNT(*) AS Granted FROM USERPERMISSIONS WHERE UserID = p_UserID;
    END IF;
END $$

-- Browser users' permissions as the vendor's support console sets them (SETUSERS).
DROP PROCEDURE IF EXISTS spWebClearUsers $$
CREATE PROCEDURE spWebClearUsers()
BEGIN
    UPDATE USERS SET WebPermissions = NULL;
    SELECT fnBit(1) AS Cleared;
END $$

DROP PROCEDURE IF EXISTS spWebSetPermissions $$
CREATE PROCEDURE spWebSetPermissions(
    IN p_UserID      VARCHAR(20),
    IN p_Permissions LONGTEXT)
BEGIN
    IF EXISTS (SELECT 1 FROM USERS WHERE UserId = p_UserID) THEN
        UPDATE USERS SET WebPermissions = p_Permissions WHERE UserId = p_UserID;
        SELECT fnBit(1) AS Saved;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Grid layouts (ctlCustomise): one row per column of a user's grid.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spUserGridFieldsLoad $$
CREATE PROCEDURE spUserGridFieldsLoad(
    IN p_UserID VARCHAR(20),
    IN p_GridID VARCHAR(50))
BEGIN
    SELECT FieldName, fnBit(IFNULL(Visible, 1)) AS Visible, IFNULL(Width, 100) AS Width
    FROM USERGRIDFIELDS
    WHERE UserID = p_UserID AND GridID = p_GridID
    ORDER BY SortOrder, FieldName;
END $$

-- The three ";"-lists run in parallel (field, True/False, width); returns the number of fields.
DROP PROCEDURE IF EXISTS spUserGridFieldsSave $$
CREATE PROCEDURE spUserGridFieldsSave(
    IN p_UserID       VARCHAR(20),
    IN p_GridID       VARCHAR(50),
    IN p_FieldSplit   LONGTEXT,
    IN p_VisibleSplit LONGTEXT,
    IN p_WidthSplit   LONGTEXT)
BEGIN
    DECLARE v_List LONGTEXT DEFAULT IFNULL(p_FieldSplit, '');
    DECLARE v_Count INT;
    DECLARE i INT DEFAULT 1;
    DECLARE v_Visible VARCHAR(10);

    SET v_Count = IF(v_List = '', 0, LENGTH(v_List) - LENGTH(REPLACE(v_List, ';', '')) + 1);
    DELETE FROM USERGRIDFIELDS WHERE UserID = p_UserID AND GridID = p_GridID;
    WHILE i <= v_Count DO
        SET v_Visible = UPPER(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(IFNULL(p_VisibleSplit, ''), ';', i), ';', -1)));
        INSERT IGNORE INTO USERGRIDFIELDS (UserID, GridID, FieldName, Visible, Width, SortOrder)
        VALUES (p_UserID, p_GridID,
                TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(v_List, ';', i), ';', -1)),
                IF(v_Visible IN ('FALSE', '0'), 0, 1),
                CAST(NULLIF(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(IFNULL(p_WidthSplit, ''), ';', i), ';', -1)), '') AS INT),
                i);
        SET i = i + 1;
    END WHILE;
    SELECT v_Count AS Saved;
END $$

DELIMITER ;
