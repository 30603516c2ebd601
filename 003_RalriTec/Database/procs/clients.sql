-- 003_RalriTec/Database/procs/clients.sql
-- Clients and matters: add / edit / load / delete, archive, unique checks, validation, matter
-- transfer, alternative addresses, extra detail fields, matter allocations and the Law Society form
-- definitions. The ledger card data (spLedgerCard, spClientBankLedger) is in reports.sql, beside the
-- detailed client balances that share its work table and report files.
-- MariaDB dialect; parameters p_X for the code's @X, NULL = not given. Each procedure returns one
-- result set at most, in the columns its caller reads. A refusal the user should read is raised
-- as 'message|procedure' (clsError shows the text before the "|").

DELIMITER $$

-- -----------------------------------------------------------------------------------------
-- Clients
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spClientAdd $$
CREATE PROCEDURE spClientAdd(
    IN p_AccountNo VARCHAR(10), IN p_Surname VARCHAR(50), IN p_Forename VARCHAR(50),
    IN p_Contact VARCHAR(50), IN p_Address1 VARCHAR(50), IN p_Address2 VARCHAR(50),
    IN p_Address3 VARCHAR(50), IN p_Address4 VARCHAR(50), IN p_PhoneH VARCHAR(30),
    IN p_PhoneW VARCHAR(30), IN p_PhoneM VARCHAR(30), IN p_Fax VARCHAR(30), IN p_Email VARCHAR(100),
    IN p_FeeEarner VARCHAR(5), IN p_ClientType VARCHAR(5), IN p_CreateDate DATETIME,
    IN p_Comments LONGTEXT)
BEGIN
    IF EXISTS (SELECT 1 FROM CLIENTS WHERE AccountNo = p_AccountNo) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The client code is already in use|spClientAdd';
    END IF;
    INSERT INTO CLIENTS (AccountNo, Surname, Forename, Contact, Address1, Address2, Address3, Address4,
                         PhoneHome, PhoneWork, Mobile, Fax, Email, FeeEarner, ClientType, CreateDate,
                         Comments, Archived)
    VALUES (p_AccountNo, p_Surname, p_Forename, p_Contact, p_Address1, p_Address2, p_Address3, p_Address4,
            p_PhoneH, p_PhoneW, p_PhoneM, p_Fax, p_Email, NULLIF(p_FeeEarner, ''), NULLIF(p_ClientType, ''),
            COALESCE(p_CreateDate, NOW()), p_Comments, 0);
    SELECT p_AccountNo AS AccountNo;
END $$

DROP PROCEDURE IF EXISTS spClientEdit $$
CREATE PROCEDURE spClientEdit(
    IN p_AccountNo VARCHAR(10), IN p_Surname VARCHAR(50), IN p_Forename VARCHAR(50),
    IN p_Contact VARCHAR(50), IN p_Address1 VARCHAR(50), IN p_Address2 VARCHAR(50),
    IN p_Address3 VARCHAR(50), IN p_Address4 VARCHAR(50), IN p_PhoneH VARCHAR(30),
    IN p_PhoneW VARCHAR(30), IN p_PhoneM VARCHAR(30), IN p_Fax VARCHAR(30), IN p_Email VARCHAR(100),
    IN p_FeeEarner VARCHAR(5), IN p_ClientType VARCHAR(5), IN p_CreateDate DATETIME,
    IN p_Comments LONGTEXT)
BEGIN
    UPDATE CLIENTS
       SET Surname = p_Surname, Forename = p_Forename, Contact = p_Contact,
           Address1 = p_Address1, Address2 = p_Address2, Address3 = p_Address3, Address4 = p_Address4,
           PhoneHome = p_PhoneH, PhoneWork = p_PhoneW, Mobile = p_PhoneM, Fax = p_Fax, Email = p_Email,
           FeeEarner = NULLIF(p_FeeEarner, ''), ClientType = NULLIF(p_ClientType, ''),
           CreateDate = COALESCE(p_CreateDate, CreateDate), Comments = p_Comments
     WHERE AccountNo = p_AccountNo;
    SELECT AccountNo FROM CLIENTS WHERE AccountNo = p_AccountNo;
END $$

DROP PROCEDURE IF EXISTS spClientLoad $$
CREATE PROCEDURE spClientLoad(IN p_AccountNo VARCHAR(10))
BEGIN
    SELECT AccountNo, Surname, Forename, Contact, Address1, Address2, Address3, Address4,
           PhoneHome, PhoneWork, Mobile, Fax, Email, FeeEarner, ClientType, CreateDate, Comments, Archived
    FROM CLIENTS
    WHERE AccountNo = p_AccountNo;
