-- Schema upgrade: the business tables this program reads and writes. Runs at every start
-- (ClassDBUpgrade.ProcessAllSQLFilesStatic); each statement leaves an existing table as it is.

CREATE TABLE IF NOT EXISTS `mandant` (
	`IDNR` INT NOT NULL,
	`Firma` VARCHAR(100) NULL,
	PRIMARY KEY (`IDNR`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `ofAdressen` (
	`IDNR` INT NOT NULL AUTO_INCREMENT,
	`Anrede` VARCHAR(50) NULL,
	`Name` VARCHAR(100) NULL,
	`Vorname` VARCHAR(100) NULL,
	`Firma` VARCHAR(100) NULL,
	`Adresse` VARCHAR(200) NULL,
	`Land` INT NULL,
	`PLZ` VARCHAR(20) NULL,
	`Ort` VARCHAR(100) NULL,
	`Tel` VARCHAR(50) NULL,
	`Mobil` VARCHAR(50) NULL,
	`Fax` VARCHAR(50) NULL,
	`Email` VARCHAR(100) NULL,
	`UID` VARCHAR(50) NULL,
	`Status` VARCHAR(50) NULL,
	`Quelle` VARCHAR(50) NULL,
	`ExterneID` VARCHAR(50) NULL,
	PRIMARY KEY (`IDNR`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `ofAdressen-Settings` (
	`IDNR` INT NOT NULL,
	`Kundengruppe` VARCHAR(50) NULL,
	`Preisliste` VARCHAR(50) NULL,
	PRIMARY KEY (`IDNR`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `grLand` (
	`IDNR` INT NOT NULL,
	`Name` VARCHAR(100) NULL,
	`IsoCode2` CHAR(2) NULL,
	PRIMARY KEY (`IDNR`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `buchVorgang` (
	`Typ` VARCHAR(2) NOT NULL,
	`Nummer` INT NOT NULL,
	`KundNr` INT NULL,
	`KundNr2` INT NULL,
	`Datum` DATETIME NULL,
	`SummeNetto` DECIMAL(12,2) NULL,
	`SummeMWST` DECIMAL(12,2) NULL,
	`SummeBrutto` DECIMAL(12,2) NULL,
	`bezahlt` TINYINT(1) NOT NULL DEFAULT 0,
	`abgeschlossen` TINYINT(1) NOT NULL DEFAULT 0,
	`woher` VARCHAR(20) NULL,
	`wohin` VARCHAR(20) NULL,
	`Mandant` INT NULL,
	PRIMARY KEY (`Typ`, `Nummer`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `buchRechnung` (
	`Nummer` INT NOT NULL,
	`KundNr` INT NULL,
	PRIMARY KEY (`Nummer`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `buchAuftrag` (
	`Nummer` INT NOT NULL,
	`KundNr` INT NULL,
	PRIMARY KEY (`Nummer`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `buchAngebot` (
	`Nummer` INT NOT NULL,
	`KundNr` INT NULL,
	PRIMARY KEY (`Nummer`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `buchVorgang-Artikel` (
	`ID` INT NOT NULL AUTO_INCREMENT,
	`VorgangTyp` VARCHAR(2) NULL,
	`Nummer` INT NULL,
	`ArtNr` INT NULL,
	`Bezeichnung` VARCHAR(250) NULL,
	`Spezifikation` VARCHAR(100) NULL,
	`Anzahl` DECIMAL(12,3) NULL,
	`Preis` DECIMAL(12,2) NULL,
	PRIMARY KEY (`ID`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `buchVorgaengeEigenschaften` (
	`ID` INT NOT NULL AUTO_INCREMENT,
	`VorgangTyp` VARCHAR(2) NULL,
	`Nummer` INT NULL,
	`Name` VARCHAR(50) NULL,
	`Value` VARCHAR(255) NULL,
	PRIMARY KEY (`ID`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `buchZahlungen` (
	`ID` INT NOT NULL AUTO_INCREMENT,
	`Typ` VARCHAR(2) NULL,
	`Nummer` INT NULL,
	`Betrag` DECIMAL(12,2) NULL,
	`Datum` DATE NULL,
	`Konto` VARCHAR(50) NULL,
	`Zahlungsmethode` VARCHAR(50) NULL,
	`Info` VARCHAR(255) NULL,
	PRIMARY KEY (`ID`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `grArtikel-Kategorien` (
	`ArtKatNr` INT NOT NULL AUTO_INCREMENT,
	`Name` VARCHAR(100) NOT NULL,
	PRIMARY KEY (`ArtKatNr`),
	UNIQUE KEY (`Name`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

INSERT IGNORE INTO `grArtikel-Kategorien` (`Name`) VALUES ('nicht bekannt'), ('Pizza');

CREATE TABLE IF NOT EXISTS `grArtikel` (
	`ArtNr` INT NOT NULL AUTO_INCREMENT,
	`ArtKatNr` INT NULL,
	`Bezeichnung` VARCHAR(250) NULL,
	`Barcode` VARCHAR(50) NULL,
	`PreisZustellung` DECIMAL(12,2) NULL,
	`PreisBrutto` DECIMAL(12,2) NULL,
	`MWST` DECIMAL(5,2) NULL,
	`Beschreibung` TEXT NULL,
	`Modifikationen` TEXT NULL,
	`Aktiv` TINYINT(1) NOT NULL DEFAULT 1,
	`AktivOnline` TINYINT(1) NOT NULL DEFAULT 0,
	`Quelle` VARCHAR(50) NULL,
	`ExterneNummer` VARCHAR(50) NULL,
	PRIMARY KEY (`ArtNr`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `grArtikel-Lagerbestand` (
	`ID` INT NOT NULL AUTO_INCREMENT,
	`ArtNr` INT NULL,
	`Bestand` DECIMAL(12,3) NULL,
	PRIMARY KEY (`ID`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `grArtikel-Lagerbewegung` (
	`ID` INT NOT NULL AUTO_INCREMENT,
	`ArtNr` INT NULL,
	`Datum` DATETIME NULL,
	`Menge` DECIMAL(12,3) NULL,
	PRIMARY KEY (`ID`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `ofVariablen` (
	`Name` VARCHAR(100) NOT NULL,
	`Wert` TEXT NULL,
	PRIMARY KEY (`Name`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `ofMitarbeiter-Rechte` (
	`MitarbeiterID` INT NOT NULL,
	`Recht` VARCHAR(50) NOT NULL,
	PRIMARY KEY (`MitarbeiterID`, `Recht`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;
