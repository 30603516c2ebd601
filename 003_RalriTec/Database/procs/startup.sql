-- 003_RalriTec/Database/procs/startup.sql
-- Start-up and login: versions, start-up updates, registration, licence, system settings, the
-- login check, the user and the permission tree, the error log, practice details.
-- MariaDB dialect; parameters p_X for the code's @X, NULL = not given. Each procedure returns one
-- result set at most, in the columns its caller reads.

DELIMITER $$

-- -----------------------------------------------------------------------------------------
-- Version (clsVersion: the first row's Number is compared with the program's Major.Minor)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spVersionLoad $$
CREATE PROCEDURE spVersionLoad()
BEGIN
    SELECT Number, Name, Description, ReleaseDate
    FROM VERSION
    ORDER BY Number DESC
    LIMIT 1;
END $$

-- -----------------------------------------------------------------------------------------
-- Start-up updates: those for this version or older, for the deployment type and operation
-- mode asked for (a NULL column applies to all), not yet installed on the host. The callers read
-- the version, the flags and the width as numbers: NULL comes back as 0.
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spStartUpUpdatesLoad $$
CREATE PROCEDURE spStartUpUpdatesLoad(
    IN p_VersionNumber  DOUBLE,
    IN p_DeploymentType VARCHAR(20),
    IN p_OperationMode  VARCHAR(20),
    IN p_HostName       VARCHAR(100))
BEGIN
    SELECT u.ID, IFNULL(u.VersionNumber, 0) AS VERSIONNUMBER, u.DeploymentType AS DEPLOYMENTTYPE,
           u.OperationMode AS OPERATIONMODE, u.Command AS COMMAND, u.Path AS PATH,
           u.UpdateName AS UPDATENAME, u.UserPrompt AS USERPROMBT,
           IFNULL(u.RequireRestart, 0) AS REQUIRERESTART, IFNULL(u.ShowProgress, 0) AS SHOWPROGRESS,
           IFNULL(u.ShowProgressWidth, 0) AS SHOWPROGRESSWIDTH, u.InstallChecks AS INSTALLCHECKS
    FROM STARTUPUPDATES u
    WHERE (p_VersionNumber IS NULL OR u.VersionNumber IS NULL OR u.VersionNumber <= p_VersionNumber)
      AND (p_DeploymentType IS NULL OR u.DeploymentType IS NULL OR u.DeploymentType = p_DeploymentType)
      AND (p_OperationMode IS NULL OR u.OperationMode IS NULL OR u.OperationMode = p_OperationMode)
      AND NOT EXISTS (SELECT 1 FROM STARTUPUPDATESINSTALLED i
                      WHERE i.UpdateID = u.ID AND i.HostName = IFNULL(p_HostName, ''))
    ORDER BY u.VersionNumber, u.ID;
END $$

DROP PROCEDURE IF EXISTS spStartUpUpdateInstalledAdd $$
CREATE PROCEDURE spStartUpUpdateInstalledAdd(
    IN p_UPDATEID VARCHAR(20),
    IN p_HostName VARCHAR(100))
BEGIN
    INSERT IGNORE INTO STARTUPUPDATESINSTALLED (UpdateID, HostName, InstallDate)
    VALUES (CAST(p_UPDATEID AS INT), IFNULL(p_HostName, ''), NOW());
    SELECT CAST(p_UPDATEID AS INT) AS UpdateID;
END $$

-- -----------------------------------------------------------------------------------------
-- Registration and licence: one row each holding the serialized XML of clsRegistration /
-- clsLicence. An empty registration comes back as '' (the caller skips it; NULL would not
-- convert to String).
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spRegistrationLoad $$
CREATE PROCEDURE spRegistrationLoad()
BEGIN
    SELECT IFNULL(Registration, '') AS Registration
    FROM REGISTRATION
    ORDER BY ID
    LIMIT 1;
END $$

-- The XML, and the practice name, address and VAT number once more as plain values
-- (PRACTICEDETAILS) where reports and forms read them.
DROP PROCEDURE IF EXISTS spRegistrationSave $$
CREATE PROCEDURE spRegistrationSave(
    IN p_Registration LONGTEXT,
    IN p_PracticeName VARCHAR(100),
    IN p_Address1     VARCHAR(50),
    IN p_Address2     VARCHAR(50),
    IN p_Address3     VARCHAR(50),
    IN p_Address4     VARCHAR(50),
    IN p_VatNo        VARCHAR(20))
