-- Schema of the database intrasell_daten_2 (MariaDB): the tables the program's code and TableAdapters use.
CREATE DATABASE IF NOT EXISTS intrasell_daten_2 CHARACTER SET utf8mb4;
USE intrasell_daten_2;

CREATE TABLE lieferantenanrufe (
  AnrufNr INT NOT NULL AUTO_INCREMENT,
  AdrNr INT,
  LAenderung DATETIME,
  LKontakt DATETIME,
  NAnruf VARCHAR(50),
  Notizen TEXT,
  MitarbeiterNr INT,
  BeginZeit DATETIME,
  EndeZeit DATETIME,
  Verrechnung TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (AnrufNr)
);

CREATE TABLE lieferantenadressen (
  IDNR INT NOT NULL AUTO_INCREMENT,
  Rolle VARCHAR(50),
  Land INT,
  Branche INT,
  Briefanrede VARCHAR(50),
  Titel VARCHAR(50),
  Anrede VARCHAR(50),
  Name VARCHAR(50),
  Vorname VARCHAR(45),
  Name1 VARCHAR(50),
  Firma VARCHAR(255),
  Adresse VARCHAR(100),
  PLZ VARCHAR(20),
  Ort VARCHAR(50),
  Tel VARCHAR(50),
  Tel2 VARCHAR(50),
  Fax VARCHAR(50),
  Fax2 VARCHAR(50),
  Mobil VARCHAR(50),
  Email VARCHAR(50),
  Web VARCHAR(50),
  AngelegtAn DATETIME,
  MAAusen INT,
  MAInnen INT,
  Abbuchung TINYINT(1),
  Picture VARCHAR(255),
  UID VARCHAR(50),
  SkypeAdresse VARCHAR(45),
  MessengerAdresse VARCHAR(45),
  Geburtstag DATETIME,
  Status VARCHAR(20),
  EUNummer VARCHAR(100),
  EUNummer1 VARCHAR(100),
  EUNummer2 VARCHAR(100),
  BHReferenz VARCHAR(45),
  PRIMARY KEY (IDNR)
);

CREATE TABLE `lieferantenartikel-preise` (
  PreisId INT NOT NULL AUTO_INCREMENT,
  LieferantNr INT,
  ArtikelNr INT,
  ArtikelNrLieferant VARCHAR(50),
  EKPreis DECIMAL(18,4),
  VKPreis DECIMAL(18,4),
  Rabatt VARCHAR(50),
  PreisDatum TIMESTAMP NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Bezeichnung VARCHAR(255),
  Lagerinfo VARCHAR(50),
  Bestellmenge DOUBLE,
  Kategorie VARCHAR(255),
  Prioritaet INT,
  EAN VARCHAR(50),
  PRIMARY KEY (PreisId)
);

CREATE TABLE buchvorgangtyp (
  Typ VARCHAR(2) NOT NULL,
  Bezeichnung VARCHAR(100),
  Druckbezeichnung VARCHAR(100),
  PRIMARY KEY (Typ)
);

