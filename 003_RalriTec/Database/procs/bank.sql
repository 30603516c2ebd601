-- 003_RalriTec/Database/procs/bank.sql
-- Client accounts (client transactions, transfers, client bank reconciliation) and office bank and
-- cash entries (cheque payments, cash receipts, lodgements, office bank reconciliation, recurring
-- cheque payments). MariaDB dialect; parameters p_X for the code's @X, NULL = not given.
--
-- Conventions kept by these procedures:
-- * CLIENTBANK and CASH amounts are positive; Type R (money in) or P (money out) gives the
--   direction. A matter's client balance on an account (CorD C1/C2/D1/D2) is the sum of its
--   CLIENTBANK rows, receipts less payments, leaving out cancelled rows.
-- * CLIENTBANK.Bank is the client bank of the matter's account: MATTERS.Current1 for C1,
--   Current2 for C2, Deposit1 for D1, Deposit2 for D2 (the CLIENTBANKAC setting when empty).
-- * Every posting gets a TRANSACTIONS row (TransTypeID = Enums.enumTRANSTYPEID) whose ID is the
--   TransID of its CLIENTBANK / CASH rows; both sides of a transfer share it, IsTransfer = 1.
-- * CASH.LogCode is the office bank or cash nominal code; cash receipts wait for lodgement with an
--   empty Lodgement, and lodging sets Lodgement to the lodgement reference and LogCode to the bank.
-- * Office entries also write their nominal double entry to TRANS (Type N, + debit / - credit,
--   LogCode the other side, rows of a TransID summing to zero; a cancelled cheque gets reversing
--   rows), as the reports read it; client account money (CLIENTBANK) and the office side of a
--   client/office transfer are not in it.
-- * A reconciliation ticks rows (Ticked = 1, RecDate = date cleared). RECONCILIATIONS.RecType is
--   C or O (client / office) followed by the bank code.
-- * ";"-separated lists (*Split parameters) are split here; amounts are plain numbers (10.5),
--   dates yyyy-mm-dd.

DELIMITER $$

-- -----------------------------------------------------------------------------------------
-- Helpers (called only from the procedures below)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spBankNewTransaction $$
CREATE PROCEDURE spBankNewTransaction(IN p_TransTypeID INT, IN p_TransDate DATETIME, OUT p_TransID INT)
BEGIN
    INSERT INTO TRANSACTIONS (TransTypeID, TransDate) VALUES (p_TransTypeID, p_TransDate);
    SET p_TransID = LAST_INSERT_ID();
END $$

-- Balance of one client account of a matter: receipts less payments.
DROP PROCEDURE IF EXISTS spBankClientBalance $$
CREATE PROCEDURE spBankClientBalance(IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_CorD VARCHAR(2), OUT p_Balance DECIMAL(19,4))
BEGIN
    SELECT COALESCE(SUM(CASE WHEN Type = 'R' THEN Amount ELSE -Amount END), 0) INTO p_Balance
    FROM CLIENTBANK
    WHERE AccNo = p_Client AND MatterNo = p_Matter AND CorD = p_CorD AND COALESCE(Cancelled, 0) = 0;
END $$

-- Writes one CLIENTBANK row. With no bank given the matter's account decides it; the client's
-- name is copied in, and ODFlag marks a row that leaves the account overdrawn.
DROP PROCEDURE IF EXISTS spBankClientBankLine $$
CREATE PROCEDURE spBankClientBankLine(
    IN p_TransID INT, IN p_Date DATETIME, IN p_RefNo VARCHAR(25), IN p_Client VARCHAR(10),
    IN p_Matter VARCHAR(10), IN p_CorD VARCHAR(2), IN p_Bank VARCHAR(10), IN p_Type VARCHAR(1),
    IN p_Amount DECIMAL(19,4), IN p_Staff VARCHAR(5), IN p_Detail VARCHAR(50), IN p_Detail2 VARCHAR(50),
    IN p_TPRCode VARCHAR(10), IN p_IncludeInReturn TINYINT, IN p_IncomeType VARCHAR(1),
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE, IN p_IsTransfer TINYINT,
    IN p_CBCategory VARCHAR(10), IN p_CBCategoryAllocTransNo INT, OUT p_Number INT)
BEGIN
    DECLARE v_Bank VARCHAR(10) DEFAULT p_Bank;
    DECLARE v_Name VARCHAR(30) DEFAULT NULL;
    DECLARE v_Balance DECIMAL(19,4) DEFAULT 0;

    IF p_Matter IS NOT NULL AND p_Matter <> '' THEN
        IF v_Bank IS NULL OR v_Bank = '' THEN
            SELECT CASE p_CorD WHEN 'C2' THEN Current2 WHEN 'D1' THEN Deposit1 WHEN 'D2' THEN Deposit2 ELSE Current1 END
              INTO v_Bank FROM MATTERS WHERE MatterNo = p_Matter LIMIT 1;
        END IF;
        SELECT LEFT(TRIM(CONCAT(COALESCE(Forename, ''), ' ', COALESCE(Surname, ''))), 30) INTO v_Name
          FROM CLIENTS WHERE AccountNo = p_Client LIMIT 1;
        CALL spBankClientBalance(p_Client, p_Matter, p_CorD, v_Balance);
        SET v_Balance = v_Balance + IF(p_Type = 'R', p_Amount, -p_Amount);
    END IF;
    IF v_Bank IS NULL OR v_Bank = '' THEN
        SELECT CurrentValue INTO v_Bank FROM SYSTEMSETTINGS WHERE SettingKey = 'CLIENTBANKAC' LIMIT 1;
    END IF;

    INSERT INTO CLIENTBANK (Date, RefNo, AccNo, MatterNo, Name, Bank, Amount, Staff, Detail, Detail2,
                            CorD, Type, ODFlag, Ticked, TPRCode, TPRFlag, IncomeType, ForeignCurr,
                            ForeignAmt, CBCategory, CBCategoryAllocTransNo, TransID, IsTransfer,
                            IncludeInReturn, Cancelled)
    VALUES (p_Date, p_RefNo, NULLIF(p_Client, ''), NULLIF(p_Matter, ''), v_Name, v_Bank, p_Amount, p_Staff,
            p_Detail, p_Detail2, p_CorD, p_Type, IF(v_Balance < 0, 'Y', 'N'), 0, p_TPRCode,
            IF(COALESCE(p_IncludeInReturn, 0) = 1, 'Y', 'N'), p_IncomeType, p_ForeignCurr, p_ForeignAmt,
            p_CBCategory, p_CBCategoryAllocTransNo, p_TransID, COALESCE(p_IsTransfer, 0),
            COALESCE(p_IncludeInReturn, 0), 0);
    SET p_Number = LAST_INSERT_ID();
