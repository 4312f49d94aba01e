-- Schema of SFData.mdb (the program's main database), one table per table of SFDataDataSet.
-- Access type names: TEXT(n), MEMO, YESNO, SMALLINT (Short), INT (Integer), DOUBLE, REAL (Single),
-- DECIMAL, DATETIME. Yes/No fields are never NULL (NULL becomes the default, as in Access).

CREATE TABLE AnsprechpartnerKunde (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Oberbegriff TEXT(50),
  Name1 TEXT(50),
  Name2 TEXT(50),
  Anrede TEXT(50),
  LKZ TEXT(50),
  PLZ TEXT(50),
  Ort TEXT(50),
  PLZPostfach TEXT(50),
  Postfach TEXT(50),
  Tel1 TEXT(50),
  Tel2 TEXT(50),
  Funk TEXT(50),
  Fax TEXT(50),
  Mail TEXT(50) DEFAULT '',
  WEB TEXT(50),
  [GehörtZuKunde] INT
);

CREATE TABLE Kunden (
  Oberbegriff TEXT(50),
  Name1 TEXT(50),
  Name2 TEXT(50) DEFAULT '',
  Anrede TEXT(50) DEFAULT '',
  Strasse TEXT(50) DEFAULT '',
  LKZ TEXT(50),
  PLZ TEXT(50) DEFAULT '',
  Ort TEXT(50) DEFAULT '',
  PLZPostfach TEXT(50),
  Postfach TEXT(50),
  Tel1 TEXT(50),
  Tel2 TEXT(50),
  Funk TEXT(50),
  Fax TEXT(50),
  Mail TEXT(50) DEFAULT '',
  Web TEXT(50),
  UstId TEXT(50),
  Bruttoerfassung YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  StandardZBNr SMALLINT DEFAULT 1,
  SteuersatzNr SMALLINT DEFAULT 1,
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  KNr INT UNIQUE,
  Rabatt DOUBLE DEFAULT 0
);

CREATE TABLE SperrKZ (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Nr SMALLINT UNIQUE,
  [Text] TEXT(50),
  Sperre YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE SteuerSaetze (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Nr INT UNIQUE,
  [Text] TEXT(50),
  StSatz DOUBLE
);

CREATE TABLE MEinheiten (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  [Text] TEXT(50),
  Nr INT UNIQUE
);

CREATE TABLE Zahlungsbedingungen (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  [Text] TEXT(255),
  TgNetto SMALLINT,
  TgSkto1 SMALLINT,
  TgSkto2 SMALLINT,
  FesterTag SMALLINT,
  ProzSkto1 DOUBLE,
  ProzSkto2 DOUBLE,
  Nr SMALLINT UNIQUE
);

CREATE TABLE Benutzer (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Kuerzel TEXT(50),
  Vorname TEXT(50),
  [Name] TEXT(50),
  Admin YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Passwort TEXT(50),
  Nr SMALLINT UNIQUE
);

CREATE TABLE Firma (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Mandant SMALLINT,
  Oberbegriff TEXT(50),
  Bezeichnung1 TEXT(50),
  Bezeichnung2 TEXT(50),
  Strasse TEXT(50),
  LKZ TEXT(50),
  PLZ TEXT(50),
  Ort TEXT(50),
  Telefon1 TEXT(50),
  Telefon2 TEXT(50),
  Fax TEXT(50),
  Mail TEXT(50),
  Web TEXT(50),
  UstID TEXT(50),
  Bruttoerfassung YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  StandardZBNr SMALLINT,
  [nächsteRNr] SMALLINT,
  [nächsteAngNr] SMALLINT,
  [nächsteAufNr] SMALLINT,
  [nächsteLSNr] SMALLINT,
  [nächsteGSNr] SMALLINT,
  SteuersatzNr SMALLINT,
  [HistorieFühren] YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Bemerkungen MEMO,
  [Währung] TEXT(50),
  Bildpfad TEXT(255),
  [nächsteArtNummer] TEXT(50),
  [nächsteARRNr] SMALLINT,
  Formularpfad TEXT(255),
  Auswertungpfad TEXT(255),
  VorgangsArchivpfad TEXT(255),
  Backuppfad TEXT(255),
  letztesBackup DATETIME,
  BackupErinnerung SMALLINT,
  AnzahlBackups SMALLINT,
  DokumentenArchivpfad TEXT(255),
  ErsteKundenNr INT,
  ErsteLiefNr INT,
  LetzteKundenNr INT,
  LetzteLiefNr INT,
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
  NaechsteLizPruefung DATETIME,
  LetzteGueltLiz DATETIME,
  LizenzGesperrt TEXT(255),
  SFKundeName TEXT(255)
);

CREATE TABLE Artikel (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Nr TEXT(50) UNIQUE,
  Oberbegriff TEXT(50),
  Bezeichnung1 TEXT(50),
  Bezeichnung2 TEXT(50),
  Langtext MEMO,
  Mengeneinheit TEXT(50),
  SteuersatzNr SMALLINT,
  KalkFaktor DOUBLE,
  EKNetto DOUBLE,
  VKNetto DOUBLE,
  VKBrutto DOUBLE,
  Ertrag DOUBLE,
  Bildpfad TEXT(255),
  EAN DECIMAL DEFAULT 0
);

CREATE TABLE Kundenartikel (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Nr TEXT(50),
  Oberbegriff TEXT(50),
  Bezeichnung1 TEXT(50),
  Bezeichnung2 TEXT(50),
  Langtext MEMO,
  Mengeneinheit TEXT(50),
  SteuersatzNr SMALLINT,
  Kunde INT,
  EKNetto DOUBLE,
  KalkFaktor DOUBLE,
  VKNetto DOUBLE,
  VKBrutto DOUBLE,
  Ertrag DOUBLE,
  Menge DOUBLE,
  EAN DECIMAL DEFAULT 0
);

CREATE TABLE VorgangsPositionen (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorgangsnummer SMALLINT DEFAULT 0,
  Vorgangsart TEXT(50) DEFAULT '',
  PosNummer INT DEFAULT 1,
  ArtikelNr TEXT(50) DEFAULT '',
  Oberbegriff TEXT(50) DEFAULT '',
  Bezeichnung1 TEXT(50) DEFAULT '',
  Bezeichnung2 TEXT(50) DEFAULT '',
  Langtext MEMO DEFAULT '',
  Mengeneinheit TEXT(50) DEFAULT '',
  Menge DOUBLE DEFAULT 1,
  SteuersatzNr SMALLINT DEFAULT 0,
  EKNetto DOUBLE DEFAULT 0,
  KalkFaktor DOUBLE DEFAULT 1,
  VKNetto DOUBLE DEFAULT 0,
  VKNettoRab DOUBLE DEFAULT 0,
  VKNettoGesamt DOUBLE DEFAULT 0,
  VKBruttoGesamt DOUBLE DEFAULT 0,
  Ertrag DOUBLE DEFAULT 0,
  Status TEXT(50) DEFAULT 'normal',
  Rabatt DOUBLE DEFAULT 0,
  Kunde INT DEFAULT 0,
  Bildpfad TEXT(255) DEFAULT '',
  VKNettoRabGesamt DOUBLE DEFAULT 0,
  EAN DECIMAL DEFAULT 0
);

CREATE TABLE Vorgaenge (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorgangsart TEXT(50) DEFAULT '',
  VorgangsDatum DATETIME,
  Oberbegriff TEXT(50) DEFAULT '',
  KundenNr INT,
  Name1 TEXT(50) DEFAULT '',
  Name2 TEXT(50) DEFAULT '',
  Strasse TEXT(50) DEFAULT '',
  PLZ TEXT(50) DEFAULT '',
  Ort TEXT(50) DEFAULT '',
  gedruckt YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  DruckDatum DATETIME DEFAULT '2000-01-01 00:00:00',
  imRABuch YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Status TEXT(50) DEFAULT '',
  ZBNr SMALLINT,
  EKSumme DOUBLE,
  VKSumme DOUBLE,
  BruttoKalk YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Rabatt DOUBLE DEFAULT 0,
  SteuerSatzNr INT,
  Benutzer TEXT(50) DEFAULT '',
  VKSummeRab DOUBLE,
  RO YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Vortext MEMO DEFAULT '',
  Endtext MEMO DEFAULT '',
  SchriftartVT TEXT(50) DEFAULT 'Arial',
  SchriftstilFettVT YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  SchriftstilKursivVT YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  UnterstrichenVT YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  SchriftartET TEXT(50) DEFAULT 'Arial',
  SchriftstilFettET YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  SchriftstilKursivET YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  UnterstrichenET YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [SchriftgrösseVT] REAL DEFAULT 10,
  FarbeVT TEXT(50) DEFAULT '-16777216',
  [SchriftgrösseET] REAL DEFAULT 10,
  FarbeET TEXT(50) DEFAULT '-16777216',
  HerkunftNr TEXT(50) DEFAULT '',
  HerkunftArt TEXT(50) DEFAULT '',
  Vorgangsnummer SMALLINT DEFAULT 0,
  Gebucht YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  abgeschlossen YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  offizielleVorgangsnummer SMALLINT DEFAULT 0,
  Steuerbetrag DOUBLE,
  Bruttobetrag DOUBLE,
  SteuerSatz DOUBLE,
  Anrede TEXT(50) DEFAULT '',
  Mail TEXT(50) DEFAULT ''
);

CREATE TABLE VorgPosTemp (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorgangsnummer SMALLINT DEFAULT 0,
  Vorgangsart TEXT(50) DEFAULT '',
  PosNummer INT DEFAULT 1,
  ArtikelNr TEXT(50) DEFAULT '',
  Oberbegriff TEXT(50) DEFAULT '',
  Bezeichnung1 TEXT(50) DEFAULT '',
  Bezeichnung2 TEXT(50) DEFAULT '',
  Langtext MEMO DEFAULT '',
  Mengeneinheit TEXT(50) DEFAULT '',
  Menge DOUBLE DEFAULT 1,
  SteuersatzNr SMALLINT DEFAULT 0,
  EKNetto DOUBLE DEFAULT 0,
  KalkFaktor DOUBLE DEFAULT 1,
  VKNetto DOUBLE DEFAULT 0,
  VKNettoRab DOUBLE DEFAULT 0,
  VKNettoGesamt DOUBLE DEFAULT 0,
  VKBruttoGesamt DOUBLE DEFAULT 0,
  Ertrag DOUBLE DEFAULT 0,
  Status TEXT(50) DEFAULT 'normal',
  Rabatt DOUBLE DEFAULT 0,
  Kunde INT DEFAULT 0,
  Bildpfad TEXT(255) DEFAULT '',
  VKNettoRabGesamt DOUBLE DEFAULT 0,
  EAN DECIMAL DEFAULT 0
);

CREATE TABLE Textbausteine (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Schriftart TEXT(50),
  SchriftstilFett YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  SchriftstilKursiv YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Unterstrichen YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [Schriftgrösse] REAL,
  [Text] MEMO DEFAULT '',
  Farbe TEXT(50) DEFAULT '-16777216',
  Bezeichnung TEXT(50) UNIQUE
);

CREATE TABLE NetLocks (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorgangsnummer SMALLINT,
  Vorgangsart TEXT(50),
  LockPC TEXT(50)
);

CREATE TABLE VorgTemp (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorgangsart TEXT(50),
  Vorgangsnummer SMALLINT DEFAULT 0,
  VorgangsDatum DATETIME,
  Oberbegriff TEXT(50),
  KundenNr INT,
  Name1 TEXT(50),
  Name2 TEXT(50),
  Strasse TEXT(50),
  PLZ TEXT(50),
  Ort TEXT(50),
  gedruckt YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  DruckDatum DATETIME,
  imRABuch YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Status TEXT(50),
  Benutzer TEXT(50),
  ZBNr SMALLINT,
  EKSumme DOUBLE,
  VKSumme DOUBLE,
  VKSummeRab DOUBLE,
  BruttoKalk YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Rabatt DOUBLE DEFAULT 0,
  SteuerSatzNr INT,
  RO YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Vortext MEMO,
  SchriftartVT TEXT(50),
  [SchriftgrösseVT] REAL,
  SchriftstilFettVT YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  SchriftstilKursivVT YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  UnterstrichenVT YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  FarbeVT TEXT(50),
  Endtext MEMO,
  SchriftartET TEXT(50),
  [SchriftgrösseET] REAL,
  SchriftstilFettET YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  SchriftstilKursivET YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  UnterstrichenET YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  FarbeET TEXT(50),
  HerkunftNr TEXT(50),
  HerkunftArt TEXT(50),
  Gebucht YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  abgeschlossen YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  offizielleVorgangsnummer SMALLINT DEFAULT 0,
  Steuerbetrag DOUBLE,
  Bruttobetrag DOUBLE,
  SteuerSatz DOUBLE,
  Anrede TEXT(50),
  Mail TEXT(50) DEFAULT ''
);

CREATE TABLE Banken (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Nummer SMALLINT DEFAULT 1,
  Oberbegriff TEXT(50) DEFAULT '',
  Name1 TEXT(50) DEFAULT '',
  Name2 TEXT(50) DEFAULT '',
  Strasse TEXT(50) DEFAULT '',
  PLZ TEXT(50) DEFAULT '',
  Ort TEXT(50) DEFAULT '',
  Tel1 TEXT(50) DEFAULT '',
  Tel2 TEXT(50) DEFAULT '',
  Fax TEXT(50) DEFAULT '',
  [E-Mail] TEXT(50) DEFAULT '',
  BIC TEXT(50) DEFAULT '',
  IBAN TEXT(50) DEFAULT '',
  Typ TEXT(50) DEFAULT ''
);

CREATE TABLE Links (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Link TEXT(255),
  [Name] TEXT(50)
);

CREATE TABLE PrintConfig (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  PC TEXT(50),
  VorgangsArt TEXT(50),
  Anzahl1 SMALLINT,
  DruckerOriginal TEXT(255),
  Anzahl2 SMALLINT,
  DruckerKopie TEXT(255),
  mitVorschau YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE Historie (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorgangsnummer SMALLINT,
  Vorgangsart TEXT(50),
  PosNummer INT,
  ArtikelNr TEXT(50),
  Oberbegriff TEXT(50),
  Bezeichnung1 TEXT(50),
  Bezeichnung2 TEXT(50),
  Langtext MEMO,
  Mengeneinheit TEXT(50),
  SteuersatzNr SMALLINT,
  EKNetto DOUBLE,
  KalkFaktor DOUBLE,
  VKNetto DOUBLE,
  VKNettoRab DOUBLE,
  VKNettoGesamt DOUBLE,
  VKNettoRabGesamt DOUBLE,
  VKBruttoGesamt DOUBLE,
  Ertrag DOUBLE,
  Status TEXT(50),
  Rabatt DOUBLE,
  Kunde INT,
  Bildpfad TEXT(255),
  EAN DECIMAL,
  EingangOderAusgang TEXT(50),
  Datum DATETIME,
  PositionsIndex INT UNIQUE DEFAULT 0,
  Menge DOUBLE
);

CREATE TABLE ActiveUser (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  [user] TEXT(50),
  pc TEXT(50)
);

CREATE TABLE Buchungen (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorgangsart TEXT(50),
  Vorgangsnummer SMALLINT,
  KundenNr INT,
  gedruckt YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  DruckDatum DATETIME,
  imRABuch YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Status TEXT(50),
  Benutzer TEXT(50),
  EKSumme DOUBLE,
  VKSumme DOUBLE,
  VKSummeRab DOUBLE,
  BruttoKalk YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Rabatt DOUBLE,
  SteuerSatzNr INT,
  RO YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  Gebucht YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  abgeschlossen YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  offizielleVorgangsnummer SMALLINT,
  Steuerbetrag DOUBLE,
  Bruttobetrag DOUBLE,
  SteuerSatz DOUBLE,
  Mail TEXT(50),
  ZBNr SMALLINT,
  [Text] TEXT(255),
  TgNetto SMALLINT,
  DatumNetto DATETIME,
  BetragNetto DOUBLE,
  TgSkto1 SMALLINT,
  DatumSKto1 DATETIME,
  ProzSkto1 DOUBLE,
  BetragSkto1 DOUBLE,
  TgSkto2 SMALLINT,
  DatumSkto2 DATETIME,
  ProzSkto2 DOUBLE,
  BetragSkto2 DOUBLE,
  FesterTag SMALLINT,
  DatumFT DATETIME,
  BetragFT DOUBLE,
  Mahnstufe SMALLINT,
  Betraggezahlt DOUBLE,
  BetragOffen DOUBLE,
  gewSkonti DOUBLE,
  erledigt YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  bebucht YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  DebiOderKredi TEXT(1),
  Zahldatum DATETIME,
  Zahlart TEXT(50),
  Bank TEXT(50),
  Zahlbetrag DOUBLE,
  BuText TEXT(255),
  ERextBelegNr TEXT(50),
  LetztesMahndatum DATETIME
);

CREATE TABLE Zahlarten (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Zahlart TEXT(50)
);

CREATE TABLE Backups (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  DirName TEXT(50),
  DirDate DATETIME
);

CREATE TABLE [Abschläge] (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  KundenNr INT,
  Vorgangsnummer SMALLINT,
  VKSummeRab DOUBLE,
  offizielleVorgangsnummer SMALLINT DEFAULT 0,
  Schlussrechnung INT DEFAULT 0
);

CREATE TABLE DokArchiv (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  KNr INT,
  Bezeichnung TEXT(255),
  DokArt TEXT(50),
  Dateiname TEXT(255),
  Datum DATETIME,
  Bemerkung MEMO
);

CREATE TABLE DokArten (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Bezeichnung TEXT(50)
);

CREATE TABLE Mail (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Versandadresse TEXT(255),
  Signatur MEMO,
  [SMTP- Server-Adresse] TEXT(255),
  Port SMALLINT,
  SSL YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [E-MailBenutzer] TEXT(255),
  [E-MailPasswort] TEXT(50),
  MailProvider TEXT(50)
);

CREATE TABLE SMTPServer (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  MailProvider TEXT(50),
  SMTPServer TEXT(255),
  Port SMALLINT,
  SSL YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE MailJournal (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  KNr INT,
  Oberbegriff TEXT(50),
  Datum DATETIME,
  Sendeadresse TEXT(255),
  Zieladresse TEXT(255),
  Betreff TEXT(255),
  [Text] MEMO,
  Anlage MEMO
);

CREATE TABLE Lieferanten (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  LNr INT,
  Oberbegriff TEXT(50),
  Name1 TEXT(50),
  Name2 TEXT(50),
  Anrede TEXT(50),
  Strasse TEXT(50),
  LKZ TEXT(50),
  PLZ TEXT(50),
  Ort TEXT(50),
  PLZPostfach TEXT(50),
  Postfach TEXT(50),
  Tel1 TEXT(50),
  Tel2 TEXT(50),
  Funk TEXT(50),
  Fax TEXT(50),
  Mail TEXT(50),
  Web TEXT(50),
  UstId TEXT(50),
  Bruttoerfassung YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  StandardZBNr SMALLINT DEFAULT 0,
  SteuersatzNr SMALLINT DEFAULT 0,
  Rabatt DOUBLE,
  eigenKnr INT,
  Web1Name TEXT(255),
  Web1Domain TEXT(255),
  web1User TEXT(255),
  Web1PW TEXT(255),
  Web2Name TEXT(255),
  Web2Domain TEXT(255),
  web2User TEXT(255),
  Web2PW TEXT(255),
  Web3Name TEXT(255),
  Web3Domain TEXT(255),
  web3User TEXT(255),
  Web3PW TEXT(255)
);

-- Seed rows: what a first start needs.
INSERT INTO Firma (ID, Mandant, Oberbegriff, Bezeichnung1, Bruttoerfassung, StandardZBNr,
  [nächsteRNr], [nächsteAngNr], [nächsteAufNr], [nächsteLSNr], [nächsteGSNr], SteuersatzNr,
  [HistorieFühren], [Währung], Bildpfad, [nächsteArtNummer], [nächsteARRNr], Formularpfad,
  Auswertungpfad, VorgangsArchivpfad, Backuppfad, letztesBackup, BackupErinnerung, AnzahlBackups,
  DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLiefNr, Strasse, PLZ, Ort)
VALUES (1, 1, 'Firma', 'Firma', 0, 1,
  1, 1, 1, 1, 1, 1,
  1, 'EUR', '@DIR@\Bilder', '1000', 1, '@DIR@\Formulare',
  '@DIR@\Auswertungen', '@DIR@\Archiv', '@DIR@\Backup', '2000-01-01 00:00:00', 7, 5,
  '@DIR@\Dokumente', 10000, 70000, 69999, 99999, '', '', '');

-- User admin, password admin (character i stored as the typed character plus i).
INSERT INTO Benutzer (ID, Kuerzel, Vorname, [Name], Admin, Passwort, Nr)
VALUES (1, 'admin', 'Admin', 'Admin', 1, 'bfpms', 1);

INSERT INTO SteuerSaetze (ID, Nr, [Text], StSatz) VALUES (1, 1, '19 %', 19);

INSERT INTO Zahlungsbedingungen (ID, [Text], TgNetto, TgSkto1, TgSkto2, FesterTag, ProzSkto1, ProzSkto2, Nr)
VALUES (1, 'zahlbar sofort ohne Abzug', 0, 0, 0, 0, 0, 0, 1);

INSERT INTO MEinheiten (ID, [Text], Nr) VALUES (1, 'Stück', 1);

-- OP books a payment with the chosen payment type and bank (both lists from Firmenstamm): one of each.
INSERT INTO Zahlarten (ID, Zahlart) VALUES (1, 'Bar');
INSERT INTO Banken (ID, Nummer, Oberbegriff) VALUES (1, 1, 'Kasse');
