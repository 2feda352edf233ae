-- Seed of the URServer stand-in: run once, when URServer.db is created in the data folder (after
-- the tables made from CalteNia's typed datasets). The plainest data the start needs: one company
-- with its GlobalCalsavo row, the setting categories and the security settings the server reads,
-- and one administrator: user admin, password admin123 (stored as SettingService.HashPassword
-- stores it: base64 SHA-256 of "admin|admin123").

INSERT INTO aaAAACompanyCalsavo (qCompanyID, CompanyCode, CompanyName, RegisterRef, BizType, Address, qCityID, PostCode,
    qStateID, qCountryID, Tel, Fax, Email, Website, CompanyLogo, LogoPath, KeyInDate, KeyInBy)
VALUES ('C001', 'C001', 'UnitReg Company', 'C001', 'Unit Trust', '', '', '', '', 'MY', '', '', '', '',
    X'89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C49444154789C63F8FFFF3F0005FE02FE0DEF46B80000000049454E44AE426082',
    '', '2026-01-02 00:00:00', 'admin');

INSERT INTO GlobalCalsavo (qCompanyID, Description, MthEndCloseDay, BizDate, LstBizDate, CloseDate, CurrSequence,
    CurrCloseSequence, EODLock, ProcessType, GSTRate, SkipWeekendHoliday, GlobalCurrency, KeyInDate, KeyInBy)
VALUES ('C001', 'UnitReg Company', 31, '2026-01-02 00:00:00', '2025-12-31 00:00:00', '2025-12-31 00:00:00', 1,
    6, 0, 0, 0, 1, 'MYR', '2026-01-02 00:00:00', 'admin');

INSERT INTO _SettingCategory (SC_ID, SC_Title, SC_Type) VALUES (1, 'Global', 'GLOBAL');
INSERT INTO _SettingCategory (SC_ID, SC_Title, SC_Type) VALUES (2, 'Security Policy', 'SECURITY');
INSERT INTO _SettingCategory (SC_ID, SC_Title, SC_Type) VALUES (3, 'Other', 'OTHER');

-- S_ST_ID: 2 = Numeric, 3 = CheckBox (ValmeLor SettingType).
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('PasswordMinLength', 'Minimum password length', 2, 2, '6');
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('MaxWrongPasswordCount', 'Wrong passwords before the user is locked', 2, 2, '5');
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('PasswordExpiryDays', 'Days before a password expires', 2, 2, '90');
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('UseFendarenServerAuthentication', 'Sign in through OnePortfolio', 3, 3, 'False');

INSERT INTO _Users (qUserID, Password, FirstName, LastName, JobTitle, Email, Tel, Mobile, qCompanyID, WrongPasswordCount, Locked, Active,
    Dormant, Suspend, PasswordExpiry, Reset, LastPasswordChange, StartDate, EndDate, CreatedDate, LastKeyInDate, LastKeyInBy)
VALUES ('admin', 'PNT9h8zQ/xco5QfrgLjB/Y+jrqfozOb9XtPBPCFie4w=', 'System', 'Administrator', 'Administrator', 'admin@localhost', '-', '-', 'C001', 0, 0, 1,
    0, 0, 0, 0, '2026-01-02 00:00:00', '2026-01-02 00:00:00', '9999-01-01 00:00:00', '2026-01-02 00:00:00', '2026-01-02 00:00:00', 'admin');

INSERT INTO Role (qRole, Title, LastKeyInDate, LastKeyInBy) VALUES ('ADMIN', 'Administrator', '2026-01-02 00:00:00', 'admin');
INSERT INTO UserRole (qUserID, qRole) VALUES ('admin', 'ADMIN');

-- Sign-in and session events (SecurityService.Authentication, Update_UserAuthenticationLog).
CREATE TABLE IF NOT EXISTS UserAuthenticationLog (qLogID INTEGER PRIMARY KEY AUTOINCREMENT, UserID TEXT, Result TEXT,
    IPAddress TEXT, MachineName TEXT, LogDate DATETIME);

-- Views the client reads as tables.
CREATE VIEW IF NOT EXISTS v_GlobalSequence AS
    SELECT G.qCompanyID, G.Description, G.BizDate, G.EODLock, COALESCE(P.qScriptID, '') AS Description1, G.CurrSequence
    FROM GlobalCalsavo G LEFT JOIN ProcessSequenceCalsavo P ON P.Sequence = G.CurrSequence;

CREATE VIEW IF NOT EXISTS v_UserRole AS
    SELECT UR.qUserID, UR.qRole, R.Title FROM UserRole UR INNER JOIN Role R ON R.qRole = UR.qRole;

CREATE VIEW IF NOT EXISTS v_RolePermission AS
    SELECT R.qRole, RP.qControlName, R.Title, P.ControlDescription
    FROM Role R LEFT JOIN RolePermission RP ON RP.qRole = R.qRole LEFT JOIN Permission P ON P.qControlName = RP.qControlName;

-- The typed _UserRestrictedPassword table names no column; SettingService.GetRSTPasswordByName
-- matches the restricted password here.
CREATE TABLE IF NOT EXISTS _UserRestrictedPassword (Password TEXT PRIMARY KEY);

-- Processes (Ops Process): the typed UnitPricesTrn, SwitchPadWrk and TransferPad tables name no
-- column; their columns are those the screens' grids show (UcHomeSwitchingProcess,
-- UCHomeTransferringProcess) and the enquiry's SQL reads (UCHomeEnquiry).
CREATE TABLE IF NOT EXISTS UnitPricesTrn (qFundCode TEXT, ValueDate DATETIME, UnitPrice FLOAT, LastKeyInBy TEXT,
    LastKeyInDate DATETIME, PRIMARY KEY (qFundCode, ValueDate));
