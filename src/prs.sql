-- Schema of prs.accdb (price list). The program downloads this file, it is not created at build time.

CREATE TABLE Preisliste (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Modul TEXT(50),
  ArtNr INT,
  Preis CURRENCY,
  Bestellen TEXT(50),
  anzahl SMALLINT,
  [gültig] TEXT(50)
);
