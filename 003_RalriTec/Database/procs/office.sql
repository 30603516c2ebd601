-- 003_RalriTec/Database/procs/office.sql
-- Office accounts: disbursements, linked disbursements (supplier invoices charged to matters),
-- direct billing, cash received, sale allocations, proforma bills and proforma cash received.
-- MariaDB dialect; parameters p_X for the code's @X, NULL = not given.
--
-- Conventions kept by these procedures:
-- * Every posting gets a TRANSACTIONS row (TransTypeID = Enums.enumTRANSTYPEID: 1 disbursement,
--   2 linked disbursement, 3 direct billing, 4 cash received) whose ID is the TransID of its rows.
-- * DISBURSEMENTS: Amount is what was paid (net); Allocated is the part billed so far; Billed = 1
--   once billed in full (or the rest written off). A memo disbursement (IsMemo = 1) has no bank
--   (LogCode NULL) and no nominal posting. A transfer moves part of a disbursement (or cash
--   received) to another matter as a new row with the same TransID; the original is reduced.
-- * DEBTORS: bills Type I (TotalAmount = net + VAT), cash received Type R, discounts allowed
--   Type D; Allocated = the part allocated (sale allocations, SALEALLOCATIONS). Bill lines are
--   DEBTORSITEMS (Proforma 0/1). Cash received is taken into cash (770) and also written to CASH
--   as a receipt waiting for lodgement (AccNo/MatterNo set, NomCode NULL).
-- * Nominal double entry in TRANS (Type N, + debit / - credit, NomCode = the account, LogCode =
--   the other side, the rows of a TransID summing to zero), dated by the transaction date; an
--   edit rewrites them, a cancel writes reversing rows.
--   Accounts: 700 debtors control, 710 creditors control, 720 VAT, 730 outlays control,
--   770 cash; fees to the analysis code(s); write-offs to the account given (DEFAULTWRITEOFF);
--   discounts allowed to DEFAULTWRITEOFF, discounts received to DEFAULTPROFIT.
-- * Refusals (bad matter, zero amount, split not adding up, over-allocation, billed or
--   cancelled items) return no row, which the callers read as failure.
-- * ";"-separated lists (*Split parameters) are split here; amounts are plain numbers (10.5).

ALTER TABLE DISBURSEMENTS ADD COLUMN IF NOT EXISTS WrittenOff TINYINT(1) NULL DEFAULT 0;
ALTER TABLE DISBURSEMENTS ADD COLUMN IF NOT EXISTS WriteOffTransID INT NULL;

DELIMITER $$

-- -----------------------------------------------------------------------------------------
-- Helpers (called only from the procedures below)
-- -----------------------------------------------------------------------------------------

-- Number of items of a ";"-list (0 for NULL or '').
DROP FUNCTION IF EXISTS fnOfficeListCount $$
CREATE FUNCTION fnOfficeListCount(p_List LONGTEXT) RETURNS INT DETERMINISTIC
    RETURN IF(p_List IS NULL OR p_List = '', 0, 1 + LENGTH(p_List) - LENGTH(REPLACE(p_List, ';', ''))) $$

-- Item i (from 1) of a ";"-list, trimmed.
DROP FUNCTION IF EXISTS fnOfficeListItem $$
CREATE FUNCTION fnOfficeListItem(p_List LONGTEXT, p_I INT) RETURNS VARCHAR(255) DETERMINISTIC
    RETURN TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_List, ';', p_I), ';', -1)) $$

-- Item i of a ";"-list of amounts as money.
DROP FUNCTION IF EXISTS fnOfficeListAmount $$
CREATE FUNCTION fnOfficeListAmount(p_List LONGTEXT, p_I INT) RETURNS DECIMAL(19,4) DETERMINISTIC
    RETURN CAST(REPLACE(COALESCE(NULLIF(fnOfficeListItem(p_List, p_I), ''), '0'), ',', '.') AS DECIMAL(19,4)) $$

-- Sum of a ";"-list of amounts.
DROP FUNCTION IF EXISTS fnOfficeListSum $$
CREATE FUNCTION fnOfficeListSum(p_List LONGTEXT) RETURNS DECIMAL(19,4) DETERMINISTIC
BEGIN
    DECLARE i INT DEFAULT 1;
    DECLARE v_Sum DECIMAL(19,4) DEFAULT 0;
    WHILE i <= fnOfficeListCount(p_List) DO
        SET v_Sum = v_Sum + fnOfficeListAmount(p_List, i);
        SET i = i + 1;
    END WHILE;
    RETURN v_Sum;
END $$

-- 1 when the matter exists and belongs to the client.
DROP FUNCTION IF EXISTS fnOfficeMatterOK $$
CREATE FUNCTION fnOfficeMatterOK(p_Client VARCHAR(10), p_Matter VARCHAR(10)) RETURNS INT READS SQL DATA
    RETURN EXISTS (SELECT 1 FROM MATTERS WHERE AccountNo = p_Client AND MatterNo = p_Matter) $$

-- The client's name as the lists show it.
DROP FUNCTION IF EXISTS fnOfficeClientName $$
CREATE FUNCTION fnOfficeClientName(p_Client VARCHAR(10)) RETURNS VARCHAR(30) READS SQL DATA
    RETURN (SELECT LEFT(TRIM(CONCAT(COALESCE(Forename, ''), ' ', COALESCE(Surname, ''))), 30)
            FROM CLIENTS WHERE AccountNo = p_Client) $$

-- A nominal code from a setting, or the fallback when the setting is empty.
DROP FUNCTION IF EXISTS fnOfficeSettingCode $$
CREATE FUNCTION fnOfficeSettingCode(p_Key VARCHAR(50), p_Default VARCHAR(3)) RETURNS VARCHAR(3) READS SQL DATA
    RETURN COALESCE(NULLIF((SELECT LEFT(CurrentValue, 3) FROM SYSTEMSETTINGS WHERE SettingKey = p_Key), ''), p_Default) $$

-- VAT rate (percent) of a code, 0 when none.
DROP FUNCTION IF EXISTS fnOfficeVatRate $$
CREATE FUNCTION fnOfficeVatRate(p_VatCode VARCHAR(5)) RETURNS DOUBLE READS SQL DATA
    RETURN COALESCE((SELECT Rate FROM VATRATES WHERE Code = TRIM(p_VatCode)), 0) $$

DROP PROCEDURE IF EXISTS spOfficeNewTransaction $$
CREATE PROCEDURE spOfficeNewTransaction(IN p_TransTypeID INT, IN p_TransDate DATETIME, OUT p_TransID INT)
BEGIN
    INSERT INTO TRANSACTIONS (TransTypeID, TransDate) VALUES (p_TransTypeID, p_TransDate);
    SET p_TransID = LAST_INSERT_ID();
END $$

-- One double entry in TRANS: p_Amount debit on p_Dr, credit on p_Cr.
DROP PROCEDURE IF EXISTS spOfficePost $$
CREATE PROCEDURE spOfficePost(IN p_TransID INT, IN p_Date DATETIME, IN p_RefNo VARCHAR(20), IN p_Detail VARCHAR(50),
                              IN p_Dr VARCHAR(3), IN p_Cr VARCHAR(3), IN p_Amount DECIMAL(19,4))
BEGIN
    IF COALESCE(p_Amount, 0) <> 0 THEN
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
        VALUES (p_Date, LEFT(p_RefNo, 10), LEFT(p_Detail, 50), p_Amount, p_Cr, p_Dr, 'N', p_TransID),
               (p_Date, LEFT(p_RefNo, 10), LEFT(p_Detail, 50), -p_Amount, p_Dr, p_Cr, 'N', p_TransID);
    END IF;
END $$

-- Rewrites the nominal entries of a disbursement transaction: each paid row is outlays control
-- (or its analysis code) debited and its bank credited.
DROP PROCEDURE IF EXISTS spOfficeDisbNominal $$
CREATE PROCEDURE spOfficeDisbNominal(IN p_TransID INT)
BEGIN
    DECLARE v_Date DATETIME;
    SELECT TransDate INTO v_Date FROM TRANSACTIONS WHERE ID = p_TransID;
    DELETE FROM TRANS WHERE TransID = p_TransID AND Type = 'N';
    INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
    SELECT v_Date, LEFT(RefNo, 10), Detail1, Amount, LogCode, COALESCE(NULLIF(NomCode, ''), '730'), 'N', p_TransID
      FROM DISBURSEMENTS
     WHERE TransID = p_TransID AND COALESCE(Cancelled, 0) = 0 AND COALESCE(IsMemo, 0) = 0 AND COALESCE(LogCode, '') <> ''
    UNION ALL
    SELECT v_Date, LEFT(RefNo, 10), Detail1, -Amount, COALESCE(NULLIF(NomCode, ''), '730'), LogCode, 'N', p_TransID
      FROM DISBURSEMENTS
     WHERE TransID = p_TransID AND COALESCE(Cancelled, 0) = 0 AND COALESCE(IsMemo, 0) = 0 AND COALESCE(LogCode, '') <> '';
END $$

-- Rewrites the nominal entries of a linked disbursement: the supplier's invoice (outlays and VAT
-- debited, creditors credited) and, when paid, its payment (creditors debited, bank credited,
-- a discount received credited to DEFAULTPROFIT).
DROP PROCEDURE IF EXISTS spOfficeLinkedNominal $$
CREATE PROCEDURE spOfficeLinkedNominal(IN p_TransID INT)
BEGIN
    DECLARE v_Date DATETIME;
    SELECT TransDate INTO v_Date FROM TRANSACTIONS WHERE ID = p_TransID;
    DELETE FROM TRANS WHERE TransID = p_TransID AND Type = 'N';
    INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
    SELECT v_Date, LEFT(RefNo, 10), Detail1, Amount, '710', COALESCE(NULLIF(NomCode, ''), '730'), 'N', p_TransID
      FROM DISBURSEMENTS WHERE TransID = p_TransID AND COALESCE(Cancelled, 0) = 0
    UNION ALL
    SELECT v_Date, LEFT(RefNo, 10), Detail1, VatAmt, '710', '720', 'N', p_TransID
      FROM PURCHASES WHERE TransID = p_TransID AND Type = 'I' AND COALESCE(VatAmt, 0) <> 0
    UNION ALL
    SELECT v_Date, LEFT(RefNo, 10), Detail1, -TotAmt, '730', '710', 'N', p_TransID
      FROM PURCHASES WHERE TransID = p_TransID AND Type = 'I'
    UNION ALL
    SELECT v_Date, LEFT(RefNo, 10), Detail1, Amount + COALESCE(DiscAmount, 0), LogCode, '710', 'N', p_TransID
      FROM PURCHASES WHERE TransID = p_TransID AND Type = 'P'
    UNION ALL
    SELECT v_Date, LEFT(RefNo, 10), Detail1, -Amount, '710', LogCode, 'N', p_TransID
      FROM PURCHASES WHERE TransID = p_TransID AND Type = 'P'
    UNION ALL
    SELECT v_Date, LEFT(RefNo, 10), Detail1, -DiscAmount, '710', fnOfficeSettingCode('DEFAULTPROFIT', '950'), 'N', p_TransID
      FROM PURCHASES WHERE TransID = p_TransID AND Type = 'P' AND COALESCE(DiscAmount, 0) <> 0;
END $$

