-- The tables that the programs' plain SQL uses, per database. The login user is root
-- (password collect); the login path reads the database named after the login user.
SET NAMES utf8mb4;

-- issue 2: the login path of 001 (App.Controls.LoginForm, DataEntry.LoginForm, DataEntry.SignUpForm)
CREATE DATABASE IF NOT EXISTS `root` CHARACTER SET utf8mb4;
USE `root`;
-- The count of these rows decides between the sign-in (one or more) and the first sign-up (none).
CREATE TABLE IF NOT EXISTS `ႱႫႣႨ` (id INT AUTO_INCREMENT PRIMARY KEY) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS user_account (
  username VARCHAR(64) NOT NULL PRIMARY KEY,
  userpasswd VARCHAR(255) NOT NULL DEFAULT ''
) CHARACTER SET utf8mb4;
INSERT IGNORE INTO user_account (username, userpasswd) VALUES ('collector', '');

-- issue 8: DataEntry, DataEntryApp, ClientManagement, PortfolioApp
-- DataEntry.ExportForm ("Payments"): the SQL names no database; the form's archive log names
-- QUANOVANACCOUNTS, so the four payment tables live there.
CREATE DATABASE IF NOT EXISTS `QUANOVANACCOUNTS` CHARACTER SET utf8mb4;
USE `QUANOVANACCOUNTS`;
CREATE TABLE IF NOT EXISTS `detailpaymenttbl` (
  `ID` INT AUTO_INCREMENT PRIMARY KEY,
  `Name` VARCHAR(255) NULL,
  `SSN` VARCHAR(255) NULL,
  `DOB` VARCHAR(255) NULL,
  `ACHNumber` VARCHAR(255) NULL,
  `Reference` VARCHAR(255) NULL,
  `Address1` VARCHAR(255) NULL,
  `Address2` VARCHAR(255) NULL,
  `City` VARCHAR(255) NULL,
  `State` VARCHAR(255) NULL,
  `Zip` VARCHAR(255) NULL,
  `LeadID` INT NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `leadstbl` (
  `ID` INT PRIMARY KEY,
  `ClientNumber` VARCHAR(255) NULL,
  `BusinessLocation` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `clientstbl` (
  `ClientNumber` VARCHAR(255) NULL,
  `businessname` VARCHAR(255) NULL,
  `businessnumber` VARCHAR(255) NULL,
  `State` VARCHAR(255) NULL,
  `PostedBy` VARCHAR(255) NULL,
  `PostedByLast` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `paymenttbl` (
  `PaymentReceivingACHaccount` VARCHAR(255) NULL,
  `PaymentReceivingRoutingnumber` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
-- DataEntry.BillingForm: ven, in the database the billing screens use.
CREATE DATABASE IF NOT EXISTS `customers` CHARACTER SET utf8mb4;
USE `customers`;
CREATE TABLE IF NOT EXISTS `ven` (
  `Factura` VARCHAR(64) NOT NULL PRIMARY KEY,
  `CobranzaCapital` DECIMAL(14,2) NULL,
  `SaldoCapital` DECIMAL(14,2) NULL
) CHARACTER SET utf8mb4;
-- DataEntry.DataEntryForm: the database named by the login user box.
USE `root`;
CREATE TABLE IF NOT EXISTS `tblDocket` (
  `DocketId` VARCHAR(255) NULL,
  `ClientName` VARCHAR(255) NULL,
  `CreditorFileNumber` VARCHAR(255) NULL,
  `Creditor` VARCHAR(255) NULL,
  `StartDate` VARCHAR(255) NULL,
  `DateModified` VARCHAR(255) NULL,
  `UpForResale` VARCHAR(255) NULL,
  `Description` VARCHAR(255) NULL,
  `InterestRate` VARCHAR(255) NULL,
  `StartBalance` VARCHAR(255) NULL,
  `CollectionBalance` VARCHAR(255) NULL,
  `Contingency` VARCHAR(255) NULL,
  `Client` VARCHAR(255) NULL,
  `LogUpdate` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `tblClient` (
  `ClientID` VARCHAR(255) NULL,
  `ClientName` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `tblLoginIds` (
  `LogInID` VARCHAR(255) NULL,
  `Name` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `FileAll` (
  `idfileall` VARCHAR(255) NULL,
  `IdDepartment` VARCHAR(255) NULL,
  `NoClient` VARCHAR(255) NULL,
  `DateSys` VARCHAR(255) NULL,
  `Month` VARCHAR(255) NULL,
  `Year` VARCHAR(255) NULL,
  `IdClient` VARCHAR(255) NULL,
  `Client` VARCHAR(255) NULL,
  `Account` VARCHAR(255) NULL,
  `Branch` VARCHAR(255) NULL,
  `Method` VARCHAR(255) NULL,
  `Sender` VARCHAR(255) NULL,
  `Branches` VARCHAR(255) NULL,
  `NoAccount` VARCHAR(255) NULL,
  `Obs` VARCHAR(255) NULL,
  `Coin` VARCHAR(255) NULL,
  `Lote` VARCHAR(255) NULL,
  `Dstate` VARCHAR(255) NULL,
  `City` VARCHAR(255) NULL,
  `Zip` VARCHAR(255) NULL,
  `Phone` VARCHAR(255) NULL,
  `Email` VARCHAR(255) NULL,
  `Fax` VARCHAR(255) NULL,
  `WebSite` VARCHAR(255) NULL,
  `Cellular` VARCHAR(255) NULL,
  `Contact` VARCHAR(255) NULL,
  `ConPhone` VARCHAR(255) NULL,
  `ConEmail` VARCHAR(255) NULL,
  `cAccount` VARCHAR(255) NULL,
  `cAddress` VARCHAR(255) NULL,
  `cState` VARCHAR(255) NULL,
  `PayDay` VARCHAR(255) NULL,
  `PayMonth` VARCHAR(255) NULL,
  `PayYear` VARCHAR(255) NULL,
  `PayDate` VARCHAR(255) NULL,
  `PayBy` VARCHAR(255) NULL,
  `PayMet` VARCHAR(255) NULL,
  `PayObs` VARCHAR(255) NULL,
  `PayStatus` VARCHAR(255) NULL,
  `Amount` VARCHAR(255) NULL,
  `cDistrict` VARCHAR(255) NULL,
  `Status` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `dordatrodata` CHARACTER SET utf8mb4;
USE `dordatrodata`;
CREATE TABLE IF NOT EXISTS `CaseDeb` (
  `casenum` VARCHAR(255) NULL,
  `casestatus` VARCHAR(255) NULL,
  `acctdeb` VARCHAR(255) NULL,
  `arrears` VARCHAR(255) NULL,
  `teron` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `rea` (
  `reaid` INT AUTO_INCREMENT PRIMARY KEY,
  `la` VARCHAR(255) NULL,
  `reportedate` DATE NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `Collections` CHARACTER SET utf8mb4;
USE `Collections`;
-- DataEntryForm.9.vb calls updatepayroll with its fourteen values.
DROP PROCEDURE IF EXISTS updatepayroll;
CREATE TABLE IF NOT EXISTS `payroll` (
  `paydate` VARCHAR(255) NULL, `earnings` VARCHAR(255) NULL, `salary` VARCHAR(255) NULL, `hourly` VARCHAR(255) NULL,
  `comission` VARCHAR(255) NULL, `adjustments` VARCHAR(255) NULL, `bonus` VARCHAR(255) NULL, `nextplease` VARCHAR(255) NULL,
  `navelorange` VARCHAR(255) NULL, `mandarin` VARCHAR(255) NULL, `tangira` VARCHAR(255) NULL, `tangalo` VARCHAR(255) NULL,
  `satsuma` VARCHAR(255) NULL, `clementine` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE PROCEDURE updatepayroll(IN p1 VARCHAR(255), IN p2 VARCHAR(255), IN p3 VARCHAR(255), IN p4 VARCHAR(255), IN p5 VARCHAR(255), IN p6 VARCHAR(255), IN p7 VARCHAR(255), IN p8 VARCHAR(255), IN p9 VARCHAR(255), IN p10 VARCHAR(255), IN p11 VARCHAR(255), IN p12 VARCHAR(255), IN p13 VARCHAR(255), IN p14 VARCHAR(255))
  INSERT INTO payroll VALUES (p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14);
-- DataEntryApp.DebtEntryForm (Admin record entry): lists, then one insert per ticked box.
CREATE DATABASE IF NOT EXISTS `DATABASE_NAME` CHARACTER SET utf8mb4;
USE `DATABASE_NAME`;
CREATE TABLE IF NOT EXISTS `information_correspondence_form` (
  `form_id` VARCHAR(255) NULL,
  `form_name` VARCHAR(255) NULL,
  `form_owner` VARCHAR(255) NULL,
  `record_owner` VARCHAR(255) NULL,
  `name` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `information_correspondence_language` (
  `form_id` VARCHAR(255) NULL,
  `form_name` VARCHAR(255) NULL,
  `prepared_for` VARCHAR(255) NULL,
  `record_owner` VARCHAR(255) NULL,
  `name` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `information_selsanix_team` (
  `record_owner` VARCHAR(255) NULL,
  `last_name` VARCHAR(255) NULL,
  `first_name` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `altaria_SubscriptionMF` CHARACTER SET utf8mb4;
USE `altaria_SubscriptionMF`;
CREATE TABLE IF NOT EXISTS `company_screenauth` (
  `Company_Code` VARCHAR(255) NULL,
  `Screen_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `companycard` (
  `Company_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `subscr_password` (
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `subscr_user` (
  `Company_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `billdistrib` (
  `Company_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `orgadminMF` CHARACTER SET utf8mb4;
USE `orgadminMF`;
CREATE TABLE IF NOT EXISTS `org_user_screenauth` (
  `Company_Code` VARCHAR(255) NULL,
  `User_Login` VARCHAR(255) NULL,
  `Org_Code` VARCHAR(255) NULL,
  `Screen_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL,
  `ApprovalStatus` VARCHAR(255) NULL,
  `ApprovalDate` DATE NULL,
  `ApproverUserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `org_user_roleauth` (
  `Company_Code` VARCHAR(255) NULL,
  `User_Login` VARCHAR(255) NULL,
  `Org_Code` VARCHAR(255) NULL,
  `Role_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL,
  `ApprovalStatus` VARCHAR(255) NULL,
  `ApprovalDate` DATE NULL,
  `ApproverUserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `systemaudit` (
  `Company_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL,
  `EventCode` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `bankacct` (
  `Company_Code` VARCHAR(255) NULL,
  `Org_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `bankduct` (
  `Company_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `roleauth` (
  `Company_Code` VARCHAR(255) NULL,
  `Role_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `companycardno` (
  `Company_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `automequest` (
  `Company_Code` VARCHAR(255) NULL,
  `UserInit` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `collectionsdb` CHARACTER SET utf8mb4;
USE `collectionsdb`;
CREATE TABLE IF NOT EXISTS `ePayments` (
  `PaymentNum` VARCHAR(255) NULL,
  `TxNum` VARCHAR(255) NULL,
  `AuthCode` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `cxpPagoSocios` (
  `NumPago` VARCHAR(255) NULL,
  `CuentaAhorro` VARCHAR(255) NULL,
  `Aprobacion` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `cxpPagoProveedor` (
  `NumPago` VARCHAR(255) NULL,
  `NumCheque` VARCHAR(255) NULL,
  `CuentaOrigen` VARCHAR(255) NULL,
  `Aprobacion` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
-- DataEntryApp.LoanCalculatorForm (user access profile).
CREATE DATABASE IF NOT EXISTS `collectionsmax` CHARACTER SET utf8mb4;
USE `collectionsmax`;
CREATE TABLE IF NOT EXISTS `users` (
  `Login` VARCHAR(255) NULL,
  `LogRecID` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `groups` (
  `groupID` VARCHAR(255) NULL,
  `GroupName` VARCHAR(255) NULL,
  `LogRecID` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `icurejurisdictions` (
  `icrid` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `creditorlist` (
  `creditorid` VARCHAR(255) NULL,
  `CreditorName` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `UserAccessProfile` (
  `LoginID` VARCHAR(255) NULL,
  `AccessLevel` VARCHAR(255) NULL,
  `Attorney` VARCHAR(255) NULL,
  `logrecid` VARCHAR(255) NULL,
  `groupid` VARCHAR(255) NULL,
  `creditorid` VARCHAR(255) NULL,
  `ReportGroupID` VARCHAR(255) NULL,
  `ReportID` VARCHAR(255) NULL,
  `asreport` VARCHAR(255) NULL,
  `asgroup` VARCHAR(255) NULL,
  `asgroup1` VARCHAR(255) NULL,
  `asgroup2` VARCHAR(255) NULL,
  `asgroup3` VARCHAR(255) NULL,
  `expired` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
DROP PROCEDURE IF EXISTS UserAccessProfileSP;
CREATE PROCEDURE UserAccessProfileSP(IN p1 VARCHAR(255), IN p2 VARCHAR(255), IN p3 VARCHAR(255), IN p4 VARCHAR(255), IN p5 VARCHAR(255), IN p6 VARCHAR(255), IN p7 VARCHAR(255), IN p8 VARCHAR(255), IN p9 VARCHAR(255), IN p10 VARCHAR(255), IN p11 VARCHAR(255), IN p12 VARCHAR(255), IN p13 VARCHAR(255), IN p14 VARCHAR(255))
  INSERT INTO UserAccessProfile VALUES (p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14);
-- ClientManagement.ClientEntryForm and PortfolioApp.PortfolioForm.
CREATE DATABASE IF NOT EXISTS `collections` CHARACTER SET utf8mb4;
USE `collections`;
CREATE TABLE IF NOT EXISTS `client_tbl` (
  `username_txt` VARCHAR(255) NULL,
  `clientname_txt` VARCHAR(255) NULL,
  `clientstreet_txt` VARCHAR(255) NULL,
  `clientaddress1_txt` VARCHAR(255) NULL,
  `clientcity_txt` VARCHAR(255) NULL,
  `clientstate_txt` VARCHAR(255) NULL,
  `clientzip_txt` VARCHAR(255) NULL,
  `clientcontactperson_txt` VARCHAR(255) NULL,
  `clientphone_txt` VARCHAR(255) NULL,
  `clientnotes_txt` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `users_tbl` (
  `username_txt` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `collection` (
  `assignedto` VARCHAR(255) NULL,
  `CollectionName` VARCHAR(255) NULL,
  `manager` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `portfolio` (
  `PortfolioID` VARCHAR(255) NULL,
  `PortfolioName` VARCHAR(255) NULL,
  `CollectionName` VARCHAR(255) NULL,
  `orgname` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `portfolioaccount` (
  `accountid` VARCHAR(255) NULL,
  `AccountNumber` VARCHAR(255) NULL,
  `PhoneNumber` VARCHAR(255) NULL,
  `orgname` VARCHAR(255) NULL,
  `itemtoid` VARCHAR(255) NULL,
  `defaultname` VARCHAR(255) NULL,
  `contactfirstname` VARCHAR(255) NULL,
  `contactlastname` VARCHAR(255) NULL,
  `portfolioid` VARCHAR(255) NULL,
  `assignedto` VARCHAR(255) NULL,
  `AccountCollector` VARCHAR(255) NULL,
  `AccountManager` VARCHAR(255) NULL,
  `collectionname` VARCHAR(255) NULL,
  `address1` VARCHAR(255) NULL,
  `address2` VARCHAR(255) NULL,
  `city` VARCHAR(255) NULL,
  `state` VARCHAR(255) NULL,
  `zipcode` VARCHAR(255) NULL,
  `email` VARCHAR(255) NULL,
  `workphone` VARCHAR(255) NULL,
  `cellphone` VARCHAR(255) NULL,
  `faxnumber` VARCHAR(255) NULL,
  `employer` VARCHAR(255) NULL,
  `employerphone` VARCHAR(255) NULL,
  `referencename` VARCHAR(255) NULL,
  `referencephone` VARCHAR(255) NULL,
  `originalcreditor` VARCHAR(255) NULL,
  `clientreference` VARCHAR(255) NULL,
  `status` VARCHAR(255) NULL,
  `balance` VARCHAR(255) NULL,
  `notes` VARCHAR(255) NULL,
  `comments` VARCHAR(255) NULL,
  `lastworked` DATETIME NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `assignmenthistory` (
  `accountid` VARCHAR(255) NULL,
  `assignedto` VARCHAR(255) NULL,
  `assigneddate` DATETIME NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `CMSDB` CHARACTER SET utf8mb4;
USE `CMSDB`;
CREATE TABLE IF NOT EXISTS `CMAD_ClientData` (
  `CLIENTNUM` VARCHAR(255) NULL,
  `NICKNAME` VARCHAR(255) NULL,
  `NAME` VARCHAR(255) NULL,
  `ADDRESS` VARCHAR(255) NULL,
  `CITY` VARCHAR(255) NULL,
  `STATE` VARCHAR(255) NULL,
  `ZIP` VARCHAR(255) NULL,
  `PHONENUM` VARCHAR(255) NULL,
  `CONTACTPERSON` VARCHAR(255) NULL,
  `NOTES` VARCHAR(255) NULL,
  `Password` VARCHAR(255) NULL,
  `delete_DateTime` DATETIME NULL,
  `compare_nickname` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `CMAD_TimeData` (
  `ID` VARCHAR(255) NULL,
  `CMRAClient` VARCHAR(255) NULL,
  `CMRAClientID` VARCHAR(255) NULL,
  `delete_datetime` DATETIME NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `vallarex` CHARACTER SET utf8mb4;
USE `vallarex`;
CREATE TABLE IF NOT EXISTS `account` (
  `AccountName` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `NextID` (
  `Id` INT NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `ScheduleDatePulldown` (
  `PaymentAmt` VARCHAR(255) NULL,
  `PaymentDt` VARCHAR(255) NULL,
  `Notes` VARCHAR(255) NULL,
  `CardholderName` VARCHAR(255) NULL,
  `CardNumber` VARCHAR(255) NULL,
  `PaymentMethod` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;

-- issue 13: Reporting
USE `root`;
CREATE TABLE IF NOT EXISTS `client_main_info` (
  `state` VARCHAR(255) NULL,
  `county` VARCHAR(255) NULL,
  `county_name` VARCHAR(255) NULL,
  `begin_active_date` DATE NULL,
  `billing_type` VARCHAR(255) NULL,
  `client_field_tech` VARCHAR(255) NULL,
  `assigned_rep` VARCHAR(255) NULL,
  `reg` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `client_medicare_lookup` (
  `no` VARCHAR(255) NULL,
  `medicare_flag` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `maxCollections` CHARACTER SET utf8mb4;
USE `maxCollections`;
CREATE TABLE IF NOT EXISTS `account_uniq_info` (
  `withdrawn` VARCHAR(255) NULL,
  `begin_active_date` DATE NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `client_main_info` (
  `state` VARCHAR(255) NULL,
  `county` VARCHAR(255) NULL,
  `county_name` VARCHAR(255) NULL,
  `begin_active_date` DATE NULL,
  `billing_type` VARCHAR(255) NULL,
  `client_field_tech` VARCHAR(255) NULL,
  `assigned_rep` VARCHAR(255) NULL,
  `reg` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
USE `Collections`;
CREATE TABLE IF NOT EXISTS `tblaccounts` (
  `CreditAgency` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `tblccaccounts` (
  `CreditAgency` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `tblnoncreditallocation` (
  `allocationdate` VARCHAR(255) NULL,
  `dateandtime` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `tblinitialinfo` (
  `dateandtime` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `tblinitialallocation` (
  `allocationdate` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
-- COLLECTIONS.USERS (PortfolioForm picker); with lower-case table names this is the same database.
CREATE TABLE IF NOT EXISTS `USERS` (
  `ID` VARCHAR(255) NULL,
  `DEPT` VARCHAR(255) NULL,
  `INV_ASSIGNED_TO` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `miscobill` CHARACTER SET utf8mb4;
USE `miscobill`;
CREATE TABLE IF NOT EXISTS `inv` (
  `ia` VARCHAR(255) NULL,
  `type` VARCHAR(255) NULL,
  `invDate` DATE NULL,
  `Company` VARCHAR(255) NULL,
  `No` VARCHAR(255) NULL,
  `Status` VARCHAR(255) NULL,
  `Age` VARCHAR(255) NULL,
  `OrigBalance` DECIMAL(14,2) NULL,
  `Balance` DECIMAL(14,2) NULL,
  `date_created` VARCHAR(255) NULL,
  `invDueDate` DATE NULL,
  `designatedBiller` INT NULL,
  `orderTaker` INT NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `sysusers` (
  `ID` INT PRIMARY KEY,
  `Username` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `Customers` CHARACTER SET utf8mb4;
USE `Customers`;
CREATE TABLE IF NOT EXISTS `maxdebt_cases` (
  `CaseFileNumber` VARCHAR(255) NULL,
  `CaseDescription` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `case_registers` (
  `id` INT AUTO_INCREMENT PRIMARY KEY,
  `CaseFileNumber` VARCHAR(255) NULL,
  `amount` DECIMAL(14,2) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `maxdebt_closure` (
  `CaseFileNumber` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS `specialists` CHARACTER SET utf8mb4;
USE `specialists`;
CREATE TABLE IF NOT EXISTS `credentials` (
  `agentid` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
-- FormValues (client list and header lines) and ReportSettings (header defaults).
CREATE DATABASE IF NOT EXISTS `billdata` CHARACTER SET utf8mb4;
USE `billdata`;
CREATE TABLE IF NOT EXISTS `clients` (
  `clients_name` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `headers` (
  `header1` VARCHAR(255) NULL,
  `header2` VARCHAR(255) NULL,
  `header3` VARCHAR(255) NULL,
  `header4` VARCHAR(255) NULL,
  `header5` VARCHAR(255) NULL,
  `header6` VARCHAR(255) NULL,
  `font1` VARCHAR(255) NULL,
  `font2` VARCHAR(255) NULL,
  `font3` VARCHAR(255) NULL,
  `font4` VARCHAR(255) NULL,
  `font5` VARCHAR(255) NULL,
  `font6` VARCHAR(255) NULL,
  `size1` VARCHAR(255) NULL,
  `size2` VARCHAR(255) NULL,
  `size3` VARCHAR(255) NULL,
  `size4` VARCHAR(255) NULL,
  `size5` VARCHAR(255) NULL,
  `size6` VARCHAR(255) NULL,
  `style1` VARCHAR(255) NULL,
  `style2` VARCHAR(255) NULL,
  `style3` VARCHAR(255) NULL,
  `style4` VARCHAR(255) NULL,
  `style5` VARCHAR(255) NULL,
  `style6` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `CUSTOMER_TABLE` (
  `FONT` VARCHAR(255) NULL,
  `HEADER1` VARCHAR(255) NULL,
  `STYLE` VARCHAR(255) NULL
) CHARACTER SET utf8mb4;
