-- Database tpvman: the tables and columns that the SQL of ClassDatos (TableAdapters and Service)
-- uses, and the rows the program needs to start. Safe to load again on an existing database:
-- tables are created only when missing and the seed rows are inserted only when their key is free;
-- a database made by an earlier version of this file gets the changes at the end.
-- Load with: mysql -uroot < tpvman.sql (the server runs with lower_case_table_names=1).

CREATE DATABASE IF NOT EXISTS tpvman CHARACTER SET utf8mb4;
USE tpvman;

-- Tickets, tills and change

CREATE TABLE IF NOT EXISTS cajas (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CajNum INT NULL,
  CajDat DATE NULL,
  CajCer INT NULL DEFAULT 0,
  CajRea DECIMAL(12,4) NULL,
  CajDes DECIMAL(12,4) NULL
);

CREATE TABLE IF NOT EXISTS cambio (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CamImp DOUBLE NULL,
  CamSal DOUBLE NULL,
  CamCaj INT NULL
);

CREATE TABLE IF NOT EXISTS tickets (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  TckNum INT NULL,
  TckCaj INT NULL,
  TckPag VARCHAR(30) NULL,
  TckFac INT NULL DEFAULT 0,
  Fecha DATETIME NULL,
  cliente INT NULL DEFAULT 0,
  NumCon INT NULL,
  Anyo VARCHAR(5) NULL,
  Iva INT NULL DEFAULT 0,
  SwtEst INT NULL DEFAULT 0,
  Fecha2 DATE NULL,
  mesa VARCHAR(50) NULL DEFAULT '0',
  comensales VARCHAR(50) NULL
);

CREATE TABLE IF NOT EXISTS productosticket (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PtkNum INT NULL,
  PtkCaj INT NULL,
  PtkPro VARCHAR(50) NULL,
  PtkCan INT NULL,
  PtkPre DECIMAL(12,4) NULL,
  PtkDto DECIMAL(12,4) NULL DEFAULT 0,
  PtkDes VARCHAR(100) NULL,
  PtkIva DECIMAL(12,4) NULL
);

CREATE TABLE IF NOT EXISTS ticketsabiertos (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Ncaja INT NULL,
  Nticket INT NULL
);

CREATE TABLE IF NOT EXISTS ticketpred (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NULL
);

-- Places a ticket can be assigned to (bar, dining room, rooms)

CREATE TABLE IF NOT EXISTS barra (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CodMes VARCHAR(50) NULL,
  DesMes VARCHAR(50) NULL,
  ImgMes VARCHAR(250) NULL,
  TckMes INT NULL DEFAULT 0,
  hoja INT NULL
);

CREATE TABLE IF NOT EXISTS salon (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CodMes VARCHAR(50) NULL,
  DesMes VARCHAR(50) NULL,
  ImgMes VARCHAR(250) NULL,
  TckMes INT NULL DEFAULT 0,
  hoja INT NULL
);

CREATE TABLE IF NOT EXISTS habitaciones (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CodMes VARCHAR(50) NULL,
  DesMes VARCHAR(50) NULL,
  ImgMes VARCHAR(250) NULL,
  TckMes INT NULL DEFAULT 0,
  hoja INT NULL
);

-- Products

CREATE TABLE IF NOT EXISTS familias (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CodFam VARCHAR(50) NULL,
  DesFam VARCHAR(50) NULL,
  ImgFam VARCHAR(250) NULL,
  hoja INT NULL,
  plato VARCHAR(50) NULL,
  botella INT NULL
);

CREATE TABLE IF NOT EXISTS productos (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CodPro INT NULL,
  DesPro VARCHAR(100) NULL,
  PreCom DECIMAL(12,4) NULL DEFAULT 0,
  PrePro DECIMAL(12,4) NULL,
  BenPro DECIMAL(12,4) NULL,
  StoPro DECIMAL(12,4) NULL,
  FamPro VARCHAR(50) NULL,
  DtoPro INT NULL,
  IvaPro INT NULL,
  ImgPro VARCHAR(250) NULL,
  BarPro VARCHAR(50) NULL,
  OrdPro INT NULL,
  PreMed DECIMAL(12,4) NULL,
  PreRac DECIMAL(12,4) NULL,
  deftck INT NULL,
  ProNum VARCHAR(50) NULL,
  RefPro VARCHAR(50) NULL
);

CREATE TABLE IF NOT EXISTS referencias (
  CodRef VARCHAR(2) NOT NULL PRIMARY KEY,
  DesRef VARCHAR(15) NULL
);

-- What purchase and invoice lines join on PFaCod = CodMat: each product, one unit a line.
DROP TABLE IF EXISTS stockconsumible;
CREATE OR REPLACE VIEW stockconsumible AS SELECT CodPro AS CodMat, FamPro AS FamMat, 1 AS FacUnd FROM productos;