-- Rewrites the nominal entries of a bill: debtors debited with the total; fees (lines with no
-- disbursement) credited to the analysis code or its split, VAT to 720, billed disbursements to
-- outlays control.
DROP PROCEDURE IF EXISTS spOfficeBillNominal $$
CREATE PROCEDURE spOfficeBillNominal(IN p_Number INT)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Date DATETIME;
    DECLARE v_RefNo VARCHAR(10);
    DECLARE v_Detail VARCHAR(50);
    DECLARE v_Total DECIMAL(19,4);
    DECLARE v_Vat DECIMAL(19,4);
    DECLARE v_Fees DECIMAL(19,4);
    DECLARE v_Disbs DECIMAL(19,4);
    DECLARE v_IsSplit TINYINT;
    DECLARE v_Code VARCHAR(20);
    DECLARE v_CodeSplit LONGTEXT;
    DECLARE v_AmountSplit LONGTEXT;
    DECLARE i INT DEFAULT 1;

    SELECT TransID, Date, RefNo, Detail1, COALESCE(AnalysisIsSplit, 0), AnalysisCode, AnalysisCodeSplit, AnalysisAmountSplit
      INTO v_TransID, v_Date, v_RefNo, v_Detail, v_IsSplit, v_Code, v_CodeSplit, v_AmountSplit
      FROM DEBTORS WHERE Number = p_Number;
    SELECT COALESCE(SUM(TotalAmount), 0), COALESCE(SUM(VatAmount), 0),
           COALESCE(SUM(CASE WHEN COALESCE(DisbNo, 0) = 0 THEN Amount ELSE 0 END), 0),
           COALESCE(SUM(CASE WHEN COALESCE(DisbNo, 0) <> 0 THEN Amount ELSE 0 END), 0)
      INTO v_Total, v_Vat, v_Fees, v_Disbs
      FROM DEBTORSITEMS WHERE InvoiceNo = p_Number AND Proforma = 0;

    DELETE FROM TRANS WHERE TransID = v_TransID AND Type = 'N';
    IF v_IsSplit = 1 THEN
        WHILE i <= fnOfficeListCount(v_CodeSplit) DO
            CALL spOfficePost(v_TransID, v_Date, v_RefNo, v_Detail, '700', fnOfficeListItem(v_CodeSplit, i), fnOfficeListAmount(v_AmountSplit, i));
            SET i = i + 1;
        END WHILE;
    ELSE
        CALL spOfficePost(v_TransID, v_Date, v_RefNo, v_Detail, '700', COALESCE(NULLIF(v_Code, ''), fnOfficeSettingCode('DEFAULTFEES', '100')), v_Fees);
    END IF;
    CALL spOfficePost(v_TransID, v_Date, v_RefNo, v_Detail, '700', '720', v_Vat);
    CALL spOfficePost(v_TransID, v_Date, v_RefNo, v_Detail, '700', '730', v_Disbs);
END $$

-- Rewrites the nominal entries of cash received: cash debited, debtors credited; a discount
-- allowed (Type D row) debited to DEFAULTWRITEOFF.
DROP PROCEDURE IF EXISTS spOfficeReceiptNominal $$
CREATE PROCEDURE spOfficeReceiptNominal(IN p_TransID INT)
BEGIN
    DECLARE v_Date DATETIME;
    DECLARE v_RefNo VARCHAR(10);
    DECLARE v_Detail VARCHAR(50);
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Disc DECIMAL(19,4);
    DECLARE v_Cash VARCHAR(3);

    SELECT TransDate INTO v_Date FROM TRANSACTIONS WHERE ID = p_TransID;
    SELECT RefNo, Detail1, COALESCE(NULLIF(LogCode, ''), '770') INTO v_RefNo, v_Detail, v_Cash
      FROM DEBTORS WHERE TransID = p_TransID AND Type = 'R' ORDER BY Number LIMIT 1;
    SELECT COALESCE(SUM(CASE WHEN Type = 'R' THEN TotalAmount ELSE 0 END), 0),
           COALESCE(SUM(CASE WHEN Type = 'D' THEN TotalAmount ELSE 0 END), 0)
      INTO v_Amount, v_Disc
      FROM DEBTORS WHERE TransID = p_TransID AND COALESCE(Cancelled, 0) = 0;
    DELETE FROM TRANS WHERE TransID = p_TransID AND Type = 'N';
    CALL spOfficePost(p_TransID, v_Date, v_RefNo, v_Detail, v_Cash, '700', v_Amount);
    CALL spOfficePost(p_TransID, v_Date, v_RefNo, v_Detail, fnOfficeSettingCode('DEFAULTWRITEOFF', '410'), '700', v_Disc);
END $$

-- Writes off p_Amount of disbursement p_DisbNo to p_Account on p_Date (outlays control credited)
-- and marks it billed and written off.
DROP PROCEDURE IF EXISTS spOfficeDisbWriteoff $$
CREATE PROCEDURE spOfficeDisbWriteoff(IN p_DisbNo INT, IN p_Account VARCHAR(3), IN p_Date DATETIME, IN p_Amount DECIMAL(19,4))
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_RefNo VARCHAR(20);
    DECLARE v_Nom VARCHAR(3);
    SELECT RefNo, COALESCE(NULLIF(NomCode, ''), '730') INTO v_RefNo, v_Nom FROM DISBURSEMENTS WHERE Number = p_DisbNo;
    CALL spOfficeNewTransaction(1, p_Date, v_TransID);
    CALL spOfficePost(v_TransID, p_Date, v_RefNo, CONCAT('Write off disbursement ', p_DisbNo), p_Account, v_Nom, p_Amount);
    UPDATE DISBURSEMENTS SET Billed = 1, WrittenOff = 1, WriteOffTransID = v_TransID WHERE Number = p_DisbNo;
END $$

-- Inserts the lines of a bill from the ";"-lists (dates come from the disbursement or the bill).
DROP PROCEDURE IF EXISTS spOfficeBillItems $$
CREATE PROCEDURE spOfficeBillItems(
    IN p_InvoiceNo INT, IN p_Proforma TINYINT, IN p_TransDate DATETIME, IN p_DetailSplit LONGTEXT, IN p_TypeSplit LONGTEXT,
    IN p_AmountSplit LONGTEXT, IN p_VatSplit LONGTEXT, IN p_VatAmountSplit LONGTEXT, IN p_TotalAmountSplit LONGTEXT,
    IN p_DisbNoSplit LONGTEXT)
BEGIN
    DECLARE i INT DEFAULT 1;
    DECLARE v_DisbNo INT;
    WHILE i <= fnOfficeListCount(p_AmountSplit) DO
        SET v_DisbNo = CAST(COALESCE(NULLIF(fnOfficeListItem(p_DisbNoSplit, i), ''), '0') AS SIGNED);
        INSERT INTO DEBTORSITEMS (InvoiceNo, Proforma, LineNo, Date, Detail, Type, Amount, Vat, VatAmount, TotalAmount, DisbNo)
        VALUES (p_InvoiceNo, p_Proforma, i,
                COALESCE((SELECT Date FROM DISBURSEMENTS WHERE Number = v_DisbNo AND v_DisbNo > 0), p_TransDate),
                fnOfficeListItem(p_DetailSplit, i), NULLIF(fnOfficeListItem(p_TypeSplit, i), ''),
                fnOfficeListAmount(p_AmountSplit, i), NULLIF(fnOfficeListItem(p_VatSplit, i), ''),
                fnOfficeListAmount(p_VatAmountSplit, i), fnOfficeListAmount(p_TotalAmountSplit, i),
                NULLIF(v_DisbNo, 0));
        SET i = i + 1;
    END WHILE;
END $$

-- Checks the lines of a bill before it is saved: the lists are parallel, the net amounts add up
-- to p_Amount, a fee analysis split adds up to the fees, and each disbursement is an unbilled
-- one of this matter not billed for more than its unbilled part (p_Excluding: a bill being
-- edited, whose own lines are counted as unbilled). p_OK = 1 when all hold.
DROP PROCEDURE IF EXISTS spOfficeCheckBill $$
CREATE PROCEDURE spOfficeCheckBill(
    IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_Amount DECIMAL(19,4), IN p_AnalysisIsSplit TINYINT,
    IN p_AnalysisAmountSplit LONGTEXT, IN p_AmountSplit LONGTEXT, IN p_DisbNoSplit LONGTEXT, IN p_Excluding INT,
    IN p_CheckDisbs TINYINT, OUT p_OK TINYINT)
BEGIN
    DECLARE i INT DEFAULT 1;
    DECLARE v_DisbNo INT;
    DECLARE v_Amt DECIMAL(19,4);
    DECLARE v_Fees DECIMAL(19,4) DEFAULT 0;
    DECLARE v_Free DECIMAL(19,4);

    SET p_OK = fnOfficeMatterOK(p_Client, p_Matter) AND fnOfficeListCount(p_AmountSplit) > 0
               AND fnOfficeListCount(p_DisbNoSplit) = fnOfficeListCount(p_AmountSplit)
               AND ABS(fnOfficeListSum(p_AmountSplit) - COALESCE(p_Amount, 0)) < 0.01
               AND COALESCE(p_Amount, 0) <> 0;
    WHILE p_OK = 1 AND i <= fnOfficeListCount(p_AmountSplit) DO
        SET v_DisbNo = CAST(COALESCE(NULLIF(fnOfficeListItem(p_DisbNoSplit, i), ''), '0') AS SIGNED);
        SET v_Amt = fnOfficeListAmount(p_AmountSplit, i);
        IF v_DisbNo = 0 THEN
            SET v_Fees = v_Fees + v_Amt;
        ELSEIF p_CheckDisbs = 1 THEN
            SET v_Free = NULL;
            -- What is left of a disbursement whose rest was written off is only what this bill had.
            SELECT IF(COALESCE(d.WrittenOff, 0) = 1, 0, d.Amount - COALESCE(d.Allocated, 0))
                   + COALESCE((SELECT SUM(x.Amount) FROM DEBTORSITEMS x WHERE x.InvoiceNo = p_Excluding AND x.Proforma = 0 AND x.DisbNo = d.Number), 0)
              INTO v_Free
              FROM DISBURSEMENTS d
             WHERE d.Number = v_DisbNo AND d.AccNo = p_Client AND d.MatterNo = p_Matter AND COALESCE(d.Cancelled, 0) = 0
               AND ((COALESCE(d.Billed, 0) = 0 AND COALESCE(d.WrittenOff, 0) = 0)
                    OR EXISTS (SELECT 1 FROM DEBTORSITEMS x WHERE x.InvoiceNo = p_Excluding AND x.Proforma = 0 AND x.DisbNo = d.Number));
            IF v_Free IS NULL OR v_Amt < 0 OR v_Amt > v_Free + 0.005 THEN
                SET p_OK = 0;
            END IF;
        END IF;
        SET i = i + 1;
    END WHILE;
    IF p_OK = 1 AND p_AnalysisIsSplit = 1 AND ABS(fnOfficeListSum(p_AnalysisAmountSplit) - v_Fees) >= 0.01 THEN
        SET p_OK = 0;
    END IF;
END $$

-- Marks the disbursements billed by the lines of bill p_InvoiceNo (Allocated = billed so far,
-- Billed once billed in full) and writes off the rest where the ";"-lists ask for it.
DROP PROCEDURE IF EXISTS spOfficeBillDisbs $$
CREATE PROCEDURE spOfficeBillDisbs(IN p_InvoiceNo INT, IN p_Date DATETIME, IN p_DisbNoSplit LONGTEXT,
                                   IN p_DisbWOSplit LONGTEXT, IN p_DisbWOAccSplit LONGTEXT)