CREATE TABLE IF NOT EXISTS SwitchPadWrk (qSwitchID TEXT PRIMARY KEY, qAccountCode TEXT, qAgentCode TEXT, AccDate DATETIME,
    ValueDate DATETIME, SettleDate DATETIME, qFundFrom TEXT, UnitFrom NUMERIC, ValueFrom NUMERIC, AccDateTo DATETIME,
    ValueDateTo DATETIME, SettleDateTo DATETIME, qFundTo TEXT, UnitTo NUMERIC, UPFrCharRate FLOAT, UPFrCharAmt NUMERIC,
    SwitchFee NUMERIC, SwitchFeeGST NUMERIC, status TEXT, statusTo TEXT, FullSwitch BOOLEAN, TransMode TEXT,
    BreachFlag SMALLINT, BreachDesc TEXT, LastKeyInBy TEXT, LastKeyInDate DATETIME, LastApprovedBy TEXT, LastApprovedDate DATETIME);
CREATE TABLE IF NOT EXISTS TransferPad (qTranID TEXT PRIMARY KEY, qFundCode TEXT, AccountFrom TEXT, AgentFrom TEXT,
    AccountTo TEXT, AgentTo TEXT, AccDate DATETIME, ValueDate DATETIME, Units NUMERIC, Value NUMERIC, TransferFee NUMERIC,
    TransferFeeGST NUMERIC, status TEXT, ExcludeCost BOOLEAN, FullTransfer BOOLEAN, LastKeyInBy TEXT, LastKeyInDate DATETIME,
    LastApprovedBy TEXT, LastApprovedDate DATETIME, SettleReconKey TEXT);

