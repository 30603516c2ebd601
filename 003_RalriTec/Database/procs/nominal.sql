-- 003_RalriTec/Database/procs/nominal.sql
-- Nominal ledger: nominal accounts and budgets, journals, recurring journals, accruals and
-- prepayments, the nominal check. MariaDB dialect; parameters p_X for the code's @X, NULL = not
-- given.
--
-- Conventions kept by these procedures:
-- * A journal is a TRANSACTIONS row (TransTypeID 10) whose ID is the TransID of its JOURNAL lines
--   (Type J, Debit or Credit) and of its nominal postings in TRANS (Type N, Amount = Debit - Credit,
--   LogCode = the other side when the journal has one line on that side).
-- * Accruals (Type A) and prepayments (Type P) are TRANS rows themselves.
-- * Recurring journals: RECURRINGJOURNALHEADER + RECURRINGJOURNALLINES; due dates are DateStart plus
--   0, 1, .. Iterations-1 times Interval months, up to today, that have not been posted yet; the
--   scan writes them to RECURRINGJOURNALDUE and applying posts them as journals with RecurringID.
-- * ";"-separated lists (*Split parameters) are split with fnListCount / fnListItem /
--   fnListAmount (also used by procs/purchases.sql); amounts are plain numbers (10.5 or 10,5).

DELIMITER $$

-- -----------------------------------------------------------------------------------------
-- List helpers
-- -----------------------------------------------------------------------------------------

-- Number of items in a ";"-separated list ('' and NULL have none).
DROP FUNCTION IF EXISTS fnListCount $$
CREATE FUNCTION fnListCount(p_List LONGTEXT) RETURNS INT DETERMINISTIC
    RETURN IF(p_List IS NULL OR p_List = '', 0, LENGTH(p_List) - LENGTH(REPLACE(p_List, ';', '')) + 1) $$

-- Item i (from 1) of a ";"-separated list, trimmed.
DROP FUNCTION IF EXISTS fnListItem $$
CREATE FUNCTION fnListItem(p_List LONGTEXT, i INT) RETURNS VARCHAR(255) DETERMINISTIC
    RETURN TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_List, ';', i), ';', -1)) $$

-- Item i of a ";"-separated list of amounts, as a number (a decimal comma is read as a point).
DROP FUNCTION IF EXISTS fnListAmount $$
CREATE FUNCTION fnListAmount(p_List LONGTEXT, i INT) RETURNS DECIMAL(19,4) DETERMINISTIC
    RETURN CAST(REPLACE(fnListItem(p_List, i), ',', '.') AS DECIMAL(19,4)) $$

-- Sum of a ";"-separated list of amounts.
DROP FUNCTION IF EXISTS fnListTotal $$
CREATE FUNCTION fnListTotal(p_List LONGTEXT) RETURNS DECIMAL(19,4) DETERMINISTIC
BEGIN
    DECLARE i INT DEFAULT 1;
    DECLARE v_Total DECIMAL(19,4) DEFAULT 0;
    WHILE i <= fnListCount(p_List) DO
        SET v_Total = v_Total + fnListAmount(p_List, i);
        SET i = i + 1;
    END WHILE;
    RETURN v_Total;
END $$

-- The date of a period-end setting (PERIODSTART / PERIODEND), NULL when not set.
DROP FUNCTION IF EXISTS fnSettingDate $$
CREATE FUNCTION fnSettingDate(p_Key VARCHAR(50)) RETURNS DATETIME READS SQL DATA
    RETURN (SELECT STR_TO_DATE(CurrentValue, '%Y-%m-%d') FROM SYSTEMSETTINGS WHERE SettingKey = p_Key LIMIT 1) $$

-- -----------------------------------------------------------------------------------------
-- Posting helpers (called only from procedures)
-- -----------------------------------------------------------------------------------------

-- A new TRANSACTIONS row; its ID is the TransID of the posting.
DROP PROCEDURE IF EXISTS spNomNewTransaction $$
CREATE PROCEDURE spNomNewTransaction(IN p_TransTypeID INT, IN p_TransDate DATETIME, OUT p_TransID INT)
BEGIN
    INSERT INTO TRANSACTIONS (TransTypeID, TransDate) VALUES (p_TransTypeID, p_TransDate);
    SET p_TransID = LAST_INSERT_ID();