BEGIN
    DECLARE i INT DEFAULT 1;
    DECLARE v_DisbNo INT;
    DECLARE v_Rest DECIMAL(19,4);
    DECLARE v_Acc VARCHAR(3);

    UPDATE DISBURSEMENTS d
       JOIN (SELECT DisbNo, SUM(Amount) AS Amt FROM DEBTORSITEMS WHERE InvoiceNo = p_InvoiceNo AND Proforma = 0 AND DisbNo IS NOT NULL GROUP BY DisbNo) x
         ON x.DisbNo = d.Number
       SET d.Allocated = COALESCE(d.Allocated, 0) + x.Amt, d.Invoice = CAST(p_InvoiceNo AS CHAR);
    UPDATE DISBURSEMENTS d
       JOIN (SELECT DISTINCT DisbNo FROM DEBTORSITEMS WHERE InvoiceNo = p_InvoiceNo AND Proforma = 0 AND DisbNo IS NOT NULL) x
         ON x.DisbNo = d.Number
       SET d.Billed = IF(d.Allocated >= d.Amount - 0.005 OR COALESCE(d.WrittenOff, 0) = 1, 1, 0);
    WHILE i <= fnOfficeListCount(p_DisbNoSplit) DO
        SET v_DisbNo = CAST(COALESCE(NULLIF(fnOfficeListItem(p_DisbNoSplit, i), ''), '0') AS SIGNED);
        IF v_DisbNo > 0 AND fnOfficeListItem(p_DisbWOSplit, i) = '1' THEN
            SELECT Amount - COALESCE(Allocated, 0) INTO v_Rest FROM DISBURSEMENTS WHERE Number = v_DisbNo;
            SET v_Acc = COALESCE(NULLIF(LEFT(fnOfficeListItem(p_DisbWOAccSplit, i), 3), ''), fnOfficeSettingCode('DEFAULTWRITEOFF', '410'));
            IF v_Rest > 0 THEN
                CALL spOfficeDisbWriteoff(v_DisbNo, v_Acc, p_Date, v_Rest);
            END IF;
        END IF;
        SET i = i + 1;
    END WHILE;
END $$

-- Undoes spOfficeBillDisbs for the lines of bill p_InvoiceNo (before the bill is edited).
DROP PROCEDURE IF EXISTS spOfficeUnbillDisbs $$
CREATE PROCEDURE spOfficeUnbillDisbs(IN p_InvoiceNo INT)
BEGIN
    UPDATE DISBURSEMENTS d
       JOIN (SELECT DisbNo, SUM(Amount) AS Amt FROM DEBTORSITEMS WHERE InvoiceNo = p_InvoiceNo AND Proforma = 0 AND DisbNo IS NOT NULL GROUP BY DisbNo) x
         ON x.DisbNo = d.Number
       SET d.Allocated = COALESCE(d.Allocated, 0) - x.Amt;
    UPDATE DISBURSEMENTS d
       JOIN (SELECT DISTINCT DisbNo FROM DEBTORSITEMS WHERE InvoiceNo = p_InvoiceNo AND Proforma = 0 AND DisbNo IS NOT NULL) x
         ON x.DisbNo = d.Number
       SET d.Billed = COALESCE(d.WrittenOff, 0), d.Invoice = IF(d.Allocated > 0, d.Invoice, NULL);
END $$

-- -----------------------------------------------------------------------------------------
-- Disbursements
-- -----------------------------------------------------------------------------------------

-- One disbursement on one matter, paid from the bank (or a memo). Returns the new number.
DROP PROCEDURE IF EXISTS spDisbursementAdd $$
CREATE PROCEDURE spDisbursementAdd(
    IN p_IsMemo TINYINT, IN p_TransDate DATETIME, IN p_BankCode VARCHAR(10), IN p_RefNo VARCHAR(20),
    IN p_Amount DECIMAL(19,4), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_3rdParty VARCHAR(10),
    IN p_IncludeInReturn TINYINT, IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50),
    IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50), IN p_DisbType VARCHAR(1), IN p_OutlayAnal VARCHAR(3),
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE, IN p_VatCode VARCHAR(1))
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Bank VARCHAR(3);
    SET v_Bank = IF(COALESCE(p_IsMemo, 0) = 1, NULL, NULLIF(LEFT(p_BankCode, 3), ''));
    IF fnOfficeMatterOK(p_Client, p_Matter) AND COALESCE(p_Amount, 0) <> 0
       AND (COALESCE(p_IsMemo, 0) = 1 OR v_Bank IS NOT NULL) THEN
        CALL spOfficeNewTransaction(1, p_TransDate, v_TransID);
        INSERT INTO DISBURSEMENTS (RefNo, Date, AccNo, MatterNo, Name, SuppCode, NomCode, LogCode, Outlay, Vat,
                                   Amount, VatAmount, TotalAmount, Detail1, Detail2, Detail3, Detail4, Detail5,
                                   Billed, Type, ForeignCurr, ForeignAmt, TransID, BankCode, IncludeInReturn, IsMemo, Linked)
        VALUES (p_RefNo, p_TransDate, p_Client, p_Matter, fnOfficeClientName(p_Client), NULLIF(p_3rdParty, ''), '730', v_Bank,
                NULLIF(p_OutlayAnal, ''), IF(p_DisbType = 'E', NULLIF(p_VatCode, ''), NULL), p_Amount, 0, p_Amount,
                p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 0, p_DisbType, NULLIF(p_ForeignCurr, ''),
                p_ForeignAmt, v_TransID, v_Bank, COALESCE(p_IncludeInReturn, 0), COALESCE(p_IsMemo, 0), 0);
        SELECT LAST_INSERT_ID() INTO @office_Number;
        CALL spOfficeDisbNominal(v_TransID);
        SELECT @office_Number AS Number;
    END IF;
END $$

-- One disbursement split across matters (parallel ";"-lists that must add up to the amount):
-- one row per matter under one transaction. Returns the first new number.
DROP PROCEDURE IF EXISTS spDisbursementMultAdd $$
CREATE PROCEDURE spDisbursementMultAdd(
    IN p_IsMemo TINYINT, IN p_TransDate DATETIME, IN p_BankCode VARCHAR(10), IN p_RefNo VARCHAR(20),
    IN p_Amount DECIMAL(19,4), IN p_ClientSplit LONGTEXT, IN p_MatterSplit LONGTEXT, IN p_AmountSplit LONGTEXT,
    IN p_3rdParty VARCHAR(10), IN p_IncludeInReturn TINYINT, IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50),
    IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50), IN p_DisbType VARCHAR(1),
    IN p_OutlayAnal VARCHAR(3), IN p_VatCode VARCHAR(1))
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Bank VARCHAR(3);
    DECLARE v_Count INT;
    DECLARE v_OK INT DEFAULT 1;
    DECLARE v_First INT DEFAULT NULL;
    DECLARE i INT DEFAULT 1;

    SET v_Bank = IF(COALESCE(p_IsMemo, 0) = 1, NULL, NULLIF(LEFT(p_BankCode, 3), ''));
    SET v_Count = fnOfficeListCount(p_AmountSplit);
    IF v_Count = 0 OR fnOfficeListCount(p_ClientSplit) <> v_Count OR fnOfficeListCount(p_MatterSplit) <> v_Count
       OR ABS(fnOfficeListSum(p_AmountSplit) - COALESCE(p_Amount, 0)) >= 0.01 OR COALESCE(p_Amount, 0) = 0
       OR (COALESCE(p_IsMemo, 0) = 0 AND v_Bank IS NULL) THEN
        SET v_OK = 0;
    END IF;
    WHILE v_OK = 1 AND i <= v_Count DO
        IF NOT fnOfficeMatterOK(fnOfficeListItem(p_ClientSplit, i), fnOfficeListItem(p_MatterSplit, i)) THEN
            SET v_OK = 0;
        END IF;
        SET i = i + 1;
    END WHILE;

    IF v_OK = 1 THEN
        CALL spOfficeNewTransaction(1, p_TransDate, v_TransID);
        SET i = 1;
        WHILE i <= v_Count DO
            IF fnOfficeListAmount(p_AmountSplit, i) <> 0 THEN
                INSERT INTO DISBURSEMENTS (RefNo, Date, AccNo, MatterNo, Name, SuppCode, NomCode, LogCode, Outlay, Vat,
                                           Amount, VatAmount, TotalAmount, Detail1, Detail2, Detail3, Detail4, Detail5,
                                           Billed, Type, TransID, BankCode, IncludeInReturn, IsMemo, Linked)
                VALUES (p_RefNo, p_TransDate, fnOfficeListItem(p_ClientSplit, i), fnOfficeListItem(p_MatterSplit, i),
                        fnOfficeClientName(fnOfficeListItem(p_ClientSplit, i)), NULLIF(p_3rdParty, ''), '730', v_Bank,
                        NULLIF(p_OutlayAnal, ''), IF(p_DisbType = 'E', NULLIF(p_VatCode, ''), NULL),
                        fnOfficeListAmount(p_AmountSplit, i), 0, fnOfficeListAmount(p_AmountSplit, i),
                        p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 0, p_DisbType, v_TransID, v_Bank,
                        COALESCE(p_IncludeInReturn, 0), COALESCE(p_IsMemo, 0), 0);
                IF v_First IS NULL THEN SET v_First = LAST_INSERT_ID(); END IF;
            END IF;
            SET i = i + 1;
        END WHILE;
        CALL spOfficeDisbNominal(v_TransID);
        SELECT v_First AS Number;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spDisbursementLoad $$
CREATE PROCEDURE spDisbursementLoad(IN p_TransNo INT)
BEGIN
    SELECT Date, NomCode, LogCode, RefNo, Amount, SuppCode, IncludeInReturn, Type, Outlay, AccNo, MatterNo,
           Detail1, Detail2, Detail3, Detail4, Detail5
    FROM DISBURSEMENTS WHERE Number = p_TransNo;
END $$

-- 1 while the disbursement may be edited, cancelled, transferred or written off: not billed (in
-- part or full), cancelled, written off, nor a linked disbursement (edited with its invoice).
DROP PROCEDURE IF EXISTS spValidateDisbursementEdit $$
CREATE PROCEDURE spValidateDisbursementEdit(IN p_TransNo INT)
BEGIN
    SELECT fnBit(COALESCE(Billed, 0) = 0 AND COALESCE(Allocated, 0) = 0 AND COALESCE(Cancelled, 0) = 0
                 AND COALESCE(WrittenOff, 0) = 0 AND COALESCE(Linked, 0) = 0) AS CanEdit
    FROM DISBURSEMENTS WHERE Number = p_TransNo;
END $$

-- Changes the fields given (NULL = unchanged) of a disbursement that may still be edited.
DROP PROCEDURE IF EXISTS spDisbursementEdit $$
CREATE PROCEDURE spDisbursementEdit(
    IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_RefNoNew VARCHAR(20), IN p_3rdPartyNew VARCHAR(10),
    IN p_IncludeInReturnNew TINYINT, IN p_OutlayAnalNew VARCHAR(3), IN p_BankCodeNew VARCHAR(10),
    IN p_TransDateNew DATETIME, IN p_TypeNew VARCHAR(1), IN p_Detail1New VARCHAR(50), IN p_Detail2New VARCHAR(50),
    IN p_Detail3New VARCHAR(50), IN p_Detail4New VARCHAR(50), IN p_Detail5New VARCHAR(50))
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Memo TINYINT;
    SELECT TransID, COALESCE(IsMemo, 0) INTO v_TransID, v_Memo FROM DISBURSEMENTS
     WHERE Number = p_TransNo AND COALESCE(Billed, 0) = 0 AND COALESCE(Allocated, 0) = 0 AND COALESCE(Cancelled, 0) = 0
       AND COALESCE(WrittenOff, 0) = 0 AND COALESCE(Linked, 0) = 0;
    IF v_TransID IS NOT NULL AND COALESCE(p_AmountNew, 1) <> 0 AND (p_TypeNew IS NULL OR p_TypeNew IN ('O', 'E')) THEN
        UPDATE DISBURSEMENTS SET
            Amount = COALESCE(p_AmountNew, Amount),
            TotalAmount = COALESCE(p_AmountNew, Amount) + COALESCE(VatAmount, 0),
            RefNo = COALESCE(p_RefNoNew, RefNo),
            SuppCode = COALESCE(p_3rdPartyNew, SuppCode),
            IncludeInReturn = COALESCE(p_IncludeInReturnNew, IncludeInReturn),
            Outlay = COALESCE(p_OutlayAnalNew, Outlay),
            LogCode = IF(v_Memo = 1, LogCode, COALESCE(NULLIF(LEFT(p_BankCodeNew, 3), ''), LogCode)),
            BankCode = IF(v_Memo = 1, BankCode, COALESCE(NULLIF(LEFT(p_BankCodeNew, 3), ''), BankCode)),
            Date = COALESCE(p_TransDateNew, Date),
            Type = COALESCE(p_TypeNew, Type),
            Detail1 = COALESCE(p_Detail1New, Detail1),
            Detail2 = COALESCE(p_Detail2New, Detail2),
            Detail3 = COALESCE(p_Detail3New, Detail3),
            Detail4 = COALESCE(p_Detail4New, Detail4),
            Detail5 = COALESCE(p_Detail5New, Detail5)
        WHERE Number = p_TransNo;
        IF p_TransDateNew IS NOT NULL THEN
            UPDATE TRANSACTIONS SET TransDate = p_TransDateNew WHERE ID = v_TransID;
        END IF;
        CALL spOfficeDisbNominal(v_TransID);
        SELECT p_TransNo AS Number;
    END IF;
