-- 003_RalriTec/Database/procs/purchases.sql
-- Purchase ledger: suppliers and non creditors, purchase invoices, supplier payments and their
-- allocation, recurring purchase invoices and payments; and time recording. MariaDB dialect;
-- parameters p_X for the code's @X, NULL = not given. Uses the list helpers of nominal.sql
-- (fnListCount, fnListItem, fnListAmount, fnListTotal, fnSettingDate, spNomNewTransaction,
-- spNomPost).
--
-- Conventions kept by these procedures:
-- * PURCHASES holds invoices (Type I) and payments (Type P); the program's transaction number is
--   PURCHASES.Number, and each row has a TRANSACTIONS row (TransTypeID 11 invoice, 12 payment)
--   whose ID is its TransID. An invoice keeps its analysis code in LogCode (or the split lists),
--   the VAT code in Vat and, when paid at once, the bank in NomCode. A payment keeps the bank in
--   LogCode. Allocate is what has been allocated (invoice: paid off; payment: used), Paid is set
--   once Allocate reaches TotAmt. Allocations are PURCHASEALLOCATIONS rows.
-- * Nominal postings (TRANS, Type N, + debit / - credit, LogCode the other side): an invoice
--   debits its analysis code(s) with the net amount and the VAT account 720 with the VAT, and
--   credits the creditors control account 710 with the gross; paid at once, it also debits 710 and
--   credits the bank. A payment debits 710 and credits the bank.
-- * Recurring invoices (Type I) and payments (Type P) are RECURRINGPURCHASES rows; due dates are
--   DateStart plus 0, 1, .. Iterations-1 times Interval months, up to today, not yet posted (no
--   PURCHASES row with that RecurringID and Date). The scan writes them to RECURRINGPURCHASESDUE;
--   applying posts them with RecurringID.

-- The VAT split of an invoice (spPurchaseInvoiceAdd @VatIsSplit/@VatCodeSplit/@VatAmountSplit).
ALTER TABLE PURCHASES ADD COLUMN IF NOT EXISTS VatIsSplit TINYINT(1) NULL DEFAULT 0;
ALTER TABLE PURCHASES ADD COLUMN IF NOT EXISTS VatCodeSplit LONGTEXT NULL;
ALTER TABLE PURCHASES ADD COLUMN IF NOT EXISTS VatAmountSplit LONGTEXT NULL;

DELIMITER $$

-- The nominal accounts the purchase postings use.
DROP FUNCTION IF EXISTS fnCreditorsControl $$
CREATE FUNCTION fnCreditorsControl() RETURNS VARCHAR(3) DETERMINISTIC RETURN '710' $$
DROP FUNCTION IF EXISTS fnVatControl $$
CREATE FUNCTION fnVatControl() RETURNS VARCHAR(3) DETERMINISTIC RETURN '720' $$

-- -----------------------------------------------------------------------------------------
-- Suppliers (CorN C) and non creditors (CorN N)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spGetSuppliers $$
CREATE PROCEDURE spGetSuppliers(IN p_CorN VARCHAR(1))
BEGIN
    SELECT Code, Name, Address1, Address2, Address3, Address4, Phone, Fax, Contact, TaxRef, ServCode,
           CorN, VatCode, AnalysisCode
    FROM SUPPLIERS WHERE p_CorN IS NULL OR p_CorN = '' OR CorN = p_CorN
    ORDER BY Code;
END $$

DROP PROCEDURE IF EXISTS spSupplierAdd $$
CREATE PROCEDURE spSupplierAdd(IN p_Code VARCHAR(5), IN p_Name VARCHAR(50), IN p_Address1 VARCHAR(50),
    IN p_Address2 VARCHAR(50), IN p_Address3 VARCHAR(50), IN p_Address4 VARCHAR(50), IN p_Phone VARCHAR(30),
    IN p_Fax VARCHAR(30), IN p_Contact VARCHAR(50), IN p_TaxRef VARCHAR(20), IN p_ServiceCode VARCHAR(10),
    IN p_CorN VARCHAR(1), IN p_VatCode VARCHAR(1), IN p_AnalysisCode VARCHAR(20))
BEGIN
    IF p_Code IS NOT NULL AND p_Code <> '' AND NOT EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_Code) THEN
        INSERT INTO SUPPLIERS (Code, Name, Address1, Address2, Address3, Address4, Phone, Fax, Contact, TaxRef,
                               ServCode, CorN, VatCode, AnalysisCode)
        VALUES (p_Code, p_Name, p_Address1, p_Address2, p_Address3, p_Address4, p_Phone, p_Fax, p_Contact, p_TaxRef,
                NULLIF(p_ServiceCode, ''), COALESCE(NULLIF(p_CorN, ''), 'C'), NULLIF(p_VatCode, ''), NULLIF(p_AnalysisCode, ''));
        SELECT p_Code AS Code;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spSupplierEdit $$
CREATE PROCEDURE spSupplierEdit(IN p_Code VARCHAR(5), IN p_Name VARCHAR(50), IN p_Address1 VARCHAR(50),
    IN p_Address2 VARCHAR(50), IN p_Address3 VARCHAR(50), IN p_Address4 VARCHAR(50), IN p_Phone VARCHAR(30),
    IN p_Fax VARCHAR(30), IN p_Contact VARCHAR(50), IN p_TaxRef VARCHAR(20), IN p_ServiceCode VARCHAR(10),
    IN p_CorN VARCHAR(1), IN p_VatCode VARCHAR(1), IN p_AnalysisCode VARCHAR(20))
BEGIN
    IF EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_Code) THEN
        UPDATE SUPPLIERS SET Name = p_Name, Address1 = p_Address1, Address2 = p_Address2, Address3 = p_Address3,
               Address4 = p_Address4, Phone = p_Phone, Fax = p_Fax, Contact = p_Contact, TaxRef = p_TaxRef,
               ServCode = NULLIF(p_ServiceCode, ''), CorN = COALESCE(NULLIF(p_CorN, ''), CorN),
               VatCode = NULLIF(p_VatCode, ''), AnalysisCode = NULLIF(p_AnalysisCode, '')
        WHERE Code = p_Code;
        SELECT p_Code AS Code;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spSupplierLoad $$
CREATE PROCEDURE spSupplierLoad(IN p_Code VARCHAR(5))
BEGIN
    SELECT Name, Address1, Address2, Address3, Address4, Phone, Fax, Contact, TaxRef, ServCode, CorN, VatCode, AnalysisCode
    FROM SUPPLIERS WHERE Code = p_Code;
END $$