-- Company, codes and settings (Ops Company): the batch scripts in their global order (the home
-- tab names the one of CurrSequence; FormCALSAVOProcessSequence reorders them, Sequence 0 = not
-- run), the attribute codes the screens look up, and the countries and states of the company and
-- holiday screens (CountryCalsavo/StateCalsavo have no typed table).
INSERT OR IGNORE INTO ProcessSequenceCalsavo (qScriptID, RootScript, Sequence, Description) VALUES ('SodStart', 'SOD', 1, 'Start of day');
INSERT OR IGNORE INTO ProcessSequenceCalsavo (qScriptID, RootScript, Sequence, Description) VALUES ('SodComplete', 'SOD', 2, 'Start of day complete');
INSERT OR IGNORE INTO ProcessSequenceCalsavo (qScriptID, RootScript, Sequence, Description) VALUES ('EodStart', 'EOD', 3, 'End of day');
INSERT OR IGNORE INTO ProcessSequenceCalsavo (qScriptID, RootScript, Sequence, Description) VALUES ('EodComplete', 'EOD', 4, 'End of day complete');
INSERT OR IGNORE INTO ProcessSequenceCalsavo (qScriptID, RootScript, Sequence, Description) VALUES ('EomStart', 'EOM', 5, 'End of month');
INSERT OR IGNORE INTO ProcessSequenceCalsavo (qScriptID, RootScript, Sequence, Description) VALUES ('EomComplete', 'EOM', 6, 'End of month complete');
INSERT OR IGNORE INTO AttributeCodeCalsavo (AttributeCode, AttributeCodeType) VALUES ('AGCommCalcBasis', 's20');
INSERT OR IGNORE INTO AttributeCodeCalsavo (AttributeCode, AttributeCodeType) VALUES ('DistType', 's20');
INSERT OR IGNORE INTO AttributeCodeCalsavo (AttributeCode, AttributeCodeType) VALUES ('FXSource', 's20');
INSERT OR IGNORE INTO AttributeCodeCalsavo (AttributeCode, AttributeCodeType) VALUES ('MaxSettLagType', 's20');
CREATE TABLE IF NOT EXISTS CountryCalsavo (qCountryID TEXT PRIMARY KEY, CountryName TEXT);
CREATE TABLE IF NOT EXISTS StateCalsavo (qCountryID TEXT, qStateID TEXT, StateName TEXT, PRIMARY KEY (qCountryID, qStateID));
INSERT OR IGNORE INTO CountryCalsavo (qCountryID, CountryName) VALUES ('MY', 'Malaysia');
INSERT OR IGNORE INTO StateCalsavo (qCountryID, qStateID, StateName) VALUES ('MY', 'KUL', 'Kuala Lumpur');
INSERT OR IGNORE INTO StateCalsavo (qCountryID, qStateID, StateName) VALUES ('MY', 'SGR', 'Selangor');

-- Reports and e-mail (Ops Report): the running number of e-mail settings (FormEmailSetting, "STT");
-- the administrator's role may run every report defined (RoleReportPermission); the typed
-- _EmailNotification table names no column: the e-mail log the server keeps of the mail it sends
-- (GeneralService.SendMailListWithGenerateCrystalReport, Email_GetLog, Email_RefreshEmailStatus).
INSERT INTO aaAAARunningNoPrefCalsavo (qPrefix, PrcModDesc, PrefixSep, FinYear, FinMth, CurRunNo, RunNoLength, NoOfYear,
    ResetByYear, ResetByMth, KeyInDate, KeyInBy)
VALUES ('STT', 'Email Setting', '', 2026, 1, 0, 4, 0, 0, 0, '2026-01-02 00:00:00', 'admin');
CREATE TRIGGER IF NOT EXISTS ReportWizardAdminRight AFTER INSERT ON ReportWizardCalsavo
    WHEN NOT EXISTS (SELECT 1 FROM RoleReportPermission WHERE qRole = 'ADMIN' AND qRepId = NEW.qRepID)
    BEGIN INSERT INTO RoleReportPermission (qRole, qRepId, IsAllowed) VALUES ('ADMIN', NEW.qRepID, 1); END;
CREATE TABLE IF NOT EXISTS _EmailNotification (qEmailID INTEGER PRIMARY KEY AUTOINCREMENT, qAccountCode TEXT,
    qClientCode TEXT, ReportType TEXT, EmailTo TEXT, EmailCc TEXT, EmailSubject TEXT, EmailBody TEXT, Attachment TEXT,
    EmailHost TEXT, EmailPort INT, Status TEXT, StatusRemark TEXT, SentDate DATETIME, KeyInBy TEXT);

-- Fund and money static data (OpsFund): the typed FundGrpCalsavo table names no column; its
-- columns are those UcHomeCALSAVOFundGrp lists and FormCALSAVOFundGrp saves.
CREATE TABLE IF NOT EXISTS FundGrpCalsavo (qFundGrpCode TEXT PRIMARY KEY, Description TEXT, LastKeyInDate DATETIME,
    LastKeyInBy TEXT);

-- The company's global row as FormGlobal reads it back (its typed row takes no empty values).
UPDATE GlobalCalsavo SET Address = '', PostCode = '', City = '', State = '', Country = 'MY', Tel = '', Fax = '',
    RptPathStr = '', RollCheckDate = '2026-01-02 00:00:00', GSTRegDate = '2026-01-02 00:00:00', GSTRegNo = '',
    CompanyLogo = X'89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C49444154789C63F8FFFF3F0005FE02FE0DEF46B80000000049454E44AE426082' WHERE qCompanyID = 'C001' AND Address IS NULL;

