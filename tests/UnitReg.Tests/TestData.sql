-- The tests' own data: tests/run.sh runs it on each test class's new server store (after seed.sql),
-- before the tests start.

-- Agents and commissions (AgentTests): two agents of an agency with their month-end accounts, which
-- only the month-end process writes; the Agent Listing enquiry shows them.
INSERT INTO AgencyCalsavo (qAgencyCode, AgencyName, LastKeyInDate, LastKeyInBy) VALUES ('A10SAG', 'A10 Seed Agency', '2026-01-02 00:00:00', 'admin');
INSERT INTO AgentCalsavo (qAgentCode, AgentName, qAgencyCode, qAgentComCategory, Rank, Upline, Status, qCompanyID, LastKeyInDate, LastKeyInBy)
VALUES ('A10S1', 'A10 Seed Agent One', 'A10SAG', 'A10SC', 1, NULL, 'A', 'C001', '2026-01-02 00:00:00', 'admin'),
       ('A10S2', 'A10 Seed Agent Two', 'A10SAG', 'A10SC', 2, 'A10S1', 'A', 'C001', '2026-01-02 00:00:00', 'admin'),
       ('A10S3', 'A10 Seed Agent Three', 'A10SAG', 'A10SC', 3, 'A10S2', 'A', 'C001', '2026-01-02 00:00:00', 'admin');
INSERT OR IGNORE INTO ClosingDateHst (ClosingDate) VALUES ('2025-12-31 00:00:00');
INSERT INTO AgentAccountHst (closeDate, qAgentCode, SaleVolume, SaleVolwComm, BaseComm, TrailerComm, OverrideSaleComm, TotalCommEarn, CommGST, CommPaid)
VALUES ('2025-12-31 00:00:00', 'A10S1', 10000, 10000, 300, 20, 0, 320, 0, 0),
       ('2025-12-31 00:00:00', 'A10S2', 5000, 5000, 150, 0, 0, 150, 0, 0);