END $$

-- Writes one CASH row.
DROP PROCEDURE IF EXISTS spBankCashLine $$
CREATE PROCEDURE spBankCashLine(
    IN p_TransID INT, IN p_Type VARCHAR(1), IN p_Date DATETIME, IN p_LogCode VARCHAR(3),
    IN p_RefNo VARCHAR(20), IN p_Amount DECIMAL(19,4), IN p_TprCode VARCHAR(5), IN p_IncludeInReturn TINYINT,
    IN p_Detail VARCHAR(50), IN p_Payee VARCHAR(50), IN p_NomCode VARCHAR(3), IN p_NominalIsSplit TINYINT,
    IN p_NominalSplit LONGTEXT, IN p_AmountSplit LONGTEXT, IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE,
    IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_RecurringID INT, IN p_Description VARCHAR(100),
    OUT p_Number INT)
BEGIN
    INSERT INTO CASH (Date, RefNo, Payee, Detail, Amount, Ticked, Lodgement, LogCode, NomCode, Type, Cancel,
                      MatterNo, AccNo, TprCode, TprFlag, ForeignCurr, ForeignAmt, TransID, IncludeInReturn,
                      NominalIsSplit, NominalSplit, AmountSplit, Description, RecurringID)
    VALUES (p_Date, p_RefNo, p_Payee, p_Detail, p_Amount, 0, NULL, p_LogCode, NULLIF(p_NomCode, ''), p_Type, 'N',
            p_Matter, p_Client, NULLIF(p_TprCode, ''), IF(COALESCE(p_IncludeInReturn, 0) = 1, 'Y', 'N'),
            p_ForeignCurr, p_ForeignAmt, p_TransID, COALESCE(p_IncludeInReturn, 0),
            COALESCE(p_NominalIsSplit, 0), p_NominalSplit, p_AmountSplit, p_Description, p_RecurringID);
    SET p_Number = LAST_INSERT_ID();
END $$


-- Writes the nominal double entry of one CASH row to TRANS (Type N, + debit / - credit, LogCode
-- the other side, the rows of the TransID summing to zero): the bank or cash account (LogCode)
-- against the analysis code, or against each code of a split analysis. Rows of an entry with no
-- analysis code are left out.
DROP PROCEDURE IF EXISTS spBankCashNominal $$
CREATE PROCEDURE spBankCashNominal(IN p_Number INT)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Type VARCHAR(1);
    DECLARE v_Date DATETIME;
    DECLARE v_RefNo VARCHAR(20);
    DECLARE v_Detail VARCHAR(50);
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Bank VARCHAR(3);
    DECLARE v_Nom VARCHAR(3);
    DECLARE v_IsSplit TINYINT;
    DECLARE v_NomSplit LONGTEXT;
    DECLARE v_AmtSplit LONGTEXT;
    DECLARE v_Sign INT;
    DECLARE v_Count INT;
    DECLARE i INT DEFAULT 1;

    SELECT TransID, Type, Date, RefNo, Detail, Amount, LogCode, NomCode, COALESCE(NominalIsSplit, 0), NominalSplit, AmountSplit
      INTO v_TransID, v_Type, v_Date, v_RefNo, v_Detail, v_Amount, v_Bank, v_Nom, v_IsSplit, v_NomSplit, v_AmtSplit
      FROM CASH WHERE Number = p_Number;
    DELETE FROM TRANS WHERE TransID = v_TransID AND Type = 'N';
    SET v_Sign = IF(v_Type = 'R', 1, -1);

    IF v_IsSplit = 1 AND COALESCE(v_NomSplit, '') <> '' THEN
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
        VALUES (v_Date, LEFT(v_RefNo, 10), v_Detail, v_Sign * v_Amount, SUBSTRING_INDEX(v_NomSplit, ';', 1), v_Bank, 'N', v_TransID);
        SET v_Count = 1 + LENGTH(v_NomSplit) - LENGTH(REPLACE(v_NomSplit, ';', ''));
        WHILE i <= v_Count DO
            INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
            VALUES (v_Date, LEFT(v_RefNo, 10), v_Detail,
                    -v_Sign * CAST(REPLACE(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(v_AmtSplit, ';', i), ';', -1)), ',', '.') AS DECIMAL(19,4)),
                    v_Bank, TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(v_NomSplit, ';', i), ';', -1)), 'N', v_TransID);
            SET i = i + 1;
        END WHILE;
    ELSEIF COALESCE(v_Nom, '') <> '' THEN
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
        VALUES (v_Date, LEFT(v_RefNo, 10), v_Detail, v_Sign * v_Amount, v_Nom, v_Bank, 'N', v_TransID),
               (v_Date, LEFT(v_RefNo, 10), v_Detail, -v_Sign * v_Amount, v_Bank, v_Nom, 'N', v_TransID);
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Client transactions
-- -----------------------------------------------------------------------------------------

-- One receipt or payment; only one of the four amounts is used (the first not zero). Returns
-- the new number, 0 when no amount was given.
DROP PROCEDURE IF EXISTS spClientTransactionAdd $$
CREATE PROCEDURE spClientTransactionAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(25), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Staff VARCHAR(5), IN p_Type VARCHAR(1),
    IN p_TPRCode VARCHAR(10), IN p_IncludeInReturn TINYINT, IN p_IncomeType VARCHAR(1),
    IN p_AmountC1 DECIMAL(19,4), IN p_AmountC2 DECIMAL(19,4), IN p_AmountD1 DECIMAL(19,4), IN p_AmountD2 DECIMAL(19,4),
    IN p_C1ForeignCurr VARCHAR(5), IN p_C2ForeignCurr VARCHAR(5), IN p_D1ForeignCurr VARCHAR(5), IN p_D2ForeignCurr VARCHAR(5),
    IN p_C1ForeignAmt DOUBLE, IN p_C2ForeignAmt DOUBLE, IN p_D1ForeignAmt DOUBLE, IN p_D2ForeignAmt DOUBLE,
    IN p_CBCategory VARCHAR(10), IN p_CBCategoryAllocTransNo INT)