CREATE TABLE grartikel (
  ArtNr INT NOT NULL,
  EAN VARCHAR(50) NOT NULL DEFAULT '',
  Barcode VARCHAR(50),
  Bezeichnung VARCHAR(50) NOT NULL DEFAULT '',
  Bezeichnung1 VARCHAR(50),
  Beschreibung LONGTEXT,
  Einheit VARCHAR(50),
  PreisATS DECIMAL(18,4) NOT NULL DEFAULT 0,
  PreisEuro DECIMAL(18,4),
  PreisATS_Brutto DECIMAL(18,4) NOT NULL DEFAULT 0,
  LagerArtikel TINYINT(1) NOT NULL DEFAULT 1,
  EKPreis DECIMAL(18,4),
  LEKPreis DECIMAL(18,4),
  Seriennummer TINYINT(1) NOT NULL DEFAULT 0,
  LieferantNR INT,
  SetArtikel TINYINT(1) NOT NULL DEFAULT 0,
  ArtKatNr INT,
  MWST INT,
  Gewicht VARCHAR(10),
  Picture VARCHAR(255),
  HerstellerNr INT NOT NULL DEFAULT 0,
  ProduktAktiv TINYINT(1) NOT NULL DEFAULT 1,
  ShopURL LONGTEXT,
  HerstellerURL LONGTEXT,
  Modifikationen VARCHAR(255),
  HerstellerRabatt DOUBLE,
  HerstellerRabattText VARCHAR(50),
  AngelegtAn DATETIME,
  BruttoGewicht DOUBLE,
  NettoGewicht DOUBLE,
  TaraGewicht DOUBLE,
  AngelegtAm DATETIME,
  NichtBestellbar TINYINT(1) NOT NULL DEFAULT 0,
  ProduktAktivOnline TINYINT,
  PRIMARY KEY (ArtNr)
);

CREATE TABLE ofanrufe (
  AnrufNr INT NOT NULL AUTO_INCREMENT,
  AdrNr INT,
  LAenderung DATETIME,
  LKontakt DATETIME,
  NAnruf VARCHAR(50),
  Notizen LONGTEXT,
  MitarbeiterNr INT,
  BeginZeit DATETIME,
  EndeZeit DATETIME,
  Verrechnung TINYINT(1) NOT NULL DEFAULT 0,
  Angebot TINYINT(1),
  WeitereInformationen TINYINT(1),
  InformationPer VARCHAR(45),
  Wettbewerb VARCHAR(255),
  Archiviert TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (AnrufNr)
);

CREATE TABLE oftermine (
  AnrufNr INT NOT NULL,
  Datum DATETIME,
  MaAusen INT,
  MaInnen INT,
  TerminText VARCHAR(255),
  AdrNr INT,
  Termin DATETIME,
  WiederVorlage DATETIME,
  PRIMARY KEY (AnrufNr)
);

CREATE TABLE ofadressen (
  IDNR INT NOT NULL,
  Status VARCHAR(10),
  Branche INT,
  Briefanrede VARCHAR(50),
  Titel VARCHAR(50),
  Anrede VARCHAR(50),
  Name VARCHAR(50),
  Vorname VARCHAR(50),
  Name1 VARCHAR(50),
  Firma VARCHAR(255),
  Adresse VARCHAR(100),
  Land INT,
  PLZ VARCHAR(20),
  Ort VARCHAR(50),
  Tel VARCHAR(50),
  Tel2 VARCHAR(50),
  Fax VARCHAR(50),
  Fax2 VARCHAR(50),
  Mobil VARCHAR(50),
  Email VARCHAR(50),
  Web VARCHAR(50),
  Export TINYINT(1),
  AngelegtAn DATETIME,
  MAAusen INT,
  MAInnen INT,
  Abbuchung TINYINT(1),
  hasMenu TINYINT(1),
  Passwort VARCHAR(50),
  nextIDNR INT,
  mandant SMALLINT,
  Geburtstag DATETIME,
  UID VARCHAR(50),
  SkypeAdresse VARCHAR(45),
  MessengerAdresse VARCHAR(45),
  EUNummer VARCHAR(20),
  EUNummer1 VARCHAR(100),
  EUNummer2 VARCHAR(100),
  BHReferenz VARCHAR(45),
  PRIMARY KEY (IDNR)
);

CREATE TABLE `ofadressen-profil` (
  ID INT NOT NULL AUTO_INCREMENT,
  IDNR INT,
  Name VARCHAR(255),
  Wert VARCHAR(2000),
  AngelegtAm TIMESTAMP NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (ID)
);

CREATE TABLE grbanken (
  BankNr INT NOT NULL,
  SWIFT VARCHAR(255),
  BLZ INT,
  Name VARCHAR(255),
  Adresse VARCHAR(255),
  PLZ INT,
  AsP INT,
  Tel VARCHAR(255),
  Fax VARCHAR(255),
  `e-mail` VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (BankNr)
);

