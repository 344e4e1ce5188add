-- Payment entry (FormNachnahme) and payment import (FormZahlungseingang): their own tables.

CREATE TABLE IF NOT EXISTS `addin_kreditkarte_NachnameErf_Eingang` (
	`Nr` INT NOT NULL AUTO_INCREMENT,
	`AuszugsGruppe` VARCHAR(50) NULL,
	`Auszugsdatum` DATE NULL,
	`KundNr` INT NULL,
	`AuftragNr` INT NULL,
	`NNBetrag` DECIMAL(12,2) NULL,
	`Exportiert` TINYINT(1) NULL DEFAULT 0,
	`ErfDatum` DATETIME NULL,
	PRIMARY KEY (`Nr`),
	KEY (`AuszugsGruppe`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

-- One row: the form's settings (group, statement date, BMD file name).
CREATE TABLE IF NOT EXISTS `addin_kreditkarte_nachnameerf_vars` (
	`AuszugsGruppe` VARCHAR(50) NULL,
	`AuszugsDatum` DATE NULL,
	`Buchungenfile` VARCHAR(255) NULL
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

-- Imported payments; the unique key lets the imports' INSERT IGNORE skip a payment read twice.
CREATE TABLE IF NOT EXISTS `addin_zahlungseingang` (
	`Nr` INT NOT NULL AUTO_INCREMENT,
	`KontoNr` VARCHAR(50) NULL,
	`Datum` DATE NULL,
	`Kundenname` VARCHAR(100) NULL,
	`KundNr` INT NULL,
	`AuftragNr` INT NULL,
	`Betrag` DECIMAL(12,2) NULL,
	`ZahlungZugeordnet` TINYINT(1) NOT NULL DEFAULT 0,
	`AuszugsGruppe` VARCHAR(50) NULL,
	`ImportiertAm` DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
	PRIMARY KEY (`Nr`),
	UNIQUE KEY (`KontoNr`, `Datum`, `AuftragNr`, `Betrag`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;