BEGIN
    DECLARE v_CorD VARCHAR(2) DEFAULT NULL;
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Curr VARCHAR(5);
    DECLARE v_FAmt DOUBLE;
    DECLARE v_TransID INT;
    DECLARE v_Number INT DEFAULT 0;

    IF COALESCE(p_AmountC1, 0) <> 0 THEN
        SET v_CorD = 'C1', v_Amount = p_AmountC1, v_Curr = p_C1ForeignCurr, v_FAmt = p_C1ForeignAmt;
    ELSEIF COALESCE(p_AmountC2, 0) <> 0 THEN
        SET v_CorD = 'C2', v_Amount = p_AmountC2, v_Curr = p_C2ForeignCurr, v_FAmt = p_C2ForeignAmt;
    ELSEIF COALESCE(p_AmountD1, 0) <> 0 THEN
        SET v_CorD = 'D1', v_Amount = p_AmountD1, v_Curr = p_D1ForeignCurr, v_FAmt = p_D1ForeignAmt;
    ELSEIF COALESCE(p_AmountD2, 0) <> 0 THEN
        SET v_CorD = 'D2', v_Amount = p_AmountD2, v_Curr = p_D2ForeignCurr, v_FAmt = p_D2ForeignAmt;
    END IF;

    IF v_CorD IS NOT NULL THEN
        CALL spBankNewTransaction(9, p_TransDate, v_TransID);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, p_Client, p_Matter, v_CorD, NULL, p_Type,
                                  v_Amount, p_Staff, p_Detail1, p_Detail2, NULLIF(p_TPRCode, ''), p_IncludeInReturn,
                                  p_IncomeType, NULLIF(v_Curr, ''), v_FAmt, 0, NULLIF(p_CBCategory, ''),
                                  p_CBCategoryAllocTransNo, v_Number);
    END IF;
    SELECT v_Number AS TransNo;
END $$

-- One receipt or payment over several matters (";"-lists of clients, matters and amounts that
-- add up to the total). Returns the number of the first line, 0 when the parts do not add up.
DROP PROCEDURE IF EXISTS spClientMultTransactionAdd $$
CREATE PROCEDURE spClientMultTransactionAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(25), IN p_CorD VARCHAR(2), IN p_ClientSplit LONGTEXT,
    IN p_MatterSplit LONGTEXT, IN p_AmountSplit LONGTEXT, IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50),
    IN p_Staff VARCHAR(5), IN p_Type VARCHAR(1), IN p_TPRCode VARCHAR(10), IN p_IncludeInReturn TINYINT,
    IN p_IncomeType VARCHAR(1), IN p_TotalAmount DECIMAL(19,4))
BEGIN
    DECLARE v_Count INT;
    DECLARE i INT DEFAULT 1;
    DECLARE v_Sum DECIMAL(19,4) DEFAULT 0;
    DECLARE v_TransID INT;
    DECLARE v_Number INT;
    DECLARE v_First INT DEFAULT 0;

    SET v_Count = 1 + LENGTH(p_AmountSplit) - LENGTH(REPLACE(p_AmountSplit, ';', ''));
    WHILE i <= v_Count DO
        SET v_Sum = v_Sum + CAST(REPLACE(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_AmountSplit, ';', i), ';', -1)), ',', '.') AS DECIMAL(19,4));
        SET i = i + 1;
    END WHILE;

    IF p_AmountSplit IS NOT NULL AND p_AmountSplit <> '' AND ABS(v_Sum - COALESCE(p_TotalAmount, 0)) < 0.005 THEN
        CALL spBankNewTransaction(9, p_TransDate, v_TransID);
        SET i = 1;
        WHILE i <= v_Count DO
            CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo,
                TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_ClientSplit, ';', i), ';', -1)),
                TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_MatterSplit, ';', i), ';', -1)),
                COALESCE(NULLIF(p_CorD, ''), 'C1'), NULL, p_Type,
                CAST(REPLACE(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_AmountSplit, ';', i), ';', -1)), ',', '.') AS DECIMAL(19,4)),
                p_Staff, p_Detail1, p_Detail2, NULLIF(p_TPRCode, ''), p_IncludeInReturn, p_IncomeType, NULL, NULL, 0,
                NULL, NULL, v_Number);
            IF v_First = 0 THEN SET v_First = v_Number; END IF;
            SET i = i + 1;
        END WHILE;
    END IF;
    SELECT v_First AS TransNo;
END $$

DROP PROCEDURE IF EXISTS spClientTransactionLoad $$
CREATE PROCEDURE spClientTransactionLoad(IN p_TransNo INT)
BEGIN
    SELECT Date, AccNo, MatterNo, RefNo, CorD, Type, Staff, Amount, Detail, Detail2, IsTransfer,
           TPRCode AS TprCode, IncludeInReturn
    FROM CLIENTBANK WHERE Number = p_TransNo;
END $$

-- Changes the given fields of one client transaction. A new client or matter also takes the
-- client's name and the matter's bank. Returns the number, no row when there is no such entry.
DROP PROCEDURE IF EXISTS spClientTransactionEdit $$
CREATE PROCEDURE spClientTransactionEdit(
    IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_ClientNew VARCHAR(10), IN p_MatterNew VARCHAR(10),
    IN p_RefNoNew VARCHAR(25), IN p_3rdPartyNew VARCHAR(10), IN p_IncludeInReturnNew TINYINT,
    IN p_TransDateNew DATETIME, IN p_Detail1New VARCHAR(50), IN p_Detail2New VARCHAR(50), IN p_TypeNew VARCHAR(1))
BEGIN
    UPDATE CLIENTBANK
       SET Amount = COALESCE(p_AmountNew, Amount),
           AccNo = COALESCE(p_ClientNew, AccNo),
           MatterNo = COALESCE(p_MatterNew, MatterNo),
           RefNo = COALESCE(p_RefNoNew, RefNo),
           TPRCode = COALESCE(p_3rdPartyNew, TPRCode),
           IncludeInReturn = COALESCE(p_IncludeInReturnNew, IncludeInReturn),
           TPRFlag = IF(COALESCE(p_IncludeInReturnNew, IncludeInReturn) = 1, 'Y', 'N'),
           Date = COALESCE(p_TransDateNew, Date),
           Detail = COALESCE(p_Detail1New, Detail),
           Detail2 = COALESCE(p_Detail2New, Detail2),
           Type = COALESCE(p_TypeNew, Type)
     WHERE Number = p_TransNo;

    IF p_MatterNew IS NOT NULL THEN
        UPDATE CLIENTBANK cb
          JOIN MATTERS m ON m.MatterNo = cb.MatterNo
          LEFT JOIN CLIENTS c ON c.AccountNo = cb.AccNo
           SET cb.Bank = COALESCE(NULLIF(CASE cb.CorD WHEN 'C2' THEN m.Current2 WHEN 'D1' THEN m.Deposit1
                                               WHEN 'D2' THEN m.Deposit2 ELSE m.Current1 END, ''), cb.Bank),
               cb.Name = LEFT(TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))), 30)
         WHERE cb.Number = p_TransNo;
    END IF;
    IF p_TransDateNew IS NOT NULL THEN
        UPDATE TRANSACTIONS t JOIN CLIENTBANK cb ON cb.TransID = t.ID
           SET t.TransDate = p_TransDateNew WHERE cb.Number = p_TransNo;
    END IF;

    SELECT Number FROM CLIENTBANK WHERE Number = p_TransNo;