-- Deletes a supplier that has no purchases and no recurring purchases; no row when refused.
DROP PROCEDURE IF EXISTS spSupplierDelete $$
CREATE PROCEDURE spSupplierDelete(IN p_SupplierCode VARCHAR(5))
BEGIN
    IF EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_SupplierCode)
       AND NOT EXISTS (SELECT 1 FROM PURCHASES WHERE SuppCode = p_SupplierCode)
       AND NOT EXISTS (SELECT 1 FROM RECURRINGPURCHASES WHERE SuppCode = p_SupplierCode) THEN
        DELETE FROM SUPPLIERS WHERE Code = p_SupplierCode;
        SELECT p_SupplierCode AS Code;
    END IF;
END $$

-- True when no supplier or non creditor has the code yet.
DROP PROCEDURE IF EXISTS spCheckSupplierCodeUnique $$
CREATE PROCEDURE spCheckSupplierCodeUnique(IN p_Supplier VARCHAR(5))
BEGIN
    SELECT fnBit(NOT EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_Supplier)) AS IsUnique;
END $$

-- A row (the name) when the code is a supplier.
DROP PROCEDURE IF EXISTS spValidateSupplier $$
CREATE PROCEDURE spValidateSupplier(IN p_Code VARCHAR(5))
BEGIN
    SELECT COALESCE(Name, '') AS Name FROM SUPPLIERS WHERE Code = p_Code;
END $$

-- Lookup checks of the codes the purchase and time forms take (ctlLookup VATCODE, THIRDPARTY,
-- WORKTYPE): a row (the description) when the code exists.
DROP PROCEDURE IF EXISTS spValidateVatCode $$
CREATE PROCEDURE spValidateVatCode(IN p_Code VARCHAR(1))
BEGIN
    SELECT COALESCE(Description, '') AS Description FROM VATRATES WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateThirdParty $$
CREATE PROCEDURE spValidateThirdParty(IN p_Code VARCHAR(10))
BEGIN
    SELECT COALESCE(Description, '') AS Description FROM THIRDPARTY WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateWorkType $$
CREATE PROCEDURE spValidateWorkType(IN p_Code VARCHAR(5))
BEGIN
    SELECT COALESCE(Description, '') AS Description FROM WORKTYPES WHERE Code = p_Code;
END $$

-- -----------------------------------------------------------------------------------------
-- Posting helpers (called only from procedures)
-- -----------------------------------------------------------------------------------------

-- Rewrites the nominal postings of purchase invoice p_Number.
DROP PROCEDURE IF EXISTS spPurchInvoiceNominal $$
CREATE PROCEDURE spPurchInvoiceNominal(IN p_Number INT)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Date DATETIME;
    DECLARE v_RefNo VARCHAR(10);
    DECLARE v_Detail VARCHAR(50);
    DECLARE v_Code VARCHAR(3);
    DECLARE v_Bank VARCHAR(3);
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Vat DECIMAL(19,4);
    DECLARE v_Paid TINYINT;
    DECLARE v_IsSplit TINYINT;
    DECLARE v_CodeSplit LONGTEXT;
    DECLARE v_AmountSplit LONGTEXT;
    DECLARE v_Creditors VARCHAR(3) DEFAULT fnCreditorsControl();
    DECLARE i INT DEFAULT 1;

    SELECT TransID, Date, RefNo, Detail1, LogCode, NomCode, COALESCE(Amount, 0), COALESCE(VatAmt, 0), Paid,
           COALESCE(AnalysisIsSplit, 0), AnalysisCodeSplit, AnalysisAmountSplit
      INTO v_TransID, v_Date, v_RefNo, v_Detail, v_Code, v_Bank, v_Amount, v_Vat, v_Paid, v_IsSplit, v_CodeSplit, v_AmountSplit
      FROM PURCHASES WHERE Number = p_Number;
    DELETE FROM TRANS WHERE TransID = v_TransID;
    IF v_IsSplit = 1 THEN
        WHILE i <= fnListCount(v_AmountSplit) DO
            CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, fnListItem(v_CodeSplit, i), fnListAmount(v_AmountSplit, i), v_Creditors);
            SET i = i + 1;
        END WHILE;
    ELSE
        CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, v_Code, v_Amount, v_Creditors);
    END IF;
    CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, fnVatControl(), v_Vat, v_Creditors);
    CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, v_Creditors, -(v_Amount + v_Vat),
                   IF(v_IsSplit = 0 AND v_Vat = 0, v_Code, NULL));
    IF v_Paid = 1 AND v_Bank IS NOT NULL AND v_Bank <> '' THEN
        CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, v_Creditors, v_Amount + v_Vat, v_Bank);
        CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, v_Bank, -(v_Amount + v_Vat), v_Creditors);
    END IF;
END $$

-- Rewrites the nominal postings of supplier payment p_Number.
DROP PROCEDURE IF EXISTS spPurchPaymentNominal $$
CREATE PROCEDURE spPurchPaymentNominal(IN p_Number INT)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Date DATETIME;
    DECLARE v_RefNo VARCHAR(10);
    DECLARE v_Detail VARCHAR(50);
    DECLARE v_Bank VARCHAR(3);
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Creditors VARCHAR(3) DEFAULT fnCreditorsControl();

    SELECT TransID, Date, RefNo, Detail1, LogCode, COALESCE(Amount, 0)
      INTO v_TransID, v_Date, v_RefNo, v_Detail, v_Bank, v_Amount
      FROM PURCHASES WHERE Number = p_Number;
    DELETE FROM TRANS WHERE TransID = v_TransID;
    CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, v_Creditors, v_Amount, v_Bank);
    CALL spNomPost(v_TransID, v_Date, v_RefNo, v_Detail, v_Bank, -v_Amount, v_Creditors);
END $$

-- Writes one purchase invoice (and its postings); p_Number = 0 when refused (unknown supplier,
-- analysis, VAT or bank code, or a split that does not add up to the net amount).
DROP PROCEDURE IF EXISTS spPurchInvoiceInsert $$
CREATE PROCEDURE spPurchInvoiceInsert(
    IN p_Date DATETIME, IN p_RefNo VARCHAR(10), IN p_SuppCode VARCHAR(5),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50),
    IN p_IsPaid TINYINT, IN p_IncludeInReturn TINYINT, IN p_BankCode VARCHAR(10), IN p_ChequeNo VARCHAR(20),
    IN p_Amount DECIMAL(19,4), IN p_VatAmt DECIMAL(19,4), IN p_DiscAmount DECIMAL(19,4), IN p_TotalAmount DECIMAL(19,4),
    IN p_AnalysisIsSplit TINYINT, IN p_AnalysisCodeSplit LONGTEXT, IN p_AnalysisAmountSplit LONGTEXT, IN p_AnalysisCode VARCHAR(20),
    IN p_VatIsSplit TINYINT, IN p_VatCodeSplit LONGTEXT, IN p_VatAmountSplit LONGTEXT, IN p_VatCode VARCHAR(1),
    IN p_RecurringID INT, OUT p_Number INT)