END $$

-- One nominal posting: + debit / - credit to p_NomCode, p_LogCode the other side.
DROP PROCEDURE IF EXISTS spNomPost $$
CREATE PROCEDURE spNomPost(IN p_TransID INT, IN p_Date DATETIME, IN p_RefNo VARCHAR(50), IN p_Detail VARCHAR(255),
                           IN p_NomCode VARCHAR(3), IN p_Amount DECIMAL(19,4), IN p_LogCode VARCHAR(3))
BEGIN
    IF p_Amount <> 0 THEN
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
        VALUES (p_Date, LEFT(p_RefNo, 10), LEFT(p_Detail, 50), p_Amount, p_LogCode, p_NomCode, 'N', p_TransID);
    END IF;
END $$

-- Writes the JOURNAL lines and TRANS postings of journal p_TransID from the six split lists
-- (only checks them when p_Write = 0). p_OK = 0 (and nothing written) when a list is malformed, a code is not a nominal code, an
-- amount is not positive, a side is empty or the debits and credits differ.
DROP PROCEDURE IF EXISTS spNomJournalLines $$
CREATE PROCEDURE spNomJournalLines(IN p_TransID INT, IN p_Date DATETIME,
    IN p_DrCodeSplit LONGTEXT, IN p_DrDetailSplit LONGTEXT, IN p_DrAmountSplit LONGTEXT,
    IN p_CrCodeSplit LONGTEXT, IN p_CrDetailSplit LONGTEXT, IN p_CrAmountSplit LONGTEXT,
    IN p_RecurringID INT, IN p_Write INT, OUT p_OK INT)
BEGIN
    DECLARE i INT;
    DECLARE v_Dr INT DEFAULT fnListCount(p_DrAmountSplit);
    DECLARE v_Cr INT DEFAULT fnListCount(p_CrAmountSplit);
    DECLARE v_Code VARCHAR(3);
    DECLARE v_Other VARCHAR(3);
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Bad INT DEFAULT 0;

    SET p_OK = 0;
    IF v_Dr = 0 OR v_Cr = 0 OR fnListCount(p_DrCodeSplit) <> v_Dr OR fnListCount(p_CrCodeSplit) <> v_Cr
       OR fnListTotal(p_DrAmountSplit) <> fnListTotal(p_CrAmountSplit) THEN
        SET v_Bad = 1;
    END IF;
    SET i = 1;
    WHILE v_Bad = 0 AND i <= v_Dr DO
        IF fnListAmount(p_DrAmountSplit, i) <= 0 OR NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = fnListItem(p_DrCodeSplit, i)) THEN
            SET v_Bad = 1;
        END IF;
        SET i = i + 1;
    END WHILE;
    SET i = 1;
    WHILE v_Bad = 0 AND i <= v_Cr DO
        IF fnListAmount(p_CrAmountSplit, i) <= 0 OR NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = fnListItem(p_CrCodeSplit, i)) THEN
            SET v_Bad = 1;
        END IF;
        SET i = i + 1;
    END WHILE;

    IF v_Bad = 0 AND p_Write = 1 THEN
        SET i = 1;
        WHILE i <= v_Dr DO
            SET v_Code = fnListItem(p_DrCodeSplit, i);
            SET v_Amount = fnListAmount(p_DrAmountSplit, i);
            SET v_Other = IF(v_Cr = 1, fnListItem(p_CrCodeSplit, 1), NULL);
            INSERT INTO JOURNAL (Date, Code, Debit, Credit, Detail, Memo, Type, TransID, RecurringID)
            VALUES (p_Date, v_Code, v_Amount, 0, LEFT(fnListItem(p_DrDetailSplit, i), 50), 0, 'J', p_TransID, p_RecurringID);
            CALL spNomPost(p_TransID, p_Date, NULL, fnListItem(p_DrDetailSplit, i), v_Code, v_Amount, v_Other);
            SET i = i + 1;
        END WHILE;
        SET i = 1;
        WHILE i <= v_Cr DO
            SET v_Code = fnListItem(p_CrCodeSplit, i);
            SET v_Amount = fnListAmount(p_CrAmountSplit, i);
            SET v_Other = IF(v_Dr = 1, fnListItem(p_DrCodeSplit, 1), NULL);
            INSERT INTO JOURNAL (Date, Code, Debit, Credit, Detail, Memo, Type, TransID, RecurringID)
            VALUES (p_Date, v_Code, 0, v_Amount, LEFT(fnListItem(p_CrDetailSplit, i), 50), 0, 'J', p_TransID, p_RecurringID);
            CALL spNomPost(p_TransID, p_Date, NULL, fnListItem(p_CrDetailSplit, i), v_Code, -v_Amount, v_Other);
            SET i = i + 1;
        END WHILE;
    END IF;
    SET p_OK = 1 - v_Bad;