END $$

-- A client is deleted only when it has no matters (its addresses and extra details go with it).
DROP PROCEDURE IF EXISTS spClientDelete $$
CREATE PROCEDURE spClientDelete(IN p_AccountNo VARCHAR(10))
BEGIN
    IF EXISTS (SELECT 1 FROM MATTERS WHERE AccountNo = p_AccountNo) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The client has matters and cannot be deleted|spClientDelete';
    END IF;
    IF EXISTS (SELECT 1 FROM CLIENTS WHERE AccountNo = p_AccountNo) THEN
        DELETE FROM CLIENTADDRESS WHERE AccountNo = p_AccountNo;
        DELETE FROM CLIENTEXTRADETAILS WHERE AccountNo = p_AccountNo;
        DELETE FROM CLIENTS WHERE AccountNo = p_AccountNo;
        SELECT p_AccountNo AS AccountNo;
    END IF;
END $$

-- True when no client has the code yet.
DROP PROCEDURE IF EXISTS SPCHECKCLIENTCODEUNIQUE $$
CREATE PROCEDURE SPCHECKCLIENTCODEUNIQUE(IN p_AccountNo VARCHAR(10))
BEGIN
    SELECT fnBit(NOT EXISTS (SELECT 1 FROM CLIENTS WHERE AccountNo = p_AccountNo)) AS IsUnique;
END $$

DROP PROCEDURE IF EXISTS spClientSetArchiveStatus $$
CREATE PROCEDURE spClientSetArchiveStatus(IN p_Client VARCHAR(10), IN p_SetArchiveStatus TINYINT)
BEGIN
    UPDATE CLIENTS SET Archived = COALESCE(p_SetArchiveStatus, 0) WHERE AccountNo = p_Client;
    SELECT AccountNo FROM CLIENTS WHERE AccountNo = p_Client;
END $$

-- The client's name as the first column; no row for an unknown client.
DROP PROCEDURE IF EXISTS spValidateClient $$
CREATE PROCEDURE spValidateClient(IN p_Client VARCHAR(10))
BEGIN
    SELECT COALESCE(NULLIF(TRIM(CONCAT_WS(' ', NULLIF(Forename, ''), NULLIF(Surname, ''))), ''), AccountNo) AS Name
    FROM CLIENTS
    WHERE AccountNo = p_Client;
END $$

-- -----------------------------------------------------------------------------------------
-- Matters
-- -----------------------------------------------------------------------------------------

-- A matter given no number gets the next free number (one above the highest numeric one),
-- which is returned so the caller knows it.
DROP PROCEDURE IF EXISTS spMatterAdd $$
CREATE PROCEDURE spMatterAdd(
    IN p_AccountNo VARCHAR(10), IN p_MatterNo VARCHAR(10), IN p_Description VARCHAR(60),
    IN p_Ourref VARCHAR(20), IN p_Yourref VARCHAR(20), IN p_MatterType VARCHAR(5),
    IN p_MatterSubtype VARCHAR(5), IN p_Staff VARCHAR(5), IN p_Current1 VARCHAR(10),
    IN p_Current2 VARCHAR(10), IN p_Deposit1 VARCHAR(10), IN p_Deposit2 VARCHAR(10),
    IN p_Createdate DATETIME, IN p_Comments LONGTEXT)
BEGIN
    DECLARE v_MatterNo VARCHAR(10);
    IF NOT EXISTS (SELECT 1 FROM CLIENTS WHERE AccountNo = p_AccountNo) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The client code entered is not valid|spMatterAdd';
    END IF;
    SET v_MatterNo = NULLIF(TRIM(p_MatterNo), '');
    IF v_MatterNo IS NULL THEN
        SELECT CAST(COALESCE(MAX(CAST(MatterNo AS UNSIGNED)), 0) + 1 AS CHAR) INTO v_MatterNo
        FROM MATTERS WHERE MatterNo REGEXP '^[0-9]+$';
    ELSEIF EXISTS (SELECT 1 FROM MATTERS WHERE MatterNo = v_MatterNo) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The matter code is already in use|spMatterAdd';
    END IF;
    INSERT INTO MATTERS (AccountNo, MatterNo, Description, OurRef, YourRef, Type, SubType, Staff,
                         Current1, Current2, Deposit1, Deposit2, CreateDate, Archived, Comments)
    VALUES (p_AccountNo, v_MatterNo, p_Description, p_Ourref, p_Yourref, NULLIF(p_MatterType, ''),
            NULLIF(p_MatterSubtype, ''), NULLIF(p_Staff, ''), COALESCE(p_Current1, ''), NULLIF(p_Current2, ''),
            NULLIF(p_Deposit1, ''), NULLIF(p_Deposit2, ''), COALESCE(p_Createdate, NOW()), 0, p_Comments);
    SELECT v_MatterNo AS MatterNo;