BEGIN
    DECLARE v_TransID INT;
    DECLARE v_Bad INT DEFAULT 0;
    DECLARE v_Total DECIMAL(19,4);
    DECLARE i INT DEFAULT 1;

    SET p_Number = 0;
    SET p_AnalysisIsSplit = COALESCE(p_AnalysisIsSplit, 0);
    SET p_VatIsSplit = COALESCE(p_VatIsSplit, 0);
    SET p_IsPaid = COALESCE(p_IsPaid, 0);
    IF NOT EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_SuppCode) OR COALESCE(p_Amount, 0) = 0 THEN
        SET v_Bad = 1;
    END IF;
    IF p_AnalysisIsSplit = 1 THEN
        IF fnListCount(p_AnalysisCodeSplit) = 0 OR fnListCount(p_AnalysisCodeSplit) <> fnListCount(p_AnalysisAmountSplit)
           OR fnListTotal(p_AnalysisAmountSplit) <> p_Amount THEN
            SET v_Bad = 1;
        END IF;
        WHILE v_Bad = 0 AND i <= fnListCount(p_AnalysisCodeSplit) DO
            IF NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = fnListItem(p_AnalysisCodeSplit, i)) THEN SET v_Bad = 1; END IF;
            SET i = i + 1;
        END WHILE;
    ELSEIF NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_AnalysisCode) THEN
        SET v_Bad = 1;
    END IF;
    IF p_VatIsSplit = 1 THEN
        IF fnListCount(p_VatCodeSplit) = 0 OR fnListCount(p_VatCodeSplit) <> fnListCount(p_VatAmountSplit) THEN
            SET v_Bad = 1;
        END IF;
    ELSEIF p_VatCode IS NOT NULL AND p_VatCode <> '' AND NOT EXISTS (SELECT 1 FROM VATRATES WHERE Code = p_VatCode) THEN
        SET v_Bad = 1;
    END IF;
    IF p_IsPaid = 1 AND NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_BankCode) THEN
        SET v_Bad = 1;
    END IF;

    IF v_Bad = 0 THEN
        SET v_Total = COALESCE(NULLIF(p_TotalAmount, 0), p_Amount + COALESCE(p_VatAmt, 0));
        CALL spNomNewTransaction(11, p_Date, v_TransID);
        INSERT INTO PURCHASES (RefNo, Date, SuppCode, NomCode, LogCode, Amount, Vat, VatAmt, TotAmt,
                               Detail1, Detail2, Detail3, Detail4, Detail5, Type, Paid, Allocate, TransID, RecurringID,
                               BankCode, ChequeNo, IncludeInReturn, DiscAmount, AnalysisCode, AnalysisIsSplit,
                               AnalysisCodeSplit, AnalysisAmountSplit, VatIsSplit, VatCodeSplit, VatAmountSplit)
        VALUES (p_RefNo, p_Date, p_SuppCode, IF(p_IsPaid = 1, p_BankCode, NULL),
                IF(p_AnalysisIsSplit = 1, NULL, p_AnalysisCode), p_Amount,
                IF(p_VatIsSplit = 1, NULL, NULLIF(p_VatCode, '')), COALESCE(p_VatAmt, 0), v_Total,
                p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 'I', p_IsPaid, IF(p_IsPaid = 1, v_Total, 0),
                v_TransID, p_RecurringID, IF(p_IsPaid = 1, p_BankCode, NULL), NULLIF(p_ChequeNo, ''),
                COALESCE(p_IncludeInReturn, 0), COALESCE(p_DiscAmount, 0),
                IF(p_AnalysisIsSplit = 1, NULL, p_AnalysisCode), p_AnalysisIsSplit,
                IF(p_AnalysisIsSplit = 1, p_AnalysisCodeSplit, NULL), IF(p_AnalysisIsSplit = 1, p_AnalysisAmountSplit, NULL),
                p_VatIsSplit, IF(p_VatIsSplit = 1, p_VatCodeSplit, NULL), IF(p_VatIsSplit = 1, p_VatAmountSplit, NULL));
        SET p_Number = LAST_INSERT_ID();
        CALL spPurchInvoiceNominal(p_Number);
    END IF;
END $$

-- Writes one supplier payment (and its postings); p_Number = 0 when refused.
DROP PROCEDURE IF EXISTS spPurchPaymentInsert $$
CREATE PROCEDURE spPurchPaymentInsert(
    IN p_Date DATETIME, IN p_RefNo VARCHAR(10), IN p_BankCode VARCHAR(10), IN p_SuppCode VARCHAR(5),
    IN p_IncludeInReturn TINYINT,
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50),
    IN p_Amount DECIMAL(19,4), IN p_DiscAmount DECIMAL(19,4), IN p_RecurringID INT, OUT p_Number INT)
BEGIN
    DECLARE v_TransID INT;
    SET p_Number = 0;
    IF EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_SuppCode) AND EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_BankCode)
       AND COALESCE(p_Amount, 0) > 0 THEN
        CALL spNomNewTransaction(12, p_Date, v_TransID);
        INSERT INTO PURCHASES (RefNo, Date, SuppCode, LogCode, Amount, VatAmt, TotAmt, Detail1, Detail2, Detail3,
                               Detail4, Detail5, Type, Paid, Allocate, TransID, RecurringID, BankCode, IncludeInReturn, DiscAmount)
        VALUES (p_RefNo, p_Date, p_SuppCode, p_BankCode, p_Amount, 0, p_Amount + COALESCE(p_DiscAmount, 0),
                p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 'P', 0, 0, v_TransID, p_RecurringID, p_BankCode,
                COALESCE(p_IncludeInReturn, 0), COALESCE(p_DiscAmount, 0));
        SET p_Number = LAST_INSERT_ID();
        CALL spPurchPaymentNominal(p_Number);
    END IF;
END $$