END $$

-- -----------------------------------------------------------------------------------------
-- Nominal accounts
-- -----------------------------------------------------------------------------------------

-- The accounts with their balances (from the TRANS postings) and budgets.
DROP PROCEDURE IF EXISTS spGetNominalCodes $$
CREATE PROCEDURE spGetNominalCodes()
BEGIN
    SELECT n.Code, n.Description,
           COALESCE(t.Debit, 0) AS Debit, COALESCE(t.Credit, 0) AS Credit,
           COALESCE(n.`Current`, 0) AS `Current`,
           COALESCE(n.Month1, 0) AS Month1, COALESCE(n.Month2, 0) AS Month2, COALESCE(n.Month3, 0) AS Month3,
           COALESCE(n.Month4, 0) AS Month4, COALESCE(n.Month5, 0) AS Month5, COALESCE(n.Month6, 0) AS Month6,
           COALESCE(n.Month7, 0) AS Month7, COALESCE(n.Month8, 0) AS Month8, COALESCE(n.Month9, 0) AS Month9,
           COALESCE(n.Month10, 0) AS Month10, COALESCE(n.Month11, 0) AS Month11, COALESCE(n.Month12, 0) AS Month12,
           COALESCE(n.Comparative, 0) AS Comparative
    FROM NOMINAL n
    LEFT JOIN (SELECT NomCode,
                      SUM(CASE WHEN Amount > 0 THEN Amount ELSE 0 END) AS Debit,
                      SUM(CASE WHEN Amount < 0 THEN -Amount ELSE 0 END) AS Credit
               FROM TRANS WHERE Type = 'N' GROUP BY NomCode) t ON t.NomCode = n.Code
    ORDER BY n.Code;
END $$

DROP PROCEDURE IF EXISTS spNominalAdd $$
CREATE PROCEDURE spNominalAdd(IN p_Code VARCHAR(3), IN p_Description VARCHAR(30), IN p_FeeEarner VARCHAR(5), IN p_Category VARCHAR(5))
BEGIN
    IF p_Code IS NOT NULL AND p_Code <> '' AND NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_Code) THEN
        INSERT INTO NOMINAL (Code, Description, FeeEarner, Category, IsSystem)
        VALUES (p_Code, p_Description, NULLIF(p_FeeEarner, ''), NULLIF(p_Category, ''), 0);
        SELECT p_Code AS Code;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spNominalEdit $$
CREATE PROCEDURE spNominalEdit(IN p_Code VARCHAR(3), IN p_Description VARCHAR(30), IN p_FeeEarner VARCHAR(5), IN p_Category VARCHAR(5))
BEGIN
    IF EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_Code) THEN
        UPDATE NOMINAL SET Description = p_Description, FeeEarner = NULLIF(p_FeeEarner, ''), Category = NULLIF(p_Category, '')
        WHERE Code = p_Code;
        SELECT p_Code AS Code;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spNominalLoad $$