-- Customers, suppliers, company and settings

CREATE TABLE IF NOT EXISTS cliente (
  CliNum INT NOT NULL PRIMARY KEY,
  CliNom VARCHAR(255) NULL,
  CliNif VARCHAR(50) NULL,
  CliDir VARCHAR(255) NULL,
  CliLoc VARCHAR(255) NULL,
  CliCpo VARCHAR(50) NULL,
  CliPro VARCHAR(255) NULL,
  CliTel VARCHAR(50) NULL,
  CliFax VARCHAR(255) NULL,
  CliEma VARCHAR(100) NULL,
  CliTar VARCHAR(50) NULL
);

CREATE TABLE IF NOT EXISTS obsclliente (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  cliente INT NULL,
  observaciones TEXT NULL,
  fecha DATE NULL,
  importe DOUBLE NULL
);

CREATE TABLE IF NOT EXISTS proveedores (
  ProNum INT NOT NULL PRIMARY KEY,
  ProNom VARCHAR(255) NULL,
  ProNif VARCHAR(50) NULL,
  ProDir VARCHAR(255) NULL,
  ProLoc VARCHAR(255) NULL,
  ProCpo VARCHAR(50) NULL,
  ProPro VARCHAR(255) NULL,
  ProTel VARCHAR(50) NULL,
  ProFax VARCHAR(255) NULL,
  ProEma VARCHAR(100) NULL
);

CREATE TABLE IF NOT EXISTS empresa (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(50) NULL,
  Direccion VARCHAR(50) NULL,
  Localidad VARCHAR(50) NULL,
  `Cod Postal` VARCHAR(50) NULL,
  Provincia VARCHAR(50) NULL,
  CIF VARCHAR(50) NULL,
  Telefono VARCHAR(50) NULL,
  Fax VARCHAR(50) NULL,
  Logo VARCHAR(255) NULL,
  Imagen LONGBLOB NULL
);

CREATE TABLE IF NOT EXISTS configuracion (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Puerto VARCHAR(10) NULL,
  Imprimir VARCHAR(20) NULL,
  Pago VARCHAR(50) NULL,
  Empresa VARCHAR(50) NULL,
  Impresora VARCHAR(50) NULL,
  IVA VARCHAR(5) NULL,
  Terraza VARCHAR(100) NULL,
  portcajon VARCHAR(10) NULL,
  stockminimo INT NULL,
  opencajon VARCHAR(2) NULL,
  cadcajon VARCHAR(100) NULL
);

CREATE TABLE IF NOT EXISTS iva (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  NomIva VARCHAR(50) NULL,
  Valor DECIMAL(5,2) NULL
);

-- Invoices and quotes

CREATE TABLE IF NOT EXISTS estadosfactura (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CodEst VARCHAR(10) NULL,
  DesEst VARCHAR(50) NULL
);

CREATE TABLE IF NOT EXISTS seriesfactura (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CodSer VARCHAR(10) NULL,
  DesSer VARCHAR(50) NULL
);

CREATE TABLE IF NOT EXISTS facturas (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  FacSer VARCHAR(10) NULL,
  FacAno VARCHAR(5) NULL,
  FacNum INT NULL,
  FacCli INT NULL,
  FacDat DATE NULL,
  FacIva INT NULL,
  FacRet DECIMAL(12,4) NULL DEFAULT 0,
  FacEst VARCHAR(50) NULL,
  FacObs TEXT NULL
);

CREATE TABLE IF NOT EXISTS productosfactura (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PFaSer VARCHAR(10) NULL,
  PFaAno VARCHAR(5) NULL,
  PFaNum INT NULL,
  PFaRef VARCHAR(10) NULL,
  PFaCod VARCHAR(50) NULL,
  PFaUnd DECIMAL(12,4) NULL,
  PFaCos DECIMAL(12,4) NULL,
  PFaBen DECIMAL(12,4) NULL,
  PFaDto DECIMAL(12,4) NULL DEFAULT 0,
  PFaVen DECIMAL(12,4) NULL,
  PFaIva DECIMAL(12,4) NULL,
  PFaCon TEXT NULL
);

CREATE TABLE IF NOT EXISTS facturaslav (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  FacSer VARCHAR(10) NULL,
  FacAno VARCHAR(5) NULL,
  FacNum INT NULL,
  FacCli INT NULL,
  FacDat DATE NULL,
  FacIva INT NULL,
  FacRet DOUBLE NULL DEFAULT 0,
  FacEst VARCHAR(50) NULL,
  FacObs TEXT NULL,
  FacTar DOUBLE NULL,
  FacEmp INT NULL
);

