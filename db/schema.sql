-- The program's database on MariaDB: its user, the two tables and their seed rows.
-- Load as root: mariadb < db/schema.sql (it starts the tables anew).
CREATE DATABASE IF NOT EXISTS norlalix;
CREATE USER IF NOT EXISTS 'norlalix'@'localhost' IDENTIFIED BY 'norlalix';
GRANT ALL PRIVILEGES ON norlalix.* TO 'norlalix'@'localhost';
USE norlalix;

DROP TABLE IF EXISTS Test_Data;
CREATE TABLE Test_Data (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Vout1 VARCHAR(50), Vout2 VARCHAR(50), Vout3 VARCHAR(50), Dout VARCHAR(50),
  Ain1 VARCHAR(50), Ain2 VARCHAR(50), Ain3 VARCHAR(50), Ain4 VARCHAR(50), Ain5 VARCHAR(50), Ain6 VARCHAR(50),
  Din VARCHAR(50)
);

DROP TABLE IF EXISTS Calib_Table;
CREATE TABLE Calib_Table (
  ID_1 INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Data VARCHAR(6),
  Ain1 VARCHAR(5), Ain2 VARCHAR(5), Ain3 VARCHAR(5), Ain4 VARCHAR(5), Ain5 VARCHAR(5), Ain6 VARCHAR(5)
);

INSERT INTO Calib_Table VALUES
  (1, 'Offset', '0', '0', '0', '0', '0', '0'),
  (2, 'Gain', '1', '1', '1', '1', '1', '1');

INSERT INTO Test_Data (ID, Vout1, Vout2, Vout3, Dout)
  WITH RECURSIVE n (i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 100)
  SELECT i, '0', '0', '0', '0' FROM n;