END $$

-- Cancels a disbursement that may still be edited; its bank payment is reversed in the nominal
-- ledger.
DROP PROCEDURE IF EXISTS spDisbursementCancel $$
CREATE PROCEDURE spDisbursementCancel(IN p_DisbNo INT)
BEGIN
    DECLARE v_TransID INT;
    SELECT TransID INTO v_TransID FROM DISBURSEMENTS
     WHERE Number = p_DisbNo AND COALESCE(Billed, 0) = 0 AND COALESCE(Allocated, 0) = 0 AND COALESCE(Cancelled, 0) = 0
       AND COALESCE(WrittenOff, 0) = 0 AND COALESCE(Linked, 0) = 0;
    IF v_TransID IS NOT NULL THEN
        UPDATE DISBURSEMENTS SET Cancelled = 1 WHERE Number = p_DisbNo;
        IF NOT EXISTS (SELECT 1 FROM DISBURSEMENTS WHERE TransID = v_TransID AND COALESCE(Cancelled, 0) = 0) THEN
            UPDATE TRANSACTIONS SET Cancelled = 1 WHERE ID = v_TransID;
        END IF;
        -- The cancelled payment is reversed in the nominal ledger on the day it is cancelled.
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
        SELECT CURDATE(), LEFT(RefNo, 10), CONCAT('Cancelled disbursement ', Number), -Amount, LogCode,
               COALESCE(NULLIF(NomCode, ''), '730'), 'N', TransID
          FROM DISBURSEMENTS WHERE Number = p_DisbNo AND COALESCE(IsMemo, 0) = 0 AND COALESCE(LogCode, '') <> ''
        UNION ALL
        SELECT CURDATE(), LEFT(RefNo, 10), CONCAT('Cancelled disbursement ', Number), Amount,
               COALESCE(NULLIF(NomCode, ''), '730'), LogCode, 'N', TransID
          FROM DISBURSEMENTS WHERE Number = p_DisbNo AND COALESCE(IsMemo, 0) = 0 AND COALESCE(LogCode, '') <> '';
        SELECT p_DisbNo AS Number;
    END IF;
END $$

-- Moves p_TransferAmount (up to the whole amount) of a disbursement to another matter: the
-- original is reduced and a row with the transfer date and details is added to the new matter.
-- Returns the new row's number.
DROP PROCEDURE IF EXISTS spDisbursementTransfer $$
CREATE PROCEDURE spDisbursementTransfer(
    IN p_DisbNo INT, IN p_FromClient VARCHAR(10), IN p_FromMatter VARCHAR(10), IN p_ToClient VARCHAR(10),
    IN p_ToMatter VARCHAR(10), IN p_TransferDate DATETIME, IN p_TransferAmount DECIMAL(19,4),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50),
    IN p_Detail5 VARCHAR(50))
BEGIN
    DECLARE v_Amount DECIMAL(19,4);
    SELECT Amount INTO v_Amount FROM DISBURSEMENTS
     WHERE Number = p_DisbNo AND AccNo = p_FromClient AND MatterNo = p_FromMatter
       AND COALESCE(Billed, 0) = 0 AND COALESCE(Allocated, 0) = 0 AND COALESCE(Cancelled, 0) = 0
       AND COALESCE(WrittenOff, 0) = 0 AND COALESCE(Linked, 0) = 0;
    IF v_Amount IS NOT NULL AND fnOfficeMatterOK(p_ToClient, p_ToMatter)
       AND NOT (p_ToClient = p_FromClient AND p_ToMatter = p_FromMatter)
       AND COALESCE(p_TransferAmount, 0) > 0 AND p_TransferAmount <= v_Amount + 0.005 THEN
        INSERT INTO DISBURSEMENTS (RefNo, Date, AccNo, MatterNo, Name, SuppCode, NomCode, LogCode, Outlay, Vat,
                                   Amount, VatAmount, TotalAmount, Detail1, Detail2, Detail3, Detail4, Detail5,
                                   Billed, Type, ChequeNo, TransID, BankCode, IncludeInReturn, IsMemo, Linked)
        SELECT RefNo, p_TransferDate, p_ToClient, p_ToMatter, fnOfficeClientName(p_ToClient), SuppCode, NomCode, LogCode,
               Outlay, Vat, p_TransferAmount, 0, p_TransferAmount, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5,
               0, Type, ChequeNo, TransID, BankCode, IncludeInReturn, IsMemo, 0
          FROM DISBURSEMENTS WHERE Number = p_DisbNo;
        SELECT LAST_INSERT_ID() INTO @office_Number;
        UPDATE DISBURSEMENTS SET Amount = Amount - p_TransferAmount, TotalAmount = TotalAmount - p_TransferAmount
         WHERE Number = p_DisbNo;
        SELECT @office_Number AS Number;
    END IF;
END $$

-- Writes a disbursement that may still be edited off to a nominal account.
DROP PROCEDURE IF EXISTS spDisbursementWriteoff $$
CREATE PROCEDURE spDisbursementWriteoff(IN p_DisbNo INT, IN p_WriteoffNominalCode VARCHAR(3), IN p_WriteoffDate DATETIME)
BEGIN
    DECLARE v_Amount DECIMAL(19,4);
    SELECT Amount INTO v_Amount FROM DISBURSEMENTS
     WHERE Number = p_DisbNo AND COALESCE(Billed, 0) = 0 AND COALESCE(Allocated, 0) = 0 AND COALESCE(Cancelled, 0) = 0
       AND COALESCE(WrittenOff, 0) = 0 AND COALESCE(Linked, 0) = 0;
    IF v_Amount IS NOT NULL AND v_Amount <> 0 AND EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_WriteoffNominalCode) THEN
        CALL spOfficeDisbWriteoff(p_DisbNo, p_WriteoffNominalCode, COALESCE(p_WriteoffDate, NOW()), v_Amount);
        SELECT p_DisbNo AS Number;
    END IF;
END $$

-- Client and matter of a disbursement.
DROP PROCEDURE IF EXISTS spGetDisbClientMatter $$
CREATE PROCEDURE spGetDisbClientMatter(IN p_TransNo INT)
BEGIN
    SELECT AccNo, MatterNo FROM DISBURSEMENTS WHERE Number = p_TransNo;
END $$

-- -----------------------------------------------------------------------------------------
-- Linked disbursements: a supplier's invoice (PURCHASES Type I, paid at once with a payment
-- Type P when p_InvoicePaid) charged to matters (DISBURSEMENTS Linked = 1), one transaction.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spOfficeLinkedInvoice $$
CREATE PROCEDURE spOfficeLinkedInvoice(
    IN p_TransID INT, IN p_InvoicePaid TINYINT, IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Amount DECIMAL(19,4),
    IN p_VatCode VARCHAR(1), IN p_SuppCode VARCHAR(10), IN p_IncludeInReturn TINYINT, IN p_Detail1 VARCHAR(50),
    IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50),
    IN p_AnalysisCode VARCHAR(20), IN p_DiscountAmount DECIMAL(19,4), IN p_BankCode VARCHAR(10),
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_Vat DECIMAL(19,4);
    DECLARE v_Invoice INT;
    DECLARE v_Payment INT;
    SET v_Vat = ROUND(p_Amount * fnOfficeVatRate(p_VatCode) / 100, 2);
    INSERT INTO PURCHASES (RefNo, Date, SuppCode, NomCode, LogCode, Amount, Vat, VatAmt, TotAmt, Detail1, Detail2,
                           Detail3, Detail4, Detail5, Type, Paid, Allocate, ForeignCurr, ForeignAmt, TransID, BankCode,
                           IncludeInReturn, DiscAmount, AnalysisCode)
    VALUES (LEFT(p_RefNo, 10), p_TransDate, p_SuppCode, IF(COALESCE(p_InvoicePaid, 0) = 1, LEFT(p_BankCode, 3), NULL),
            COALESCE(NULLIF(LEFT(p_AnalysisCode, 3), ''), '730'), p_Amount, NULLIF(p_VatCode, ''), v_Vat, p_Amount + v_Vat,
            p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 'I', 0, 0, NULLIF(p_ForeignCurr, ''), p_ForeignAmt,
            p_TransID, NULL, COALESCE(p_IncludeInReturn, 0), COALESCE(p_DiscountAmount, 0), NULLIF(p_AnalysisCode, ''));
    SET v_Invoice = LAST_INSERT_ID();
    IF COALESCE(p_InvoicePaid, 0) = 1 THEN
        INSERT INTO PURCHASES (RefNo, Date, SuppCode, NomCode, LogCode, Amount, TotAmt, Detail1, Type, Paid, Allocate,
                               TransID, BankCode, DiscAmount)
        VALUES (LEFT(p_RefNo, 10), p_TransDate, p_SuppCode, NULL, LEFT(p_BankCode, 3),
                p_Amount + v_Vat - COALESCE(p_DiscountAmount, 0), p_Amount + v_Vat - COALESCE(p_DiscountAmount, 0),
                p_Detail1, 'P', 1, p_Amount + v_Vat - COALESCE(p_DiscountAmount, 0), p_TransID, LEFT(p_BankCode, 3),
                COALESCE(p_DiscountAmount, 0));
        SET v_Payment = LAST_INSERT_ID();
        INSERT INTO PURCHASEALLOCATIONS (PaymentNo, InvoiceNo, Amount, Date) VALUES (v_Payment, v_Invoice, p_Amount + v_Vat, p_TransDate);
        UPDATE PURCHASES SET Paid = 1, Allocate = TotAmt WHERE Number = v_Invoice;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spLinkedDisbursementAdd $$