CREATE PROCEDURE spNominalLoad(IN p_Code VARCHAR(3))
BEGIN
    SELECT Description, FeeEarner, Category, IsSystem, Comparative, `Current`,
           Month1, Month2, Month3, Month4, Month5, Month6, Month7, Month8, Month9, Month10, Month11, Month12
    FROM NOMINAL WHERE Code = p_Code;
END $$

-- Deletes an account that is not a system account and has no postings; no row when refused.
DROP PROCEDURE IF EXISTS spNominalDelete $$
CREATE PROCEDURE spNominalDelete(IN p_NominalCode VARCHAR(3))
BEGIN
    IF EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_NominalCode AND IsSystem = 0)
       AND NOT EXISTS (SELECT 1 FROM TRANS WHERE NomCode = p_NominalCode OR LogCode = p_NominalCode)
       AND NOT EXISTS (SELECT 1 FROM JOURNAL WHERE Code = p_NominalCode)
       AND NOT EXISTS (SELECT 1 FROM RECURRINGJOURNALLINES WHERE Code = p_NominalCode)
       AND NOT EXISTS (SELECT 1 FROM PURCHASES WHERE LogCode = p_NominalCode OR NomCode = p_NominalCode) THEN
        DELETE FROM NOMINAL WHERE Code = p_NominalCode;
        SELECT p_NominalCode AS Code;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spNominalBudgetSave $$
CREATE PROCEDURE spNominalBudgetSave(IN p_Code VARCHAR(3), IN p_Comparative DOUBLE, IN p_Current DOUBLE,
    IN p_Month1 DOUBLE, IN p_Month2 DOUBLE, IN p_Month3 DOUBLE, IN p_Month4 DOUBLE, IN p_Month5 DOUBLE, IN p_Month6 DOUBLE,
    IN p_Month7 DOUBLE, IN p_Month8 DOUBLE, IN p_Month9 DOUBLE, IN p_Month10 DOUBLE, IN p_Month11 DOUBLE, IN p_Month12 DOUBLE)
BEGIN
    IF EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_Code) THEN
        UPDATE NOMINAL SET Comparative = COALESCE(p_Comparative, 0), `Current` = COALESCE(p_Current, 0),
               Month1 = COALESCE(p_Month1, 0), Month2 = COALESCE(p_Month2, 0), Month3 = COALESCE(p_Month3, 0),
               Month4 = COALESCE(p_Month4, 0), Month5 = COALESCE(p_Month5, 0), Month6 = COALESCE(p_Month6, 0),
               Month7 = COALESCE(p_Month7, 0), Month8 = COALESCE(p_Month8, 0), Month9 = COALESCE(p_Month9, 0),
               Month10 = COALESCE(p_Month10, 0), Month11 = COALESCE(p_Month11, 0), Month12 = COALESCE(p_Month12, 0)
        WHERE Code = p_Code;
        SELECT p_Code AS Code;
    END IF;
END $$

-- True when no account has the code yet.
DROP PROCEDURE IF EXISTS spCheckNominalCodeUnique $$
CREATE PROCEDURE spCheckNominalCodeUnique(IN p_NominalCode VARCHAR(3))
BEGIN
    SELECT fnBit(NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_NominalCode)) AS IsUnique;
END $$

-- A row (the description) when the code is a nominal account.
DROP PROCEDURE IF EXISTS spValidateNominalCode $$
CREATE PROCEDURE spValidateNominalCode(IN p_Code VARCHAR(3))
BEGIN
    SELECT COALESCE(Description, '') AS Description FROM NOMINAL WHERE Code = p_Code;
END $$

-- A row when some account has the category.
DROP PROCEDURE IF EXISTS spValidateNominalCategory $$
CREATE PROCEDURE spValidateNominalCategory(IN p_Category VARCHAR(5))
BEGIN
    SELECT Category FROM NOMINAL WHERE Category = p_Category LIMIT 1;
END $$