-- Allocates payment p_PaymentNo to the invoices in p_InvNoSplit, p_AmountSplit from each.
-- p_OK = 0 (nothing changed) when an invoice is not the supplier's, an amount is not positive or
-- more than the invoice owes, or the amounts are more than is left of the payment.
DROP PROCEDURE IF EXISTS spPurchAllocate $$
CREATE PROCEDURE spPurchAllocate(IN p_PaymentNo INT, IN p_InvNoSplit LONGTEXT, IN p_AmountSplit LONGTEXT, OUT p_OK INT)
BEGIN
    DECLARE v_Supp VARCHAR(5);
    DECLARE v_Left DECIMAL(19,4);
    DECLARE v_Date DATETIME;
    DECLARE v_Count INT DEFAULT fnListCount(p_InvNoSplit);
    DECLARE v_InvNo INT;
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_Bad INT DEFAULT 0;
    DECLARE i INT DEFAULT 1;

    SET p_OK = 0;
    SELECT SuppCode, COALESCE(TotAmt, 0) - COALESCE(Allocate, 0), Date INTO v_Supp, v_Left, v_Date
      FROM PURCHASES WHERE Number = p_PaymentNo AND Type = 'P';
    IF v_Supp IS NULL OR v_Count = 0 OR v_Count <> fnListCount(p_AmountSplit) OR fnListTotal(p_AmountSplit) > v_Left THEN
        SET v_Bad = 1;
    END IF;
    WHILE v_Bad = 0 AND i <= v_Count DO
        SET v_InvNo = CAST(fnListItem(p_InvNoSplit, i) AS SIGNED);
        SET v_Amount = fnListAmount(p_AmountSplit, i);
        IF v_Amount <= 0 OR NOT EXISTS (SELECT 1 FROM PURCHASES WHERE Number = v_InvNo AND Type = 'I' AND SuppCode = v_Supp
                                        AND COALESCE(TotAmt, 0) - COALESCE(Allocate, 0) >= v_Amount) THEN
            SET v_Bad = 1;
        END IF;
        SET i = i + 1;
    END WHILE;
    IF v_Bad = 0 THEN
        SET i = 1;
        WHILE i <= v_Count DO
            SET v_InvNo = CAST(fnListItem(p_InvNoSplit, i) AS SIGNED);
            SET v_Amount = fnListAmount(p_AmountSplit, i);
            INSERT INTO PURCHASEALLOCATIONS (PaymentNo, InvoiceNo, Amount, Date) VALUES (p_PaymentNo, v_InvNo, v_Amount, v_Date);
            UPDATE PURCHASES SET Allocate = COALESCE(Allocate, 0) + v_Amount WHERE Number = v_InvNo;
            UPDATE PURCHASES SET Paid = (Allocate >= TotAmt) WHERE Number = v_InvNo;
            SET i = i + 1;
        END WHILE;
        UPDATE PURCHASES SET Allocate = COALESCE(Allocate, 0) + fnListTotal(p_AmountSplit) WHERE Number = p_PaymentNo;
        UPDATE PURCHASES SET Paid = (Allocate >= TotAmt) WHERE Number = p_PaymentNo;
        SET p_OK = 1;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Purchase invoices
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spPurchaseInvoiceAdd $$
CREATE PROCEDURE spPurchaseInvoiceAdd(
    IN p_TransDate DATETIME, IN p_RefNo VARCHAR(10), IN p_3rdParty VARCHAR(5),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50),
    IN p_IsPaid TINYINT, IN p_IncludeInReturn TINYINT, IN p_BankCode VARCHAR(10), IN p_ChequeNo VARCHAR(20),
    IN p_Amount DECIMAL(19,4), IN p_VatAmt DECIMAL(19,4), IN p_DiscAmount DECIMAL(19,4), IN p_TotalAmount DECIMAL(19,4),
    IN p_AnalysisIsSplit TINYINT, IN p_AnalysisCodeSplit LONGTEXT, IN p_AnalysisAmountSplit LONGTEXT, IN p_AnalysisCode VARCHAR(20),
    IN p_VatIsSplit TINYINT, IN p_VatCodeSplit LONGTEXT, IN p_VatAmountSplit LONGTEXT, IN p_VatCode VARCHAR(1))
BEGIN
    DECLARE v_Number INT DEFAULT 0;
    START TRANSACTION;
    CALL spPurchInvoiceInsert(p_TransDate, p_RefNo, p_3rdParty, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5,
                              p_IsPaid, p_IncludeInReturn, p_BankCode, p_ChequeNo, p_Amount, p_VatAmt, p_DiscAmount,
                              p_TotalAmount, p_AnalysisIsSplit, p_AnalysisCodeSplit, p_AnalysisAmountSplit, p_AnalysisCode,
                              p_VatIsSplit, p_VatCodeSplit, p_VatAmountSplit, p_VatCode, NULL, v_Number);
    COMMIT;
    SELECT v_Number AS TransNo;
END $$

-- An invoice can be edited while nothing is allocated to it (nor paid at once) and it is not in
-- a closed period (before PERIODSTART).
DROP FUNCTION IF EXISTS fnPurchaseCanEdit $$
CREATE FUNCTION fnPurchaseCanEdit(p_Number INT, p_Type VARCHAR(1)) RETURNS INT READS SQL DATA
    RETURN EXISTS (SELECT 1 FROM PURCHASES WHERE Number = p_Number AND Type = p_Type AND COALESCE(Allocate, 0) = 0
                   AND Date >= COALESCE(fnSettingDate('PERIODSTART'), '1900-01-01')) $$

DROP PROCEDURE IF EXISTS spValidatePurchaseInvoiceEdit $$
CREATE PROCEDURE spValidatePurchaseInvoiceEdit(IN p_TransNo INT)
BEGIN
    SELECT fnBit(fnPurchaseCanEdit(p_TransNo, 'I')) AS CanEdit;
END $$

-- Saves the changes to an invoice (only what is given); no row when refused.
DROP PROCEDURE IF EXISTS spPurchaseInvoiceEdit $$
CREATE PROCEDURE spPurchaseInvoiceEdit(IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_RefNoNew VARCHAR(10),
    IN p_TransDateNew DATETIME, IN p_Detail1New VARCHAR(50), IN p_Detail2New VARCHAR(50), IN p_Detail3New VARCHAR(50),
    IN p_Detail4New VARCHAR(50), IN p_Detail5New VARCHAR(50), IN p_NetAmount DECIMAL(19,4), IN p_VatAmount DECIMAL(19,4),
    IN p_TotalAmount DECIMAL(19,4), IN p_VatCode VARCHAR(1), IN p_AnalysisCode VARCHAR(20), IN p_AnalysisIsSplit TINYINT,
    IN p_AnalysisCodeSplit LONGTEXT, IN p_AnalysisAmountSplit LONGTEXT)