BEGIN
    INSERT INTO REGISTRATION (ID, Registration, UpdateDate)
    VALUES (1, p_Registration, NOW())
    ON DUPLICATE KEY UPDATE Registration = IFNULL(p_Registration, Registration), UpdateDate = NOW();

    INSERT INTO PRACTICEDETAILS (ID, Name, Address1, Address2, Address3, Address4, VatNo)
    VALUES (1, p_PracticeName, p_Address1, p_Address2, p_Address3, p_Address4, p_VatNo)
    ON DUPLICATE KEY UPDATE
        Name     = IFNULL(p_PracticeName, Name),
        Address1 = IFNULL(p_Address1, Address1),
        Address2 = IFNULL(p_Address2, Address2),
        Address3 = IFNULL(p_Address3, Address3),
        Address4 = IFNULL(p_Address4, Address4),
        VatNo    = IFNULL(p_VatNo, VatNo);

    SELECT fnBit(1) AS Saved;
END $$

DROP PROCEDURE IF EXISTS spLicenceLoad $$
CREATE PROCEDURE spLicenceLoad()
BEGIN
    SELECT Licence
    FROM LICENCE
    ORDER BY ID
    LIMIT 1;
END $$

DROP PROCEDURE IF EXISTS spLicenceSave $$
CREATE PROCEDURE spLicenceSave(IN p_Licence LONGTEXT)
BEGIN
    INSERT INTO LICENCE (ID, Licence, UpdateDate)
    VALUES (1, p_Licence, NOW())
    ON DUPLICATE KEY UPDATE Licence = IFNULL(p_Licence, Licence), UpdateDate = NOW();

    SELECT fnBit(1) AS Saved;
END $$

-- -----------------------------------------------------------------------------------------
-- Practice details
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spPracticeDetailsLoad $$
CREATE PROCEDURE spPracticeDetailsLoad()
BEGIN
    SELECT Name, Address1, Address2, Address3, Address4, VatNo, SupPaid
    FROM PRACTICEDETAILS
    ORDER BY ID
    LIMIT 1;
END $$

DROP PROCEDURE IF EXISTS spPracticeDetailsSave $$
CREATE PROCEDURE spPracticeDetailsSave(
    IN p_Name     VARCHAR(100),
    IN p_Address1 VARCHAR(50),
    IN p_Address2 VARCHAR(50),
    IN p_Address3 VARCHAR(50),
    IN p_Address4 VARCHAR(50),
    IN p_VatNo    VARCHAR(20),
    IN p_SupPaid  VARCHAR(20))
BEGIN
    INSERT INTO PRACTICEDETAILS (ID, Name, Address1, Address2, Address3, Address4, VatNo, SupPaid)
    VALUES (1, p_Name, p_Address1, p_Address2, p_Address3, p_Address4, p_VatNo, p_SupPaid)
    ON DUPLICATE KEY UPDATE
        Name     = IFNULL(p_Name, Name),
        Address1 = IFNULL(p_Address1, Address1),
        Address2 = IFNULL(p_Address2, Address2),
        Address3 = IFNULL(p_Address3, Address3),
        Address4 = IFNULL(p_Address4, Address4),
        VatNo    = IFNULL(p_VatNo, VatNo),
        SupPaid  = IFNULL(p_SupPaid, SupPaid);

    SELECT fnBit(1) AS Saved;
END $$

-- -----------------------------------------------------------------------------------------
-- System settings
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spSystemSettingsLoad $$
CREATE PROCEDURE spSystemSettingsLoad()
BEGIN
    SELECT SettingKey, SettingType, CurrentValue
    FROM SYSTEMSETTINGS
    ORDER BY SettingKey;
END $$

DROP PROCEDURE IF EXISTS spGetAllSystemSettings $$
CREATE PROCEDURE spGetAllSystemSettings()
BEGIN
    SELECT SettingKey, SettingType, CurrentValue
    FROM SYSTEMSETTINGS
    ORDER BY SettingKey;
END $$

-- Value of one setting as text; no row for an unknown key.
DROP PROCEDURE IF EXISTS spGetSetting_String $$
CREATE PROCEDURE spGetSetting_String(IN p_Key VARCHAR(50))
BEGIN
    SELECT IFNULL(CurrentValue, '') AS CurrentValue
    FROM SYSTEMSETTINGS
    WHERE SettingKey = p_Key;