CREATE TABLE lagerlagerbuchung (
  Id INT NOT NULL AUTO_INCREMENT,
  Vorgangstyp VARCHAR(2),
  Vorgangsnummer INT,
  Datum DATETIME,
  ArtNr INT,
  Stk DOUBLE,
  EKPreis DOUBLE,
  LieferantNr INT,
  LagerOrt INT,
  Einheiten DOUBLE,
  GewichtBrutto DOUBLE,
  GewichtNetto DOUBLE,
  GewichtTara DOUBLE,
  Seriennr VARCHAR(50),
  PRIMARY KEY (Id)
);

CREATE TABLE `grartikel-itemtrackinghistory` (
  ID INT NOT NULL AUTO_INCREMENT,
  ArtNr INT,
  Barcode VARCHAR(50),
  SerienNrOriginal VARCHAR(50),
  Referenz VARCHAR(50),
  Timestamp DATETIME,
  Vorgangstyp VARCHAR(2),
  Vorgangsnummer INT,
  Status VARCHAR(50),
  Notiz VARCHAR(255),
  PRIMARY KEY (ID)
);

CREATE TABLE `grartikel-lagerort` (
  LagerNr INT NOT NULL AUTO_INCREMENT,
  LagerOrt VARCHAR(255),
  MandantNr TINYINT UNSIGNED,
  PRIMARY KEY (LagerNr)
);

CREATE TABLE `grartikel-lagerbewegung` (
  Id INT NOT NULL AUTO_INCREMENT,
  Datum DATETIME,
  ArtNr INT,
  Eingang INT,
  Ausgang INT,
  PreisEingang DECIMAL(18,4),
  PreisAusgang DECIMAL(18,4),
  Vorgangstyp VARCHAR(2),
  Vorgangsnummer INT,
  LagerKosten DOUBLE,
  Lagerort INT,
  Einheiten DOUBLE,
  GewichtBrutto DOUBLE,
  GewichtNetto DOUBLE,
  GewichtTara DOUBLE,
  PRIMARY KEY (Id)
);

CREATE TABLE `grartikel-lagerbestand` (
  artikelLagerID INT NOT NULL AUTO_INCREMENT,
  ArtNr INT,
  LagerOrt INT,
  LagerBestand INT,
  ReserviertStk INT,
  MaxStk INT,
  AktuellerWert DOUBLE,
  LagerKosten DOUBLE,
  Datum DATETIME,
  Einheiten DOUBLE,
  GewichtBrutto DOUBLE,
  GewichtNetto DOUBLE,
  GewichtTara DOUBLE,
  PRIMARY KEY (artikelLagerID)
);

CREATE TABLE `grartikel-vertriebskosten` (
  TKId INT NOT NULL AUTO_INCREMENT,
  Methode VARCHAR(50),
  Typ VARCHAR(50),
  Destination VARCHAR(50),
  GewichtVon DOUBLE,
  GewichtBis DOUBLE,
  FixeKosten DOUBLE,
  VariableKostenNachGewicht DOUBLE,
  VariableKostenNachUmsatz DOUBLE,
  ArtNr INT,
  PRIMARY KEY (TKId)
);

CREATE TABLE `grartikel-keywords` (
  KeyWordId INT NOT NULL AUTO_INCREMENT,
  ArtKatNr INT,
  Name VARCHAR(50),
  `Order` INT,
  MaxSizeForComboBox INT,
  enabled TINYINT(1) NOT NULL DEFAULT 0,
  PflichtFuerProdukt TINYINT(1) NOT NULL DEFAULT 0,
  Gruppe VARCHAR(50),
  GruppeName VARCHAR(50),
  PRIMARY KEY (KeyWordId)
);