-- Are all the nominal codes set up: the bank, cash and income and expenditure accounts the
-- program names, and every code the postings, journals and purchases use. A row when they are.
DROP PROCEDURE IF EXISTS spNominalCheck $$
CREATE PROCEDURE spNominalCheck()
BEGIN
    IF (SELECT COUNT(*) FROM NOMINAL WHERE Code IN ('760', '770', '940')) = 3
       AND NOT EXISTS (SELECT 1 FROM TRANS t WHERE t.NomCode IS NOT NULL AND t.NomCode <> '' AND NOT EXISTS (SELECT 1 FROM NOMINAL n WHERE n.Code = t.NomCode))
       AND NOT EXISTS (SELECT 1 FROM TRANS t WHERE t.LogCode IS NOT NULL AND t.LogCode <> '' AND NOT EXISTS (SELECT 1 FROM NOMINAL n WHERE n.Code = t.LogCode))
       AND NOT EXISTS (SELECT 1 FROM JOURNAL j WHERE NOT EXISTS (SELECT 1 FROM NOMINAL n WHERE n.Code = j.Code))
       AND NOT EXISTS (SELECT 1 FROM RECURRINGJOURNALLINES l WHERE NOT EXISTS (SELECT 1 FROM NOMINAL n WHERE n.Code = l.Code))
       AND NOT EXISTS (SELECT 1 FROM PURCHASES p WHERE p.LogCode IS NOT NULL AND p.LogCode <> '' AND NOT EXISTS (SELECT 1 FROM NOMINAL n WHERE n.Code = p.LogCode)) THEN
        SELECT fnBit(1) AS OK;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Journals
-- -----------------------------------------------------------------------------------------

-- Posts a balanced journal; the new TransID, or 0 when the lines are refused.
DROP PROCEDURE IF EXISTS spJournalTransactionAdd $$
CREATE PROCEDURE spJournalTransactionAdd(IN p_TransDate DATETIME,
    IN p_DrCodeSplit LONGTEXT, IN p_DrDetailSplit LONGTEXT, IN p_DrAmountSplit LONGTEXT,
    IN p_CrCodeSplit LONGTEXT, IN p_CrDetailSplit LONGTEXT, IN p_CrAmountSplit LONGTEXT)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_OK INT DEFAULT 0;
    START TRANSACTION;
    CALL spNomNewTransaction(10, p_TransDate, v_TransID);
    CALL spNomJournalLines(v_TransID, p_TransDate, p_DrCodeSplit, p_DrDetailSplit, p_DrAmountSplit,
                           p_CrCodeSplit, p_CrDetailSplit, p_CrAmountSplit, NULL, 1, v_OK);
    IF v_OK = 1 THEN
        COMMIT;
        SELECT v_TransID AS TransID;
    ELSE
        ROLLBACK;
        SELECT 0 AS TransID;
    END IF;
END $$

-- Replaces the lines of journal p_TransID; the TransID, or 0 when refused (not an editable
-- journal, or the new lines are refused).
DROP PROCEDURE IF EXISTS spJournalTransactionEdit $$
CREATE PROCEDURE spJournalTransactionEdit(IN p_TransID INT, IN p_TransDate DATETIME,
    IN p_DrCodeSplit LONGTEXT, IN p_DrDetailSplit LONGTEXT, IN p_DrAmountSplit LONGTEXT,
    IN p_CrCodeSplit LONGTEXT, IN p_CrDetailSplit LONGTEXT, IN p_CrAmountSplit LONGTEXT)
BEGIN
    DECLARE v_OK INT DEFAULT 0;
    DECLARE v_RecurringID INT;
    IF fnJournalCanEdit(p_TransID) = 1 THEN
        SELECT MAX(RecurringID) INTO v_RecurringID FROM JOURNAL WHERE TransID = p_TransID;
        START TRANSACTION;
        DELETE FROM JOURNAL WHERE TransID = p_TransID;
        DELETE FROM TRANS WHERE TransID = p_TransID;
        CALL spNomJournalLines(p_TransID, p_TransDate, p_DrCodeSplit, p_DrDetailSplit, p_DrAmountSplit,
                               p_CrCodeSplit, p_CrDetailSplit, p_CrAmountSplit, v_RecurringID, 1, v_OK);
        IF v_OK = 1 THEN
            UPDATE TRANSACTIONS SET TransDate = p_TransDate WHERE ID = p_TransID;
            COMMIT;
        ELSE
            ROLLBACK;
        END IF;
    END IF;
    SELECT IF(v_OK = 1, p_TransID, 0) AS TransID;