BEGIN
    DECLARE v_Net DECIMAL(19,4);
    DECLARE v_OK INT DEFAULT 1;
    IF fnPurchaseCanEdit(p_TransNo, 'I') = 1 THEN
        SELECT COALESCE(p_NetAmount, p_AmountNew, Amount) INTO v_Net FROM PURCHASES WHERE Number = p_TransNo;
        IF COALESCE(p_AnalysisIsSplit, 0) = 1 THEN
            IF fnListCount(p_AnalysisCodeSplit) = 0 OR fnListCount(p_AnalysisCodeSplit) <> fnListCount(p_AnalysisAmountSplit)
               OR fnListTotal(p_AnalysisAmountSplit) <> v_Net THEN
                SET v_OK = 0;
            END IF;
        ELSEIF p_AnalysisCode IS NOT NULL AND NOT EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_AnalysisCode) THEN
            SET v_OK = 0;
        END IF;
        IF v_OK = 1 THEN
            START TRANSACTION;
            UPDATE PURCHASES SET
                Amount = v_Net,
                RefNo = COALESCE(p_RefNoNew, RefNo),
                Date = COALESCE(p_TransDateNew, Date),
                Detail1 = COALESCE(p_Detail1New, Detail1), Detail2 = COALESCE(p_Detail2New, Detail2),
                Detail3 = COALESCE(p_Detail3New, Detail3), Detail4 = COALESCE(p_Detail4New, Detail4),
                Detail5 = COALESCE(p_Detail5New, Detail5),
                VatAmt = COALESCE(p_VatAmount, VatAmt),
                TotAmt = COALESCE(p_TotalAmount, v_Net + COALESCE(p_VatAmount, VatAmt)),
                Vat = IF(p_VatCode IS NULL, Vat, NULLIF(p_VatCode, '')),
                VatIsSplit = IF(COALESCE(p_VatCode, '') <> '', 0, VatIsSplit),
                AnalysisIsSplit = COALESCE(p_AnalysisIsSplit, AnalysisIsSplit)
            WHERE Number = p_TransNo;
            IF COALESCE(p_AnalysisIsSplit, 0) = 1 THEN
                UPDATE PURCHASES SET LogCode = NULL, AnalysisCode = NULL,
                       AnalysisCodeSplit = p_AnalysisCodeSplit, AnalysisAmountSplit = p_AnalysisAmountSplit
                WHERE Number = p_TransNo;
            ELSEIF p_AnalysisCode IS NOT NULL THEN
                UPDATE PURCHASES SET LogCode = p_AnalysisCode, AnalysisCode = p_AnalysisCode,
                       AnalysisCodeSplit = NULL, AnalysisAmountSplit = NULL
                WHERE Number = p_TransNo;
            END IF;
            UPDATE TRANSACTIONS t JOIN PURCHASES p ON p.TransID = t.ID SET t.TransDate = p.Date WHERE p.Number = p_TransNo;
            CALL spPurchInvoiceNominal(p_TransNo);
            COMMIT;
            SELECT p_TransNo AS TransNo;
        END IF;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spPurchaseInvoiceLoad $$
CREATE PROCEDURE spPurchaseInvoiceLoad(IN p_TransNo INT)
BEGIN
    SELECT SuppCode, Date, NomCode, LogCode, RefNo, Amount, Vat, VatAmt, TotAmt, Allocate,
           Detail1, Detail2, Detail3, Detail4, Detail5, Paid, fnBit(COALESCE(AnalysisIsSplit, 0)) AS AnalysisIsSplit,
           AnalysisCodeSplit, AnalysisAmountSplit, COALESCE(AnalysisCode, LogCode) AS AnalysisCode
    FROM PURCHASES WHERE Number = p_TransNo AND Type = 'I';
END $$

-- -----------------------------------------------------------------------------------------
-- Supplier payments and allocation
-- -----------------------------------------------------------------------------------------

-- Pays a supplier, allocating the payment to the invoices given; the new number, or 0 when
-- refused (nothing is written then).
DROP PROCEDURE IF EXISTS spPurchasePaymentAdd $$
CREATE PROCEDURE spPurchasePaymentAdd(IN p_TransDate DATETIME, IN p_RefNo VARCHAR(10), IN p_BankCode VARCHAR(10),
    IN p_3rdParty VARCHAR(5), IN p_IncludeInReturn TINYINT,
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50),
    IN p_Amount DECIMAL(19,4), IN p_DiscAmount DECIMAL(19,4), IN p_AllocInvNoSplit LONGTEXT, IN p_AllocAmountSplit LONGTEXT)
BEGIN
    DECLARE v_Number INT DEFAULT 0;
    DECLARE v_OK INT DEFAULT 1;
    START TRANSACTION;
    CALL spPurchPaymentInsert(p_TransDate, p_RefNo, p_BankCode, p_3rdParty, p_IncludeInReturn, p_Detail1, p_Detail2,
                              p_Detail3, p_Detail4, p_Detail5, p_Amount, p_DiscAmount, NULL, v_Number);
    IF v_Number > 0 AND fnListCount(p_AllocInvNoSplit) > 0 THEN
        CALL spPurchAllocate(v_Number, p_AllocInvNoSplit, p_AllocAmountSplit, v_OK);
    END IF;
    IF v_Number > 0 AND v_OK = 1 THEN
        COMMIT;
        SELECT v_Number AS TransNo;
    ELSE
        ROLLBACK;
        SELECT 0 AS TransNo;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spValidatePurchasePaymentEdit $$
CREATE PROCEDURE spValidatePurchasePaymentEdit(IN p_TransNo INT)
BEGIN
    SELECT fnBit(fnPurchaseCanEdit(p_TransNo, 'P')) AS CanEdit;
END $$

-- Saves the changes to a payment that is not allocated (only what is given); no row when refused.
DROP PROCEDURE IF EXISTS spPurchasePaymentEdit $$
CREATE PROCEDURE spPurchasePaymentEdit(IN p_TransNo INT, IN p_AmountNew DECIMAL(19,4), IN p_RefNoNew VARCHAR(10),
    IN p_TransDateNew DATETIME, IN p_Detail1New VARCHAR(50), IN p_3rdPartyNew VARCHAR(5), IN p_IncludeInReturnNew TINYINT)
BEGIN
    IF fnPurchaseCanEdit(p_TransNo, 'P') = 1 AND COALESCE(p_AmountNew, 1) > 0
       AND (p_3rdPartyNew IS NULL OR EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_3rdPartyNew)) THEN
        START TRANSACTION;
        UPDATE PURCHASES SET
            Amount = COALESCE(p_AmountNew, Amount),
            TotAmt = COALESCE(p_AmountNew, Amount) + COALESCE(DiscAmount, 0),
            RefNo = COALESCE(p_RefNoNew, RefNo),
            Date = COALESCE(p_TransDateNew, Date),
            Detail1 = COALESCE(p_Detail1New, Detail1),
            SuppCode = COALESCE(p_3rdPartyNew, SuppCode),
            IncludeInReturn = COALESCE(p_IncludeInReturnNew, IncludeInReturn)
        WHERE Number = p_TransNo;
        UPDATE TRANSACTIONS t JOIN PURCHASES p ON p.TransID = t.ID SET t.TransDate = p.Date WHERE p.Number = p_TransNo;
        CALL spPurchPaymentNominal(p_TransNo);
        COMMIT;
        SELECT p_TransNo AS TransNo;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spPurchasePaymentLoad $$
