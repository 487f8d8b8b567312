-- Schema of the online cash-book database the stand-in endpoint (StubServers.exe) answers from; columns as uconline.vb reads them (amounts as the
-- web form stored them, in German number format, which uconline parses with CDbl).
CREATE TABLE IF NOT EXISTS `user` (
  `id` INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `firma` VARCHAR(100) NOT NULL,
  `user` VARCHAR(100) NOT NULL,
  `passwort` VARCHAR(128) NOT NULL,
  `aktiv` VARCHAR(10) NOT NULL DEFAULT 'ja'
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS `daten` (
  `id` INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `firma` VARCHAR(100) NOT NULL,
  `user` VARCHAR(100) NOT NULL,
  `datum` DATETIME NULL,
  `text` VARCHAR(255) NULL,
  `fahrer` VARCHAR(100) NULL,
  `von` VARCHAR(100) NULL,
  `nach` VARCHAR(100) NULL,
  `km` INT NULL,
  `einzahlung` VARCHAR(20) NULL,
  `wechselgeld` VARCHAR(20) NULL,
  `steuer` VARCHAR(20) NULL,
  `einnahme` VARCHAR(20) NULL,
  `entnahme` VARCHAR(20) NULL,
  `abgerechnet` VARCHAR(10) NOT NULL DEFAULT 'nein'
) DEFAULT CHARSET=utf8mb4;