-- The Agent Listing test enters agents A10L1 (agency A10SAG) and A10L2 (agency A10LAG); their
-- month-end accounts of a close the payment screen does not list (A10L1's with trailer commission), nothing owed.
INSERT INTO AgencyCalsavo (qAgencyCode, AgencyName, LastKeyInDate, LastKeyInBy) VALUES ('A10LAG', 'A10 Listing Agency', '2026-01-02 00:00:00', 'admin');
INSERT INTO AgentAccountHst (closeDate, qAgentCode, SaleVolume, SaleVolwComm, BaseComm, TrailerComm, OverrideSaleComm, TotalCommEarn, CommGST, CommPaid)
VALUES ('2025-11-30 00:00:00', 'A10L1', 1000, 1000, 30, 5, 0, 35, 0, 35),
       ('2025-11-30 00:00:00', 'A10L2', 2000, 2000, 60, 0, 0, 60, 0, 60);
-- A10L1's trade for an account of its own in a fund of its own currency, accounted in the listing's close-date window.
INSERT INTO FundCalsavo (qFundCode, FundName, FundCurrency, qCompanyID, LastKeyInBy, LastKeyInDate) VALUES ('A10LF', 'A10 Listing Fund', 'USD', 'C001', 'admin', '2026-01-02 00:00:00');
INSERT INTO AccountCalsavo (qAccountCode, AccountName, qAgentCode, qCompanyID, LastKeyInBy, LastKeyInDate) VALUES ('A10LA', 'A10 Listing Account', 'A10L1', 'C001', 'admin', '2026-01-02 00:00:00');
INSERT INTO UnitTrn (qTranID, AccDate, ValueDate, qTrnCode, qFundCode, qAccountCode, qAgentCode, TransCost, TranUnits, TranrPrice, GrossProceed, NetProceed, BaseCommAmt, ReversalFlag)
VALUES ('A10LT1', '2025-12-15 00:00:00', '2025-12-15 00:00:00', 'UP', 'A10LF', 'A10LA', 'A10L1', 1000, 800, 1.25, 1000, 1000, 30, 0);
INSERT INTO AgentComCategoryCalsavo (qAgentComCategory, Description, LastKeyInDate, LastKeyInBy) VALUES ('A10SC', 'A10 Seed Agent Category', '2026-01-02 00:00:00', 'admin');
-- Commission categories for the trailer commission and commission chart (fund categories and
-- trailer types take three letters).
INSERT INTO FundComCategoryCalsavo (qFundComCategory, Description) VALUES ('A0F', 'A10 Seed Fund Category');
INSERT INTO TrailerComTypeCalsavo (qTrailerComType, Description) VALUES ('A0T', 'A10 Seed Trailer Type');
INSERT INTO AgentGroupCalsavo (qAgentGroupCode, Description) VALUES ('A10SG', 'A10 Seed Agent Group');
-- Commission chart: an account category for the chart's rows (CreateAvailCommChart).
INSERT INTO AccountCATCalsavo (AccountCAT, Description) VALUES ('A10AC', 'A10 Seed Account CAT');

-- Month end (ProcessTests): a second end-of-month step (P14EomStep) before EomComplete, which
-- moves one place on with the closing sequence the seed's completed closing stands at.
INSERT OR IGNORE INTO ProcessSequenceCalsavo (qScriptID, RootScript, Sequence, Description) VALUES ('P14EomStep', 'EOM', 6, 'P14 end of month step');
UPDATE ProcessSequenceCalsavo SET Sequence = 7 WHERE qScriptID = 'EomComplete' AND Sequence = 6;
UPDATE GlobalCalsavo SET CurrCloseSequence = 7 WHERE CurrCloseSequence = 6;

-- Accounts and clients (AccountTests): what the account dialog (FormCALSAVOAccount) looks up: an
-- account category, an agent, a bank account, three clients and a value of each attribute it asks.
INSERT INTO AccountCATCalsavo (AccountCAT, Description, Corporate, LastKeyInBy, LastKeyInDate) VALUES ('C11SC', 'C11 Seed Category', 0, 'admin', '2026-01-02 00:00:00');
INSERT INTO AgentCalsavo (qAgentCode, AgentName, Status, qCompanyID, LastKeyInDate, LastKeyInBy) VALUES ('C11SG', 'C11 Seed Agent', 'A', 'C001', '2026-01-02 00:00:00', 'admin');
INSERT INTO BankAccountCalsavo (qBankAccount, BankAccName, LastKeyInDate, LastKeyInBy) VALUES ('C11SB', 'C11 Seed Bank Account', '2026-01-02 00:00:00', 'admin');
INSERT INTO ClientCalsavo (qClientCode, Surname, Firstname, ICNumber, qCompanyID, LastKeyInBy, LastKeyInDate)
VALUES ('C11S1', 'Lee', 'One', 'IC-C11S1', 'C001', 'admin', '2026-01-02 00:00:00'), ('C11S2', 'Lee', 'Two', 'IC-C11S2', 'C001', 'admin', '2026-01-02 00:00:00'),
       ('C11S3', 'Lee', 'Three', 'IC-C11S3', 'C001', 'admin', '2026-01-02 00:00:00');
INSERT INTO AttributeCalsavo (AttributeCode, Attribute, Description, KeyInDate, KeyInBy)
SELECT Code, '1', 'C11 Seed ' || Code, '2026-01-02 00:00:00', 'admin' FROM (SELECT 'PaymentMode' AS Code UNION SELECT 'NetWorthMill' UNION SELECT 'TimeHorizon'
    UNION SELECT 'RiskAppetite' UNION SELECT 'CashFlow' UNION SELECT 'SignatoryMethod' UNION SELECT 'IndInsRank' UNION SELECT 'DistChannel');
-- Report e-mail (ReportTests): FormReportEmailDetails takes the e-mail setting of the first stored client
-- (GetDesc on ClientCalsavo WHERE 1 = '1'); no screen sets a client's setting, so the clients above share one.
INSERT INTO _EmailSetting (qEmailSettingID, EmailFilePath, EmailLine1, EmailLine2, EmailLine3, EmailLine4, EmailLine5, EmailCc, AttachmentPassword,
    EmailSubject, EmailUser, EmailAddress, EmailPassword, EmailHost, EmailPort)
VALUES ('R15ES', '', 'Dear client,', '', '', '', '{CompanyDetails}', '', '{ICNumber}', '{ReportName} {DateMonth}', '', 'r15@example.com', '', 'smtp.r15.test', 25);
UPDATE ClientCalsavo SET qEmailSettingID = 'R15ES' WHERE qEmailSettingID IS NULL;
-- The campaign test (K12) picks these codes in the campaign dialog's lookups.
INSERT INTO AccountCATCalsavo (AccountCAT, Description) VALUES ('K12CAT', 'K12 Seed Account CAT');
INSERT INTO AgentComCategoryCalsavo (qAgentComCategory, Description) VALUES ('K12AG', 'K12 Seed Agent Category');
INSERT INTO FundComCategoryCalsavo (qFundComCategory, Description) VALUES ('K12', 'K12 Seed Fund Category');

-- Support Data (EnquiryTests): a fund and account to pick, and their month-end agent trailer and
-- account-by-fund history on the business date (2026-01-02), which only the month end writes.
INSERT INTO FundCalsavo (qFundCode, FundName, FundCurrency, qCompanyID, LastKeyInBy, LastKeyInDate) VALUES ('E1F', 'E1 Seed Fund', 'MYR', 'C001', 'admin', '2026-01-02 00:00:00');
INSERT INTO AccountCalsavo (qAccountCode, AccountName, qAgentCode, qCompanyID, LastKeyInBy, LastKeyInDate) VALUES ('E1A', 'E1 Seed Account', 'E1G', 'C001', 'admin', '2026-01-02 00:00:00');
INSERT INTO AgentTrailerHst (qAgentCode, CloseDate, qFundCode, qAccountCode) VALUES ('E1G', '2026-01-02 00:00:00', 'E1F', 'E1A');
INSERT INTO AccountByFundHst (qFundCode, qHistoryDate, qAccountCode, qAgentCode) VALUES ('E1F', '2026-01-02 00:00:00', 'E1A', 'E1G');

-- Order charges (OrderTests): upfront tax 6% on a buy, 8% on a sale, 6% on commission; agent O30G
-- (category O30GC, rank 1) and account O30A (category O30AC), whose chart row in the campaign
-- fund's category O3C has 2.5%.
INSERT INTO aaAAATaxRateCalsavo (qTaxCode, EffectiveDate, Rate, Fix, KeyInDate, KeyInBy)
VALUES ('UPF', '2025-01-01 00:00:00', 0.06, 0, '2025-01-01 00:00:00', 'admin'), ('USF', '2025-01-01 00:00:00', 0.08, 0, '2025-01-01 00:00:00', 'admin'),
       ('COMM', '2025-01-01 00:00:00', 0.06, 0, '2025-01-01 00:00:00', 'admin');
INSERT INTO AgentCalsavo (qAgentCode, AgentName, qAgentComCategory, Rank, Status, qCompanyID, LastKeyInDate, LastKeyInBy) VALUES ('O30G', 'O30 Chart Agent', 'O30GC', 1, 'A', 'C001', '2026-01-02 00:00:00', 'admin');
INSERT INTO AccountCalsavo (qAccountCode, AccountName, AccountCAT, qAgentCode, qCompanyID, LastKeyInBy, LastKeyInDate) VALUES ('O30A', 'O30 Chart Account', 'O30AC', 'O30G', 'C001', 'admin', '2026-01-02 00:00:00');
INSERT INTO CommChartCalsavo (qFundComCategory, qAgentComCategory, AccountCAT, Rank, CommRate, LastKeyInBy, LastKeyInDate) VALUES ('O3C', 'O30GC', 'O30AC', 1, 2.5, 'admin', '2026-01-02 00:00:00');
-- Settlement (OrderTests): the client and bank account that the settlement test gives account O13A3.
INSERT INTO ClientCalsavo (qClientCode, Salutation, Surname, Firstname, ICNumber, qCompanyID, LastKeyInBy, LastKeyInDate) VALUES ('O33C', 'Ms', 'Tan', 'Mei Ling', 'IC-O33C', 'C001', 'admin', '2026-01-02 00:00:00');
INSERT INTO BankAccountCalsavo (qBankAccount, BankAccName, bank, LastKeyInDate, LastKeyInBy) VALUES ('O33B', 'Tan Mei Ling', 'O33 Seed Bank', '2026-01-02 00:00:00', 'admin');
-- Attribute code of the "f" (format) type: the rest of its type is the mask (CompanyTests, K12);
-- a date setting of the security policy (SecurityTests, U16).
INSERT INTO AttributeCodeCalsavo (AttributeCode, AttributeCodeType) VALUES ('K12Fmt', 'f[0-9]{3}');
INSERT INTO _Setting (S_Name, S_Title, S_SC_ID, S_ST_ID, S_Value, S_CaptionLine, S_PutLineAfter) VALUES ('U16PolicyStart', 'Policy start date', 2, 4, '2026-01-02', '', 0);
