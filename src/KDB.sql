-- Schema of KDB.accdb (customer list of licences). Starts empty.

CREATE TABLE Kunden (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Firma TEXT(255),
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
  LizenzGesperrt TEXT(255)
);