CREATE PROCEDURE spPurchasePaymentLoad(IN p_TransNo INT)
BEGIN
    SELECT SuppCode, IncludeInReturn, Date, LogCode, RefNo, Amount, TotAmt, Allocate,
           Detail1, Detail2, Detail3, Detail4, Detail5
    FROM PURCHASES WHERE Number = p_TransNo AND Type = 'P';
END $$

-- The supplier's invoices that are not fully allocated.
DROP PROCEDURE IF EXISTS spGetUnallocatedPurchaseInvoices $$
CREATE PROCEDURE spGetUnallocatedPurchaseInvoices(IN p_Suppcode VARCHAR(5))
BEGIN
    SELECT Number, RefNo, Detail1, TotAmt, COALESCE(Allocate, 0) AS Allocate
    FROM PURCHASES
    WHERE Type = 'I' AND SuppCode = p_Suppcode AND COALESCE(TotAmt, 0) - COALESCE(Allocate, 0) > 0
    ORDER BY Date, Number;
END $$

-- Allocates what is left of payment p_TransNo to invoices; p_TransNo, or 0 when refused.
DROP PROCEDURE IF EXISTS spDoPurchaseAllocations $$
CREATE PROCEDURE spDoPurchaseAllocations(IN p_TransNo INT, IN p_Amount DECIMAL(19,4), IN p_InvNoSplit LONGTEXT, IN p_AmountSplit LONGTEXT)
BEGIN
    DECLARE v_OK INT DEFAULT 0;
    IF p_Amount IS NULL OR p_Amount = fnListTotal(p_AmountSplit) THEN
        START TRANSACTION;
        CALL spPurchAllocate(p_TransNo, p_InvNoSplit, p_AmountSplit, v_OK);
        COMMIT;
    END IF;
    SELECT IF(v_OK = 1, p_TransNo, 0) AS TransNo;
END $$

-- -----------------------------------------------------------------------------------------
-- Recurring purchase invoices (Type I) and payments (Type P)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spRecurringPurchaseInvoiceAdd $$
CREATE PROCEDURE spRecurringPurchaseInvoiceAdd(IN p_RefNo VARCHAR(10), IN p_Description VARCHAR(100), IN p_SuppCode VARCHAR(5),
    IN p_DateStart DATETIME, IN p_Interval INT, IN p_Iterations INT, IN p_LogCode VARCHAR(3), IN p_Amount DECIMAL(19,4),
    IN p_VatCode VARCHAR(1),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50))
BEGIN
    IF EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_SuppCode) AND EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_LogCode)
       AND COALESCE(p_Interval, 0) > 0 AND COALESCE(p_Iterations, 0) > 0 AND COALESCE(p_Amount, 0) <> 0 THEN
        INSERT INTO RECURRINGPURCHASES (Description, RefNo, SuppCode, DateStart, `Interval`, Iterations, Type, LogCode,
                                        Amount, VatCode, Detail1, Detail2, Detail3, Detail4, Detail5, Completed, Cancelled)
        VALUES (p_Description, p_RefNo, p_SuppCode, p_DateStart, p_Interval, p_Iterations, 'I', p_LogCode,
                p_Amount, NULLIF(p_VatCode, ''), p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 0, 0);
        SELECT LAST_INSERT_ID() AS ID;
    ELSE
        SELECT 0 AS ID;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spRecurringPurchasePaymentAdd $$
CREATE PROCEDURE spRecurringPurchasePaymentAdd(IN p_Description VARCHAR(100), IN p_RefNo VARCHAR(10), IN p_SuppCode VARCHAR(5),
    IN p_BankCode VARCHAR(10), IN p_DateStart DATETIME, IN p_Interval INT, IN p_Iterations INT, IN p_Amount DECIMAL(19,4),
    IN p_Detail1 VARCHAR(50), IN p_Detail2 VARCHAR(50), IN p_Detail3 VARCHAR(50), IN p_Detail4 VARCHAR(50), IN p_Detail5 VARCHAR(50))
BEGIN
    IF EXISTS (SELECT 1 FROM SUPPLIERS WHERE Code = p_SuppCode) AND EXISTS (SELECT 1 FROM NOMINAL WHERE Code = p_BankCode)
       AND COALESCE(p_Interval, 0) > 0 AND COALESCE(p_Iterations, 0) > 0 AND COALESCE(p_Amount, 0) > 0 THEN
        INSERT INTO RECURRINGPURCHASES (Description, RefNo, SuppCode, DateStart, `Interval`, Iterations, Type, LogCode,
                                        BankCode, Amount, Detail1, Detail2, Detail3, Detail4, Detail5, Completed, Cancelled)
        VALUES (p_Description, p_RefNo, p_SuppCode, p_DateStart, p_Interval, p_Iterations, 'P', LEFT(p_BankCode, 3),
                p_BankCode, p_Amount, p_Detail1, p_Detail2, p_Detail3, p_Detail4, p_Detail5, 0, 0);
        SELECT LAST_INSERT_ID() AS ID;
    ELSE
        SELECT 0 AS ID;
    END IF;
END $$