CREATE TABLE `grartikel-vkpreisperselection` (
  Id INT NOT NULL AUTO_INCREMENT,
  Datum DATETIME,
  VKPreis DECIMAL(18,4),
  AufschlagVKPreis DOUBLE,
  AufschlagEKPreis DOUBLE,
  PreislisteName VARCHAR(50),
  ArtKatNr INT,
  ArtNr INT,
  IDNR INT,
  StkAb INT,
  PRIMARY KEY (Id)
);

CREATE TABLE `grartikel-htmlinfo` (
  InfoID INT NOT NULL AUTO_INCREMENT,
  ArtNR INT,
  HTLMInfo TEXT,
  Autor VARCHAR(50),
  DateCreation DATETIME,
  PRIMARY KEY (InfoID)
);

CREATE TABLE `grartikel-keywordstoproducts` (
  Id INT NOT NULL,
  ArtNr INT NOT NULL DEFAULT 0,
  KeyWordId INT NOT NULL DEFAULT 0,
  Value VARCHAR(255),
  PRIMARY KEY (Id),
  UNIQUE KEY (ArtNr, KeyWordId)
);

CREATE TABLE `grartikel-einheiten` (
  Einheit VARCHAR(50) NOT NULL,
  PRIMARY KEY (Einheit)
);

CREATE TABLE `grartikel-kategorien` (
  ArtKatNr INT NOT NULL,
  Name VARCHAR(255),
  ArtKatNrParent INT,
  `Desc` VARCHAR(255),
  Template TEXT,
  Aufschlag DOUBLE,
  GewinnReferenz DOUBLE,
  Stylesheet VARCHAR(50),
  Picture VARCHAR(255),
  TemplateForProduct VARCHAR(50),
  `Order` INT,
  Land VARCHAR(45),
  PRIMARY KEY (ArtKatNr)
);

CREATE TABLE `grartikel-kategorien-verwandte` (
  ID INT NOT NULL AUTO_INCREMENT,
  ArtKatNrParent INT,
  ArtKatNrChild INT,
  PRIMARY KEY (ID)
);

CREATE TABLE `grartikel-verwandteartikel` (
  ID INT NOT NULL AUTO_INCREMENT,
  ArtNr INT,
  UnterArtNr INT,
  Bezeichnung VARCHAR(50),
  PRIMARY KEY (ID)
);

CREATE TABLE `grartikel-staffelpreise` (
  ID INT NOT NULL AUTO_INCREMENT,
  ArtNr INT,
  StkAb INT,
  ProzentRabatt DOUBLE,
  PRIMARY KEY (ID)
);

CREATE TABLE ofdictionary (
  DicId INT NOT NULL AUTO_INCREMENT,
  DEU VARCHAR(255),
  ENG VARCHAR(255),
  BUL VARCHAR(255),
  PRIMARY KEY (DicId)
);

CREATE TABLE ofvars (
  Id INT NOT NULL AUTO_INCREMENT,
  Name VARCHAR(50) NOT NULL DEFAULT '',
  Wert VARCHAR(255),
  PRIMARY KEY (Id),
  UNIQUE KEY (Name)
);

CREATE TABLE grbranchenkeywords (
  Id INT NOT NULL AUTO_INCREMENT,
  BrNr INT,
  Keyword VARCHAR(50),
  DefaultValue VARCHAR(50),
  PRIMARY KEY (Id)
);

CREATE TABLE grbranchen (
  BrNR INT NOT NULL,
  Bezeichnung VARCHAR(50),
  Gruppe VARCHAR(50),
  Integriert TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (BrNR)
);