END $$

-- Edits one side of a transfer. Amount, date, reference and details go to every row of the
-- transfer (both client bank sides and the office side of a client/office transfer); a new
-- client or matter only to this side.
DROP PROCEDURE IF EXISTS spClientTransferEdit $$
CREATE PROCEDURE spClientTransferEdit(
    IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_ClientNew VARCHAR(10), IN p_MatterNew VARCHAR(10),
    IN p_RefNoNew VARCHAR(25), IN p_3rdPartyNew VARCHAR(10), IN p_IncludeInReturnNew TINYINT,
    IN p_TransDateNew DATETIME, IN p_Detail1New VARCHAR(50), IN p_Detail2New VARCHAR(50), IN p_TypeNew VARCHAR(1))
BEGIN
    DECLARE v_TransID INT DEFAULT NULL;
    DECLARE v_Cash INT DEFAULT NULL;
    SELECT TransID INTO v_TransID FROM CLIENTBANK WHERE Number = p_TransNo;

    -- This side as a plain client transaction (the type of a transfer side stays).
    UPDATE CLIENTBANK
       SET AccNo = COALESCE(p_ClientNew, AccNo),
           MatterNo = COALESCE(p_MatterNew, MatterNo),
           TPRCode = COALESCE(p_3rdPartyNew, TPRCode),
           IncludeInReturn = COALESCE(p_IncludeInReturnNew, IncludeInReturn)
     WHERE Number = p_TransNo;
    IF p_MatterNew IS NOT NULL THEN
        UPDATE CLIENTBANK cb
          JOIN MATTERS m ON m.MatterNo = cb.MatterNo
          LEFT JOIN CLIENTS c ON c.AccountNo = cb.AccNo
           SET cb.Bank = COALESCE(NULLIF(CASE cb.CorD WHEN 'C2' THEN m.Current2 WHEN 'D1' THEN m.Deposit1
                                               WHEN 'D2' THEN m.Deposit2 ELSE m.Current1 END, ''), cb.Bank),
               cb.Name = LEFT(TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))), 30)
         WHERE cb.Number = p_TransNo;
    END IF;

    IF v_TransID IS NOT NULL THEN
        UPDATE CLIENTBANK
           SET Amount = COALESCE(p_AmountNew, Amount),
               RefNo = COALESCE(p_RefNoNew, RefNo),
               Date = COALESCE(p_TransDateNew, Date),
               Detail = COALESCE(p_Detail1New, Detail),
               Detail2 = COALESCE(p_Detail2New, Detail2)
         WHERE TransID = v_TransID AND IsTransfer = 1;
        UPDATE CASH
           SET Amount = COALESCE(p_AmountNew, Amount),
               RefNo = COALESCE(LEFT(p_RefNoNew, 20), RefNo),
               Date = COALESCE(p_TransDateNew, Date)
         WHERE TransID = v_TransID;
        SET v_Cash = (SELECT MIN(Number) FROM CASH WHERE TransID = v_TransID);
        IF v_Cash IS NOT NULL THEN
            CALL spBankCashNominal(v_Cash);
        END IF;
        UPDATE TRANSACTIONS SET TransDate = COALESCE(p_TransDateNew, TransDate) WHERE ID = v_TransID;
    END IF;

    SELECT Number FROM CLIENTBANK WHERE Number = p_TransNo;
END $$

-- 1 when paying p_Amount out of the matter's account would take it below zero.
DROP PROCEDURE IF EXISTS spCheckClientBankOverdrawn $$
CREATE PROCEDURE spCheckClientBankOverdrawn(IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_CorD VARCHAR(2), IN p_Amount DECIMAL(19,4))
BEGIN
    DECLARE v_Balance DECIMAL(19,4) DEFAULT 0;
    CALL spBankClientBalance(p_Client, p_Matter, p_CorD, v_Balance);
    SELECT IF(v_Balance - COALESCE(p_Amount, 0) < 0, 1, 0) AS Overdrawn;
END $$

-- -----------------------------------------------------------------------------------------
-- Client transfers (both sides share the TransID and have IsTransfer = 1)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spClientTransferBankToBankAdd $$
CREATE PROCEDURE spClientTransferBankToBankAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(25), IN p_Amount DECIMAL(19,4), IN p_Staff VARCHAR(5),
    IN p_FromBank VARCHAR(10), IN p_ToBank VARCHAR(10), IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_First INT DEFAULT 0;
    DECLARE v_Number INT;
    IF COALESCE(p_Amount, 0) > 0 AND p_FromBank <> p_ToBank THEN
        CALL spBankNewTransaction(5, p_TransDate, v_TransID);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, NULL, NULL, NULL, p_FromBank, 'P', p_Amount, p_Staff,
                                  LEFT(CONCAT('Transfer to ', p_ToBank), 50), NULL, NULL, 0, NULL,
                                  NULLIF(p_ForeignCurr, ''), p_ForeignAmt, 1, NULL, NULL, v_First);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, NULL, NULL, NULL, p_ToBank, 'R', p_Amount, p_Staff,
                                  LEFT(CONCAT('Transfer from ', p_FromBank), 50), NULL, NULL, 0, NULL,
                                  NULLIF(p_ForeignCurr, ''), p_ForeignAmt, 1, NULL, NULL, v_Number);
    END IF;
    SELECT v_First AS TransNo;
END $$