CREATE PROCEDURE spLinkedDisbursementAdd(
    IN p_InvoicePaid TINYINT, IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Amount DECIMAL(19,4),
    IN p_VatCode VARCHAR(1), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_SuppCode VARCHAR(10),
    IN p_IncludeInReturn TINYINT, IN p_OutlayAnal VARCHAR(3), IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50),
    IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50), IN p_DisbType VARCHAR(1),
    IN p_AnalysisCode VARCHAR(20), IN p_DiscountAmount DECIMAL(19,4), IN p_BankCode VARCHAR(10),
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Bank VARCHAR(3);
    SET v_Bank = IF(COALESCE(p_InvoicePaid, 0) = 1, NULLIF(LEFT(p_BankCode, 3), ''), NULL);
    IF fnOfficeMatterOK(p_Client, p_Matter) AND COALESCE(p_Amount, 0) <> 0
       AND EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_SuppCode)
       AND (COALESCE(p_InvoicePaid, 0) = 0 OR v_Bank IS NOT NULL) THEN
        CALL spOfficeNewTransaction(2, p_TransDate, v_TransID);
        CALL spOfficeLinkedInvoice(v_TransID, p_InvoicePaid, p_TransDate, p_RefNo, p_Amount, p_VatCode, p_SuppCode,
                                   p_IncludeInReturn, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5,
                                   p_AnalysisCode, p_DiscountAmount, v_Bank, p_ForeignCurr, p_ForeignAmt);
        INSERT INTO DISBURSEMENTS (RefNo, Date, AccNo, MatterNo, Name, SuppCode, NomCode, LogCode, Outlay, Vat,
                                   Amount, VatAmount, TotalAmount, Detail1, Detail2, Detail3, Detail4, Detail5,
                                   Billed, Type, ForeignCurr, ForeignAmt, TransID, BankCode, IncludeInReturn, IsMemo, Linked)
        VALUES (p_RefNo, p_TransDate, p_Client, p_Matter, fnOfficeClientName(p_Client), p_SuppCode,
                COALESCE(NULLIF(LEFT(p_AnalysisCode, 3), ''), '730'), v_Bank, NULLIF(p_OutlayAnal, ''), NULLIF(p_VatCode, ''),
                p_Amount, ROUND(p_Amount * fnOfficeVatRate(p_VatCode) / 100, 2),
                p_Amount + ROUND(p_Amount * fnOfficeVatRate(p_VatCode) / 100, 2),
                p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 0, COALESCE(NULLIF(p_DisbType, ''), 'O'),
                NULLIF(p_ForeignCurr, ''), p_ForeignAmt, v_TransID, v_Bank, COALESCE(p_IncludeInReturn, 0), 0, 1);
        SELECT LAST_INSERT_ID() INTO @office_Number;
        CALL spOfficeLinkedNominal(v_TransID);
        SELECT @office_Number AS Number;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spLinkedDisbursementMultAdd $$
CREATE PROCEDURE spLinkedDisbursementMultAdd(
    IN p_InvoicePaid TINYINT, IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Amount DECIMAL(19,4),
    IN p_BankCode VARCHAR(10), IN p_VatCode VARCHAR(1), IN p_AnalysisCode VARCHAR(20), IN p_ClientSplit LONGTEXT,
    IN p_MatterSplit LONGTEXT, IN p_AmountSplit LONGTEXT, IN p_SuppCode VARCHAR(10), IN p_IncludeInReturn TINYINT,
    IN p_OutlayAnal VARCHAR(3), IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50),
    IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50), IN p_DisbType VARCHAR(1), IN p_DiscountAmount DECIMAL(19,4))
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Bank VARCHAR(3);
    DECLARE v_Count INT;
    DECLARE v_OK INT DEFAULT 1;
    DECLARE v_First INT DEFAULT NULL;
    DECLARE v_Amt DECIMAL(19,4);
    DECLARE i INT DEFAULT 1;

    SET v_Bank = IF(COALESCE(p_InvoicePaid, 0) = 1, NULLIF(LEFT(p_BankCode, 3), ''), NULL);
    SET v_Count = fnOfficeListCount(p_AmountSplit);
    IF v_Count = 0 OR fnOfficeListCount(p_ClientSplit) <> v_Count OR fnOfficeListCount(p_MatterSplit) <> v_Count
       OR ABS(fnOfficeListSum(p_AmountSplit) - COALESCE(p_Amount, 0)) >= 0.01 OR COALESCE(p_Amount, 0) = 0
       OR NOT EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_SuppCode)
       OR (COALESCE(p_InvoicePaid, 0) = 1 AND v_Bank IS NULL) THEN
        SET v_OK = 0;
    END IF;
    WHILE v_OK = 1 AND i <= v_Count DO
        IF NOT fnOfficeMatterOK(fnOfficeListItem(p_ClientSplit, i), fnOfficeListItem(p_MatterSplit, i)) THEN
            SET v_OK = 0;
        END IF;
        SET i = i + 1;
    END WHILE;

    IF v_OK = 1 THEN
        CALL spOfficeNewTransaction(2, p_TransDate, v_TransID);
        CALL spOfficeLinkedInvoice(v_TransID, p_InvoicePaid, p_TransDate, p_RefNo, p_Amount, p_VatCode, p_SuppCode,
                                   p_IncludeInReturn, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5,
                                   p_AnalysisCode, p_DiscountAmount, v_Bank, NULL, NULL);
        SET i = 1;
        WHILE i <= v_Count DO
            SET v_Amt = fnOfficeListAmount(p_AmountSplit, i);
            IF v_Amt <> 0 THEN
                INSERT INTO DISBURSEMENTS (RefNo, Date, AccNo, MatterNo, Name, SuppCode, NomCode, LogCode, Outlay, Vat,
                                           Amount, VatAmount, TotalAmount, Detail1, Detail2, Detail3, Detail4, Detail5,
                                           Billed, Type, TransID, BankCode, IncludeInReturn, IsMemo, Linked)
                VALUES (p_RefNo, p_TransDate, fnOfficeListItem(p_ClientSplit, i), fnOfficeListItem(p_MatterSplit, i),
                        fnOfficeClientName(fnOfficeListItem(p_ClientSplit, i)), p_SuppCode,
                        COALESCE(NULLIF(LEFT(p_AnalysisCode, 3), ''), '730'), v_Bank, NULLIF(p_OutlayAnal, ''),
                        NULLIF(p_VatCode, ''), v_Amt, ROUND(v_Amt * fnOfficeVatRate(p_VatCode) / 100, 2),
                        v_Amt + ROUND(v_Amt * fnOfficeVatRate(p_VatCode) / 100, 2),
                        p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 0, COALESCE(NULLIF(p_DisbType, ''), 'O'),
                        v_TransID, v_Bank, COALESCE(p_IncludeInReturn, 0), 0, 1);
                IF v_First IS NULL THEN SET v_First = LAST_INSERT_ID(); END IF;
            END IF;
            SET i = i + 1;
        END WHILE;
        CALL spOfficeLinkedNominal(v_TransID);
        SELECT v_First AS Number;
    END IF;
END $$

-- 1 while the linked disbursement may be edited: not billed, cancelled or written off, its
-- invoice on one matter only and not paid.
DROP PROCEDURE IF EXISTS spValidateLinkedDisbursementEdit $$
CREATE PROCEDURE spValidateLinkedDisbursementEdit(IN p_TransNo INT)
BEGIN
    SELECT fnBit(COALESCE(d.Billed, 0) = 0 AND COALESCE(d.Allocated, 0) = 0 AND COALESCE(d.Cancelled, 0) = 0
                 AND COALESCE(d.WrittenOff, 0) = 0 AND COALESCE(d.Linked, 0) = 1
                 AND (SELECT COUNT(*) FROM DISBURSEMENTS x WHERE x.TransID = d.TransID) = 1
                 AND NOT EXISTS (SELECT 1 FROM PURCHASES p WHERE p.TransID = d.TransID
                                  AND (p.Type = 'P' OR COALESCE(p.Paid, 0) = 1 OR COALESCE(p.Allocate, 0) <> 0))) AS CanEdit
    FROM DISBURSEMENTS d WHERE d.Number = p_TransNo;
END $$

-- Changes the fields given (NULL = unchanged) of a linked disbursement and of its invoice.
DROP PROCEDURE IF EXISTS spLinkedDisbursementEdit $$
CREATE PROCEDURE spLinkedDisbursementEdit(
    IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_RefNoNew VARCHAR(40), IN p_OutlayAnalNew VARCHAR(3),
    IN p_TransDateNew DATETIME, IN p_Detail1New VARCHAR(50), IN p_Detail2New VARCHAR(50), IN p_Detail3New VARCHAR(50),
    IN p_Detail4New VARCHAR(50), IN p_Detail5New VARCHAR(50))
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Rate DOUBLE;
    DECLARE v_OK TINYINT DEFAULT 0;

    SELECT d.TransID, fnOfficeVatRate(d.Vat),
           (COALESCE(d.Billed, 0) = 0 AND COALESCE(d.Allocated, 0) = 0 AND COALESCE(d.Cancelled, 0) = 0
            AND COALESCE(d.WrittenOff, 0) = 0 AND COALESCE(d.Linked, 0) = 1
            AND (SELECT COUNT(*) FROM DISBURSEMENTS x WHERE x.TransID = d.TransID) = 1
            AND NOT EXISTS (SELECT 1 FROM PURCHASES p WHERE p.TransID = d.TransID
                             AND (p.Type = 'P' OR COALESCE(p.Paid, 0) = 1 OR COALESCE(p.Allocate, 0) <> 0)))
      INTO v_TransID, v_Rate, v_OK
      FROM DISBURSEMENTS d WHERE d.Number = p_TransNo;
    IF v_OK = 1 AND COALESCE(p_AmountNew, 1) <> 0 THEN
        UPDATE DISBURSEMENTS SET
            Amount = COALESCE(p_AmountNew, Amount),
            VatAmount = ROUND(COALESCE(p_AmountNew, Amount) * v_Rate / 100, 2),
            TotalAmount = COALESCE(p_AmountNew, Amount) + ROUND(COALESCE(p_AmountNew, Amount) * v_Rate / 100, 2),
            RefNo = COALESCE(p_RefNoNew, RefNo),
            Outlay = COALESCE(p_OutlayAnalNew, Outlay),
            Date = COALESCE(p_TransDateNew, Date),
            Detail1 = COALESCE(p_Detail1New, Detail1),
            Detail2 = COALESCE(p_Detail2New, Detail2),
            Detail3 = COALESCE(p_Detail3New, Detail3),
            Detail4 = COALESCE(p_Detail4New, Detail4),
            Detail5 = COALESCE(p_Detail5New, Detail5)
        WHERE Number = p_TransNo;
        UPDATE PURCHASES SET
            Amount = COALESCE(p_AmountNew, Amount),
            VatAmt = ROUND(COALESCE(p_AmountNew, Amount) * v_Rate / 100, 2),
            TotAmt = COALESCE(p_AmountNew, Amount) + ROUND(COALESCE(p_AmountNew, Amount) * v_Rate / 100, 2),
            RefNo = COALESCE(LEFT(p_RefNoNew, 10), RefNo),
            Date = COALESCE(p_TransDateNew, Date),
            Detail1 = COALESCE(p_Detail1New, Detail1),
            Detail2 = COALESCE(p_Detail2New, Detail2),
            Detail3 = COALESCE(p_Detail3New, Detail3),
            Detail4 = COALESCE(p_Detail4New, Detail4),
            Detail5 = COALESCE(p_Detail5New, Detail5)
        WHERE TransID = v_TransID AND Type = 'I';
        IF p_TransDateNew IS NOT NULL THEN
            UPDATE TRANSACTIONS SET TransDate = p_TransDateNew WHERE ID = v_TransID;
        END IF;
        CALL spOfficeLinkedNominal(v_TransID);
        SELECT p_TransNo AS Number;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Direct billing (DEBTORS Type I with DEBTORSITEMS lines)
-- -----------------------------------------------------------------------------------------

-- The matter's disbursements still to bill (the part not billed yet).
DROP PROCEDURE IF EXISTS spGetUnbilledDisbs $$
CREATE PROCEDURE spGetUnbilledDisbs(IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10))
BEGIN
    SELECT d.Number, COALESCE(d.Date, NOW()) AS Date, COALESCE(d.Detail1, '') AS Detail1, COALESCE(d.Type, 'O') AS Type,
           d.Amount - COALESCE(d.Allocated, 0) AS Amount, IF(d.Type = 'E', d.Vat, NULL) AS Vat,
           IF(d.Type = 'E', v.Rate, NULL) AS VatRate
    FROM DISBURSEMENTS d LEFT JOIN VATRATES v ON v.Code = d.Vat
    WHERE d.AccNo = p_Client AND d.MatterNo = p_Matter AND COALESCE(d.Billed, 0) = 0
      AND COALESCE(d.Cancelled, 0) = 0 AND COALESCE(d.WrittenOff, 0) = 0
      AND d.Amount - COALESCE(d.Allocated, 0) > 0
    ORDER BY d.Date, d.Number;