-- FormGlobalSetting shows the "OTHER" settings on the tabs of the GLOBAL categories.
UPDATE _SettingCategory SET SC_Type = 'GLOBAL' WHERE SC_ID = 3 AND SC_Type = 'OTHER';
INSERT OR IGNORE INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('ExcelCopyFromShareFolder', 'Copy Excel reports from the shared folder', 1, 3, 'False');
INSERT OR IGNORE INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('WebUrlCrystalReportWebViewer', 'Crystal report web viewer address', 1, 1, '');
-- Security (Security Policy): the settings screens read each setting's caption line and line flag.
UPDATE _Setting SET S_CaptionLine = '', S_PutLineAfter = 0 WHERE S_CaptionLine IS NULL;

-- Income distribution (Ops Process): the withholding tax settings UcHomeIncomeDistributionEvent reads
-- when it opens (none withheld; S_ST_ID 1 = text, 2 = numeric) and the running number of the
-- events it declares ("EVT").
INSERT OR IGNORE INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('DistWTHTaxRate', 'Withholding tax rate of distributions', 1, 2, '0');
INSERT OR IGNORE INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('DistWTHTaxFundType', 'Fund type whose distributions bear withholding tax', 1, 1, '');
INSERT INTO aaAAARunningNoPrefCalsavo (qPrefix, PrcModDesc, PrefixSep, FinYear, FinMth, CurRunNo, RunNoLength, NoOfYear,
    ResetByYear, ResetByMth, KeyInDate, KeyInBy)
VALUES ('EVT', 'Income Distribution Event', '', 2026, 1, 0, 4, 0, 0, 0, '2026-01-02 00:00:00', 'admin');

-- Transactions (OpsTransaction): running numbers of transfer pads (UCHomeUnitsTransferNew, "TRF")
-- and transaction batches (UCHomeAssignBatchID, "BAT"). Orders, switch and transfer pads keep
-- their batch reference in SettleReconKey (UpdateOrderSwitchTransferStatusbyIDArray).
INSERT INTO aaAAARunningNoPrefCalsavo (qPrefix, PrcModDesc, PrefixSep, FinYear, FinMth, CurRunNo, RunNoLength, NoOfYear,
    ResetByYear, ResetByMth, KeyInDate, KeyInBy)
VALUES ('TRF', 'Units Transfer', '', 2026, 1, 0, 6, 0, 0, 0, '2026-01-02 00:00:00', 'admin'),
       ('BAT', 'Transaction Batch', '', 2026, 1, 0, 6, 0, 0, 0, '2026-01-02 00:00:00', 'admin');

-- Performance fee and integration (Ops Process): the running number of equalisation runs
-- (UcHomePerfFeeEqualisation, "PFE"); the creation/cancellation figures uploaded to OnePortfolio
-- (UcHomeIntegration, UploadCRCNToOP), which no typed table holds.
INSERT INTO aaAAARunningNoPrefCalsavo (qPrefix, PrcModDesc, PrefixSep, FinYear, FinMth, CurRunNo, RunNoLength, NoOfYear,
    ResetByYear, ResetByMth, KeyInDate, KeyInBy)
VALUES ('PFE', 'Performance Fee Equalisation', '', 2026, 1, 0, 4, 0, 0, 0, '2026-01-02 00:00:00', 'admin');
CREATE TABLE IF NOT EXISTS CrCnUploadOP (qFundCode TEXT, ValueDate DATETIME, CRUnits NUMERIC, CRAmount NUMERIC, CNUnits NUMERIC,
    CNAmount NUMERIC, UploadDate DATETIME, PRIMARY KEY (qFundCode, ValueDate));
-- Global Setting (Ops Company): settings inserted after the caption-line update above get theirs too
-- (FormGlobalSetting reads S_CaptionLine and S_PutLineAfter of every OTHER setting it shows).
UPDATE _Setting SET S_CaptionLine = '', S_PutLineAfter = 0 WHERE S_CaptionLine IS NULL;

-- Accounts and clients (OpsAccount): the EPF account openings the upload screen stores
-- (UcHomeCALSAVOAccountUpload) until EPF_LoadAccount opens their accounts, which no typed table holds
-- (columns in the order of the file).
CREATE TABLE IF NOT EXISTS EPF_AccountOpening_Pending (EPFAccountNo TEXT, MemberName TEXT, ICNumber TEXT, qAgentCode TEXT,
    EPFInvestmentCode TEXT, OpeningDate DATETIME, LoadedBy TEXT, LoadedDate DATETIME);