END $$

DROP PROCEDURE IF EXISTS spMatterEdit $$
CREATE PROCEDURE spMatterEdit(
    IN p_MatterNo VARCHAR(10), IN p_Description VARCHAR(60), IN p_OurRef VARCHAR(20),
    IN p_YourRef VARCHAR(20), IN p_MatterType VARCHAR(5), IN p_MatterSubType VARCHAR(5),
    IN p_Staff VARCHAR(5), IN p_Current1 VARCHAR(10), IN p_Current2 VARCHAR(10),
    IN p_Deposit1 VARCHAR(10), IN p_Deposit2 VARCHAR(10), IN p_CreateDate DATETIME,
    IN p_Comments LONGTEXT)
BEGIN
    UPDATE MATTERS
       SET Description = p_Description, OurRef = p_OurRef, YourRef = p_YourRef,
           Type = NULLIF(p_MatterType, ''), SubType = NULLIF(p_MatterSubType, ''), Staff = NULLIF(p_Staff, ''),
           Current1 = COALESCE(p_Current1, ''), Current2 = NULLIF(p_Current2, ''),
           Deposit1 = NULLIF(p_Deposit1, ''), Deposit2 = NULLIF(p_Deposit2, ''),
           CreateDate = COALESCE(p_CreateDate, CreateDate), Comments = p_Comments
     WHERE MatterNo = p_MatterNo;
    SELECT MatterNo FROM MATTERS WHERE MatterNo = p_MatterNo;
END $$

DROP PROCEDURE IF EXISTS spMatterLoad $$
CREATE PROCEDURE spMatterLoad(IN p_MatterNo VARCHAR(10))
BEGIN
    SELECT AccountNo, MatterNo, Description, OurRef, YourRef, Type, SubType, Staff, Current1, Current2,
           Deposit1, Deposit2, CreateDate, Comments, Agreed, Archived
    FROM MATTERS
    WHERE MatterNo = p_MatterNo;
END $$

-- A matter is deleted only when nothing has been posted to it.
DROP PROCEDURE IF EXISTS spMatterDelete $$
CREATE PROCEDURE spMatterDelete(IN p_MatterNo VARCHAR(10))
BEGIN
    IF EXISTS (SELECT 1 FROM CLIENTBANK WHERE MatterNo = p_MatterNo)
       OR EXISTS (SELECT 1 FROM DISBURSEMENTS WHERE MatterNo = p_MatterNo)
       OR EXISTS (SELECT 1 FROM DEBTORS WHERE MatterNo = p_MatterNo)
       OR EXISTS (SELECT 1 FROM DEBTORS_PROFORMA WHERE MatterNo = p_MatterNo)
       OR EXISTS (SELECT 1 FROM CASH WHERE MatterNo = p_MatterNo)
       OR EXISTS (SELECT 1 FROM `TIME` WHERE Matter = p_MatterNo) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The matter has transactions and cannot be deleted|spMatterDelete';
    END IF;
    IF EXISTS (SELECT 1 FROM MATTERS WHERE MatterNo = p_MatterNo) THEN
        DELETE FROM MATTEREXTRADETAILS WHERE MatterNo = p_MatterNo;
        DELETE FROM MATTERS WHERE MatterNo = p_MatterNo;
        SELECT p_MatterNo AS MatterNo;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spMatterSetArchiveStatus $$
CREATE PROCEDURE spMatterSetArchiveStatus(IN p_Matter VARCHAR(10), IN p_SetArchiveStatus TINYINT)
BEGIN
    UPDATE MATTERS SET Archived = COALESCE(p_SetArchiveStatus, 0) WHERE MatterNo = p_Matter;
    SELECT MatterNo FROM MATTERS WHERE MatterNo = p_Matter;
END $$

