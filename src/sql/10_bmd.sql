-- BMD accounting export (FormBMD): its settings row and the counter-accounts by customer group and by country.

CREATE TABLE IF NOT EXISTS `impexbmd_vars` (
	`ID` INT NOT NULL,
	`Stammdatenfile` VARCHAR(255) NULL,
	`Buchungenfile` VARCHAR(255) NULL,
	`BuchDatumVon` VARCHAR(20) NULL,
	`BuchDatumBis` VARCHAR(20) NULL,
	`Mandant` INT NULL,
	PRIMARY KEY (`ID`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `impexbmd_kundengruppenkonten` (
	`ID` INT NOT NULL AUTO_INCREMENT,
	`Kundengruppe` VARCHAR(50) NULL,
	`Konto` VARCHAR(20) NULL,
	`Steuercode` INT NULL,
	PRIMARY KEY (`ID`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;

CREATE TABLE IF NOT EXISTS `impexbmd_landkonten` (
	`Konto` VARCHAR(20) NULL,
	`Bezeichnung` VARCHAR(100) NULL,
	`LandIso2` CHAR(2) NOT NULL,
	`Steuercode` INT NULL,
	`UstSatz` DECIMAL(5,2) NULL,
	`Filiale` VARCHAR(20) NULL,
	`LandName` VARCHAR(100) NULL,
	PRIMARY KEY (`LandIso2`)
) DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci;