CREATE TABLE `ofadressen-weitere` (
  ID INT NOT NULL AUTO_INCREMENT,
  Anrede VARCHAR(50),
  Typ VARCHAR(50),
  Branche INT,
  IDNR INT,
  Land INT,
  Name VARCHAR(50),
  Vorname VARCHAR(50),
  Name1 VARCHAR(50),
  Firma VARCHAR(100),
  Adresse VARCHAR(100),
  PLZ VARCHAR(20),
  Ort VARCHAR(50),
  Tel VARCHAR(50),
  Tel2 VARCHAR(50),
  Fax VARCHAR(50),
  Mobil VARCHAR(50),
  Email VARCHAR(50),
  Web VARCHAR(50),
  AngelegtAn DATETIME,
  Passwort VARCHAR(50),
  Geburtstag DATETIME,
  UID VARCHAR(50),
  EUNummer VARCHAR(20),
  EUNummer1 VARCHAR(100),
  EUNummer2 VARCHAR(100),
  Titel VARCHAR(50),
  PRIMARY KEY (ID)
);

CREATE TABLE grtransportmethode (
  Methode VARCHAR(255) NOT NULL,
  PRIMARY KEY (Methode)
);

CREATE TABLE `ofadressen-transportmethoden` (
  IdNr INT NOT NULL,
  Methode VARCHAR(255) NOT NULL,
  Standart TINYINT UNSIGNED NOT NULL DEFAULT 0,
  PRIMARY KEY (IdNr, Methode)
);

CREATE TABLE `ofadressen-kundengruppen` (
  KGR INT NOT NULL AUTO_INCREMENT,
  Gruppe VARCHAR(255),
  KundenNrKreisVon INT,
  KundenNrKreisBis INT,
  VorgangNrKreisVon INT,
  VorgangNrKreisBis INT,
  RechungenMitMWST TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (KGR)
);

CREATE TABLE grzahlungsmethode (
  Methode VARCHAR(255) NOT NULL,
  PRIMARY KEY (Methode)
);

CREATE TABLE `ofadressen-zahlungsbedingungen` (
  IdNr INT NOT NULL,
  Bedingung INT NOT NULL,
  Standart TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (IdNr, Bedingung)
);

CREATE TABLE `ofadressen-settings` (
  Id INT NOT NULL AUTO_INCREMENT,
  IDNR INT,
  Kundengruppe VARCHAR(50),
  Preisliste VARCHAR(50),
  language_code VARCHAR(3),
  FirmenKontoId INT UNSIGNED,
  PRIMARY KEY (Id)
);

CREATE TABLE grzahlungsbedingung (
  Nr INT NOT NULL AUTO_INCREMENT,
  Methode VARCHAR(255),
  PRIMARY KEY (Nr)
);

CREATE TABLE `ofadressen-zahlungsmethoden` (
  IdNr INT NOT NULL,
  Methode VARCHAR(255) NOT NULL,
  Standart TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (IdNr, Methode)
);

CREATE TABLE ofmitarbeiter (
  IDNR INT NOT NULL AUTO_INCREMENT,
  Position VARCHAR(50),
  Anrede VARCHAR(50),
  Name VARCHAR(50),
  Vorname VARCHAR(50),
  Geschlecht VARCHAR(1),
  Adresse VARCHAR(50),
  Land INT,
  PLZ VARCHAR(10),
  Ort VARCHAR(50),
  TelPrivat VARCHAR(50),
  TelFirma VARCHAR(50),
  FaxFirma VARCHAR(50),
  Mobil VARCHAR(50),
  Email VARCHAR(50),
  SVN VARCHAR(50),
  BankNr INT,
  KontoNr VARCHAR(50),
  Username VARCHAR(50),
  Passwort VARCHAR(50),
  PRIMARY KEY (IDNR)
);

CREATE TABLE lieferantenbanken (
  ID INT NOT NULL AUTO_INCREMENT,
  KundenNR INT,
  Bank1 INT,
  Konto1 VARCHAR(11),
  ELBA TINYINT(1) NOT NULL DEFAULT 0,
  `Währung` VARCHAR(50),
  PRIMARY KEY (ID)
);

