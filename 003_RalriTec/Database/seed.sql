-- 003_RalriTec/Database/seed.sql
-- What a fresh install needs, in its plainest working form. Loaded by tools/db.sh after schema.sql
-- and procs/*.sql. (The report catalog rows are written by procs/reports.sql.)
--
-- Login: user "admin", password "admin" (the code compares the password as typed, and new users
-- start with a random password until one is set from the users list), with every permission.
-- Licence: an EMPTY licence record. frmStartup then starts the program's own 30-day demo and saves
-- it; nothing here is a licence or passes the licence check.

SET NAMES utf8mb4;

-- Transaction types (Enums.enumTRANSTYPEID)
INSERT INTO TRANSTYPES (ID, Description) VALUES
    (1, 'Disbursement'),
    (2, 'Linked disbursement'),
    (3, 'Direct billing'),
    (4, 'Cash received'),
    (5, 'Transfer bank to bank'),
    (6, 'Transfer matter to matter'),
    (7, 'Transfer office to client'),
    (8, 'Transfer current to deposit'),
    (9, 'Client transaction'),
    (10, 'Journal transaction'),
    (11, 'Purchase invoice'),
    (12, 'Purchase payment'),
    (13, 'Cheque payment'),
    (14, 'Cash receipt');

-- Database version: equal to the program's Major.Minor (AssemblyFileVersion 1.0.0.3 -> 1.0),
-- which clsVersion compares with VERSION.Number.
INSERT INTO VERSION (Number, Name, Description, ReleaseDate) VALUES
    (1.0, 'Pribetia.NET Version', 'Pribetia database 1.0', '2024-01-01');

-- Empty licence record (every field of clsLicence empty): the program starts its demo licence.
INSERT INTO LICENCE (ID, Licence) VALUES
    (1, '<clsLicence><lID></lID><lRegistrationID></lRegistrationID><sSource></sSource><sDescription></sDescription><dIssue></dIssue><dExpiry></dExpiry><lMaxUsers></lMaxUsers><lBrowsers></lBrowsers><sModules></sModules><sHash></sHash></clsLicence>');

-- Not registered yet.
INSERT INTO REGISTRATION (ID, Registration) VALUES (1, '');

-- Practice details, filled in by the user (Utilities > practice details / registration).
INSERT INTO PRACTICEDETAILS (ID, Name, Address1, Address2, Address3, Address4, VatNo, SupPaid) VALUES
    (1, '', '', '', '', '', '', '');

-- Users
INSERT INTO USERGROUPS (ID, GroupName) VALUES (1, 'Administrators');
INSERT INTO USERS (UserId, Browser, GroupID, Password, Name) VALUES
    ('admin', 0, 1, 'admin', 'Administrator');

-- Permissions: one per Tag of the main menu and of the forms' buttons (ctlPermissions shows an
-- item when the user's permission text contains its Tag). Browser = 0: full users only.
INSERT INTO PERMISSIONS (ID, ParentID, PermissionName, Caption, Browser, SortOrder) VALUES
    (1, NULL, '_MMCLIENTS_', 'Client', 1, 1),
    (2, 1, '_CLIENTS_', 'Clients', 1, 2),
    (3, NULL, '_MMACCOUNTS_', 'Accounts', 1, 3),
    (4, 3, '_OFFICEACCOUNTS_', 'Office Accounts', 1, 4),
    (5, 4, '_DISBURSEMENTS_', 'Disbursements', 1, 5),
    (6, 4, '_LINKEDDISBURSEMENTS_', 'Linked Disbursements', 1, 6),
    (7, 4, '_DIRECTBILLING_', 'Direct Billing', 1, 7),
    (8, 4, '_CASHRECEIVED_', 'Cash Received', 1, 8),
    (9, 4, '_SALEALLOCATIONS_', 'Sale Allocations', 1, 9),
    (10, 3, '_CLIENTACCOUNTS_', 'Client Accounts', 1, 10),
    (11, 10, '_POSTTRANSACTIONS_', 'Post Transactions', 1, 11),
    (12, 10, '_TRANSFERS_', 'Transfers', 1, 12),
    (13, 10, '_CLIENTBANKREC_', 'Reconciliation', 1, 13),
    (14, 3, '_NOMINALLEDGER_', 'Nominal Ledger', 1, 14),
    (15, 14, '_JOURNALS_', 'Journals', 1, 15),
    (16, 14, '_NOMINALACCS_', 'Nominal Accounts', 1, 16),
    (17, 3, '_PURCHASELEDGER_', 'Purchase Ledger', 1, 17),
    (18, 17, '_PURCHASEPOSTTRANS_', 'Post Transactions', 1, 18),
    (19, 18, '_PURCHASEINVOICES_', 'Purchase Invoices', 1, 19),
    (20, 18, '_PURCHASEPAYMENTS_', 'Pay Suppliers', 1, 20),
    (21, 17, '_PURCHASESUPPLIERS_', 'Setup Suppliers', 1, 21),
    (22, 3, '_TIMEREC_', 'Time Recording', 1, 22),
    (23, 3, '_BANKANDCASHENTRIES_', 'Bank and Cash Entries', 1, 23),
    (24, 23, '_BANDCCHEQUEPAYMENTS_', 'Cheque Payments', 1, 24),
    (25, 23, '_BANDCCASHRECEIPTS_', 'Cash Receipts', 1, 25),
    (26, 23, '_BANDCREC_', 'Reconciliation', 1, 26),
    (27, 23, '_BANDCLODGEMENTS_', 'Lodgements', 1, 27),
    (28, 3, '_NONCREDITORS_', 'Non Creditors', 1, 28),
    (29, NULL, '_MMREPORTS_', 'Reports ', 1, 29),
    (30, NULL, '_MMUTILITIES_', 'Utilities', 1, 30),
    (31, NULL, '_MMHELP_', 'Help', 1, 31),
    (32, 15, '_JOURNAL:PRINT_', 'Print', 1, 32),
    (33, 15, '_JOURNAL:VIEW_', 'View', 1, 33),
    (34, 15, '_JOURNAL:EDIT_', 'Edit', 0, 34),
    (35, 15, '_JOURNAL:ADD_', 'Add', 0, 35),
    (36, 25, '_BANDCCASHRECEIPT:PRINT_', 'Print', 1, 36),
    (37, 25, '_BANDCCASHRECEIPT:VIEW_', 'View', 1, 37),
    (38, 25, '_BANDCCASHRECEIPT:EDIT_', 'Edit', 0, 38),
    (39, 25, '_BANDCCASHRECEIPT:ADD_', 'Add', 0, 39),
    (40, 8, '_CASHRECEIVED:PRINT_', 'Print', 1, 40),
    (41, 8, '_CASHRECEIVED:TRANSFER_', 'Transfer', 0, 41),
    (42, 8, '_CASHRECEIVED:VIEW_', 'View', 1, 42),
    (43, 8, '_CASHRECEIVED:EDIT_', 'Edit', 0, 43),
    (44, 8, '_CASHRECEIVED:ADD_', 'Add', 0, 44),
    (45, 24, '_BANDCCHEQUEPAYMENT:PRINT_', 'Print', 1, 45),
    (46, 24, '_BANDCCHEQUEPAYMENT:VIEW_', 'View', 1, 46),
    (47, 24, '_BANDCCHEQUEPAYMENT:EDIT_', 'Edit', 0, 47),
    (48, 24, '_BANDCCHEQUEPAYMENT:ADD_', 'Add', 0, 48),
    (49, 2, '_CLIENTS:CLIENTLEDGERCARD_', 'Ledger Card', 1, 49),
    (50, 2, '_CLIENTS:CLIENTARCHIVE_', 'Archive', 0, 50),
    (51, 2, '_CLIENTS:CLIENTDELETE_', 'Delete', 0, 51),
    (52, 2, '_CLIENTS:CLIENTVIEW_', 'View', 1, 52),
    (53, 2, '_CLIENTS:CLIENTEDIT_', 'Edit', 0, 53),
    (54, 2, '_CLIENTS:CLIENTADD_', 'Add', 0, 54),
    (55, 2, '_CLIENTS:MATTERDELETE_', 'Delete', 0, 55),
    (56, 2, '_CLIENTS:MATTERVIEW_', 'View', 1, 56),
    (57, 2, '_CLIENTS:MATTEREDIT_', 'Edit', 0, 57),
    (58, 2, '_CLIENTS:MATTERADD_', 'Add', 0, 58),
    (59, 2, '_CLIENTS:MATTERALLOCATE_', 'Allocate', 0, 59),
    (60, 2, '_CLIENTS:MATTERARCHIVE_', 'Transfer', 0, 60),
    (61, 2, '_CLIENTS:MATTERLEDGERCARD_', 'Ledger Card', 1, 61),
    (62, 11, '_POSTTRANSACTIONS:ADDMULTI_', 'Add Multiple', 0, 62),
    (63, 11, '_POSTTRANSACTIONS:PRINT_', 'Print', 1, 63),
    (64, 11, '_POSTTRANSACTIONS:VIEW_', 'View', 1, 64),
    (65, 11, '_POSTTRANSACTIONS:EDIT_', 'Edit', 0, 65),
    (66, 11, '_POSTTRANSACTIONS:ADD_', 'Add', 0, 66),
    (67, 12, '_TRANSFERS:PRINT_', 'Print', 1, 67),
    (68, 12, '_TRANSFERS:VIEW_', 'View', 1, 68),
    (69, 12, '_TRANSFERS:EDIT_', 'Edit', 0, 69),
    (70, 12, '_TRANSFERS:ADD_', 'Add', 0, 70),
    (71, 7, '_DIRECTBILLING:PRINT_', 'Print', 1, 71),
    (72, 7, '_DIRECTBILLING:EDIT_', 'Edit', 0, 72),
    (73, 7, '_DIRECTBILLING:ADD_', 'Add', 0, 73),
    (74, 5, '_DISBURSEMENT:PRINT_', 'Print', 1, 74),
    (75, 5, '_DISBURSEMENT:VIEW_', 'View', 1, 75),
    (76, 5, '_DISBURSEMENT:EDIT_', 'Edit', 0, 76),
    (77, 5, '_DISBURSEMENT:ADD_', 'Add', 0, 77),
    (78, 5, '_DISBURSEMENT:WRITEOFF_', 'Write Off', 0, 78),
    (79, 5, '_DISBURSEMENT:TRANSFER_', 'Transfer', 0, 79),
    (80, 5, '_DISBURSEMENT:CANCEL_', 'Cancel Disb', 0, 80),
    (81, 6, '_LINKEDDISBURSEMENT:PRINT_', 'Print', 1, 81),
    (82, 6, '_LINKEDDISBURSEMENT:VIEW_', 'View', 1, 82),
    (83, 6, '_LINKEDDISBURSEMENT:EDIT_', 'Edit', 0, 83),
    (84, 6, '_LINKEDDISBURSEMENT:ADD_', 'Add', 0, 84),
    (85, 16, '_NOMINALACC:PRINT_', 'Print', 1, 85),
    (86, 16, '_NOMINALACC:VIEW_', 'View', 1, 86),
    (87, 16, '_NOMINALACC:EDIT_', 'Edit', 0, 87),
    (88, 16, '_NOMINALACC:ADD_', 'Add', 0, 88),
    (89, 19, '_PURCHASEINVOICE:PRINT_', 'Print', 1, 89),
    (90, 19, '_PURCHASEINVOICE:VIEW_', 'View', 1, 90),
    (91, 19, '_PURCHASEINVOICE:EDIT_', 'Edit', 0, 91),
    (92, 19, '_PURCHASEINVOICE:ADD_', 'Add', 0, 92),
    (93, 20, '_PURCHASEPAYMENT:PRINT_', 'Print', 1, 93),
    (94, 20, '_PURCHASEPAYMENT:VIEW_', 'View', 1, 94),
    (95, 20, '_PURCHASEPAYMENT:EDIT_', 'Edit', 0, 95),
    (96, 20, '_PURCHASEPAYMENT:ADD_', 'Add', 0, 96),
    (97, 21, '_PURCHASESUPPLIERS:PRINT_', 'Print', 1, 97),
    (98, 21, '_PURCHASESUPPLIERS:VIEW_', 'View', 1, 98),
    (99, 21, '_PURCHASESUPPLIERS:EDIT_', 'Edit', 0, 99),
    (100, 21, '_PURCHASESUPPLIER:ADD_', 'Add', 0, 100),
    (101, 22, '_TIMEREC:PRINT_', 'Print', 1, 101),
    (102, 22, '_TIMEREC:VIEW_', 'View', 1, 102),
    (103, 22, '_TIMEREC:EDIT_', 'Edit', 0, 103),
    (104, 22, '_TIMEREC:ADD_', 'Add', 0, 104);

-- The administrator holds every permission.
INSERT INTO USERPERMISSIONS (UserID, PermissionID) SELECT 'admin', ID FROM PERMISSIONS;

-- System settings: the keys the code reads (clsSystemSettings / clsAllSystemSettings /
-- spGetSetting_*). Booleans TRUE/FALSE, dates yyyy-mm-dd; the accounting period is the current
-- calendar year.
INSERT INTO SETTINGSCATEGORIES (ID, Description) VALUES
    (1, 'Stationery'),
    (2, 'Nominal Ledger'),
    (3, 'Office Account'),
    (4, 'Client Account'),
    (5, 'Miscellaneous'),
    (6, 'Time recording'),
    (7, 'Client and Matter Extra Details');

INSERT INTO SYSTEMSETTINGS (SettingKey, SettingType, CurrentValue, CategoryID, Description) VALUES
    ('LEDGERCARDFORMAT',             'NUMERIC', '1',     1, 'Ledger card format'),
    ('INVOICEFORMAT',                'NUMERIC', '1',     1, 'Invoice format'),
    ('STATEMENTFORMAT',              'NUMERIC', '1',     1, 'Statement format'),
    ('OFFICECHEQUEFORMAT',           'NUMERIC', '1',     1, 'Office cheque format'),
    ('CLIENTCHEQUEFORMAT',           'NUMERIC', '1',     1, 'Client cheque format'),
    ('ALTREPORTS',                   'NUMERIC', '0',     1, 'Alternative reports'),
    ('OFFICECHEQUEPRINTERNAME',      'STRING',  '',      1, 'Office cheque printer'),
    ('OFFICECHEQUEPRINTPAPERSIZE',   'STRING',  '',      1, 'Office cheque paper size'),
    ('CLIENTCHEQUEPRINTERNAME',      'STRING',  '',      1, 'Client cheque printer'),
    ('CLIENTCHEQUEPRINTPAPERSIZE',   'STRING',  '',      1, 'Client cheque paper size'),
    ('DEFAULTOFFICEBANK',            'STRING',  '760',   2, 'Office bank a/c'),
    ('DEFAULTFEES',                  'STRING',  '100',   2, 'Default fees a/c'),
    ('DEFAULTWRITEOFF',              'STRING',  '410',   2, 'Default writeoff a/c'),
    ('DEFAULTPROFIT',                'STRING',  '950',   2, 'Default profit a/c'),
    ('DEFAULTFEEEARNER',             'STRING',  'ADM',   3, 'Default fee earner'),
    ('ALLOWUNPAIDDISB',              'BOOLEAN', 'FALSE', 3, 'Allow unpaid disbursements'),
    ('VATSALES',                     'STRING',  'I',     3, 'VAT accounting method (sales): I invoices, C cash receipts'),
    ('VATPURCHASES',                 'STRING',  'I',     3, 'VAT accounting method (purchases): I invoices, C cash receipts'),
    ('3RDPARTYLIMIT',                'NUMERIC', '0',     3, '3rd party return limit'),
    ('PERIODSTART',                  'DATE',    DATE_FORMAT(CURDATE(), '%Y-01-01'), 3, 'Period start date'),
    ('PERIODEND',                    'DATE',    DATE_FORMAT(CURDATE(), '%Y-12-31'), 3, 'Period end date'),
    ('CLIENTBANKAC',                 'STRING',  'CB1',   4, 'Client bank a/c'),
    ('ALLOWOVERDRAWNCLIENT',         'BOOLEAN', 'FALSE', 4, 'Allow overdrawn client'),
    ('CLIENTREPORTSDEFAULTBANKAC',   'STRING',  'CB1',   4, 'Reports default bank a/c'),
    ('CLIENTREPORTSDEFAULTCLIENTAC', 'STRING',  'C1',    4, 'Reports default client a/c (C1, C2, D1 or D2)'),
    ('SHOWDETAILEDCLIENTBAL',        'BOOLEAN', 'FALSE', 5, 'Show detailed client balance report'),
    ('ALLOWCONTROLREC',              'BOOLEAN', 'FALSE', 5, 'Allow control account reconciliation'),
    ('SHOWCLIENTOFFICEBALS',         'BOOLEAN', 'TRUE',  5, 'Show client and office balances'),
    ('MATTERSELECTBYREF',            'BOOLEAN', 'FALSE', 5, 'Select matters by our reference'),
    ('PROMPTSUPPREMIT',              'BOOLEAN', 'FALSE', 5, 'Prompt for supplier remittance'),
    ('LINKSTATUS',                   'NUMERIC', '0',     5, 'Link status'),
    ('ARCHIVEPERIOD',                'NUMERIC', '12',    5, 'Client archiving period (months)'),
    ('SENDERRORS',                   'BOOLEAN', 'FALSE', 5, 'Send error reports'),
    ('TIMELINK',                     'BOOLEAN', 'FALSE', 6, 'Link time recording'),
    ('EXTRADETAILS',                 'BOOLEAN', 'FALSE', 7, 'Use client and matter extra details');

-- Nominal codes: the ones the code names (760 bank, 770 cash, 940 income and expenditure) and
-- those the settings point to. Categories: INC income, EXP expenditure, ASSET, LIAB, CAP.
INSERT INTO NOMINAL (Code, Description, Category, IsSystem) VALUES
    ('100', 'Fees',                   'INC',   1),
    ('400', 'General expenses',       'EXP',   0),
    ('410', 'Bad debts written off',  'EXP',   1),
    ('700', 'Debtors control',        'ASSET', 1),
    ('710', 'Creditors control',      'LIAB',  1),
    ('720', 'VAT',                    'LIAB',  1),
    ('730', 'Outlays control',        'ASSET', 1),
    ('760', 'Bank',                   'ASSET', 1),
    ('770', 'Cash',                   'ASSET', 1),
    ('900', 'Capital',                'CAP',   0),
    ('940', 'Income and expenditure', 'CAP',   1),
    ('950', 'Profit',                 'CAP',   1);

-- Lookup lists
INSERT INTO CURRENCY (Code, Name, Description, ForeignValue, LocalValue, Fixed, Base, Euro, Symbol) VALUES
    ('EUR', 'Euro', 'Euro', 1, 1, 1, 1, 1, '€');

INSERT INTO VATRATES (Code, Rate, Description) VALUES
    ('S', 23,   'Standard rate'),
    ('R', 13.5, 'Reduced rate'),
    ('Z', 0,    'Zero rate'),
    ('E', 0,    'Exempt');

INSERT INTO STAFF (Code, Name, Description, Rate1, Rate2, Cost, WorkCode, DepartCode) VALUES
    ('ADM', 'Administrator', 'Administrator', 0, 0, 0, 'GEN', 'GEN');

INSERT INTO DEPARTMENT (Code, Description) VALUES ('GEN', 'General');

INSERT INTO WORKTYPES (Code, Description, PorN) VALUES
    ('GEN', 'General',        'P'),
    ('ATT', 'Attendance',     'P'),
    ('COR', 'Correspondence', 'P'),
    ('TEL', 'Telephone',      'P'),
    ('TRA', 'Travel',         'P'),
    ('ADM', 'Administration', 'N');

INSERT INTO CLIENTTYPE (Code, Description) VALUES
    ('IND', 'Individual'),
    ('COM', 'Company');

INSERT INTO MATTERTYPE (Code, Description) VALUES
    ('GEN', 'General'),
    ('CONV', 'Conveyancing'),
    ('LIT', 'Litigation'),
    ('PROB', 'Probate');

INSERT INTO MATTERSUBTYPES (Code, Description) VALUES
    ('GEN', 'General'),
    ('PUR', 'Purchase'),
    ('SAL', 'Sale');

INSERT INTO OUTLAYANAL (Code, Description) VALUES
    ('GEN', 'General outlays'),
    ('CRT', 'Court fees'),
    ('STP', 'Stamp duty'),
    ('SRH', 'Searches');

INSERT INTO POSTDETAIL (Code, Description) VALUES
    ('FEES', 'Professional fees'),
    ('OUTL', 'Outlays');

INSERT INTO THIRDPARTY (Code, Description) VALUES ('GEN', 'General services');

INSERT INTO BANK (Code, Description) VALUES ('CB1', 'Client bank account');

INSERT INTO CBCATEGORY (Code, Description) VALUES ('GEN', 'General');