-- Rewrites the RECURRINGPURCHASESDUE rows of type p_Type: every due date up to today of the
-- active templates that has not been posted yet.
DROP PROCEDURE IF EXISTS spPurchRecurringDue $$
CREATE PROCEDURE spPurchRecurringDue(IN p_Type VARCHAR(1))
BEGIN
    DECLARE v_Done INT DEFAULT 0;
    DECLARE v_ID INT;
    DECLARE v_Start DATETIME;
    DECLARE v_Interval INT;
    DECLARE v_Iterations INT;
    DECLARE v_Date DATETIME;
    DECLARE k INT;
    DECLARE cur CURSOR FOR
        SELECT ID, DateStart, `Interval`, Iterations FROM RECURRINGPURCHASES
        WHERE Type = p_Type AND COALESCE(Cancelled, 0) = 0 AND COALESCE(Completed, 0) = 0 AND COALESCE(`Interval`, 0) > 0;
    DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Done = 1;

    DELETE FROM RECURRINGPURCHASESDUE WHERE Type = p_Type;
    OPEN cur;
    read_loop: LOOP
        FETCH cur INTO v_ID, v_Start, v_Interval, v_Iterations;
        IF v_Done = 1 THEN LEAVE read_loop; END IF;
        SET k = 0;
        WHILE k < COALESCE(v_Iterations, 0) DO
            SET v_Date = DATE_ADD(v_Start, INTERVAL k * v_Interval MONTH);
            IF v_Date > CURDATE() THEN
                SET k = v_Iterations;
            ELSE
                IF NOT EXISTS (SELECT 1 FROM PURCHASES WHERE RecurringID = v_ID AND Type = p_Type AND Date = v_Date) THEN
                    INSERT INTO RECURRINGPURCHASESDUE (RefNo, Date, SuppCode, LogCode, BankCode, Amount, Vat, VatAmt, TotAmt,
                                                       Detail1, Detail2, Detail3, Detail4, Detail5, Type, Paid, Allocate, RecurringID)
                    SELECT r.RefNo, v_Date, r.SuppCode, r.LogCode, LEFT(r.BankCode, 3), r.Amount, r.VatCode,
                           ROUND(r.Amount * COALESCE(v.Rate, 0) / 100, 2),
                           r.Amount + ROUND(r.Amount * COALESCE(v.Rate, 0) / 100, 2),
                           r.Detail1, r.Detail2, r.Detail3, r.Detail4, r.Detail5, p_Type, 0, 0, r.ID
                    FROM RECURRINGPURCHASES r LEFT JOIN VATRATES v ON v.Code = r.VatCode AND p_Type = 'I'
                    WHERE r.ID = v_ID;
                END IF;
                SET k = k + 1;
            END IF;
        END WHILE;
    END LOOP;
    CLOSE cur;
END $$

-- Posts the RECURRINGPURCHASESDUE rows of type p_Type, empties them and marks the templates whose
-- last invoice / payment is posted as completed.
DROP PROCEDURE IF EXISTS spPurchRecurringApply $$
CREATE PROCEDURE spPurchRecurringApply(IN p_Type VARCHAR(1))
BEGIN
    DECLARE v_Done INT DEFAULT 0;
    DECLARE v_Number INT;
    DECLARE v_RecurringID INT;
    DECLARE v_Date DATETIME;
    DECLARE v_New INT;
    DECLARE cur CURSOR FOR SELECT Number, RecurringID, Date FROM RECURRINGPURCHASESDUE WHERE Type = p_Type ORDER BY Date, Number;
    DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Done = 1;

    START TRANSACTION;
    OPEN cur;
    read_loop: LOOP
        FETCH cur INTO v_Number, v_RecurringID, v_Date;
        IF v_Done = 1 THEN LEAVE read_loop; END IF;
        IF NOT EXISTS (SELECT 1 FROM PURCHASES WHERE RecurringID = v_RecurringID AND Type = p_Type AND Date = v_Date) THEN
            IF p_Type = 'I' THEN
                CALL spPurchRecurringInvoice(v_Number, v_New);
            ELSE
                CALL spPurchRecurringPayment(v_Number, v_New);
            END IF;
            SET v_Done = 0;
        END IF;
    END LOOP;
    CLOSE cur;
    DELETE FROM RECURRINGPURCHASESDUE WHERE Type = p_Type;
    UPDATE RECURRINGPURCHASES r SET Completed = 1
    WHERE r.Type = p_Type AND (SELECT COUNT(*) FROM PURCHASES p WHERE p.RecurringID = r.ID AND p.Type = p_Type) >= COALESCE(r.Iterations, 0);
    COMMIT;
END $$

-- Posts one due recurring invoice.
DROP PROCEDURE IF EXISTS spPurchRecurringInvoice $$
CREATE PROCEDURE spPurchRecurringInvoice(IN p_DueNo INT, OUT p_Number INT)
BEGIN
    DECLARE v_Date DATETIME; DECLARE v_RefNo VARCHAR(10); DECLARE v_Supp VARCHAR(5); DECLARE v_Code VARCHAR(3);
    DECLARE v_Amount DECIMAL(19,4); DECLARE v_Vat VARCHAR(1); DECLARE v_VatAmt DECIMAL(19,4); DECLARE v_Tot DECIMAL(19,4);
    DECLARE v_D1 VARCHAR(50); DECLARE v_D2 VARCHAR(50); DECLARE v_D3 VARCHAR(50); DECLARE v_D4 VARCHAR(50); DECLARE v_D5 VARCHAR(50);
    DECLARE v_RecurringID INT;
    SELECT Date, RefNo, SuppCode, LogCode, Amount, Vat, VatAmt, TotAmt, Detail1, Detail2, Detail3, Detail4, Detail5, RecurringID
      INTO v_Date, v_RefNo, v_Supp, v_Code, v_Amount, v_Vat, v_VatAmt, v_Tot, v_D1, v_D2, v_D3, v_D4, v_D5, v_RecurringID
      FROM RECURRINGPURCHASESDUE WHERE Number = p_DueNo;
    CALL spPurchInvoiceInsert(v_Date, v_RefNo, v_Supp, v_D1, v_D2, v_D3, v_D4, v_D5, 0, 0, NULL, NULL, v_Amount, v_VatAmt, 0, v_Tot,
                              0, NULL, NULL, v_Code, 0, NULL, NULL, v_Vat, v_RecurringID, p_Number);
END $$

-- Posts one due recurring payment.
DROP PROCEDURE IF EXISTS spPurchRecurringPayment $$
CREATE PROCEDURE spPurchRecurringPayment(IN p_DueNo INT, OUT p_Number INT)
BEGIN
    DECLARE v_Date DATETIME; DECLARE v_RefNo VARCHAR(10); DECLARE v_Supp VARCHAR(5); DECLARE v_Bank VARCHAR(10);
    DECLARE v_Amount DECIMAL(19,4);
    DECLARE v_D1 VARCHAR(50); DECLARE v_D2 VARCHAR(50); DECLARE v_D3 VARCHAR(50); DECLARE v_D4 VARCHAR(50); DECLARE v_D5 VARCHAR(50);
    DECLARE v_RecurringID INT;
    SELECT d.Date, d.RefNo, d.SuppCode, COALESCE(r.BankCode, d.BankCode), d.Amount, d.Detail1, d.Detail2, d.Detail3, d.Detail4, d.Detail5, d.RecurringID
      INTO v_Date, v_RefNo, v_Supp, v_Bank, v_Amount, v_D1, v_D2, v_D3, v_D4, v_D5, v_RecurringID
      FROM RECURRINGPURCHASESDUE d LEFT JOIN RECURRINGPURCHASES r ON r.ID = d.RecurringID WHERE d.Number = p_DueNo;
    CALL spPurchPaymentInsert(v_Date, v_RefNo, v_Bank, v_Supp, 0, v_D1, v_D2, v_D3, v_D4, v_D5, v_Amount, 0, v_RecurringID, p_Number);