CREATE TABLE grplz (
  IdNr VARCHAR(20) NOT NULL,
  BLand VARCHAR(50),
  PLZ VARCHAR(20),
  Ort VARCHAR(255),
  TelVWahl VARCHAR(50),
  Land INT,
  PRIMARY KEY (IdNr)
);

CREATE TABLE grland (
  IdNr INT NOT NULL,
  VWahl VARCHAR(5),
  Name VARCHAR(50),
  Currency VARCHAR(50),
  PLZPraefix VARCHAR(2),
  ISO2 VARCHAR(22),
  ISO3 VARCHAR(3),
  language_Code VARCHAR(3),
  PRIMARY KEY (IdNr)
);

CREATE TABLE buchvorgaenge (
  Typ VARCHAR(2) NOT NULL,
  RechNr INT NOT NULL,
  KundNr INT NOT NULL,
  Datum DATETIME NOT NULL,
  Notiz VARCHAR(50),
  Summe DECIMAL(18,4),
  Bezahlt TINYINT(1) NOT NULL DEFAULT 0,
  Ausgedrukt TINYINT(1) NOT NULL DEFAULT 0,
  anElba TINYINT(1) NOT NULL DEFAULT 0,
  ZahlungsBedingung VARCHAR(250),
  PRIMARY KEY (Typ, RechNr, KundNr, Datum)
);

CREATE TABLE buchvorgaengeausdrucke (
  ID INT NOT NULL AUTO_INCREMENT,
  Dateiname VARCHAR(255),
  Engine VARCHAR(10),
  Bereich VARCHAR(50),
  PRIMARY KEY (ID)
);

CREATE TABLE buchvorgaengeeigenschaften (
  ID INT NOT NULL AUTO_INCREMENT,
  VorgangTyp VARCHAR(3),
  Nummer INT,
  Name VARCHAR(50) NOT NULL DEFAULT '',
  Value VARCHAR(255),
  ErstelltAm DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (ID)
);

CREATE TABLE `buchvorgang-artikeldetaillager` (
  Id INT NOT NULL AUTO_INCREMENT,
  Vorgangstyp VARCHAR(2),
  Vorgangsnummer INT,
  Datum DATETIME,
  ArtNr INT,
  Stk DOUBLE,
  EKPreis DOUBLE,
  LieferantNr INT,
  LagerOrt INT,
  Einheiten DOUBLE,
  GewichtBrutto DOUBLE,
  GewichtNetto DOUBLE,
  GewichtTara DOUBLE,
  PRIMARY KEY (Id)
);

CREATE TABLE buchvorgangeigenschaft (
  VorgangTyp VARCHAR(3) NOT NULL,
  Eigenschaft VARCHAR(50) NOT NULL,
  PRIMARY KEY (VorgangTyp, Eigenschaft)
);

CREATE TABLE buchvorgang (
  Nummer INT NOT NULL,
  Typ VARCHAR(2) NOT NULL,
  KundNr INT NOT NULL DEFAULT 0,
  Datum DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Notiz VARCHAR(2000),
  NotizIntern VARCHAR(2000),
  NotizExtern VARCHAR(2000),
  Summe DECIMAL(18,4),
  Bezahlt TINYINT(1) NOT NULL DEFAULT 0,
  Ausgedruckt TINYINT(1) NOT NULL DEFAULT 0,
  Abgeschlossen TINYINT(1) NOT NULL DEFAULT 0,
  Zahlungsbedingung VARCHAR(250),
  TransportMethode VARCHAR(250),
  ZahlungsMethode VARCHAR(250),
  Woher VARCHAR(250),
  Wohin VARCHAR(250),
  Status VARCHAR(50),
  SummeMWST DECIMAL(18,4),
  SummeBrutto DECIMAL(18,4),
  LieferantNr INT,
  MitarbeiterNr INT,
  KundNr2 INT,
  Waehrung VARCHAR(3),
  ErstelltAm DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (Nummer, Typ)
);