DROP PROCEDURE IF EXISTS spClientTransferMattToMattAdd $$
CREATE PROCEDURE spClientTransferMattToMattAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(25), IN p_Amount DECIMAL(19,4), IN p_Staff VARCHAR(5),
    IN p_FromClient VARCHAR(10), IN p_FromMatter VARCHAR(10), IN p_FromCorD VARCHAR(2),
    IN p_ToClient VARCHAR(10), IN p_ToMatter VARCHAR(10), IN p_ToCorD VARCHAR(2),
    IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_First INT DEFAULT 0;
    DECLARE v_Number INT;
    IF COALESCE(p_Amount, 0) > 0 THEN
        CALL spBankNewTransaction(6, p_TransDate, v_TransID);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, p_FromClient, p_FromMatter, COALESCE(NULLIF(p_FromCorD, ''), 'C1'),
                                  NULL, 'P', p_Amount, p_Staff, LEFT(CONCAT('Transfer to ', p_ToClient, '/', p_ToMatter), 50),
                                  NULL, NULL, 0, NULL, NULLIF(p_ForeignCurr, ''), p_ForeignAmt, 1, NULL, NULL, v_First);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, p_ToClient, p_ToMatter, COALESCE(NULLIF(p_ToCorD, ''), 'C1'),
                                  NULL, 'R', p_Amount, p_Staff, LEFT(CONCAT('Transfer from ', p_FromClient, '/', p_FromMatter), 50),
                                  NULL, NULL, 0, NULL, NULLIF(p_ForeignCurr, ''), p_ForeignAmt, 1, NULL, NULL, v_Number);
    END IF;
    SELECT v_First AS TransNo;
END $$

-- Direction 0: client account to office bank; 1: office bank to client account.
DROP PROCEDURE IF EXISTS spClientTransferClntToOffAdd $$
CREATE PROCEDURE spClientTransferClntToOffAdd(
    IN p_Direction INT, IN p_TransDate DATETIME, IN p_RefNo VARCHAR(25), IN p_Amount DECIMAL(19,4),
    IN p_Staff VARCHAR(5), IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10), IN p_CorD VARCHAR(2),
    IN p_OfficeBank VARCHAR(3), IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_First INT DEFAULT 0;
    DECLARE v_Cash INT;
    IF COALESCE(p_Amount, 0) > 0 THEN
        CALL spBankNewTransaction(7, p_TransDate, v_TransID);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, p_Client, p_Matter, COALESCE(NULLIF(p_CorD, ''), 'C1'), NULL,
                                  IF(COALESCE(p_Direction, 0) = 0, 'P', 'R'), p_Amount, p_Staff,
                                  IF(COALESCE(p_Direction, 0) = 0, 'Transfer to office', 'Transfer from office'),
                                  NULL, NULL, 0, NULL, NULLIF(p_ForeignCurr, ''), p_ForeignAmt, 1, NULL, NULL, v_First);
        CALL spBankCashLine(v_TransID, IF(COALESCE(p_Direction, 0) = 0, 'R', 'P'), p_TransDate, p_OfficeBank, LEFT(p_RefNo, 20),
                            p_Amount, NULL, 0, LEFT(CONCAT(IF(COALESCE(p_Direction, 0) = 0, 'Transfer from client ', 'Transfer to client '),
                            p_Client, '/', p_Matter), 50), NULL, '700', 0, NULL, NULL, NULLIF(p_ForeignCurr, ''), p_ForeignAmt,
                            p_Client, p_Matter, NULL, NULL, v_Cash);
        -- The office side: the office bank against debtors control (700).
        CALL spBankCashNominal(v_Cash);
    END IF;
    SELECT v_First AS TransNo;
END $$

-- Direction 0: current to deposit; 1: deposit to current (the accounts are given).
DROP PROCEDURE IF EXISTS spClientTransferCurrToDepAdd $$
CREATE PROCEDURE spClientTransferCurrToDepAdd(
    IN p_Direction INT, IN p_TransDate DATETIME, IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10),
    IN p_Staff VARCHAR(5), IN p_RefNo VARCHAR(25), IN p_FromCorD VARCHAR(2), IN p_ToCorD VARCHAR(2),
    IN p_Amount DECIMAL(19,4), IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_First INT DEFAULT 0;
    DECLARE v_Number INT;
    DECLARE v_From VARCHAR(2) DEFAULT COALESCE(NULLIF(p_FromCorD, ''), IF(COALESCE(p_Direction, 0) = 0, 'C1', 'D1'));
    DECLARE v_To VARCHAR(2) DEFAULT COALESCE(NULLIF(p_ToCorD, ''), IF(COALESCE(p_Direction, 0) = 0, 'D1', 'C1'));
    IF COALESCE(p_Amount, 0) > 0 AND v_From <> v_To THEN
        CALL spBankNewTransaction(8, p_TransDate, v_TransID);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, p_Client, p_Matter, v_From, NULL, 'P', p_Amount, p_Staff,
                                  CONCAT('Transfer to ', v_To), NULL, NULL, 0, NULL, NULLIF(p_ForeignCurr, ''), p_ForeignAmt,
                                  1, NULL, NULL, v_First);
        CALL spBankClientBankLine(v_TransID, p_TransDate, p_RefNo, p_Client, p_Matter, v_To, NULL, 'R', p_Amount, p_Staff,
                                  CONCAT('Transfer from ', v_From), NULL, NULL, 0, NULL, NULLIF(p_ForeignCurr, ''), p_ForeignAmt,
                                  1, NULL, NULL, v_Number);
    END IF;
    SELECT v_First AS TransNo;
END $$

-- -----------------------------------------------------------------------------------------
-- Reconciliation
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spGetLastReconciliation $$
CREATE PROCEDURE spGetLastReconciliation(IN p_RecType VARCHAR(12))
BEGIN
    SELECT RecType, OpeningBalDate, ClosingBalDate, OpeningBal, ClosingBal
    FROM RECONCILIATIONS WHERE RecType = p_RecType
    ORDER BY ClosingBalDate DESC, ID DESC LIMIT 1;
END $$

-- Entries of the client bank not yet reconciled, up to the statement date.
DROP PROCEDURE IF EXISTS spGetClientReconciliationItems $$
CREATE PROCEDURE spGetClientReconciliationItems(IN p_BankCode VARCHAR(10), IN p_OpeningDate DATETIME, IN p_ClosingDate DATETIME)
BEGIN
    SELECT Number, Date, RefNo, Detail, Amount, Type
    FROM CLIENTBANK
    WHERE Bank = p_BankCode AND COALESCE(Ticked, 0) = 0 AND COALESCE(Cancelled, 0) = 0
      AND (p_ClosingDate IS NULL OR Date < DATE_ADD(DATE(p_ClosingDate), INTERVAL 1 DAY))
    ORDER BY Date, Number;
END $$

-- Entries of the office bank not yet reconciled (cancelled cheques left out), up to the
-- statement date.
DROP PROCEDURE IF EXISTS spGetOfficeReconciliationItems $$
CREATE PROCEDURE spGetOfficeReconciliationItems(IN p_BankCode VARCHAR(3), IN p_OpeningDate DATETIME, IN p_ClosingDate DATETIME)
BEGIN
    SELECT Number, Date, RefNo, Detail, Payee, Amount, NomCode, Type
    FROM CASH
    WHERE LogCode = p_BankCode AND COALESCE(Ticked, 0) = 0 AND COALESCE(Cancel, 'N') <> 'Y'
      AND (p_ClosingDate IS NULL OR Date < DATE_ADD(DATE(p_ClosingDate), INTERVAL 1 DAY))
    ORDER BY Date, Number;