END $$

DROP PROCEDURE IF EXISTS spCalcRecurringPurchaseInvsDue $$
CREATE PROCEDURE spCalcRecurringPurchaseInvsDue()
BEGIN
    CALL spPurchRecurringDue('I');
    SELECT fnBit(1) AS OK;
END $$

DROP PROCEDURE IF EXISTS spApplyRecurringPurchaseInvsDue $$
CREATE PROCEDURE spApplyRecurringPurchaseInvsDue()
BEGIN
    CALL spPurchRecurringApply('I');
    SELECT fnBit(1) AS OK;
END $$

DROP PROCEDURE IF EXISTS spCalcRecurringPurchasePaysDue $$
CREATE PROCEDURE spCalcRecurringPurchasePaysDue()
BEGIN
    CALL spPurchRecurringDue('P');
    SELECT fnBit(1) AS OK;
END $$

DROP PROCEDURE IF EXISTS spApplyRecurringPurchasePaysDue $$
CREATE PROCEDURE spApplyRecurringPurchasePaysDue()
BEGIN
    CALL spPurchRecurringApply('P');
    SELECT fnBit(1) AS OK;
END $$

-- Stops a recurring invoice or payment: nothing further is generated from it.
DROP PROCEDURE IF EXISTS spRecurringPurchaseTransactionCancel $$
CREATE PROCEDURE spRecurringPurchaseTransactionCancel(IN p_ID INT)
BEGIN
    IF EXISTS (SELECT 1 FROM RECURRINGPURCHASES WHERE ID = p_ID) THEN
        UPDATE RECURRINGPURCHASES SET Cancelled = 1 WHERE ID = p_ID;
        DELETE FROM RECURRINGPURCHASESDUE WHERE RecurringID = p_ID;
        SELECT fnBit(1) AS OK;
    ELSE
        SELECT fnBit(0) AS OK;
    END IF;
END $$

-- -----------------------------------------------------------------------------------------
-- Time recording
-- -----------------------------------------------------------------------------------------

-- Writes one TIME row per item of the split lists. Returns nothing when saved; a row (the
-- reason) when refused: no items, lists of different lengths, an unknown staff member or
-- client/matter, or units that do not add up to the control total (when one is given).
DROP PROCEDURE IF EXISTS spTimeSheetAdd $$
CREATE PROCEDURE spTimeSheetAdd(IN p_Date DATETIME, IN p_Ref VARCHAR(10), IN p_Staff VARCHAR(5), IN p_Postedby VARCHAR(20),
    IN p_ControlTimeUnits VARCHAR(30), IN p_ClientSplit LONGTEXT, IN p_MatterSplit LONGTEXT, IN p_WorkTypeSplit LONGTEXT,
    IN p_RateCodeSplit LONGTEXT, IN p_RateAmountSplit LONGTEXT, IN p_TimeUnitsSplit LONGTEXT, IN p_ValueSplit LONGTEXT,
    IN p_DetailSplit LONGTEXT)
BEGIN
    DECLARE v_Count INT DEFAULT fnListCount(p_ClientSplit);
    DECLARE v_Control DECIMAL(19,4) DEFAULT COALESCE(CAST(REPLACE(NULLIF(TRIM(p_ControlTimeUnits), ''), ',', '.') AS DECIMAL(19,4)), 0);
    DECLARE v_Reason VARCHAR(100) DEFAULT NULL;
    DECLARE v_Client VARCHAR(10);
    DECLARE v_Matter VARCHAR(10);
    DECLARE v_Units DECIMAL(19,4);
    DECLARE i INT DEFAULT 1;

    IF v_Count = 0 THEN
        SET v_Reason = 'No time items';
    ELSEIF fnListCount(p_MatterSplit) <> v_Count OR fnListCount(p_TimeUnitsSplit) <> v_Count OR fnListCount(p_ValueSplit) <> v_Count THEN
        SET v_Reason = 'The item lists differ in length';
    ELSEIF NOT EXISTS (SELECT 1 FROM STAFF WHERE Code = p_Staff) THEN
        SET v_Reason = 'Unknown staff member';
    ELSEIF v_Control <> 0 AND v_Control <> fnListTotal(p_TimeUnitsSplit) THEN
        SET v_Reason = 'The time units do not add up to the control total';
    END IF;
    WHILE v_Reason IS NULL AND i <= v_Count DO
        IF NOT EXISTS (SELECT 1 FROM MATTERS WHERE AccountNo = fnListItem(p_ClientSplit, i) AND MatterNo = fnListItem(p_MatterSplit, i)) THEN
            SET v_Reason = CONCAT('Unknown client/matter ', fnListItem(p_ClientSplit, i), '/', fnListItem(p_MatterSplit, i));
        END IF;
        SET i = i + 1;
    END WHILE;

    IF v_Reason IS NULL THEN
        SET i = 1;
        WHILE i <= v_Count DO
            SET v_Client = fnListItem(p_ClientSplit, i);
            SET v_Matter = fnListItem(p_MatterSplit, i);
            SET v_Units = fnListAmount(p_TimeUnitsSplit, i);
            INSERT INTO `TIME` (Date, RefNo, AccNo, Matter, Name, Staff, Dept, Work, Units, Rate, Value, Cost, PostBy, Detail,
                                Billed, PorN)
            SELECT p_Date, p_Ref, v_Client, v_Matter,
                   (SELECT LEFT(TRIM(CONCAT(COALESCE(c.Forename, ''), ' ', COALESCE(c.Surname, ''))), 40) FROM CLIENTS c WHERE c.AccountNo = v_Client),
                   s.Code, s.DepartCode, NULLIF(fnListItem(p_WorkTypeSplit, i), ''), v_Units,
                   LEFT(NULLIF(fnListItem(p_RateCodeSplit, i), ''), 1), fnListAmount(p_ValueSplit, i),
                   ROUND(v_Units * COALESCE(s.Cost, 0), 2), LEFT(p_Postedby, 5), LEFT(fnListItem(p_DetailSplit, i), 50), 0,
                   (SELECT w.PorN FROM WORKTYPES w WHERE w.Code = fnListItem(p_WorkTypeSplit, i))
            FROM STAFF s WHERE s.Code = p_Staff;
            SET i = i + 1;
        END WHILE;
    ELSE
        SELECT v_Reason AS Reason;
    END IF;
END $$

DELIMITER ;
