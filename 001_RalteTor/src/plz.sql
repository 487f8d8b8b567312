-- plz.sdf: postcode look-ups (a SQLite file, opened through the System.Data.SqlServerCe stand-in); a few made-up sample rows.
CREATE TABLE [plz] (
  [plz] nvarchar(4000) COLLATE NOCASE,
  [ort] nvarchar(4000) COLLATE NOCASE,
  [vorwahl] nvarchar(4000) COLLATE NOCASE
);
CREATE TABLE [plzat] (
  [plz] nvarchar(4000) COLLATE NOCASE,
  [ort] nvarchar(4000) COLLATE NOCASE
);
INSERT INTO plz (plz, ort, vorwahl) VALUES ('10115', 'Berlin', '030'), ('20095', 'Hamburg', '040'), ('80331', 'München', '089'), ('50667', 'Köln', '0221'), ('60311', 'Frankfurt am Main', '069');
INSERT INTO plzat (plz, ort) VALUES ('1010', 'Wien'), ('5020', 'Salzburg'), ('8010', 'Graz');