END $$

-- Saves the reconciliation and ticks its items: p_TransNoSplit and p_DateSplit are parallel
-- ";"-lists of entry numbers and the dates they cleared. Returns the new ID.
DROP PROCEDURE IF EXISTS spReconciliationAdd $$
CREATE PROCEDURE spReconciliationAdd(
    IN p_RecType VARCHAR(12), IN p_OpeningBalDate DATETIME, IN p_OpeningBal DECIMAL(19,4),
    IN p_ClosingBalDate DATETIME, IN p_ClosingBal DECIMAL(19,4), IN p_TransNoSplit LONGTEXT, IN p_DateSplit LONGTEXT)
BEGIN
    DECLARE v_ID INT;
    DECLARE v_Count INT DEFAULT 0;
    DECLARE i INT DEFAULT 1;
    DECLARE v_No INT;
    DECLARE v_Date DATETIME;

    INSERT INTO RECONCILIATIONS (RecType, OpeningBalDate, OpeningBal, ClosingBalDate, ClosingBal)
    VALUES (p_RecType, p_OpeningBalDate, p_OpeningBal, p_ClosingBalDate, p_ClosingBal);
    SET v_ID = LAST_INSERT_ID();

    IF p_TransNoSplit IS NOT NULL AND p_TransNoSplit <> '' THEN
        SET v_Count = 1 + LENGTH(p_TransNoSplit) - LENGTH(REPLACE(p_TransNoSplit, ';', ''));
    END IF;
    WHILE i <= v_Count DO
        SET v_No = CAST(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_TransNoSplit, ';', i), ';', -1)) AS SIGNED);
        SET v_Date = COALESCE(STR_TO_DATE(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_DateSplit, ';', i), ';', -1)), '%Y-%m-%d'),
                              p_ClosingBalDate);
        IF LEFT(p_RecType, 1) = 'C' THEN
            UPDATE CLIENTBANK SET Ticked = 1, RecDate = v_Date WHERE Number = v_No;
        ELSE
            UPDATE CASH SET Ticked = 1, RecDate = v_Date WHERE Number = v_No;
        END IF;
        SET i = i + 1;
    END WHILE;

    SELECT v_ID AS ID;
END $$

-- -----------------------------------------------------------------------------------------
-- Bank and cash entries (CASH: P cheque payment, R cash receipt)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spBankAndCashEntryAdd $$
CREATE PROCEDURE spBankAndCashEntryAdd(
    IN p_Type VARCHAR(1), IN p_TransDate DATETIME, IN p_BankCode VARCHAR(3), IN p_RefNo VARCHAR(20),
    IN p_Amount DECIMAL(19,4), IN p_3rdParty VARCHAR(5), IN p_IncludeInReturn TINYINT, IN p_Detail VARCHAR(50),
    IN p_Payee VARCHAR(50), IN p_NominalIsSplit TINYINT, IN p_NominalSplit LONGTEXT, IN p_AmountSplit LONGTEXT,
    IN p_NominalCode VARCHAR(3), IN p_ForeignCurr VARCHAR(5), IN p_ForeignAmt DOUBLE)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Number INT DEFAULT 0;
    IF COALESCE(p_Amount, 0) <> 0 THEN
        CALL spBankNewTransaction(IF(p_Type = 'R', 14, 13), p_TransDate, v_TransID);
        CALL spBankCashLine(v_TransID, p_Type, p_TransDate, p_BankCode, p_RefNo, p_Amount, p_3rdParty, p_IncludeInReturn,
                            p_Detail, p_Payee, IF(COALESCE(p_NominalIsSplit, 0) = 1, NULL, p_NominalCode), p_NominalIsSplit,
                            IF(COALESCE(p_NominalIsSplit, 0) = 1, p_NominalSplit, NULL),
                            IF(COALESCE(p_NominalIsSplit, 0) = 1, p_AmountSplit, NULL),
                            NULLIF(p_ForeignCurr, ''), p_ForeignAmt, NULL, NULL, NULL, NULL, v_Number);
        CALL spBankCashNominal(v_Number);
    END IF;
    SELECT v_Number AS TransNo;
END $$

DROP PROCEDURE IF EXISTS spBankandCashEntryLoad $$
CREATE PROCEDURE spBankandCashEntryLoad(IN p_TransNo INT)
BEGIN
    SELECT Date, NomCode, LogCode, RefNo, Amount, TprCode, IncludeInReturn, Detail, Payee, Type
    FROM CASH WHERE Number = p_TransNo;
END $$

DROP PROCEDURE IF EXISTS spBankandCashEntryEdit $$
CREATE PROCEDURE spBankandCashEntryEdit(
    IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_RefNoNew VARCHAR(20), IN p_3rdPartyNew VARCHAR(5),
    IN p_IncludeInReturnNew TINYINT, IN p_TransDateNew DATETIME, IN p_DetailNew VARCHAR(50), IN p_PayeeNew VARCHAR(50))
BEGIN
    UPDATE CASH
       SET Amount = COALESCE(p_AmountNew, Amount),
           RefNo = COALESCE(p_RefNoNew, RefNo),
           TprCode = COALESCE(NULLIF(p_3rdPartyNew, ''), IF(p_3rdPartyNew = '', NULL, TprCode)),
           IncludeInReturn = COALESCE(p_IncludeInReturnNew, IncludeInReturn),
           TprFlag = IF(COALESCE(p_IncludeInReturnNew, IncludeInReturn) = 1, 'Y', 'N'),
           Date = COALESCE(p_TransDateNew, Date),
           Detail = COALESCE(p_DetailNew, Detail),
           Payee = COALESCE(p_PayeeNew, Payee)
     WHERE Number = p_TransNo;
    IF p_TransDateNew IS NOT NULL THEN
        UPDATE TRANSACTIONS t JOIN CASH c ON c.TransID = t.ID SET t.TransDate = p_TransDateNew WHERE c.Number = p_TransNo;
    END IF;
    IF EXISTS (SELECT 1 FROM CASH WHERE Number = p_TransNo) THEN
        CALL spBankCashNominal(p_TransNo);
    END IF;
    SELECT Number FROM CASH WHERE Number = p_TransNo;
END $$

