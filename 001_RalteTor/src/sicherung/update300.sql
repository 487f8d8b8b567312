-- update300.sql: tables added with version 3.00, imported by sqlinstallation.
CREATE TABLE `smstext` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `text` text
) DEFAULT CHARSET=utf8mb4;
