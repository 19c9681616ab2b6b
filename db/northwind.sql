-- The northwind tables that the TableAdapters read and write.
CREATE DATABASE IF NOT EXISTS `northwind`;
USE `northwind`;

CREATE TABLE IF NOT EXISTS `categories` (
  `CategoryID` INT NOT NULL AUTO_INCREMENT,
  `CategoryName` VARCHAR(15) NOT NULL,
  `Description` TEXT NULL,
  `Picture` BLOB NULL,
  PRIMARY KEY (`CategoryID`)
);

CREATE TABLE IF NOT EXISTS `products` (
  `ProductID` INT NOT NULL AUTO_INCREMENT,
  `ProductName` VARCHAR(40) NOT NULL,
  `SupplierID` INT NULL,
  `CategoryID` INT NULL,
  `QuantityPerUnit` VARCHAR(20) NULL,
  `UnitPrice` DECIMAL(10,4) NULL,
  `UnitsInStock` INT NULL,
  `UnitsOnOrder` INT NULL,
  `ReorderLevel` INT NULL,
  `Discontinued` TINYINT NULL,
  PRIMARY KEY (`ProductID`)
);
