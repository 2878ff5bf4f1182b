-- The database of Store Management (MariaDB). Load it into an empty database:
--   mysql StoreManagment < src/StoreManagment.sql

CREATE TABLE Login_Secure (
  User_Name VARCHAR(50) NOT NULL PRIMARY KEY,
  User_Password VARCHAR(50) COLLATE utf8mb4_bin NOT NULL
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE Category (
  Category_Number INT NOT NULL PRIMARY KEY,
  Category_Name VARCHAR(100) NOT NULL
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE Client (
  Client_Code INT NOT NULL PRIMARY KEY,
  Client_Name VARCHAR(100) NOT NULL,
  Client_Address VARCHAR(200),
  Client_Type VARCHAR(20),
  Client_Telephone VARCHAR(20),
  Client_Fax VARCHAR(20),
  Client_Phone1 VARCHAR(20),
  Client_Phone2 VARCHAR(20)
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE Item (
  Item_Code INT NOT NULL PRIMARY KEY,
  Item_Name VARCHAR(100) NOT NULL,
  Category_Number INT NOT NULL,
  Item_Price DECIMAL(10, 2) NOT NULL DEFAULT 0,
  Item_Quantity INT NOT NULL DEFAULT 0
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE Purchases (
  Invoice_Number INT NOT NULL PRIMARY KEY,
  Invoice_Date DATE NOT NULL,
  Item_Code INT NOT NULL,
  Quantity INT NOT NULL,
  Price DECIMAL(10, 2) NOT NULL DEFAULT 0
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE Sales (
  Invoice_Number INT NOT NULL PRIMARY KEY,
  Invoice_Date DATE NOT NULL,
  Client_Code INT NOT NULL,
  Item_Code INT NOT NULL,
  Quantity INT NOT NULL,
  Price DECIMAL(10, 2) NOT NULL DEFAULT 0
) DEFAULT CHARSET = utf8mb4;

INSERT INTO Login_Secure VALUES ('admin', 'admin');