-- Cancels a cheque payment not yet cancelled or reconciled. No row when nothing was cancelled.
DROP PROCEDURE IF EXISTS spBankandCashEntryCancel $$
CREATE PROCEDURE spBankandCashEntryCancel(IN p_TransNo INT)
BEGIN
    UPDATE CASH SET Cancel = 'Y'
     WHERE Number = p_TransNo AND Type = 'P' AND COALESCE(Cancel, 'N') <> 'Y' AND COALESCE(Ticked, 0) = 0;
    IF ROW_COUNT() > 0 THEN
        UPDATE TRANSACTIONS t JOIN CASH c ON c.TransID = t.ID SET t.Cancelled = 1 WHERE c.Number = p_TransNo;
        -- The nominal entry is reversed on the day of the cancellation.
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, ForeignAmt, ForeignCurr, TransID)
        SELECT CURDATE(), t.RefNo, LEFT(CONCAT('Cancelled: ', COALESCE(t.Detail, '')), 50), -t.Amount, t.LogCode, t.NomCode,
               'N', t.ForeignAmt, t.ForeignCurr, t.TransID
          FROM TRANS t JOIN CASH c ON c.TransID = t.TransID
         WHERE c.Number = p_TransNo AND t.Type = 'N';
        SELECT p_TransNo AS TransNo;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spCheckBankandCashEntryIsSplit $$
CREATE PROCEDURE spCheckBankandCashEntryIsSplit(IN p_TransNo INT)
BEGIN
    SELECT COALESCE(NominalIsSplit, 0) AS IsSplit FROM CASH WHERE Number = p_TransNo;
END $$

-- 1 while the entry may be edited: not cancelled, not reconciled, and for a receipt not lodged.
DROP PROCEDURE IF EXISTS spValidateBankandCashEntryEdit $$
CREATE PROCEDURE spValidateBankandCashEntryEdit(IN p_TransNo INT)
BEGIN
    SELECT IF(COALESCE(Cancel, 'N') <> 'Y' AND COALESCE(Ticked, 0) = 0
              AND NOT (Type = 'R' AND COALESCE(Lodgement, '') <> ''), 1, 0) AS CanEdit
    FROM CASH WHERE Number = p_TransNo;
END $$

-- -----------------------------------------------------------------------------------------
-- Lodgements
-- -----------------------------------------------------------------------------------------

-- Cash receipts (entered as cash receipts) not yet lodged or cancelled.
DROP PROCEDURE IF EXISTS spGetLodgementItems $$
CREATE PROCEDURE spGetLodgementItems()
BEGIN
    SELECT c.Number, c.Date, c.RefNo, c.Detail, c.Payee, c.Amount
    FROM CASH c LEFT JOIN TRANSACTIONS t ON t.ID = c.TransID
    WHERE c.Type = 'R' AND COALESCE(c.Cancel, 'N') <> 'Y' AND COALESCE(c.Lodgement, '') = ''
      AND COALESCE(t.TransTypeID, 14) IN (4, 14)
    ORDER BY c.Number;
END $$

-- Lodges the listed receipts to the bank under one reference (L + the date when none is given).
-- The receipts must still be unlodged and add up to the total; otherwise nothing changes and no
-- row is returned.
DROP PROCEDURE IF EXISTS spPerformLodgement $$
CREATE PROCEDURE spPerformLodgement(
    IN p_BankCode VARCHAR(3), IN p_LodgementDate DATETIME, IN p_LodgementRef VARCHAR(20),
    IN p_TotalAmount DECIMAL(19,4), IN p_CashNoSplit LONGTEXT)
BEGIN
    DECLARE v_Count INT DEFAULT 0;
    DECLARE i INT DEFAULT 1;
    DECLARE v_Sum DECIMAL(19,4) DEFAULT 0;
    DECLARE v_Found INT DEFAULT 0;
    DECLARE v_Ref VARCHAR(10);
    DECLARE v_TransID INT;

    SET v_Ref = LEFT(COALESCE(NULLIF(TRIM(p_LodgementRef), ''), CONCAT('L', DATE_FORMAT(COALESCE(p_LodgementDate, NOW()), '%Y%m%d'))), 10);
    IF p_CashNoSplit IS NOT NULL AND p_CashNoSplit <> '' THEN
        SET v_Count = 1 + LENGTH(p_CashNoSplit) - LENGTH(REPLACE(p_CashNoSplit, ';', ''));
    END IF;

    DROP TEMPORARY TABLE IF EXISTS tmpLodgement;
    CREATE TEMPORARY TABLE tmpLodgement (Number INT PRIMARY KEY);
    WHILE i <= v_Count DO
        INSERT IGNORE INTO tmpLodgement (Number)
        VALUES (CAST(TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(p_CashNoSplit, ';', i), ';', -1)) AS SIGNED));
        SET i = i + 1;
    END WHILE;

    SELECT COUNT(*), COALESCE(SUM(c.Amount), 0) INTO v_Found, v_Sum
    FROM CASH c JOIN tmpLodgement l ON l.Number = c.Number
    WHERE c.Type = 'R' AND COALESCE(c.Cancel, 'N') <> 'Y' AND COALESCE(c.Lodgement, '') = '';

    IF v_Count > 0 AND v_Found = (SELECT COUNT(*) FROM tmpLodgement) AND ABS(v_Sum - COALESCE(p_TotalAmount, 0)) < 0.005 THEN
        -- In the nominal ledger the lodgement moves the money from the account each receipt was
        -- taken into to the bank, on the lodgement date.
        CALL spBankNewTransaction(14, p_LodgementDate, v_TransID);
        INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type, TransID)
        SELECT p_LodgementDate, v_Ref, 'Lodgement', c.Amount, c.LogCode, p_BankCode, 'N', v_TransID
          FROM CASH c JOIN tmpLodgement l ON l.Number = c.Number WHERE c.LogCode <> p_BankCode
        UNION ALL
        SELECT p_LodgementDate, v_Ref, 'Lodgement', -c.Amount, p_BankCode, c.LogCode, 'N', v_TransID
          FROM CASH c JOIN tmpLodgement l ON l.Number = c.Number WHERE c.LogCode <> p_BankCode;
        UPDATE CASH c JOIN tmpLodgement l ON l.Number = c.Number
           SET c.Lodgement = v_Ref, c.LogCode = p_BankCode;
        SELECT v_Ref AS Lodgement;
    END IF;
    DROP TEMPORARY TABLE IF EXISTS tmpLodgement;
END $$