END $$

DROP PROCEDURE IF EXISTS spJournalTransactionLoad $$
CREATE PROCEDURE spJournalTransactionLoad(IN p_TransID INT)
BEGIN
    SELECT Code, Date, Detail,
           CASE WHEN COALESCE(Debit, 0) <> 0 THEN Debit END AS Debit,
           CASE WHEN COALESCE(Debit, 0) = 0 THEN Credit END AS Credit
    FROM JOURNAL WHERE TransID = p_TransID ORDER BY Number;
END $$

-- A journal can be edited when it is one (Type J lines under that TransID) and none of its lines
-- falls before the start of the current period (PERIODSTART), i.e. in a closed period.
DROP FUNCTION IF EXISTS fnJournalCanEdit $$
CREATE FUNCTION fnJournalCanEdit(p_TransID INT) RETURNS INT READS SQL DATA
    RETURN EXISTS (SELECT 1 FROM JOURNAL WHERE TransID = p_TransID AND Type = 'J')
       AND NOT EXISTS (SELECT 1 FROM JOURNAL WHERE TransID = p_TransID
                       AND (COALESCE(Type, '') <> 'J' OR Date < COALESCE(fnSettingDate('PERIODSTART'), '1900-01-01'))) $$

DROP PROCEDURE IF EXISTS spCheckJournalCanEdit $$
CREATE PROCEDURE spCheckJournalCanEdit(IN p_TransID INT)
BEGIN
    SELECT fnJournalCanEdit(p_TransID) AS CanEdit;
END $$

-- -----------------------------------------------------------------------------------------
-- Recurring journals
-- -----------------------------------------------------------------------------------------

-- Saves a recurring journal (header and lines); the new ID, or 0 when the lines are refused.
DROP PROCEDURE IF EXISTS spRecurringJournalTransactionAdd $$
CREATE PROCEDURE spRecurringJournalTransactionAdd(IN p_Description VARCHAR(100), IN p_TransDate DATETIME,
    IN p_Interval INT, IN p_Iterations INT,
    IN p_DrCodeSplit LONGTEXT, IN p_DrDetailSplit LONGTEXT, IN p_DrAmountSplit LONGTEXT,
    IN p_CrCodeSplit LONGTEXT, IN p_CrDetailSplit LONGTEXT, IN p_CrAmountSplit LONGTEXT)
BEGIN
    DECLARE v_ID INT;
    DECLARE v_OK INT DEFAULT 0;
    DECLARE i INT;
    IF COALESCE(p_Interval, 0) > 0 AND COALESCE(p_Iterations, 0) > 0 THEN
        -- The lines are checked as a journal's are.
        CALL spNomJournalLines(NULL, p_TransDate, p_DrCodeSplit, p_DrDetailSplit, p_DrAmountSplit,
                               p_CrCodeSplit, p_CrDetailSplit, p_CrAmountSplit, NULL, 0, v_OK);
    END IF;
    IF v_OK = 1 THEN
        START TRANSACTION;
        INSERT INTO RECURRINGJOURNALHEADER (Description, Amount, DateStart, `Interval`, Iterations, Completed, Cancelled)
        VALUES (p_Description, fnListTotal(p_DrAmountSplit), p_TransDate, p_Interval, p_Iterations, 0, 0);
        SET v_ID = LAST_INSERT_ID();
        SET i = 1;
        WHILE i <= fnListCount(p_DrAmountSplit) DO
            INSERT INTO RECURRINGJOURNALLINES (RecurringID, Code, Detail, Debit, Credit)
            VALUES (v_ID, fnListItem(p_DrCodeSplit, i), LEFT(fnListItem(p_DrDetailSplit, i), 50), fnListAmount(p_DrAmountSplit, i), 0);
            SET i = i + 1;
        END WHILE;
        SET i = 1;
        WHILE i <= fnListCount(p_CrAmountSplit) DO
            INSERT INTO RECURRINGJOURNALLINES (RecurringID, Code, Detail, Debit, Credit)
            VALUES (v_ID, fnListItem(p_CrCodeSplit, i), LEFT(fnListItem(p_CrDetailSplit, i), 50), 0, fnListAmount(p_CrAmountSplit, i));
            SET i = i + 1;
        END WHILE;
        COMMIT;
        SELECT v_ID AS ID;
    ELSE
        SELECT 0 AS ID;
    END IF;