CREATE TABLE `buchvorgang-artikel` (
  ID INT NOT NULL AUTO_INCREMENT,
  Nummer INT NOT NULL,
  Typ VARCHAR(2) NOT NULL,
  ArtNr INT NOT NULL DEFAULT 0,
  Stk DECIMAL(18,4) NOT NULL DEFAULT 0,
  EKPreis DECIMAL(18,4),
  Preis_Netto DECIMAL(18,4) NOT NULL DEFAULT 0,
  Preis_Brutto DECIMAL(18,4),
  MWST DECIMAL(18,4),
  ArtikelIdentifikation VARCHAR(50),
  Bezeichnung VARCHAR(255) NOT NULL DEFAULT '',
  LieferantNr INT,
  Status VARCHAR(50),
  Referenz VARCHAR(50),
  Packung VARCHAR(50),
  Herkunft VARCHAR(45),
  Incoterm VARCHAR(45),
  Spezifikation VARCHAR(250),
  Zeitpunkt DATETIME,
  PRIMARY KEY (ID, Nummer, Typ)
);
CREATE TABLE buchvorgaengestatus (
  ID INT NOT NULL AUTO_INCREMENT,
  VorgangTyp VARCHAR(2),
  Status VARCHAR(50),
  PRIMARY KEY (ID)
);

CREATE TABLE tasks (
  Id INT NOT NULL AUTO_INCREMENT,
  Task VARCHAR(255),
  Parameter TEXT,
  EarliestTimeToRun DATETIME,
  PRIMARY KEY (Id)
);

CREATE TABLE ofDokumente (
  Id INT NOT NULL AUTO_INCREMENT,
  TabelleName VARCHAR(255),
  FilterString VARCHAR(255),
  DokumenteName VARCHAR(255),
  PRIMARY KEY (Id)
);

CREATE TABLE mapping_rules (
  Id INT NOT NULL AUTO_INCREMENT,
  table_name VARCHAR(255),
  key_name VARCHAR(255),
  key_value VARCHAR(255),
  ext_table_name VARCHAR(255),
  ext_key_name VARCHAR(255),
  ext_key_value VARCHAR(255),
  PRIMARY KEY (Id)
);

CREATE VIEW qry_Adressfelder AS
SELECT a.IDNR, l.Name AS Land, a.Land AS LandNr, COALESCE(p.PLZ, a.PLZ) AS PLZ, COALESCE(p.Ort, a.Ort) AS Ort,
  a.Adresse, a.Name, a.Name1, a.Firma, a.Email, a.Tel, a.Anrede
FROM ofadressen a LEFT JOIN grplz p ON a.PLZ = p.IdNr LEFT JOIN grland l ON a.Land = l.IdNr;

CREATE VIEW qry_AdressfelderWeitere AS
SELECT w.IDNR, l.Name AS Land, w.Land AS LandNr, COALESCE(p.PLZ, w.PLZ) AS PLZ, COALESCE(p.Ort, w.Ort) AS Ort,
  w.Adresse, w.Name, w.Name1, w.Firma, w.Email, w.Typ, w.Tel, w.Anrede, w.ID
FROM `ofadressen-weitere` w LEFT JOIN grplz p ON w.PLZ = p.IdNr LEFT JOIN grland l ON w.Land = l.IdNr;

CREATE VIEW grLandPlz AS
SELECT p.IdNr, l.Name, p.PLZ, p.Ort, l.IdNr AS grLandIDNR, l.ISO2, l.ISO3, l.language_Code, l.Currency, l.PLZPraefix
FROM grplz p INNER JOIN grland l ON p.Land = l.IdNr;

INSERT INTO buchvorgangtyp (Typ, Bezeichnung, Druckbezeichnung) VALUES
  ('AR', 'Ausgangsrechnung', 'Rechnung'),
  ('AU', 'Auftrag', 'Auftrag');
