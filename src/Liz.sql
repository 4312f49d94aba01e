-- Schema of Liz.accdb (licence data). Starts empty.

CREATE TABLE Lizenz (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  SFKundenNummer INT,
  Grundmodul TEXT(255),
  Auswertungen TEXT(255),
  Lieferanten TEXT(255),
  OffenePosten TEXT(255),
  Bestellwesen TEXT(255),
  Lager TEXT(255),
  Snr TEXT(255),
  Netzwerk TEXT(255),
  Zusatzclient TEXT(255),
  LizenzGesperrt TEXT(255),
  SFKundeName TEXT(255),
  NaechsteLizPruefung DATETIME,
  LetzteGueltLiz DATETIME,
  Manipulation TEXT(255)
);