CREATE TABLE IF NOT EXISTS productosfacturalav (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PFaSer VARCHAR(10) NULL,
  PFaAno VARCHAR(5) NULL,
  PFaNum INT NULL,
  PFaRef VARCHAR(10) NULL,
  PFaCod VARCHAR(50) NULL,
  PFaUnd DOUBLE NULL,
  PFaCos DOUBLE NULL,
  PFaBen DOUBLE NULL,
  PFaDto DOUBLE NULL DEFAULT 0,
  PFaVen DOUBLE NULL,
  PFaCon TEXT NULL,
  PFaALB INT NULL,
  PFaASE VARCHAR(10) NULL,
  PFaAAN VARCHAR(5) NULL
);

CREATE TABLE IF NOT EXISTS facturasprov (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  FacSer VARCHAR(10) NULL,
  FacAno VARCHAR(5) NULL,
  FacNum VARCHAR(10) NULL,
  FacPrv VARCHAR(10) NULL,
  FacDat DATE NULL,
  FacIva DECIMAL(12,4) NULL,
  FacRet DECIMAL(12,4) NULL DEFAULT 0,
  FacBas DECIMAL(12,4) NULL,
  FacEst VARCHAR(50) NULL,
  FacObs TEXT NULL
);

CREATE TABLE IF NOT EXISTS productosfacturaprov (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PFaSer VARCHAR(10) NULL,
  PFaAno VARCHAR(5) NULL,
  PFaNum VARCHAR(10) NULL,
  PFaRef VARCHAR(10) NULL,
  PFaCod VARCHAR(50) NULL,
  PFaUnd DECIMAL(12,4) NULL,
  PFaCos DECIMAL(12,4) NULL,
  PFaBen DECIMAL(12,4) NULL,
  PFaDto DECIMAL(12,4) NULL DEFAULT 0,
  PFaVen DECIMAL(12,4) NULL,
  PFaCon TEXT NULL,
  PFaAlb INT NULL
);

CREATE TABLE IF NOT EXISTS presupuestos (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  NumPre INT NULL,
  DatPre DATE NULL,
  ComPre VARCHAR(500) NULL,
  CliPre INT NULL,
  EstPre VARCHAR(1) NULL,
  IvaPre INT NULL,
  KEY NumPre (NumPre)
);

CREATE TABLE IF NOT EXISTS detallepresupuesto (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PPrNum INT NULL,
  PPrRef VARCHAR(2) NULL,
  PPrCod VARCHAR(30) NULL,
  PPrUnd DOUBLE NULL,
  PPrCos DOUBLE NULL,
  PPrBen DOUBLE NULL,
  PPrVen DOUBLE NULL,
  PPrDto DOUBLE NULL DEFAULT 0,
  PPrCon TEXT NULL,
  CONSTRAINT det_pre_fk FOREIGN KEY (PPrNum) REFERENCES presupuestos (NumPre) ON DELETE CASCADE ON UPDATE CASCADE
);

-- Rows the program needs to start

INSERT IGNORE INTO empresa (Id, Nombre, Direccion, Localidad, `Cod Postal`, Provincia, CIF, Telefono, Fax, Logo)
VALUES (1, 'TIENDA', 'CALLE MAYOR 1', 'MADRID', '28001', 'MADRID', 'B00000000', '910000000', '', '');

-- Impresora is the name of the printer queue that tickets and reports go to.
INSERT IGNORE INTO configuracion (Id, Puerto, Imprimir, Pago, Empresa, Impresora, IVA, Terraza, portcajon, stockminimo, opencajon, cadcajon)
VALUES (1, 'USB', 'IMPRIMIR', 'EFECTIVO', 'TIENDA', 'TPV', '21', '0', 'COM1', 5, '1', '27,112,48,55,121,');

-- Tax rates: IVA rows feed the IVA lists, RE rows (recargo de equivalencia) the RE list.
INSERT IGNORE INTO iva (Id, NomIva, Valor) VALUES
  (1, 'IVA 21', 21), (2, 'IVA 10', 10), (3, 'IVA 4', 4),
  (4, 'RE 5.2', 5.2), (5, 'RE 1.4', 1.4), (6, 'RE 0.5', 0.5);

INSERT IGNORE INTO estadosfactura (Id, CodEst, DesEst) VALUES
  (1, 'PC', 'PENDIENTE DE COBRO'), (2, 'CO', 'COBRADA');

-- Series F takes invoices with tax, series B those without.
INSERT IGNORE INTO seriesfactura (Id, CodSer, DesSer) VALUES
  (1, 'F', 'FACTURAS CON IVA'), (2, 'B', 'FACTURAS SIN IVA');

