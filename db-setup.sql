-- The database and the user of the program's connection string (src/App.config).
-- Run once as the server's root: mysql < db-setup.sql
CREATE DATABASE IF NOT EXISTS intrasell CHARACTER SET utf8 COLLATE utf8_general_ci;
CREATE USER IF NOT EXISTS 'intrasell'@'localhost' IDENTIFIED BY 'intrasell';
GRANT ALL ON intrasell.* TO 'intrasell'@'localhost';
