-- The program's database (mdb.mdb); the build makes it from this file with sqlite3.
CREATE TABLE Banks (ID INTEGER PRIMARY KEY AUTOINCREMENT, BankName TEXT DEFAULT '', AccountNo TEXT DEFAULT '', Branch TEXT DEFAULT '');
CREATE TABLE Customer (CustId INTEGER PRIMARY KEY AUTOINCREMENT, CustName TEXT DEFAULT '', Address TEXT DEFAULT '', Phone TEXT DEFAULT '', Email TEXT DEFAULT '', Titles TEXT DEFAULT '', Details TEXT DEFAULT '');
INSERT INTO Customer (CustName, Titles, Details) VALUES ('عميل نقدي', 'السادة', 'المحترمين');
CREATE TABLE Cheque (ID INTEGER PRIMARY KEY, CheckNo TEXT DEFAULT '', CheckDate TEXT DEFAULT '', Customer TEXT DEFAULT '', CheckAmmount DECIMAL DEFAULT 0, Descr TEXT DEFAULT '', IsCo BOOLEAN DEFAULT 0, IsDate BOOLEAN DEFAULT 0, IsFirstBeneficiary BOOLEAN DEFAULT 0, Tital TEXT DEFAULT '', Details TEXT DEFAULT '', Bank TEXT DEFAULT '');
CREATE TABLE Settings (ID INTEGER PRIMARY KEY, PayedNoStart INTEGER DEFAULT 1, IsAutoPayedNo BOOLEAN DEFAULT 1, PrintFromCheck BOOLEAN DEFAULT 0, ShowConfirmationMsg BOOLEAN DEFAULT 1, DirectPrint BOOLEAN DEFAULT 0);
INSERT INTO Settings (ID) VALUES (1);
CREATE TABLE CompanyInfo (ID INTEGER PRIMARY KEY, ArCompanyName TEXT DEFAULT '', EnCompanyName TEXT DEFAULT '', ArCompanyAddress TEXT DEFAULT '', EnCompanyAddress TEXT DEFAULT '', Phone TEXT DEFAULT '', Fax TEXT DEFAULT '', PostBox TEXT DEFAULT '', Email TEXT DEFAULT '', WebSite TEXT DEFAULT '', Logo BLOB);
INSERT INTO CompanyInfo (ID) VALUES (1);
CREATE TABLE ReportOption (ID INTEGER PRIMARY KEY, FldText TEXT DEFAULT '', EnFldText TEXT DEFAULT '', fldLeft INTEGER DEFAULT 0, fldTop INTEGER DEFAULT 0, EnfldLeft INTEGER DEFAULT 0, EnfldTop INTEGER DEFAULT 0, fldFontSize INTEGER DEFAULT 10, fldIsBold BOOLEAN DEFAULT 0);
CREATE TABLE DefualtReportOption (ID INTEGER PRIMARY KEY, fldLeft INTEGER DEFAULT 0, fldTop INTEGER DEFAULT 0, EnfldLeft INTEGER DEFAULT 0, EnfldTop INTEGER DEFAULT 0);
INSERT INTO DefualtReportOption VALUES (1, 8600, 400, 8600, 400), (2, 400, 300, 400, 300), (3, 1800, 1300, 1800, 1300), (4, 8600, 1300, 8600, 1300), (5, 9800, 1900, 600, 1900), (6, 1800, 1900, 1400, 1900), (7, 1800, 2500, 1800, 2500);
INSERT INTO ReportOption (ID, FldText, EnFldText, fldLeft, fldTop, EnfldLeft, EnfldTop) SELECT d.ID, t.Ar, t.En, d.fldLeft, d.fldTop, d.EnfldLeft, d.EnfldTop FROM DefualtReportOption d JOIN (
  SELECT 1 AS ID, 'التاريخ' AS Ar, 'Date' AS En UNION ALL SELECT 2, 'خط التسطير', 'Crossing line' UNION ALL SELECT 3, 'اسم المستفيد', 'Payee name'
  UNION ALL SELECT 4, 'المبلغ رقما', 'Amount in figures' UNION ALL SELECT 5, 'فقط', 'Only' UNION ALL SELECT 6, 'المبلغ كتابة', 'Amount in words' UNION ALL SELECT 7, 'البيان', 'Description') t ON t.ID = d.ID;
CREATE TABLE PaymentVoucher (ID INTEGER PRIMARY KEY AUTOINCREMENT, PayedNo INTEGER DEFAULT 0, PayDate TEXT DEFAULT '', CustName TEXT DEFAULT '', Tital TEXT DEFAULT '', Details TEXT DEFAULT '', Ammount DECIMAL DEFAULT 0, TafqeetText TEXT DEFAULT '', PayType TEXT DEFAULT '', Bank TEXT DEFAULT '', CheckNo TEXT DEFAULT '', CheckDate TEXT DEFAULT '', Descr TEXT DEFAULT '');
CREATE TABLE Users (ID INTEGER PRIMARY KEY AUTOINCREMENT, UserName TEXT DEFAULT '', Password TEXT DEFAULT '');
