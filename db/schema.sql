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