END $$

-- Value of one setting as a bit (stored TRUE / FALSE); no row for an unknown key.
DROP PROCEDURE IF EXISTS spGetSetting_Boolean $$
CREATE PROCEDURE spGetSetting_Boolean(IN p_Key VARCHAR(50))
BEGIN
    SELECT fnBit(UPPER(TRIM(IFNULL(CurrentValue, ''))) IN ('TRUE', '1', 'YES', 'Y')) AS CurrentValue
    FROM SYSTEMSETTINGS
    WHERE SettingKey = p_Key;
END $$

-- -----------------------------------------------------------------------------------------
-- Login and users
-- -----------------------------------------------------------------------------------------

-- A row when the user exists and the password matches as entered; none otherwise.
DROP PROCEDURE IF EXISTS spValidateLogin $$
CREATE PROCEDURE spValidateLogin(
    IN p_UserID   VARCHAR(20),
    IN p_Password VARCHAR(50))
BEGIN
    SELECT UserId
    FROM USERS
    WHERE UserId = p_UserID
      AND IFNULL(Password, '') = IFNULL(p_Password, '');
END $$

DROP PROCEDURE IF EXISTS spValidateUser $$
CREATE PROCEDURE spValidateUser(IN p_User VARCHAR(20))
BEGIN
    SELECT UserId
    FROM USERS
    WHERE UserId = p_User;
END $$

DROP PROCEDURE IF EXISTS spGetUsers $$
CREATE PROCEDURE spGetUsers()
BEGIN
    SELECT UserId AS UserID, Name
    FROM USERS
    ORDER BY UserId;
END $$

-- The user with Permissions: the PermissionName of every permission granted, ';'-separated
-- (ctlPermissions looks each menu and button Tag up in this text).
DROP PROCEDURE IF EXISTS spUserLoad $$
CREATE PROCEDURE spUserLoad(IN p_UserID VARCHAR(20))
BEGIN
    SET SESSION group_concat_max_len = 1048576;
    SELECT u.UserId, u.Name, u.Browser, u.GroupID, g.GroupName,
           IFNULL((SELECT GROUP_CONCAT(p.PermissionName ORDER BY p.SortOrder, p.ID SEPARATOR ';')
                   FROM USERPERMISSIONS up
                   JOIN PERMISSIONS p ON p.ID = up.PermissionID
                   WHERE up.UserID = u.UserId), '') AS Permissions
    FROM USERS u
    LEFT JOIN USERGROUPS g ON g.ID = u.GroupID
    WHERE u.UserId = p_UserID;
END $$

-- One level of the permission tree (the top level when p_ParentID is not given), each with
-- Granted for the user.
DROP PROCEDURE IF EXISTS spGetPermissions $$
CREATE PROCEDURE spGetPermissions(
    IN p_UserID   VARCHAR(20),
    IN p_ParentID INT)
BEGIN
    SELECT p.ID, p.PermissionName, p.Caption, p.Browser,
           fnBit(up.PermissionID IS NOT NULL) AS Granted
    FROM PERMISSIONS p
    LEFT JOIN USERPERMISSIONS up ON up.PermissionID = p.ID AND up.UserID = p_UserID
    WHERE (p_ParentID IS NULL AND p.ParentID IS NULL) OR p.ParentID = p_ParentID
    ORDER BY p.SortOrder, p.ID;
END $$

-- -----------------------------------------------------------------------------------------
-- Error log (clsError)
-- -----------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spSystemErrorAdd $$
CREATE PROCEDURE spSystemErrorAdd(
    IN p_CurrentUser      VARCHAR(50),
    IN p_ErrorDate        DATETIME,
    IN p_ErrorType        VARCHAR(50),
    IN p_ErrorNo          INT,
    IN p_ShortDescription VARCHAR(255),
    IN p_FullDescription  LONGTEXT)
BEGIN
    INSERT INTO SYSTEMERRORS (CurrentUser, ErrorDate, ErrorType, ErrorNo, ShortDescription, FullDescription)
    VALUES (p_CurrentUser, IFNULL(p_ErrorDate, NOW()), p_ErrorType, p_ErrorNo, p_ShortDescription, p_FullDescription);
    SELECT LAST_INSERT_ID() AS ID;
END $$

DELIMITER ;