-- Tables of the salon (M1 to M30) and seats of the bar (B1 to B30), all free: TckMes holds the
-- ticket suspended at each one, 0 when free. Ver Salón and Ver Barra show 30 of each.
INSERT IGNORE INTO salon (Id, CodMes, DesMes, TckMes) VALUES
  (1, 'M1', 'MESA 1', 0), (2, 'M2', 'MESA 2', 0), (3, 'M3', 'MESA 3', 0), (4, 'M4', 'MESA 4', 0), (5, 'M5', 'MESA 5', 0),
  (6, 'M6', 'MESA 6', 0), (7, 'M7', 'MESA 7', 0), (8, 'M8', 'MESA 8', 0), (9, 'M9', 'MESA 9', 0), (10, 'M10', 'MESA 10', 0),
  (11, 'M11', 'MESA 11', 0), (12, 'M12', 'MESA 12', 0), (13, 'M13', 'MESA 13', 0), (14, 'M14', 'MESA 14', 0), (15, 'M15', 'MESA 15', 0),
  (16, 'M16', 'MESA 16', 0), (17, 'M17', 'MESA 17', 0), (18, 'M18', 'MESA 18', 0), (19, 'M19', 'MESA 19', 0), (20, 'M20', 'MESA 20', 0),
  (21, 'M21', 'MESA 21', 0), (22, 'M22', 'MESA 22', 0), (23, 'M23', 'MESA 23', 0), (24, 'M24', 'MESA 24', 0), (25, 'M25', 'MESA 25', 0),
  (26, 'M26', 'MESA 26', 0), (27, 'M27', 'MESA 27', 0), (28, 'M28', 'MESA 28', 0), (29, 'M29', 'MESA 29', 0), (30, 'M30', 'MESA 30', 0);

INSERT IGNORE INTO habitaciones (Id, CodMes, DesMes, TckMes) VALUES
  (1, 'B1', 'BARRA 1', 0), (2, 'B2', 'BARRA 2', 0), (3, 'B3', 'BARRA 3', 0), (4, 'B4', 'BARRA 4', 0), (5, 'B5', 'BARRA 5', 0),
  (6, 'B6', 'BARRA 6', 0), (7, 'B7', 'BARRA 7', 0), (8, 'B8', 'BARRA 8', 0), (9, 'B9', 'BARRA 9', 0), (10, 'B10', 'BARRA 10', 0),
  (11, 'B11', 'BARRA 11', 0), (12, 'B12', 'BARRA 12', 0), (13, 'B13', 'BARRA 13', 0), (14, 'B14', 'BARRA 14', 0), (15, 'B15', 'BARRA 15', 0),
  (16, 'B16', 'BARRA 16', 0), (17, 'B17', 'BARRA 17', 0), (18, 'B18', 'BARRA 18', 0), (19, 'B19', 'BARRA 19', 0), (20, 'B20', 'BARRA 20', 0),
  (21, 'B21', 'BARRA 21', 0), (22, 'B22', 'BARRA 22', 0), (23, 'B23', 'BARRA 23', 0), (24, 'B24', 'BARRA 24', 0), (25, 'B25', 'BARRA 25', 0),
  (26, 'B26', 'BARRA 26', 0), (27, 'B27', 'BARRA 27', 0), (28, 'B28', 'BARRA 28', 0), (29, 'B29', 'BARRA 29', 0), (30, 'B30', 'BARRA 30', 0);

-- Changes to a database made by an earlier version of this file. Lines of quotes deleted
-- before the foreign key existed belong to no quote; they go before the key is added.
ALTER TABLE productos MODIFY CodPro INT NULL, MODIFY PreCom DECIMAL(12,4) NULL DEFAULT 0;
ALTER TABLE tickets MODIFY mesa VARCHAR(50) NULL DEFAULT '0';
ALTER TABLE presupuestos ADD KEY IF NOT EXISTS NumPre (NumPre);
DELETE FROM detallepresupuesto WHERE NOT EXISTS (SELECT 1 FROM presupuestos WHERE NumPre = PPrNum);
ALTER TABLE detallepresupuesto ADD CONSTRAINT det_pre_fk FOREIGN KEY IF NOT EXISTS (PPrNum)
  REFERENCES presupuestos (NumPre) ON DELETE CASCADE ON UPDATE CASCADE;

-- Some adapters name the database tpvnino; its tables are the tpvman ones.
CREATE DATABASE IF NOT EXISTS tpvnino CHARACTER SET utf8mb4;
CREATE OR REPLACE VIEW tpvnino.productos AS SELECT * FROM tpvman.productos;
CREATE OR REPLACE VIEW tpvnino.configuracion AS SELECT * FROM tpvman.configuracion;