END $$

-- Rewrites RECURRINGJOURNALDUE: every due date up to today of the active recurring journals that
-- has no posted journal yet.
DROP PROCEDURE IF EXISTS spCalcRecurringJournalsDue $$
CREATE PROCEDURE spCalcRecurringJournalsDue()
BEGIN
    DECLARE v_Done INT DEFAULT 0;
    DECLARE v_ID INT;
    DECLARE v_Description VARCHAR(100);
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Start DATETIME;
    DECLARE v_Interval INT;
    DECLARE v_Iterations INT;
    DECLARE k INT;
    DECLARE v_Date DATETIME;
    DECLARE cur CURSOR FOR
        SELECT ID, Description, Amount, DateStart, `Interval`, Iterations FROM RECURRINGJOURNALHEADER
        WHERE COALESCE(Cancelled, 0) = 0 AND COALESCE(Completed, 0) = 0 AND COALESCE(`Interval`, 0) > 0;
    DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Done = 1;

    DELETE FROM RECURRINGJOURNALDUE;
    OPEN cur;
    read_loop: LOOP
        FETCH cur INTO v_ID, v_Description, v_Amount, v_Start, v_Interval, v_Iterations;
        IF v_Done = 1 THEN LEAVE read_loop; END IF;
        SET k = 0;
        WHILE k < COALESCE(v_Iterations, 0) DO
            SET v_Date = DATE_ADD(v_Start, INTERVAL k * v_Interval MONTH);
            IF v_Date > CURDATE() THEN
                SET k = v_Iterations;
            ELSE
                IF NOT EXISTS (SELECT 1 FROM JOURNAL WHERE RecurringID = v_ID AND Date = v_Date) THEN
                    INSERT INTO RECURRINGJOURNALDUE (RecurringID, Date, Description, Amount)
                    VALUES (v_ID, v_Date, v_Description, v_Amount);
                END IF;
                SET k = k + 1;
            END IF;
        END WHILE;
    END LOOP;
    CLOSE cur;
    SELECT fnBit(1) AS OK;
END $$