-- Moves the matter and everything posted to it from the old client to the new one.
DROP PROCEDURE IF EXISTS spMatterTransfer $$
CREATE PROCEDURE spMatterTransfer(IN p_MatterNo VARCHAR(10), IN p_OldClient VARCHAR(10), IN p_NewClient VARCHAR(10))
BEGIN
    IF NOT EXISTS (SELECT 1 FROM MATTERS WHERE MatterNo = p_MatterNo AND AccountNo = p_OldClient) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The matter does not belong to the client it is transferred from|spMatterTransfer';
    END IF;
    IF NOT EXISTS (SELECT 1 FROM CLIENTS WHERE AccountNo = p_NewClient) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The client the matter is transferred to is not valid|spMatterTransfer';
    END IF;
    UPDATE MATTERS SET AccountNo = p_NewClient WHERE MatterNo = p_MatterNo;
    UPDATE CLIENTBANK SET AccNo = p_NewClient WHERE MatterNo = p_MatterNo AND AccNo = p_OldClient;
    UPDATE DISBURSEMENTS SET AccNo = p_NewClient WHERE MatterNo = p_MatterNo AND AccNo = p_OldClient;
    UPDATE DEBTORS SET AccNo = p_NewClient WHERE MatterNo = p_MatterNo AND AccNo = p_OldClient;
    UPDATE DEBTORS_PROFORMA SET AccNo = p_NewClient WHERE MatterNo = p_MatterNo AND AccNo = p_OldClient;
    UPDATE CASH SET AccNo = p_NewClient WHERE MatterNo = p_MatterNo AND AccNo = p_OldClient;
    UPDATE `TIME` SET AccNo = p_NewClient WHERE Matter = p_MatterNo AND AccNo = p_OldClient;
    SELECT fnBit(1) AS Transferred;
END $$

-- The owning client of the matter; no row for an unknown matter.
DROP PROCEDURE IF EXISTS spValidateMatter $$
CREATE PROCEDURE spValidateMatter(IN p_Matter VARCHAR(10))
BEGIN
    SELECT AccountNo FROM MATTERS WHERE MatterNo = p_Matter;
END $$

-- Client / matter pair as Client, Matter and a display text. With no matter given, the client's
-- only matter is taken when it has just one.
DROP PROCEDURE IF EXISTS spValidateClientMatter $$
CREATE PROCEDURE spValidateClientMatter(IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10))
BEGIN
    SELECT m.AccountNo AS Client, m.MatterNo AS Matter,
           CONCAT(COALESCE(NULLIF(TRIM(CONCAT_WS(' ', NULLIF(c.Forename, ''), NULLIF(c.Surname, ''))), ''), c.AccountNo),
                  ' - ', COALESCE(m.Description, '')) AS ClientMatter
    FROM MATTERS m
    JOIN CLIENTS c ON c.AccountNo = m.AccountNo
    WHERE m.AccountNo = p_Client
      AND (m.MatterNo = p_Matter
           OR (COALESCE(p_Matter, '') = '' AND (SELECT COUNT(*) FROM MATTERS x WHERE x.AccountNo = p_Client) = 1));
END $$

-- The matter with our reference p_Ref (AccountNo, MatterNo, Description).
DROP PROCEDURE IF EXISTS spValidateRef $$
CREATE PROCEDURE spValidateRef(IN p_Ref VARCHAR(20))
BEGIN
    SELECT AccountNo, MatterNo, Description
    FROM MATTERS
    WHERE OurRef = p_Ref
    ORDER BY MatterNo
    LIMIT 1;
END $$

-- A row only when no two matters share a (non-empty) our reference.
DROP PROCEDURE IF EXISTS spCheckOurRefUnique $$
CREATE PROCEDURE spCheckOurRefUnique()
BEGIN
    SELECT fnBit(1) AS IsUnique
    FROM DUAL
    WHERE NOT EXISTS (SELECT OurRef FROM MATTERS WHERE COALESCE(OurRef, '') <> ''
                      GROUP BY OurRef HAVING COUNT(*) > 1);
END $$

