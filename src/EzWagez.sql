-- EzWagez.mdb: the tables the TableAdapters fill, with the columns the typed EzWagezDataSet
-- declares, and the rows the program needs to compute a paycheck (2008 federal figures).
-- The build makes EzWagez.mdb (a SQLite file) from this when none is there.

CREATE TABLE [AEIC] (
  [RecID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [TableName] TEXT,
  [Amount1] NUMERIC,
  [Amount2] NUMERIC,
  [PaymentAmt] DOUBLE
);
CREATE TABLE [AEICPerc] (
  [RecID] INTEGER PRIMARY KEY,
  [Perc1] DOUBLE,
  [Perc2] DOUBLE,
  [SingleCap] NUMERIC,
  [MarriedCap] NUMERIC
);
CREATE TABLE [Forms941] (
  [RecID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Quarter] TEXT,
  [EmpCount] TEXT,
  [Wages] TEXT,
  [Fed] TEXT,
  [TaxableSS] TEXT,
  [TaxableTips] TEXT,
  [TaxableMedicare] TEXT,
  [SSTax] TEXT,
  [TipsTax] TEXT,
  [MedicareTax] TEXT,
  [TotSSMedTax] TEXT,
  [TaxesBeforeAdj] TEXT,
  [Adj] TEXT,
  [TaxesAfterAdj] TEXT,
  [AEIC] TEXT,
  [TaxesAfterAEIC] TEXT,
  [Deposits] TEXT,
  [Due] TEXT,
  [OverPayment] TEXT,
  [SSPerc] TEXT,
  [SSPerc2] TEXT,
  [MedPerc] TEXT
);
CREATE TABLE [MarriedBiWeekly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [MarriedSemiMonthly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [MarriedWeekly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [SingleBiWeekly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [SingleDaily] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [SingleMonthly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [SingleSemiMonthly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [SingleWeekly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [TaxCodes] (
  [Row] INTEGER PRIMARY KEY AUTOINCREMENT,
  [EIC] TEXT,
  [FED] TEXT,
  [TaxCodes] TEXT
);
CREATE TABLE [Wages] (
  [RecID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [CheckNo] REAL,
  [PayPeriodEnding] DATETIME,
  [CurYear] REAL,
  [EmployeeID] TEXT,
  [Tips] NUMERIC,
  [Gross] NUMERIC,
  [Fed] NUMERIC,
  [SS] NUMERIC,
  [Medicare] NUMERIC,
  [AEIC] NUMERIC,
  [CheckDate] DATETIME,
  [Hours] DOUBLE,
  [OverTimeHours] DOUBLE,
  [Net] NUMERIC,
  [Notes] TEXT
);
CREATE TABLE [WHTables] (
  [RecID] INTEGER PRIMARY KEY,
  [TableName] TEXT
);
CREATE TABLE [Employees] (
  [SSN] TEXT PRIMARY KEY,
  [FirstName] TEXT,
  [MI] TEXT,
  [LastName] TEXT,
  [FormattedName] TEXT,
  [Address] TEXT,
  [City] TEXT,
  [State] TEXT,
  [Zip] TEXT,
  [DOB] DATETIME,
  [HomePhone] TEXT,
  [CellPhone] TEXT,
  [HireDate] TEXT,
  [TerminationDate] TEXT,
  [Status] TEXT,
  [Allowances] INTEGER,
  [FilingStatus] TEXT,
  [PayPeriod] TEXT,
  [PayType] TEXT,
  [Rate] NUMERIC,
  [OvertimeRate] NUMERIC,
  [AEIC] BOOLEAN,
  [BothSpousesFilingCert] BOOLEAN,
  [Notes] TEXT
);
CREATE TABLE [MarriedDaily] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [MarriedMonthly] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Minimum] NUMERIC,
  [Maximum] NUMERIC,
  [MinDue] NUMERIC,
  [Percentage] DOUBLE
);
CREATE TABLE [Allowance] (
  [RecID] REAL PRIMARY KEY,
  [Daily] NUMERIC,
  [Weekly] NUMERIC,
  [Biweekly] NUMERIC,
  [Semimonthly] NUMERIC,
  [Monthly] NUMERIC,
  [SS] DOUBLE,
  [Medicare] DOUBLE,
  [SSCap] NUMERIC,
  [SUTAcap] NUMERIC
);

INSERT INTO [Allowance] VALUES (1, 13.46, 67.31, 134.62, 145.83, 291.67, 6.2, 1.45, 102000, 7000);
INSERT INTO [AEICPerc] VALUES (1, 20.4, 9.588, 33995, 36995);
INSERT INTO [WHTables] VALUES (1, 'Single Daily');
INSERT INTO [WHTables] VALUES (2, 'Married Daily');
INSERT INTO [WHTables] VALUES (3, 'Single Weekly');
INSERT INTO [WHTables] VALUES (4, 'Married Weekly');
INSERT INTO [WHTables] VALUES (5, 'Single Biweekly');
INSERT INTO [WHTables] VALUES (6, 'Married Biweekly');
INSERT INTO [WHTables] VALUES (7, 'Single Semimonthly');
INSERT INTO [WHTables] VALUES (8, 'Married Semimonthly');
INSERT INTO [WHTables] VALUES (9, 'Single Monthly');
INSERT INTO [WHTables] VALUES (10, 'Married Monthly');
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Daily Single', 33.0, 60.5, 6.73);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Daily Married', 33.0, 72.1, 6.73);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Daily Married Both Spouses Filing', 16.5, 36.0, 3.37);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Weekly Single', 165, 303, 33.65);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Weekly Married', 165, 360, 33.65);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Weekly Married Both Spouses Filing', 83, 180, 16.83);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Biweekly Single', 330, 605, 67.31);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Biweekly Married', 330, 721, 67.31);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Biweekly Married Both Spouses Filing', 165, 360, 33.65);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Semimonthly Single', 358, 656, 72.92);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Semimonthly Married', 358, 781, 72.92);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Semimonthly Married Both Spouses Filing', 179, 390, 36.46);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Monthly Single', 715, 1312, 145.83);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Monthly Married', 715, 1562, 145.83);
INSERT INTO [AEIC] ([TableName], [Amount1], [Amount2], [PaymentAmt]) VALUES ('Monthly Married Both Spouses Filing', 358, 781, 72.92);
INSERT INTO [SingleDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 10.2, 0.00, 0);
INSERT INTO [SingleDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (10.2, 39.6, 0.00, 0.10);
INSERT INTO [SingleDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (39.6, 130.6, 2.94, 0.15);
INSERT INTO [SingleDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (130.6, 306.6, 16.59, 0.25);
INSERT INTO [SingleDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (306.6, 640.4, 60.59, 0.28);
INSERT INTO [SingleDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (640.4, 1383.3, 154.05, 0.33);
INSERT INTO [SingleDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (1383.3, NULL, 399.21, 0.35);
INSERT INTO [MarriedDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 30.8, 0.00, 0);
INSERT INTO [MarriedDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (30.8, 90.6, 0.00, 0.10);
INSERT INTO [MarriedDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (90.6, 277.5, 5.98, 0.15);
INSERT INTO [MarriedDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (277.5, 530.2, 34.02, 0.25);
INSERT INTO [MarriedDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (530.2, 798.8, 97.19, 0.28);
INSERT INTO [MarriedDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (798.8, 1404.2, 172.40, 0.33);
INSERT INTO [MarriedDaily] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (1404.2, NULL, 372.18, 0.35);
INSERT INTO [SingleWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 51, 0.00, 0);
INSERT INTO [SingleWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (51, 198, 0.00, 0.10);
INSERT INTO [SingleWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (198, 653, 14.70, 0.15);
INSERT INTO [SingleWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (653, 1533, 82.95, 0.25);
INSERT INTO [SingleWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (1533, 3202, 302.95, 0.28);
INSERT INTO [SingleWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (3202, 6916, 770.27, 0.33);
INSERT INTO [SingleWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (6916, NULL, 1995.89, 0.35);
INSERT INTO [MarriedWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 154, 0.00, 0);
INSERT INTO [MarriedWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (154, 453, 0.00, 0.10);
INSERT INTO [MarriedWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (453, 1388, 29.90, 0.15);
INSERT INTO [MarriedWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (1388, 2651, 170.15, 0.25);
INSERT INTO [MarriedWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (2651, 3994, 485.90, 0.28);
INSERT INTO [MarriedWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (3994, 7021, 861.94, 0.33);
INSERT INTO [MarriedWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (7021, NULL, 1860.85, 0.35);
INSERT INTO [SingleBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 102, 0.00, 0);
INSERT INTO [SingleBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (102, 396, 0.00, 0.10);
INSERT INTO [SingleBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (396, 1306, 29.40, 0.15);
INSERT INTO [SingleBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (1306, 3066, 165.90, 0.25);
INSERT INTO [SingleBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (3066, 6404, 605.90, 0.28);
INSERT INTO [SingleBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (6404, 13833, 1540.54, 0.33);
INSERT INTO [SingleBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (13833, NULL, 3992.11, 0.35);
INSERT INTO [MarriedBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 308, 0.00, 0);
INSERT INTO [MarriedBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (308, 906, 0.00, 0.10);
INSERT INTO [MarriedBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (906, 2775, 59.80, 0.15);
INSERT INTO [MarriedBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (2775, 5302, 340.15, 0.25);
INSERT INTO [MarriedBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (5302, 7988, 971.90, 0.28);
INSERT INTO [MarriedBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (7988, 14042, 1723.98, 0.33);
INSERT INTO [MarriedBiWeekly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (14042, NULL, 3721.80, 0.35);
INSERT INTO [SingleSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 110, 0.00, 0);
INSERT INTO [SingleSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (110, 429, 0.00, 0.10);
INSERT INTO [SingleSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (429, 1415, 31.90, 0.15);
INSERT INTO [SingleSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (1415, 3322, 179.80, 0.25);
INSERT INTO [SingleSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (3322, 6938, 656.55, 0.28);
INSERT INTO [SingleSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (6938, 14985, 1669.03, 0.33);
INSERT INTO [SingleSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (14985, NULL, 4324.54, 0.35);
INSERT INTO [MarriedSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 333, 0.00, 0);
INSERT INTO [MarriedSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (333, 981, 0.00, 0.10);
INSERT INTO [MarriedSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (981, 3006, 64.80, 0.15);
INSERT INTO [MarriedSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (3006, 5744, 368.55, 0.25);
INSERT INTO [MarriedSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (5744, 8654, 1053.05, 0.28);
INSERT INTO [MarriedSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (8654, 15213, 1867.85, 0.33);
INSERT INTO [MarriedSemiMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (15213, NULL, 4032.32, 0.35);
INSERT INTO [SingleMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 221, 0.00, 0);
INSERT INTO [SingleMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (221, 858, 0.00, 0.10);
INSERT INTO [SingleMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (858, 2830, 63.70, 0.15);
INSERT INTO [SingleMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (2830, 6644, 359.50, 0.25);
INSERT INTO [SingleMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (6644, 13875, 1313.00, 0.28);
INSERT INTO [SingleMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (13875, 29971, 3337.68, 0.33);
INSERT INTO [SingleMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (29971, NULL, 8649.36, 0.35);
INSERT INTO [MarriedMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (0, 667, 0.00, 0);
INSERT INTO [MarriedMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (667, 1963, 0.00, 0.10);
INSERT INTO [MarriedMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (1963, 6013, 129.60, 0.15);
INSERT INTO [MarriedMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (6013, 11488, 737.10, 0.25);
INSERT INTO [MarriedMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (11488, 17308, 2105.85, 0.28);
INSERT INTO [MarriedMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (17308, 30425, 3735.45, 0.33);
INSERT INTO [MarriedMonthly] ([Minimum], [Maximum], [MinDue], [Percentage]) VALUES (30425, NULL, 8064.06, 0.35);
