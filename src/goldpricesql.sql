-- The program's databases: the gold prices that Form1, Form2 and Gold_PriceTableAdapter read,
-- the accounts that Form3 registers, and the program's own database user.
CREATE DATABASE IF NOT EXISTS goldpricesql;
CREATE TABLE IF NOT EXISTS goldpricesql.`Gold Price` (
  `ID` INT NOT NULL PRIMARY KEY,
  `Date` VARCHAR(45),
  `Value` INT,
  `Currency` TEXT,
  `Measure` TEXT,
  `Karat` INT,
  `Total` DECIMAL(10,2),
  `USD` DOUBLE
);

CREATE DATABASE IF NOT EXISTS userid;
CREATE TABLE IF NOT EXISTS userid.Login (
  `User` VARCHAR(45) NOT NULL,
  `Password` VARCHAR(100) NOT NULL,
  `EMail` VARCHAR(100) NOT NULL
);
-- Widens the column on a database made before Form3 stored a salted password hash.
ALTER TABLE userid.Login MODIFY `Password` VARCHAR(100) NOT NULL;

CREATE USER IF NOT EXISTS 'goldprice'@'localhost' IDENTIFIED BY 'goldprice-live';
CREATE USER IF NOT EXISTS 'goldprice'@'127.0.0.1' IDENTIFIED BY 'goldprice-live';
GRANT SELECT, INSERT, UPDATE, DELETE ON goldpricesql.* TO 'goldprice'@'localhost', 'goldprice'@'127.0.0.1';
GRANT SELECT, INSERT, UPDATE, DELETE ON userid.* TO 'goldprice'@'localhost', 'goldprice'@'127.0.0.1';
