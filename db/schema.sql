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

-- issue 3: the main window's written modules (App/Export/FirstMenuDialog, App/LinkEditor/SecondMenuDialog,
-- App/LinkEditor/NinthMenuDialog) read the tables their children name; where a child names no
-- database (status, voidmark, login) the module reads the login user's database, as sign-in does.
CREATE DATABASE IF NOT EXISTS maxadmin CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS maxadmin.bkgletters (
  id INT AUTO_INCREMENT PRIMARY KEY, letttert_name VARCHAR(255), name VARCHAR(255), path VARCHAR(255),
  category VARCHAR(64), description VARCHAR(255)
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS maxadmin.library_template (
  sourcedata VARCHAR(255), name VARCHAR(255), letttert_name VARCHAR(255), path VARCHAR(255),
  category VARCHAR(64), description VARCHAR(255)
) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `root`.status (STATUSNAME VARCHAR(64), STATUSCOLOR VARCHAR(64), STATUSTYPE VARCHAR(64)) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `root`.voidmark (statusname VARCHAR(64), statusdescription VARCHAR(255), statuscolor VARCHAR(64)) CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS `root`.login (
  ID INT AUTO_INCREMENT PRIMARY KEY, DBNAME VARCHAR(64), realname VARCHAR(255), password VARCHAR(255), user VARCHAR(64)
) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS collections CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS collections.accountingdata (accountingID VARCHAR(64), Active VARCHAR(16)) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS COLLECTIONMAX CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS COLLECTIONMAX.themes (ID INT AUTO_INCREMENT PRIMARY KEY, DATE DATE, DESCRIPTION VARCHAR(255), PATH VARCHAR(255)) CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS icicle CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS icicle.storage_lockers (IDENT_CONTROL VARCHAR(64), WEBSITE_TITLE VARCHAR(255), WEBSITE_BOX VARCHAR(255)) CHARACTER SET utf8mb4;
