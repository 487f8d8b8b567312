-- update208.sql: tables added with version 2.08 (till), imported by sqlinstallation.
CREATE TABLE `kassenbuch` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `datum` datetime,
  `kassenbonnummer` text,
  `artikel` text,
  `preis` text,
  `anzahl` text,
  `gesamt` text,
  `artikelnummer` text,
  `steuer` text,
  `artikelid` text,
  `gesamtnetto` text,
  `gesamtbrutto` text,
  `gesamtsteuer1` text,
  `gesamtsteuer2` text,
  `gesamtsteuer3` text,
  `kassierernr` text,
  `kasseaufdate` text,
  `kassierer` text,
  `zahlart` text,
  `kassenbestand` text,
  `pid` text,
  `gegeben` text,
  `rueckgeld` text
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE `kasselokal` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `kassierer` text,
  `kasseaufdate` datetime,
  `kasseauf` text,
  `bondrucker` text,
  `gesamtbetrag` text,
  `pid` text,
  `touch` text,
  `zahlart` text
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE `kasselokalspeicher` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `kassierer` text,
  `kasseauf` text,
  `kasseaufdate` datetime,
  `kassezu` text,
  `kassezudate` datetime,
  `kassenbonnummer` text,
  `bondrucker` text,
  `gesamtbetrag` text,
  `zahlart` text,
  `pid` text,
  `barbestand` text,
  `ecbestand` text
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE `kassierer` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `kassierername` text,
  `kassierpasswort` text,
  `kassierer` text,
  `kassiererpasswort` text,
  `pid` text
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE `bondruck` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `text` text,
  `fett` text,
  `unterstrichen` text,
  `links` text,
  `extrabreit` text,
  `pid` text
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE `kassenbestand` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `datum` datetime,
  `kassierername` text,
  `kassenzunahme` text,
  `kassenentnahme` text,
  `pid` text,
  `grund` text
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE `kassenbonnummer` (
  `id` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `kassenbonnummer` text
) DEFAULT CHARSET=utf8mb4;