END $$

-- The rate (percent) of a VAT code, 0 when the code is unknown.
DROP PROCEDURE IF EXISTS spGetVatRate $$
CREATE PROCEDURE spGetVatRate(IN p_VatCode VARCHAR(5))
BEGIN
    SELECT fnOfficeVatRate(p_VatCode) AS Rate;
END $$

-- A bill: the lines (parallel ";"-lists) must add up to p_Amount and a fee analysis split to the
-- fees; the disbursements billed must be this matter's and not billed for more than is left.
-- Returns the new number.
DROP PROCEDURE IF EXISTS spDirectBillingAdd $$
CREATE PROCEDURE spDirectBillingAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Detail VARCHAR(250), IN p_Client VARCHAR(10),
    IN p_Matter VARCHAR(10), IN p_Amount DECIMAL(19,4), IN p_VatAmount DECIMAL(19,4), IN p_TotalAmount DECIMAL(19,4),
    IN p_AnalysisCode VARCHAR(20), IN p_AnalysisIsSplit TINYINT, IN p_AnalysisCodeSplit LONGTEXT,
    IN p_AnalysisAmountSplit LONGTEXT, IN p_ClientAddressID INT, IN p_DateSplit LONGTEXT, IN p_DetailSplit LONGTEXT,
    IN p_TypeSplit LONGTEXT, IN p_AmountSplit LONGTEXT, IN p_VatSplit LONGTEXT, IN p_VatAmountSplit LONGTEXT,
    IN p_TotalAmountSplit LONGTEXT, IN p_DisbNoSplit LONGTEXT, IN p_DisbWOSplit LONGTEXT, IN p_DisbWOAccSplit LONGTEXT,
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_OK TINYINT;
    DECLARE v_TransID INT;
    DECLARE v_Number INT;

    CALL spOfficeCheckBill(p_Client, p_Matter, p_Amount, COALESCE(p_AnalysisIsSplit, 0), p_AnalysisAmountSplit,
                           p_AmountSplit, p_DisbNoSplit, 0, 1, v_OK);
    IF v_OK = 1 THEN
        CALL spOfficeNewTransaction(3, p_TransDate, v_TransID);
        INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, Name, NomCode, LogCode, Amount, Vat, VatAmount, TotalAmount,
                             Detail1, Type, Allocated, TransID, ForeignCurr, ForeignAmt, ClientAddressID, AnalysisCode,
                             AnalysisIsSplit, AnalysisCodeSplit, AnalysisAmountSplit)
        VALUES (NULLIF(LEFT(p_RefNo, 10), ''), p_TransDate, p_Client, p_Matter, fnOfficeClientName(p_Client),
                IF(COALESCE(p_AnalysisIsSplit, 0) = 1, 'SPLIT', COALESCE(NULLIF(p_AnalysisCode, ''), fnOfficeSettingCode('DEFAULTFEES', '100'))),
                '700', p_Amount, NULL, p_VatAmount, p_TotalAmount, LEFT(p_Detail, 50), 'I', 0, v_TransID,
                NULLIF(p_ForeignCurr, ''), p_ForeignAmt, p_ClientAddressID,
                IF(COALESCE(p_AnalysisIsSplit, 0) = 1, NULL, p_AnalysisCode), COALESCE(p_AnalysisIsSplit, 0),
                IF(COALESCE(p_AnalysisIsSplit, 0) = 1, p_AnalysisCodeSplit, NULL),
                IF(COALESCE(p_AnalysisIsSplit, 0) = 1, p_AnalysisAmountSplit, NULL));
        SET v_Number = LAST_INSERT_ID();
        -- A bill without a reference is known by its number.
        UPDATE DEBTORS SET RefNo = CAST(v_Number AS CHAR) WHERE Number = v_Number AND RefNo IS NULL;
        CALL spOfficeBillItems(v_Number, 0, p_TransDate, p_DetailSplit, p_TypeSplit, p_AmountSplit, p_VatSplit,
                               p_VatAmountSplit, p_TotalAmountSplit, p_DisbNoSplit);
        CALL spOfficeBillDisbs(v_Number, p_TransDate, p_DisbNoSplit, p_DisbWOSplit, p_DisbWOAccSplit);
        CALL spOfficeBillNominal(v_Number);
        SELECT v_Number AS Number;
    END IF;
END $$

-- Replaces the header and lines of a bill that has no allocations. Returns the bill's number.
DROP PROCEDURE IF EXISTS spDirectBillingEdit $$
CREATE PROCEDURE spDirectBillingEdit(
    IN p_TransNo INT, IN p_TransDateNew DATETIME, IN p_RefNoNew VARCHAR(20), IN p_DetailNew VARCHAR(250),
    IN p_ClientNew VARCHAR(10), IN p_MatterNew VARCHAR(10), IN p_Amount DECIMAL(19,4), IN p_VatAmount DECIMAL(19,4),
    IN p_TotalAmount DECIMAL(19,4), IN p_AnalysisCode VARCHAR(20), IN p_AnalysisIsSplit TINYINT,
    IN p_AnalysisCodeSplit LONGTEXT, IN p_AnalysisAmountSplit LONGTEXT, IN p_DateSplit LONGTEXT,
    IN p_DetailSplit LONGTEXT, IN p_TypeSplit LONGTEXT, IN p_AmountSplit LONGTEXT, IN p_VatSplit LONGTEXT,
    IN p_VatAmountSplit LONGTEXT, IN p_TotalAmountSplit LONGTEXT, IN p_DisbNoSplit LONGTEXT)
BEGIN
    DECLARE v_OK TINYINT DEFAULT 0;
    DECLARE v_TransID INT;
    DECLARE v_Client VARCHAR(10);
    DECLARE v_Matter VARCHAR(10);
    DECLARE v_Date DATETIME;

    SELECT TransID, AccNo, MatterNo, Date INTO v_TransID, v_Client, v_Matter, v_Date
      FROM DEBTORS WHERE Number = p_TransNo AND Type = 'I' AND COALESCE(Allocated, 0) = 0 AND COALESCE(Cancelled, 0) = 0;
    IF v_TransID IS NOT NULL THEN
        -- The billed disbursements belong to the bill's matter, which stays.
        IF (p_ClientNew IS NULL OR p_ClientNew = v_Client) AND (p_MatterNew IS NULL OR p_MatterNew = v_Matter) THEN
            CALL spOfficeCheckBill(v_Client, v_Matter, p_Amount, COALESCE(p_AnalysisIsSplit, 0), p_AnalysisAmountSplit,
                                   p_AmountSplit, p_DisbNoSplit, p_TransNo, 1, v_OK);
        END IF;
    END IF;
    IF v_OK = 1 THEN
        SET v_Date = COALESCE(p_TransDateNew, v_Date);
        CALL spOfficeUnbillDisbs(p_TransNo);
        DELETE FROM DEBTORSITEMS WHERE InvoiceNo = p_TransNo AND Proforma = 0;
        UPDATE DEBTORS SET
            Date = v_Date,
            RefNo = COALESCE(NULLIF(LEFT(p_RefNoNew, 10), ''), RefNo),
            Detail1 = COALESCE(LEFT(p_DetailNew, 50), Detail1),
            Amount = p_Amount, VatAmount = p_VatAmount, TotalAmount = p_TotalAmount,
            NomCode = IF(COALESCE(p_AnalysisIsSplit, 0) = 1, 'SPLIT', COALESCE(NULLIF(p_AnalysisCode, ''), fnOfficeSettingCode('DEFAULTFEES', '100'))),
            AnalysisCode = IF(COALESCE(p_AnalysisIsSplit, 0) = 1, NULL, p_AnalysisCode),
            AnalysisIsSplit = COALESCE(p_AnalysisIsSplit, 0),
            AnalysisCodeSplit = IF(COALESCE(p_AnalysisIsSplit, 0) = 1, p_AnalysisCodeSplit, NULL),
            AnalysisAmountSplit = IF(COALESCE(p_AnalysisIsSplit, 0) = 1, p_AnalysisAmountSplit, NULL)
        WHERE Number = p_TransNo;
        UPDATE TRANSACTIONS SET TransDate = v_Date WHERE ID = v_TransID;
        CALL spOfficeBillItems(p_TransNo, 0, v_Date, p_DetailSplit, p_TypeSplit, p_AmountSplit, p_VatSplit,
                               p_VatAmountSplit, p_TotalAmountSplit, p_DisbNoSplit);
        CALL spOfficeBillDisbs(p_TransNo, v_Date, p_DisbNoSplit, NULL, NULL);
        CALL spOfficeBillNominal(p_TransNo);
        SELECT p_TransNo AS Number;
    END IF;
END $$