-- -----------------------------------------------------------------------------------------
-- The lookups of the client and matter forms (ctlLookup): a row when the code is in the list.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spValidateFeeEarner $$
CREATE PROCEDURE spValidateFeeEarner(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code FROM STAFF WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateClientType $$
CREATE PROCEDURE spValidateClientType(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code FROM CLIENTTYPE WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateCBCategory $$
CREATE PROCEDURE spValidateCBCategory(IN p_Code VARCHAR(10))
BEGIN
    SELECT Code FROM CBCATEGORY WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateCurrency $$
CREATE PROCEDURE spValidateCurrency(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code FROM CURRENCY WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateDepartment $$
CREATE PROCEDURE spValidateDepartment(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code FROM DEPARTMENT WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateOutlayAnal $$
CREATE PROCEDURE spValidateOutlayAnal(IN p_Code VARCHAR(3))
BEGIN
    SELECT Code FROM OUTLAYANAL WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateMatterType $$
CREATE PROCEDURE spValidateMatterType(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code FROM MATTERTYPE WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateMatterSubType $$
CREATE PROCEDURE spValidateMatterSubType(IN p_Code VARCHAR(5))
BEGIN
    SELECT Code FROM MATTERSUBTYPES WHERE Code = p_Code;
END $$

DROP PROCEDURE IF EXISTS spValidateClientBank $$
CREATE PROCEDURE spValidateClientBank(IN p_Code VARCHAR(10))
BEGIN
    SELECT Code FROM BANK WHERE Code = p_Code;
END $$

-- -----------------------------------------------------------------------------------------
-- Alternative client addresses
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spClientAddressAdd $$
CREATE PROCEDURE spClientAddressAdd(
    IN p_AccountNo VARCHAR(10), IN p_Surname VARCHAR(50), IN p_Forename VARCHAR(50),
    IN p_Contact VARCHAR(50), IN p_Address1 VARCHAR(50), IN p_Address2 VARCHAR(50),
    IN p_Address3 VARCHAR(50), IN p_Address4 VARCHAR(50), IN p_PhoneH VARCHAR(30),
    IN p_PhoneW VARCHAR(30), IN p_PhoneM VARCHAR(30), IN p_Fax VARCHAR(30), IN p_Email VARCHAR(100))
BEGIN
    INSERT INTO CLIENTADDRESS (AccountNo, Surname, Forename, Contact, Address1, Address2, Address3, Address4,
                               PhoneHome, PhoneWork, Mobile, Fax, Email)
    VALUES (p_AccountNo, p_Surname, p_Forename, p_Contact, p_Address1, p_Address2, p_Address3, p_Address4,
            p_PhoneH, p_PhoneW, p_PhoneM, p_Fax, p_Email);
    SELECT LAST_INSERT_ID() AS ID;
END $$

DROP PROCEDURE IF EXISTS spClientAddressEdit $$
CREATE PROCEDURE spClientAddressEdit(
    IN p_ID INT, IN p_AccountNo VARCHAR(10), IN p_Surname VARCHAR(50), IN p_Forename VARCHAR(50),
    IN p_Contact VARCHAR(50), IN p_Address1 VARCHAR(50), IN p_Address2 VARCHAR(50),
    IN p_Address3 VARCHAR(50), IN p_Address4 VARCHAR(50), IN p_PhoneH VARCHAR(30),
    IN p_PhoneW VARCHAR(30), IN p_PhoneM VARCHAR(30), IN p_Fax VARCHAR(30), IN p_Email VARCHAR(100))
BEGIN
    UPDATE CLIENTADDRESS
       SET AccountNo = p_AccountNo, Surname = p_Surname, Forename = p_Forename, Contact = p_Contact,
           Address1 = p_Address1, Address2 = p_Address2, Address3 = p_Address3, Address4 = p_Address4,
           PhoneHome = p_PhoneH, PhoneWork = p_PhoneW, Mobile = p_PhoneM, Fax = p_Fax, Email = p_Email
     WHERE ID = p_ID;
    SELECT ID FROM CLIENTADDRESS WHERE ID = p_ID;
END $$

DROP PROCEDURE IF EXISTS spClientAddressLoad $$
CREATE PROCEDURE spClientAddressLoad(IN p_ID INT)
BEGIN
    SELECT ID, AccountNo, Surname, Forename, Contact, Address1, Address2, Address3, Address4,
           PhoneHome, PhoneWork, Mobile, Fax, Email
    FROM CLIENTADDRESS
    WHERE ID = p_ID;
END $$

-- An address a bill was sent to stays.
DROP PROCEDURE IF EXISTS spClientAddressDelete $$
CREATE PROCEDURE spClientAddressDelete(IN p_ID INT)
BEGIN
    IF EXISTS (SELECT 1 FROM DEBTORS WHERE ClientAddressID = p_ID) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The address is used on a bill and cannot be deleted|spClientAddressDelete';
    END IF;
    IF EXISTS (SELECT 1 FROM CLIENTADDRESS WHERE ID = p_ID) THEN
        DELETE FROM CLIENTADDRESS WHERE ID = p_ID;
        SELECT p_ID AS ID;
    END IF;
END $$

-- The client's alternative addresses as one line each.
DROP PROCEDURE IF EXISTS spGetClientAddresses $$
CREATE PROCEDURE spGetClientAddresses(IN p_AccountNo VARCHAR(10))
BEGIN
    SELECT ID,
           CONCAT_WS(', ', NULLIF(TRIM(CONCAT_WS(' ', NULLIF(Forename, ''), NULLIF(Surname, ''))), ''),
                     NULLIF(Address1, ''), NULLIF(Address2, ''), NULLIF(Address3, ''), NULLIF(Address4, '')) AS FullAddress
    FROM CLIENTADDRESS
    WHERE AccountNo = p_AccountNo
    ORDER BY ID;
END $$

-- -----------------------------------------------------------------------------------------
-- Extra detail fields: up to ten per kind; field n is stored in column Field<n> of
-- CLIENTEXTRADETAILS / MATTEREXTRADETAILS (the grids show them as "Field" & ID).
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spGetClientExtraDetailFields $$
CREATE PROCEDURE spGetClientExtraDetailFields()
BEGIN
    SELECT ID, FieldType, FieldType AS Type, Caption FROM CLIENTEXTRADETAILFIELDS ORDER BY ID;
END $$

DROP PROCEDURE IF EXISTS spGetMatterExtraDetailFields $$
CREATE PROCEDURE spGetMatterExtraDetailFields()
BEGIN
    SELECT ID, FieldType, FieldType AS Type, Caption FROM MATTEREXTRADETAILFIELDS ORDER BY ID;
END $$

-- p_Type C = client field, M = matter field.
DROP PROCEDURE IF EXISTS spExtraDetailFieldLoad $$
CREATE PROCEDURE spExtraDetailFieldLoad(IN p_ID INT, IN p_Type VARCHAR(1))
BEGIN
    IF p_Type = 'M' THEN
        SELECT Caption, FieldType FROM MATTEREXTRADETAILFIELDS WHERE ID = p_ID;
    ELSE
        SELECT Caption, FieldType FROM CLIENTEXTRADETAILFIELDS WHERE ID = p_ID;
    END IF;
END $$

-- The field takes the lowest free number 1-10; no row when all ten are in use.
DROP PROCEDURE IF EXISTS spClientExtraDetailFieldAdd $$
CREATE PROCEDURE spClientExtraDetailFieldAdd(IN p_FieldType VARCHAR(20), IN p_Caption VARCHAR(50))
BEGIN
    DECLARE v_ID INT DEFAULT 1;
    WHILE v_ID <= 10 AND EXISTS (SELECT 1 FROM CLIENTEXTRADETAILFIELDS WHERE ID = v_ID) DO
        SET v_ID = v_ID + 1;
    END WHILE;
    IF v_ID <= 10 THEN
        INSERT INTO CLIENTEXTRADETAILFIELDS (ID, Caption, FieldType) VALUES (v_ID, p_Caption, p_FieldType);
        SELECT v_ID AS ID;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spMatterExtraDetailFieldAdd $$
CREATE PROCEDURE spMatterExtraDetailFieldAdd(IN p_FieldType VARCHAR(20), IN p_Caption VARCHAR(50))
BEGIN
    DECLARE v_ID INT DEFAULT 1;
    WHILE v_ID <= 10 AND EXISTS (SELECT 1 FROM MATTEREXTRADETAILFIELDS WHERE ID = v_ID) DO
        SET v_ID = v_ID + 1;
    END WHILE;
    IF v_ID <= 10 THEN
        INSERT INTO MATTEREXTRADETAILFIELDS (ID, Caption, FieldType) VALUES (v_ID, p_Caption, p_FieldType);
        SELECT v_ID AS ID;
    END IF;
END $$

-- Removing a field clears the values held in its column.
DROP PROCEDURE IF EXISTS spClientExtraDetailFieldDelete $$
CREATE PROCEDURE spClientExtraDetailFieldDelete(IN p_ID INT)
BEGIN
    IF EXISTS (SELECT 1 FROM CLIENTEXTRADETAILFIELDS WHERE ID = p_ID) THEN
        DELETE FROM CLIENTEXTRADETAILFIELDS WHERE ID = p_ID;
        UPDATE CLIENTEXTRADETAILS
           SET Field1 = IF(p_ID = 1, NULL, Field1), Field2 = IF(p_ID = 2, NULL, Field2),
               Field3 = IF(p_ID = 3, NULL, Field3), Field4 = IF(p_ID = 4, NULL, Field4),
               Field5 = IF(p_ID = 5, NULL, Field5), Field6 = IF(p_ID = 6, NULL, Field6),
               Field7 = IF(p_ID = 7, NULL, Field7), Field8 = IF(p_ID = 8, NULL, Field8),
               Field9 = IF(p_ID = 9, NULL, Field9), Field10 = IF(p_ID = 10, NULL, Field10);
        SELECT p_ID AS ID;
    END IF;
END $$

DROP PROCEDURE IF EXISTS spMatterExtraDetailFieldDelete $$
CREATE PROCEDURE spMatterExtraDetailFieldDelete(IN p_ID INT)
BEGIN
    IF EXISTS (SELECT 1 FROM MATTEREXTRADETAILFIELDS WHERE ID = p_ID) THEN
        DELETE FROM MATTEREXTRADETAILFIELDS WHERE ID = p_ID;
        UPDATE MATTEREXTRADETAILS
           SET Field1 = IF(p_ID = 1, NULL, Field1), Field2 = IF(p_ID = 2, NULL, Field2),
               Field3 = IF(p_ID = 3, NULL, Field3), Field4 = IF(p_ID = 4, NULL, Field4),
               Field5 = IF(p_ID = 5, NULL, Field5), Field6 = IF(p_ID = 6, NULL, Field6),
               Field7 = IF(p_ID = 7, NULL, Field7), Field8 = IF(p_ID = 8, NULL, Field8),
               Field9 = IF(p_ID = 9, NULL, Field9), Field10 = IF(p_ID = 10, NULL, Field10);
        SELECT p_ID AS ID;
    END IF;
END $$

-- The extra details row of a client / matter, made when it has none yet.
DROP PROCEDURE IF EXISTS spClientExtraDetailsRecAdd $$
CREATE PROCEDURE spClientExtraDetailsRecAdd(IN p_Client VARCHAR(10))
BEGIN
    INSERT IGNORE INTO CLIENTEXTRADETAILS (AccountNo) VALUES (p_Client);
    SELECT p_Client AS AccountNo;
END $$

DROP PROCEDURE IF EXISTS spMatterExtraDetailsRecAdd $$
CREATE PROCEDURE spMatterExtraDetailsRecAdd(IN p_Matter VARCHAR(10))
BEGIN
    INSERT IGNORE INTO MATTEREXTRADETAILS (MatterNo) VALUES (p_Matter);
    SELECT p_Matter AS MatterNo;
END $$

-- -----------------------------------------------------------------------------------------
-- Matter allocations: the matter's bills (Type I, debit) and receipts (Type R, credit) with
-- something left to allocate; allocating pairs receipts with bills in SALEALLOCATIONS.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spLoadMatterAllocations $$
CREATE PROCEDURE spLoadMatterAllocations(IN p_Client VARCHAR(10), IN p_Matter VARCHAR(10))
BEGIN
    SELECT Number,
           CONCAT(IF(Type = 'I', 'Invoice ', 'Receipt '), COALESCE(RefNo, Number)) AS Name,
           Date, Type, COALESCE(TotalAmount, 0) AS TotalAmount, COALESCE(Allocated, 0) AS Allocated
    FROM DEBTORS
    WHERE AccNo = p_Client AND MatterNo = p_Matter AND Type IN ('I', 'R') AND COALESCE(Cancelled, 0) = 0
      AND COALESCE(Allocated, 0) < COALESCE(TotalAmount, 0)
    ORDER BY Date, Number;
END $$

-- p_InvNoSplit / p_AmountSplit: ;-lists of DEBTORS numbers and the amount of each to allocate.
-- The receipts' amounts are spread over the bills in list order.
DROP PROCEDURE IF EXISTS spUpdateMatterAllocations $$
CREATE PROCEDURE spUpdateMatterAllocations(IN p_InvNoSplit LONGTEXT, IN p_AmountSplit LONGTEXT)
BEGIN
    DECLARE v_Ids LONGTEXT DEFAULT COALESCE(p_InvNoSplit, '');
    DECLARE v_Amts LONGTEXT DEFAULT COALESCE(p_AmountSplit, '');
    DECLARE v_Pos INT DEFAULT 0;
    DECLARE v_Inv INT;
    DECLARE v_Rec INT;
    DECLARE v_InvLeft DECIMAL(19,4);
    DECLARE v_RecLeft DECIMAL(19,4);
    DECLARE v_Amount DECIMAL(19,4);

    DROP TEMPORARY TABLE IF EXISTS tmpAllocate;
    CREATE TEMPORARY TABLE tmpAllocate (Pos INT, Number INT, Type VARCHAR(1), AmountLeft DECIMAL(19,4));
    WHILE v_Ids <> '' DO
        SET v_Pos = v_Pos + 1;
        INSERT INTO tmpAllocate (Pos, Number, Type, AmountLeft)
        SELECT v_Pos, d.Number, d.Type, CAST(REPLACE(SUBSTRING_INDEX(v_Amts, ';', 1), ',', '.') AS DECIMAL(19,4))
        FROM DEBTORS d WHERE d.Number = CAST(SUBSTRING_INDEX(v_Ids, ';', 1) AS UNSIGNED);
        SET v_Ids = IF(LOCATE(';', v_Ids) > 0, SUBSTRING(v_Ids, LOCATE(';', v_Ids) + 1), '');
        SET v_Amts = IF(LOCATE(';', v_Amts) > 0, SUBSTRING(v_Amts, LOCATE(';', v_Amts) + 1), '');
    END WHILE;

    UPDATE DEBTORS d JOIN tmpAllocate t ON t.Number = d.Number
       SET d.Allocated = COALESCE(d.Allocated, 0) + t.AmountLeft
     WHERE t.AmountLeft > 0;

    pairs: LOOP
        SET v_Inv = NULL, v_Rec = NULL;
        SELECT Number, AmountLeft INTO v_Inv, v_InvLeft FROM tmpAllocate
         WHERE Type = 'I' AND AmountLeft > 0 ORDER BY Pos LIMIT 1;
        SELECT Number, AmountLeft INTO v_Rec, v_RecLeft FROM tmpAllocate
         WHERE Type <> 'I' AND AmountLeft > 0 ORDER BY Pos LIMIT 1;
        IF v_Inv IS NULL OR v_Rec IS NULL THEN
            LEAVE pairs;
        END IF;
        SET v_Amount = LEAST(v_InvLeft, v_RecLeft);
        INSERT INTO SALEALLOCATIONS (ReceiptNo, InvoiceNo, Amount, Date) VALUES (v_Rec, v_Inv, v_Amount, NOW());
        UPDATE tmpAllocate SET AmountLeft = AmountLeft - v_Amount WHERE Number IN (v_Inv, v_Rec);
    END LOOP;

    DROP TEMPORARY TABLE IF EXISTS tmpAllocate;
    SELECT fnBit(1) AS Updated;
END $$

-- Undoes every allocation between the matter's bills and receipts.
DROP PROCEDURE IF EXISTS spResetMatterAllocations $$
CREATE PROCEDURE spResetMatterAllocations(IN p_Matter VARCHAR(10))
BEGIN
    DELETE a FROM SALEALLOCATIONS a
      JOIN DEBTORS i ON i.Number = a.InvoiceNo
     WHERE i.MatterNo = p_Matter;
    DELETE a FROM SALEALLOCATIONS a
      JOIN DEBTORS r ON r.Number = a.ReceiptNo
     WHERE r.MatterNo = p_Matter;
    UPDATE DEBTORS SET Allocated = 0 WHERE MatterNo = p_Matter AND Type IN ('I', 'R');
    SELECT fnBit(1) AS Reset;
END $$

-- -----------------------------------------------------------------------------------------
-- Law Society forms (frmLawSocietyForm): the form and its entries. The flags the caller compares
-- with the text "1" come back as text.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spLawSocietyFormLoad $$
CREATE PROCEDURE spLawSocietyFormLoad()
BEGIN
    SELECT ID, Description, TemplateFileName, DefaultOutputFileName, StoredProcedure, PageHeader,
           FromDateToken, ToDateToken
    FROM LAWSOCIETYFORMS
    ORDER BY ID;
END $$

DROP PROCEDURE IF EXISTS spLawSocietyFormEntryLoad $$
CREATE PROCEDURE spLawSocietyFormEntryLoad(IN p_FORMID INT)
BEGIN
    SELECT Type, ID, Description, AddVerticalSpaceAfter, LabelHeightFactor, LabelOrientation, LabelBold,
           CAST(MultiValue AS CHAR) AS MultiValue, Token, ParameterName, MaxInputSize, AddFiller, FillerString,
           FillerOrientation, FillerTotalSize, FillerPrefixSize, CAST(ShowBackDateValue AS CHAR) AS ShowBackDateValue,
           MultiValueNumber, CAST(MultiValueExtraPage AS CHAR) AS MultiValueExtraPage, MultiValueExtraPageTitle,
           ChkBoxGroupId, ChkBoxChecked, ChkBoxHeightFactor, ChkBoxFormRequired, ChkBoxFormTitle,
           ChkBoxFormDescription, ChkBoxFormToken
    FROM LAWSOCIETYFORMENTRIES
    WHERE FormID = p_FORMID
    ORDER BY SortOrder, ID;
END $$

DELIMITER ;
