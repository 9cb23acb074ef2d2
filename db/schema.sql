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

-- issue 4: Dialer.MainForm2 (employee address logs, reports), Dialer.MainForm3 (COMMENTS,
-- LESSERDAYS), Dialer.AssignmentForm (reps, errors, `<rep ID>_Log`, the *_Log tables); they name
-- no database in their SQL, so they use the one named after the login user.
USE `root`;
CREATE TABLE IF NOT EXISTS employee (
  idrecordREG VARCHAR(255), RECORDID VARCHAR(255)
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS employee_logs (
  EMPNUMBER VARCHAR(255), idrecordREG VARCHAR(255), RECORDID VARCHAR(255), FORMATID VARCHAR(255),
  ADDRESSLOGS VARCHAR(255), MORE_LOG_INFO VARCHAR(255)
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS report (
  REPORTNUMBER VARCHAR(255), idrecordEEE VARCHAR(255), idrecordREG VARCHAR(255), RECORDID VARCHAR(255),
  ADDRESSLOGS VARCHAR(255)
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS COMMENTS (ID INT, ProductCode VARCHAR(255), Comment TEXT) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS LESSERDAYS (ID INT, ProductCode VARCHAR(255), Comment TEXT) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS reps (ID VARCHAR(64) NOT NULL PRIMARY KEY) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS errors (
  `DATE` VARCHAR(255), IMPACTED_RECORDS VARCHAR(255), `PRIOR STATUS` VARCHAR(255), DATE_ASSIGNED VARCHAR(255),
  ASSIGNED_TO VARCHAR(255), MADE_BY VARCHAR(255), BY_ID VARCHAR(255), TABLE_AFFECTED VARCHAR(255),
  DATE_INVESTIGATE VARCHAR(255), CURRENT_STATUS VARCHAR(255), EMPLOYED_BY VARCHAR(255),
  STATUS_INVESTIGATE VARCHAR(255), NOTES TEXT
) CHARACTER SET utf8mb4;
-- A rep's own log is `<rep ID>_Log`, with the same columns as errors.
CREATE TABLE IF NOT EXISTS Admin_Log LIKE errors;
