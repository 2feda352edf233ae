-- Seed of the URServer stand-in: run once, when URServer.db is created in the data folder (after
-- the tables made from CalteNia's typed datasets). The plainest data the start needs: one company
-- with its GlobalCalsavo row, the setting categories and the security settings the server reads,
-- and one administrator: user admin, password admin123 (stored as SettingService.HashPassword
-- stores it: base64 SHA-256 of "admin|admin123").

INSERT INTO aaAAACompanyCalsavo (qCompanyID, CompanyCode, CompanyName, KeyInDate, KeyInBy)
VALUES ('C001', 'C001', 'UnitReg Company', '2026-01-02 00:00:00', 'admin');

INSERT INTO GlobalCalsavo (qCompanyID, Description, MthEndCloseDay, BizDate, LstBizDate, CloseDate, CurrSequence,
    CurrCloseSequence, EODLock, ProcessType, GSTRate, SkipWeekendHoliday, GlobalCurrency, KeyInDate, KeyInBy)
VALUES ('C001', 'UnitReg Company', 31, '2026-01-02 00:00:00', '2025-12-31 00:00:00', '2025-12-31 00:00:00', 1,
    0, 0, 0, 0, 1, 'MYR', '2026-01-02 00:00:00', 'admin');

INSERT INTO _SettingCategory (SC_ID, SC_Title, SC_Type) VALUES (1, 'Global', 'GLOBAL');
INSERT INTO _SettingCategory (SC_ID, SC_Title, SC_Type) VALUES (2, 'Security Policy', 'SECURITY');
INSERT INTO _SettingCategory (SC_ID, SC_Title, SC_Type) VALUES (3, 'Other', 'OTHER');

-- S_ST_ID: 2 = Numeric, 3 = CheckBox (ValmeLor SettingType).
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('PasswordMinLength', 'Minimum password length', 2, 2, '6');
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('MaxWrongPasswordCount', 'Wrong passwords before the user is locked', 2, 2, '5');
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('PasswordExpiryDays', 'Days before a password expires', 2, 2, '90');
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value) VALUES ('UseFendarenServerAuthentication', 'Sign in through OnePortfolio', 3, 3, 'False');

INSERT INTO _Users (qUserID, Password, FirstName, LastName, JobTitle, qCompanyID, WrongPasswordCount, Locked, Active,
    Dormant, Suspend, PasswordExpiry, Reset, CreatedDate, LastKeyInDate, LastKeyInBy)
VALUES ('admin', 'PNT9h8zQ/xco5QfrgLjB/Y+jrqfozOb9XtPBPCFie4w=', 'System', 'Administrator', 'Administrator', 'C001', 0, 0, 1,
    0, 0, 0, 0, '2026-01-02 00:00:00', '2026-01-02 00:00:00', 'admin');

INSERT INTO Role (qRole, Title, LastKeyInDate, LastKeyInBy) VALUES ('ADMIN', 'Administrator', '2026-01-02 00:00:00', 'admin');
INSERT INTO UserRole (qUserID, qRole) VALUES ('admin', 'ADMIN');

-- Sign-in and session events (SecurityService.Authentication, Update_UserAuthenticationLog).
CREATE TABLE IF NOT EXISTS UserAuthenticationLog (qLogID INTEGER PRIMARY KEY AUTOINCREMENT, UserID TEXT, Result TEXT,
    IPAddress TEXT, MachineName TEXT, LogDate DATETIME);

-- Views the client reads as tables.
CREATE VIEW IF NOT EXISTS v_GlobalSequence AS
    SELECT G.qCompanyID, G.Description, G.BizDate, G.EODLock, P.qScriptID AS Description1, G.CurrSequence
    FROM GlobalCalsavo G LEFT JOIN ProcessSequenceCalsavo P ON P.Sequence = G.CurrSequence;

CREATE VIEW IF NOT EXISTS v_UserRole AS
    SELECT UR.qUserID, UR.qRole, R.Title FROM UserRole UR INNER JOIN Role R ON R.qRole = UR.qRole;

CREATE VIEW IF NOT EXISTS v_RolePermission AS
    SELECT RP.qRole, RP.qControlName, R.Title, P.ControlDescription
    FROM RolePermission RP INNER JOIN Role R ON R.qRole = RP.qRole INNER JOIN Permission P ON P.qControlName = RP.qControlName;

-- The typed _UserRestrictedPassword table names no column; SettingService.GetRSTPasswordByName
-- matches the restricted password here.
CREATE TABLE IF NOT EXISTS _UserRestrictedPassword (Password TEXT PRIMARY KEY);