-- Posts every due journal in RECURRINGJOURNALDUE (from the template's lines), empties the list
-- and marks the templates whose last journal is posted as completed.
DROP PROCEDURE IF EXISTS spApplyRecurringJournalsDue $$
CREATE PROCEDURE spApplyRecurringJournalsDue()
BEGIN
    DECLARE v_Done INT DEFAULT 0;
    DECLARE v_RecurringID INT;
    DECLARE v_Date DATETIME;
    DECLARE v_TransID INT;
    DECLARE cur CURSOR FOR SELECT RecurringID, Date FROM RECURRINGJOURNALDUE ORDER BY Date, Number;
    DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Done = 1;

    START TRANSACTION;
    OPEN cur;
    read_loop: LOOP
        FETCH cur INTO v_RecurringID, v_Date;
        IF v_Done = 1 THEN LEAVE read_loop; END IF;
        IF NOT EXISTS (SELECT 1 FROM JOURNAL WHERE RecurringID = v_RecurringID AND Date = v_Date) THEN
            CALL spNomNewTransaction(10, v_Date, v_TransID);
            INSERT INTO JOURNAL (Date, Code, Debit, Credit, Detail, Memo, Type, TransID, RecurringID)
            SELECT v_Date, Code, Debit, Credit, Detail, 0, 'J', v_TransID, v_RecurringID
            FROM RECURRINGJOURNALLINES WHERE RecurringID = v_RecurringID ORDER BY ID;
            INSERT INTO TRANS (Date, Detail, Amount, LogCode, NomCode, Type, TransID)
            SELECT v_Date, l.Detail, COALESCE(l.Debit, 0) - COALESCE(l.Credit, 0),
                   (SELECT MIN(o.Code) FROM RECURRINGJOURNALLINES o WHERE o.RecurringID = l.RecurringID
                    AND SIGN(COALESCE(o.Debit, 0) - COALESCE(o.Credit, 0)) = -SIGN(COALESCE(l.Debit, 0) - COALESCE(l.Credit, 0))
                    HAVING COUNT(*) = 1),
                   l.Code, 'N', v_TransID
            FROM RECURRINGJOURNALLINES l WHERE l.RecurringID = v_RecurringID ORDER BY l.ID;
        END IF;
    END LOOP;
    CLOSE cur;
    DELETE FROM RECURRINGJOURNALDUE;
    UPDATE RECURRINGJOURNALHEADER h SET Completed = 1
    WHERE (SELECT COUNT(DISTINCT j.TransID) FROM JOURNAL j WHERE j.RecurringID = h.ID) >= COALESCE(h.Iterations, 0);
    COMMIT;
    SELECT fnBit(1) AS OK;
END $$

-- Stops a recurring journal: no further journals are generated from it.
DROP PROCEDURE IF EXISTS spRecurringJournalTransactionCancel $$
CREATE PROCEDURE spRecurringJournalTransactionCancel(IN p_ID INT)
BEGIN
    IF EXISTS (SELECT 1 FROM RECURRINGJOURNALHEADER WHERE ID = p_ID) THEN
        UPDATE RECURRINGJOURNALHEADER SET Cancelled = 1 WHERE ID = p_ID;
        DELETE FROM RECURRINGJOURNALDUE WHERE RecurringID = p_ID;
        SELECT fnBit(1) AS OK;
    ELSE
        SELECT fnBit(0) AS OK;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Accruals (TransType A) and prepayments (P): TRANS rows of their own
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spAccrualAdd $$
CREATE PROCEDURE spAccrualAdd(IN p_TransDate DATETIME, IN p_TransType VARCHAR(1), IN p_RefNo VARCHAR(10),
                              IN p_Detail VARCHAR(50), IN p_Amount DECIMAL(19,4), IN p_NomCode VARCHAR(3))
BEGIN
    DECLARE v_TransID INT;
    IF p_TransType IN ('A', 'P') AND EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_NomCode) THEN
        CALL spNomNewTransaction(NULL, p_TransDate, v_TransID);
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, NomCode, Type, TransID)
        VALUES (p_TransDate, p_RefNo, p_Detail, p_Amount, p_NomCode, p_TransType, v_TransID);
        SELECT LAST_INSERT_ID() AS TransNo;
    ELSE
        SELECT 0 AS TransNo;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spAccrualEdit $$
CREATE PROCEDURE spAccrualEdit(IN p_TransNo INT, IN p_TransDateNew DATETIME, IN p_AmountNew DECIMAL(19,4),
                               IN p_RefNoNew VARCHAR(10), IN p_NomCodeNew VARCHAR(3), IN p_DetailNew VARCHAR(50))
BEGIN
    IF EXISTS (SELECT 1 FROM TRANS WHERE Number = p_TransNo AND Type IN ('A', 'P'))
       AND (p_NomCodeNew IS NULL OR EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_NomCodeNew)) THEN
        UPDATE TRANS SET Date = COALESCE(p_TransDateNew, Date), Amount = COALESCE(p_AmountNew, Amount),
               RefNo = COALESCE(p_RefNoNew, RefNo), NomCode = COALESCE(p_NomCodeNew, NomCode),
               Detail = COALESCE(p_DetailNew, Detail)
        WHERE Number = p_TransNo;
        SELECT p_TransNo AS TransNo;
    ELSE
        SELECT 0 AS TransNo;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spAccrualLoad $$
CREATE PROCEDURE spAccrualLoad(IN p_TransNo INT)
BEGIN
    SELECT Date, NomCode, RefNo, Amount, Detail FROM TRANS WHERE Number = p_TransNo AND Type IN ('A', 'P');
END $$

DELIMITER ;