-- -----------------------------------------------------------------------------------------
-- Recurring cheque payments (RECURRINGCASH templates, RECURRINGCASHDUE payments due, applied
-- payments are CASH rows with RecurringID)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spRecurringBankPaymentAdd $$
CREATE PROCEDURE spRecurringBankPaymentAdd(
    IN p_Description VARCHAR(100), IN p_RefNo VARCHAR(10), IN p_Payee VARCHAR(50), IN p_Detail VARCHAR(50),
    IN p_Amount DECIMAL(19,4), IN p_TPRCode VARCHAR(5), IN p_TPRFlag VARCHAR(10), IN p_LogCode VARCHAR(3),
    IN p_NomCode VARCHAR(3), IN p_DateStart DATETIME, IN p_Interval INT, IN p_Iterations INT)
BEGIN
    INSERT INTO RECURRINGCASH (Description, RefNo, Payee, Detail, Amount, LogCode, NomCode, Type, TprCode, TprFlag,
                               DateStart, `Interval`, Iterations, Completed, Cancelled)
    VALUES (p_Description, p_RefNo, p_Payee, p_Detail, p_Amount, p_LogCode, p_NomCode, 'P', NULLIF(p_TPRCode, ''),
            IF(UPPER(COALESCE(p_TPRFlag, '')) IN ('TRUE', '1', 'Y'), 'Y', 'N'),
            p_DateStart, GREATEST(COALESCE(p_Interval, 1), 1), GREATEST(COALESCE(p_Iterations, 1), 1), 0, 0);
    SELECT LAST_INSERT_ID() AS ID;
END $$

-- Fills RECURRINGCASHDUE with every payment of the active templates that has fallen due (payment
-- k of a template is due DateStart + k * Interval months) and is not yet applied.
DROP PROCEDURE IF EXISTS spBankCalcRecurringCashDue $$
CREATE PROCEDURE spBankCalcRecurringCashDue()
BEGIN
    DECLARE v_Done INT DEFAULT 0;
    DECLARE v_ID INT;
    DECLARE v_Start DATETIME;
    DECLARE v_Interval INT;
    DECLARE v_Iterations INT;
    DECLARE v_Applied INT;
    DECLARE v_Due DATETIME;
    DECLARE cur CURSOR FOR
        SELECT ID, DateStart, GREATEST(COALESCE(`Interval`, 1), 1), COALESCE(Iterations, 0)
        FROM RECURRINGCASH WHERE COALESCE(Completed, 0) = 0 AND COALESCE(Cancelled, 0) = 0;
    DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Done = 1;

    DELETE FROM RECURRINGCASHDUE;
    OPEN cur;
    read_loop: LOOP
        FETCH cur INTO v_ID, v_Start, v_Interval, v_Iterations;
        IF v_Done = 1 THEN LEAVE read_loop; END IF;
        SELECT COUNT(*) INTO v_Applied FROM CASH WHERE RecurringID = v_ID;
        SET v_Due = DATE_ADD(v_Start, INTERVAL v_Applied * v_Interval MONTH);
        WHILE v_Applied < v_Iterations AND v_Due <= CURDATE() DO
            INSERT INTO RECURRINGCASHDUE (Description, Date, RefNo, Payee, Detail, Amount, Ticked, Lodgement, LogCode,
                                          NomCode, Type, Cancel, MatterNo, TprCode, TprFlag, TickDate, RecurringID)
            SELECT Description, v_Due, RefNo, Payee, Detail, Amount, 0, Lodgement, LogCode, NomCode, 'P', 'N', MatterNo,
                   TprCode, TprFlag, NULL, ID
            FROM RECURRINGCASH WHERE ID = v_ID;
            SET v_Applied = v_Applied + 1;
            SET v_Due = DATE_ADD(v_Start, INTERVAL v_Applied * v_Interval MONTH);
        END WHILE;
    END LOOP;
    CLOSE cur;
END $$

DROP PROCEDURE IF EXISTS spCalcRecurringChequePaymentsDue $$
CREATE PROCEDURE spCalcRecurringChequePaymentsDue()
BEGIN
    CALL spBankCalcRecurringCashDue();
    SELECT 1 AS Result;
END $$

-- Posts every payment due as a cheque payment and marks the templates whose payments are all
-- made as completed.
DROP PROCEDURE IF EXISTS spApplyRecurringChequePaymentsDue $$
CREATE PROCEDURE spApplyRecurringChequePaymentsDue()
BEGIN
    DECLARE v_Done INT DEFAULT 0;
    DECLARE v_No INT;
    DECLARE v_TransID INT;
    DECLARE v_Number INT;
    DECLARE v_Date DATETIME;
    DECLARE cur CURSOR FOR SELECT Number, Date FROM RECURRINGCASHDUE ORDER BY Date, Number;
    DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Done = 1;

    CALL spBankCalcRecurringCashDue();
    OPEN cur;
    read_loop: LOOP
        FETCH cur INTO v_No, v_Date;
        IF v_Done = 1 THEN LEAVE read_loop; END IF;
        CALL spBankNewTransaction(13, v_Date, v_TransID);
        INSERT INTO CASH (Date, RefNo, Payee, Detail, Amount, Ticked, LogCode, NomCode, Type, Cancel, MatterNo,
                          TprCode, TprFlag, TransID, IncludeInReturn, NominalIsSplit, Description, RecurringID)
        SELECT Date, RefNo, Payee, Detail, Amount, 0, LogCode, NomCode, 'P', 'N', MatterNo, TprCode, TprFlag, v_TransID,
               IF(TprFlag = 'Y', 1, 0), 0, Description, RecurringID
        FROM RECURRINGCASHDUE WHERE Number = v_No;
        CALL spBankCashNominal(LAST_INSERT_ID());
        DELETE FROM RECURRINGCASHDUE WHERE Number = v_No;
    END LOOP;
    CLOSE cur;

    UPDATE RECURRINGCASH r
       SET r.Completed = 1
     WHERE COALESCE(r.Completed, 0) = 0
       AND (SELECT COUNT(*) FROM CASH c WHERE c.RecurringID = r.ID) >= COALESCE(r.Iterations, 0);
    SELECT 1 AS Result;
END $$

DROP PROCEDURE IF EXISTS spRecurringChequePaymentTransactionCancel $$
CREATE PROCEDURE spRecurringChequePaymentTransactionCancel(IN p_ID INT)
BEGIN
    UPDATE RECURRINGCASH SET Cancelled = 1 WHERE ID = p_ID;
    DELETE FROM RECURRINGCASHDUE WHERE RecurringID = p_ID;
    SELECT COUNT(*) AS Result FROM RECURRINGCASH WHERE ID = p_ID AND Cancelled = 1;
END $$

DELIMITER ;