-- A bill with its lines as parallel ";"-lists (dates yyyy-mm-dd).
DROP PROCEDURE IF EXISTS spDirectBillingLoad $$
CREATE PROCEDURE spDirectBillingLoad(IN p_TransNo INT)
BEGIN
    SELECT d.Date, d.RefNo, d.AccNo, d.MatterNo, d.NomCode, d.LogCode, d.Amount, d.VatAmount, d.TotalAmount,
           d.Detail1, d.Detail2, d.Detail3, d.Detail4, d.Detail5,
           (SELECT GROUP_CONCAT(DATE_FORMAT(COALESCE(i.Date, d.Date), '%Y-%m-%d') ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS DateSplit,
           (SELECT GROUP_CONCAT(COALESCE(i.Detail, '') ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS DetailSplit,
           (SELECT GROUP_CONCAT(COALESCE(i.Type, '') ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS TypeSplit,
           (SELECT GROUP_CONCAT(CAST(ROUND(COALESCE(i.Amount, 0), 2) AS CHAR) ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS AmountSplit,
           (SELECT GROUP_CONCAT(COALESCE(i.Vat, ' ') ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS VatSplit,
           (SELECT GROUP_CONCAT(CAST(ROUND(COALESCE(i.VatAmount, 0), 2) AS CHAR) ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS VatAmountSplit,
           (SELECT GROUP_CONCAT(CAST(ROUND(COALESCE(i.TotalAmount, 0), 2) AS CHAR) ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS TotalAmountSplit,
           (SELECT GROUP_CONCAT(CAST(COALESCE(i.DisbNo, 0) AS CHAR) ORDER BY i.LineNo SEPARATOR ';')
              FROM DEBTORSITEMS i WHERE i.InvoiceNo = d.Number AND i.Proforma = 0) AS DisbNoSplit,
           d.AnalysisIsSplit, d.AnalysisCodeSplit, d.AnalysisAmountSplit, d.AnalysisCode
    FROM DEBTORS d WHERE d.Number = p_TransNo AND d.Type = 'I';
END $$

-- -----------------------------------------------------------------------------------------
-- Cash received (DEBTORS Type R, a discount allowed as Type D; a CASH receipt into cash 770
-- waiting for lodgement)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spOfficeCashReceived $$
CREATE PROCEDURE spOfficeCashReceived(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50),
    IN p_Detail5 VARCHAR(50), IN p_Amount DECIMAL(19,4), IN p_DiscountAmount DECIMAL(19,4),
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Number INT;
    IF fnOfficeMatterOK(p_Client, p_Matter) AND COALESCE(p_Amount, 0) <> 0 THEN
        CALL spOfficeNewTransaction(4, p_TransDate, v_TransID);
        INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, Name, NomCode, LogCode, Amount, VatAmount, TotalAmount,
                             Detail1, Detail2, Detail3, Detail4, Detail5, Type, Allocated, TransID, ForeignCurr,
                             ForeignAmt, DiscountAmount, Lodged)
        VALUES (LEFT(p_RefNo, 10), p_TransDate, p_Client, p_Matter, fnOfficeClientName(p_Client), '700', '770',
                p_Amount, 0, p_Amount, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 'R', 0, v_TransID,
                NULLIF(p_ForeignCurr, ''), p_ForeignAmt, COALESCE(p_DiscountAmount, 0), 0);
        SET v_Number = LAST_INSERT_ID();
        IF COALESCE(p_DiscountAmount, 0) <> 0 THEN
            INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, Name, NomCode, LogCode, Amount, VatAmount, TotalAmount,
                                 Detail1, Type, Allocated, TransID)
            VALUES (LEFT(p_RefNo, 10), p_TransDate, p_Client, p_Matter, fnOfficeClientName(p_Client), '700',
                    fnOfficeSettingCode('DEFAULTWRITEOFF', '410'), p_DiscountAmount, 0, p_DiscountAmount,
                    CONCAT('Discount with receipt ', v_Number), 'D', 0, v_TransID);
        END IF;
        INSERT INTO CASH (Date, RefNo, Payee, Detail, Amount, Ticked, Lodgement, LogCode, NomCode, Type, Cancel,
                          MatterNo, AccNo, ForeignCurr, ForeignAmt, TransID)
        VALUES (p_TransDate, p_RefNo, fnOfficeClientName(p_Client), p_Detail1, p_Amount, 0, '', '770', NULL, 'R', 'N',
                p_Matter, p_Client, NULLIF(p_ForeignCurr, ''), p_ForeignAmt, v_TransID);
        CALL spOfficeReceiptNominal(v_TransID);
        SELECT v_Number AS Number;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spCashReceivedAdd $$
CREATE PROCEDURE spCashReceivedAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50),
    IN p_Detail5 VARCHAR(50), IN p_Amount DECIMAL(19,4), IN p_DiscountAmount DECIMAL(19,4),
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    CALL spOfficeCashReceived(p_TransDate, p_RefNo, p_Client, p_Matter, p_Detail1, p_Detail2, p_Detail3, p_Detail4,
                              p_Detail5, p_Amount, p_DiscountAmount, p_ForeignCurr, p_ForeignAmt);
END $$

DROP PROCEDURE IF EXISTS spCashReceivedMultAdd $$
CREATE PROCEDURE spCashReceivedMultAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50),
    IN p_Detail5 VARCHAR(50), IN p_Amount DECIMAL(19,4), IN p_DiscountAmount DECIMAL(19,4))
BEGIN
    CALL spOfficeCashReceived(p_TransDate, p_RefNo, p_Client, p_Matter, p_Detail1, p_Detail2, p_Detail3, p_Detail4,
                              p_Detail5, p_Amount, p_DiscountAmount, NULL, NULL);
END $$

DROP PROCEDURE IF EXISTS spCashReceivedLoad $$
CREATE PROCEDURE spCashReceivedLoad(IN p_TransNo INT)
BEGIN
    SELECT Date, AccNo, MatterNo, NomCode, LogCode, RefNo, Amount, Detail1, Detail2, Detail3, Detail4, Detail5
    FROM DEBTORS WHERE Number = p_TransNo AND Type = 'R';
END $$

-- 1 while the receipt may be edited: not allocated, transferred, lodged or cancelled.
DROP PROCEDURE IF EXISTS spValidateCashReceivedEdit $$
CREATE PROCEDURE spValidateCashReceivedEdit(IN p_TransNo INT)
BEGIN
    SELECT fnBit(COALESCE(d.Allocated, 0) = 0 AND COALESCE(d.Cancelled, 0) = 0 AND COALESCE(d.Lodged, 0) = 0
                 AND (SELECT COUNT(*) FROM DEBTORS x WHERE x.TransID = d.TransID AND x.Type = 'R') = 1
                 AND NOT EXISTS (SELECT 1 FROM CASH c WHERE c.TransID = d.TransID AND COALESCE(c.Lodgement, '') <> '')) AS CanEdit
    FROM DEBTORS d WHERE d.Number = p_TransNo AND d.Type = 'R';
END $$

-- Changes the fields given (NULL = unchanged) of a receipt that may still be edited.
DROP PROCEDURE IF EXISTS spCashReceivedEdit $$
CREATE PROCEDURE spCashReceivedEdit(
    IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_RefNoNew VARCHAR(20), IN p_TransDateNew DATETIME,
    IN p_Detail1New VARCHAR(50), IN p_Detail2New VARCHAR(50), IN p_Detail3New VARCHAR(50), IN p_Detail4New VARCHAR(50),
    IN p_Detail5New VARCHAR(50))
BEGIN
    DECLARE v_TransID INT;
    SELECT d.TransID INTO v_TransID FROM DEBTORS d
     WHERE d.Number = p_TransNo AND d.Type = 'R' AND COALESCE(d.Allocated, 0) = 0 AND COALESCE(d.Cancelled, 0) = 0
       AND COALESCE(d.Lodged, 0) = 0
       AND (SELECT COUNT(*) FROM DEBTORS x WHERE x.TransID = d.TransID AND x.Type = 'R') = 1
       AND NOT EXISTS (SELECT 1 FROM CASH c WHERE c.TransID = d.TransID AND COALESCE(c.Lodgement, '') <> '');
    IF v_TransID IS NOT NULL AND COALESCE(p_AmountNew, 1) <> 0 THEN
        UPDATE DEBTORS SET
            Amount = COALESCE(p_AmountNew, Amount),
            TotalAmount = COALESCE(p_AmountNew, TotalAmount),
            RefNo = COALESCE(LEFT(p_RefNoNew, 10), RefNo),
            Date = COALESCE(p_TransDateNew, Date),
            Detail1 = COALESCE(p_Detail1New, Detail1),
            Detail2 = COALESCE(p_Detail2New, Detail2),
            Detail3 = COALESCE(p_Detail3New, Detail3),
            Detail4 = COALESCE(p_Detail4New, Detail4),
            Detail5 = COALESCE(p_Detail5New, Detail5)
        WHERE Number = p_TransNo;
        UPDATE CASH SET
            Amount = COALESCE(p_AmountNew, Amount),
            RefNo = COALESCE(p_RefNoNew, RefNo),
            Date = COALESCE(p_TransDateNew, Date),
            Detail = COALESCE(p_Detail1New, Detail)
        WHERE TransID = v_TransID AND Type = 'R';
        IF p_TransDateNew IS NOT NULL THEN
            UPDATE TRANSACTIONS SET TransDate = p_TransDateNew WHERE ID = v_TransID;
            UPDATE DEBTORS SET Date = p_TransDateNew WHERE TransID = v_TransID AND Type = 'D';
        END IF;
        CALL spOfficeReceiptNominal(v_TransID);
        SELECT p_TransNo AS Number;
    END IF;
END $$

-- Client, matter and the part not yet allocated of a receipt (what a transfer may move).
DROP PROCEDURE IF EXISTS spGetCashReceivedClientMatterAndAmount $$
CREATE PROCEDURE spGetCashReceivedClientMatterAndAmount(IN p_TransNo INT)
BEGIN
    SELECT AccNo, MatterNo, TotalAmount - COALESCE(Allocated, 0) AS TotalAmount
    FROM DEBTORS WHERE Number = p_TransNo AND Type = 'R';
END $$

-- Moves p_TransferAmount (up to the part not allocated) of a receipt to another matter: the
-- receipt is reduced and a receipt with the transfer date and details is added to the new
-- matter under the same transaction. Returns the new number.
DROP PROCEDURE IF EXISTS spCashReceivedTransfer $$
CREATE PROCEDURE spCashReceivedTransfer(
    IN p_CashReceivedNo INT, IN p_FromClient VARCHAR(10), IN p_FromMatter VARCHAR(10), IN p_ToClient VARCHAR(10),
    IN p_ToMatter VARCHAR(10), IN p_TransferDate DATETIME, IN p_TransferAmount DECIMAL(19,4),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50),
    IN p_Detail5 VARCHAR(50))
BEGIN
    DECLARE v_Free DECIMAL(19,4);
    SELECT TotalAmount - COALESCE(Allocated, 0) INTO v_Free FROM DEBTORS
     WHERE Number = p_CashReceivedNo AND Type = 'R' AND AccNo = p_FromClient AND MatterNo = p_FromMatter
       AND COALESCE(Cancelled, 0) = 0;
    IF v_Free IS NOT NULL AND fnOfficeMatterOK(p_ToClient, p_ToMatter)
       AND NOT (p_ToClient = p_FromClient AND p_ToMatter = p_FromMatter)
       AND COALESCE(p_TransferAmount, 0) > 0 AND p_TransferAmount <= v_Free + 0.005 THEN
        INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, Name, NomCode, LogCode, Amount, VatAmount, TotalAmount,
                             Detail1, Detail2, Detail3, Detail4, Detail5, Type, Allocated, TransID, Lodged)
        SELECT RefNo, p_TransferDate, p_ToClient, p_ToMatter, fnOfficeClientName(p_ToClient), NomCode, LogCode,
               p_TransferAmount, 0, p_TransferAmount, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 'R', 0,
               TransID, Lodged
          FROM DEBTORS WHERE Number = p_CashReceivedNo;
        SELECT LAST_INSERT_ID() INTO @office_Number;
        UPDATE DEBTORS SET Amount = Amount - p_TransferAmount, TotalAmount = TotalAmount - p_TransferAmount
         WHERE Number = p_CashReceivedNo;
        SELECT @office_Number AS Number;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Sale allocations: receipts (R), discounts (D) and credit notes (I below zero) allocated to
-- bills (I), recorded in SALEALLOCATIONS; DEBTORS.Allocated keeps the sign of the item's total.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spGetUnallocatedSaleRecipts $$
CREATE PROCEDURE spGetUnallocatedSaleRecipts(IN p_FromDate DATETIME, IN p_ToDate DATETIME, IN p_CLIENT VARCHAR(10), IN p_MATTER VARCHAR(10))
BEGIN
    SELECT Number AS NUMBER, Date AS DATE, AccNo AS ACCNO, MatterNo AS MATTERNO, Type AS TYPE,
           TotalAmount AS TOTALAMOUNT, COALESCE(Allocated, 0) AS ALLOCATED
    FROM DEBTORS
    WHERE Type IN ('R', 'D', 'I') AND COALESCE(Cancelled, 0) = 0 AND COALESCE(TotalAmount, 0) <> 0
      AND (p_FromDate IS NULL OR Date >= DATE(p_FromDate))
      AND (p_ToDate IS NULL OR Date < DATE_ADD(DATE(p_ToDate), INTERVAL 1 DAY))
      AND (COALESCE(p_CLIENT, '') = '' OR AccNo = p_CLIENT)
      AND (COALESCE(p_MATTER, '') = '' OR MatterNo = p_MATTER)
    ORDER BY Date DESC, Number DESC;
END $$

DROP PROCEDURE IF EXISTS spGetUnallocatedSaleInvoices $$
CREATE PROCEDURE spGetUnallocatedSaleInvoices(IN p_CLIENT VARCHAR(10), IN p_MATTER VARCHAR(10))
BEGIN
    SELECT Number AS NUMBER, Date AS DATE, RefNo AS REFNO, TotalAmount AS TOTALAMOUNT, COALESCE(Allocated, 0) AS ALLOCATED
    FROM DEBTORS
    WHERE Type = 'I' AND COALESCE(Cancelled, 0) = 0 AND TotalAmount > 0
      AND AccNo = p_CLIENT AND MatterNo = p_MATTER AND COALESCE(Allocated, 0) < TotalAmount
    ORDER BY Date, Number;
END $$

-- Allocates p_Amount of receipt p_ReciptNumber to the bills in p_InvNoSplit (amounts in
-- p_AmountSplit, adding up to p_Amount). Refused when it is more than the receipt has left or
-- than a bill owes, or when a bill is not the receipt's matter's.
DROP PROCEDURE IF EXISTS spDoSaleAllocations $$
CREATE PROCEDURE spDoSaleAllocations(IN p_ReciptNumber INT, IN p_Amount DECIMAL(19,4), IN p_InvNoSplit LONGTEXT, IN p_AmountSplit LONGTEXT)
BEGIN
    DECLARE v_Total DECIMAL(19,4);
    DECLARE v_Allocated DECIMAL(19,4);
    DECLARE v_Client VARCHAR(10);
    DECLARE v_Matter VARCHAR(10);
    DECLARE v_Count INT;
    DECLARE v_OK INT DEFAULT 1;
    DECLARE v_Inv INT;
    DECLARE v_Amt DECIMAL(19,4);
    DECLARE i INT DEFAULT 1;

    SELECT TotalAmount, COALESCE(Allocated, 0), AccNo, MatterNo INTO v_Total, v_Allocated, v_Client, v_Matter
      FROM DEBTORS
     WHERE Number = p_ReciptNumber AND COALESCE(Cancelled, 0) = 0
       AND (Type IN ('R', 'D') OR (Type = 'I' AND TotalAmount < 0));
    SET v_Count = fnOfficeListCount(p_InvNoSplit);
    IF v_Total IS NULL OR v_Count = 0 OR fnOfficeListCount(p_AmountSplit) <> v_Count
       OR COALESCE(p_Amount, 0) <= 0 OR ABS(fnOfficeListSum(p_AmountSplit) - p_Amount) >= 0.01
       OR p_Amount > ABS(v_Total) - ABS(v_Allocated) + 0.005 THEN
        SET v_OK = 0;
    END IF;
    WHILE v_OK = 1 AND i <= v_Count DO
        SET v_Inv = CAST(fnOfficeListItem(p_InvNoSplit, i) AS SIGNED);
        SET v_Amt = fnOfficeListAmount(p_AmountSplit, i);
        IF v_Amt < 0 OR NOT EXISTS (SELECT 1 FROM DEBTORS WHERE Number = v_Inv AND Type = 'I' AND TotalAmount > 0
                                     AND AccNo = v_Client AND MatterNo = v_Matter AND COALESCE(Cancelled, 0) = 0
                                     AND v_Amt <= TotalAmount - COALESCE(Allocated, 0) + 0.005) THEN
            SET v_OK = 0;
        END IF;
        SET i = i + 1;
    END WHILE;

    IF v_OK = 1 THEN
        SET i = 1;
        WHILE i <= v_Count DO
            SET v_Inv = CAST(fnOfficeListItem(p_InvNoSplit, i) AS SIGNED);
            SET v_Amt = fnOfficeListAmount(p_AmountSplit, i);
            IF v_Amt > 0 THEN
                INSERT INTO SALEALLOCATIONS (ReceiptNo, InvoiceNo, Amount, Date) VALUES (p_ReciptNumber, v_Inv, v_Amt, NOW());
                UPDATE DEBTORS SET Allocated = COALESCE(Allocated, 0) + v_Amt WHERE Number = v_Inv;
            END IF;
            SET i = i + 1;
        END WHILE;
        UPDATE DEBTORS SET Allocated = COALESCE(Allocated, 0) + SIGN(TotalAmount) * p_Amount WHERE Number = p_ReciptNumber;
        SELECT p_ReciptNumber AS Number;
    END IF;
END $$

-- The bills a receipt is allocated to, with the amount allocated from it.
DROP PROCEDURE IF EXISTS spGetAllocatedSaleInvoices $$
CREATE PROCEDURE spGetAllocatedSaleInvoices(IN p_RECIPTNUMBER INT)
BEGIN
    SELECT d.Number AS NUMBER, d.Date AS DATE, d.RefNo AS REFNO, d.TotalAmount AS TOTALAMOUNT,
           COALESCE(d.Allocated, 0) AS ALLOCATED, SUM(a.Amount) AS AMOUNTTODEALLOCATE
    FROM SALEALLOCATIONS a JOIN DEBTORS d ON d.Number = a.InvoiceNo
    WHERE a.ReceiptNo = p_RECIPTNUMBER
    GROUP BY d.Number, d.Date, d.RefNo, d.TotalAmount, d.Allocated
    ORDER BY d.Date, d.Number;
END $$

-- Removes the allocations of receipt p_ReciptNumber to the bills in p_InvNoSplit.
DROP PROCEDURE IF EXISTS spDoSaleDeAllocations $$
CREATE PROCEDURE spDoSaleDeAllocations(IN p_ReciptNumber INT, IN p_InvNoSplit LONGTEXT)
BEGIN
    DECLARE v_Inv INT;
    DECLARE v_Amt DECIMAL(19,4);
    DECLARE v_Sum DECIMAL(19,4) DEFAULT 0;
    DECLARE v_Found INT DEFAULT 0;
    DECLARE i INT DEFAULT 1;

    WHILE i <= fnOfficeListCount(p_InvNoSplit) DO
        SET v_Inv = CAST(fnOfficeListItem(p_InvNoSplit, i) AS SIGNED);
        SELECT SUM(Amount) INTO v_Amt FROM SALEALLOCATIONS WHERE ReceiptNo = p_ReciptNumber AND InvoiceNo = v_Inv;
        IF v_Amt IS NOT NULL THEN
            UPDATE DEBTORS SET Allocated = COALESCE(Allocated, 0) - v_Amt WHERE Number = v_Inv;
            DELETE FROM SALEALLOCATIONS WHERE ReceiptNo = p_ReciptNumber AND InvoiceNo = v_Inv;
            SET v_Sum = v_Sum + v_Amt;
            SET v_Found = v_Found + 1;
        END IF;
        SET i = i + 1;
    END WHILE;
    IF v_Found > 0 THEN
        UPDATE DEBTORS SET Allocated = COALESCE(Allocated, 0) - SIGN(TotalAmount) * v_Sum WHERE Number = p_ReciptNumber;
        SELECT p_ReciptNumber AS Number;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Proforma bills (DEBTORS_PROFORMA Type I with DEBTORSITEMS Proforma = 1) and proforma cash
-- received (Type R). Proforma entries post nothing and bill no disbursement.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spProformaBillingAdd $$
CREATE PROCEDURE spProformaBillingAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Detail VARCHAR(250), IN p_Client VARCHAR(10),
    IN p_Matter VARCHAR(10), IN p_Amount DECIMAL(19,4), IN p_VatAmount DECIMAL(19,4), IN p_TotalAmount DECIMAL(19,4),
    IN p_AnalysisCode VARCHAR(20), IN p_AnalysisIsSplit TINYINT, IN p_AnalysisCodeSplit LONGTEXT,
    IN p_AnalysisAmountSplit LONGTEXT, IN p_DateSplit LONGTEXT, IN p_DetailSplit LONGTEXT, IN p_TypeSplit LONGTEXT,
    IN p_AmountSplit LONGTEXT, IN p_VatSplit LONGTEXT, IN p_VatAmountSplit LONGTEXT, IN p_TotalAmountSplit LONGTEXT,
    IN p_DisbNoSplit LONGTEXT, IN p_DisbWOSplit LONGTEXT, IN p_DisbWOAccSplit LONGTEXT,
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_OK TINYINT;
    DECLARE v_Number INT;

    CALL spOfficeCheckBill(p_Client, p_Matter, p_Amount, COALESCE(p_AnalysisIsSplit, 0), p_AnalysisAmountSplit,
                           p_AmountSplit, p_DisbNoSplit, 0, 0, v_OK);
    IF v_OK = 1 THEN
        INSERT INTO DEBTORS_PROFORMA (RefNo, Date, AccNo, MatterNo, Name, NomCode, LogCode, Amount, VatAmount,
                                      TotalAmount, Detail1, Type, ForeignCurr, ForeignAmt, Allocated, FeeAmount,
                                      OutlayAmount, ClientAcAmount)
        VALUES (NULLIF(LEFT(p_RefNo, 10), ''), p_TransDate, p_Client, p_Matter, fnOfficeClientName(p_Client),
                IF(COALESCE(p_AnalysisIsSplit, 0) = 1, 'SPLIT', p_AnalysisCode), '700', p_Amount, p_VatAmount,
                p_TotalAmount, p_Detail, 'I', NULLIF(p_ForeignCurr, ''), p_ForeignAmt, 0, 0, 0, 0);
        SET v_Number = LAST_INSERT_ID();
        UPDATE DEBTORS_PROFORMA SET RefNo = CONCAT('P', v_Number) WHERE Number = v_Number AND RefNo IS NULL;
        CALL spOfficeBillItems(v_Number, 1, p_TransDate, p_DetailSplit, p_TypeSplit, p_AmountSplit, p_VatSplit,
                               p_VatAmountSplit, p_TotalAmountSplit, p_DisbNoSplit);
        UPDATE DEBTORS_PROFORMA SET
            FeeAmount = (SELECT COALESCE(SUM(Amount), 0) FROM DEBTORSITEMS WHERE InvoiceNo = v_Number AND Proforma = 1 AND DisbNo IS NULL),
            OutlayAmount = (SELECT COALESCE(SUM(Amount), 0) FROM DEBTORSITEMS WHERE InvoiceNo = v_Number AND Proforma = 1 AND DisbNo IS NOT NULL)
        WHERE Number = v_Number;
        SELECT v_Number AS Number;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spProformaBillingDelete $$
CREATE PROCEDURE spProformaBillingDelete(IN p_TRANSNO INT)
BEGIN
    IF EXISTS (SELECT 1 FROM DEBTORS_PROFORMA WHERE Number = p_TRANSNO AND Type = 'I') THEN
        DELETE FROM DEBTORSITEMS WHERE InvoiceNo = p_TRANSNO AND Proforma = 1;
        DELETE FROM DEBTORS_PROFORMA WHERE Number = p_TRANSNO AND Type = 'I';
        SELECT p_TRANSNO AS Number;
    END IF;
END $$

-- A proforma receipt: the fees, VAT and outlays it pays add up to the amount (when given).
DROP PROCEDURE IF EXISTS spProformaCashReceivedAdd $$
CREATE PROCEDURE spProformaCashReceivedAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(20), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10),
    IN p_Detail1 VARCHAR(250), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50),
    IN p_Detail5 VARCHAR(50), IN p_Amount DECIMAL(19,4), IN p_FeesAmount DECIMAL(19,4), IN p_VatAmount DECIMAL(19,4),
    IN p_OutlaysAmount DECIMAL(19,4), IN p_DiscountAmount DECIMAL(19,4), IN p_ForeignCurr VARCHAR(5),
    IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_Parts DECIMAL(19,4);
    SET v_Parts = COALESCE(p_FeesAmount, 0) + COALESCE(p_VatAmount, 0) + COALESCE(p_OutlaysAmount, 0);
    IF fnOfficeMatterOK(p_Client, p_Matter) AND COALESCE(p_Amount, 0) <> 0
       AND (v_Parts = 0 OR ABS(v_Parts - p_Amount) < 0.01) THEN
        INSERT INTO DEBTORS_PROFORMA (RefNo, Date, AccNo, MatterNo, Name, NomCode, LogCode, Amount, VatAmount,
                                      TotalAmount, Detail1, Detail2, Detail3, Detail4, Detail5, Type, ForeignCurr,
                                      ForeignAmt, Allocated, FeeAmount, OutlayAmount, ClientAcAmount)
        VALUES (LEFT(p_RefNo, 10), p_TransDate, p_Client, p_Matter, fnOfficeClientName(p_Client), '700', '770',
                p_Amount, COALESCE(p_VatAmount, 0), p_Amount, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 'R',
                NULLIF(p_ForeignCurr, ''), p_ForeignAmt, 0, COALESCE(p_FeesAmount, 0), COALESCE(p_OutlaysAmount, 0), 0);
        SELECT LAST_INSERT_ID() AS Number;
    END IF;
END $$

DELIMITER ;
