-- The tables of bratavo.ddb, with the columns, order, types and keys that the typed DataSets give.
CREATE TABLE Asset (Pro_name TEXT, AssetSrNo TEXT PRIMARY KEY NOT NULL, LabName TEXT, AssetName TEXT);
CREATE TABLE product (Pname TEXT, Pdis TEXT);
CREATE TABLE LabDetails (LabCode TEXT PRIMARY KEY NOT NULL, LabName TEXT, LabDis TEXT);
CREATE TABLE SoftwareDetails (SoftwareName TEXT, SoftwareType TEXT, NoDisk INTEGER, NoCopies INTEGER);
CREATE TABLE ComputerDet (PCID TEXT PRIMARY KEY NOT NULL, ComputerName TEXT, LabName TEXT, Ram TEXT, HDD TEXT, Processor TEXT,
  CDROM BIT, DVDROM BIT, FloppyDrive BIT, Type TEXT, VendorName TEXT);
CREATE TABLE Stock (Product TEXT PRIMARY KEY NOT NULL, Quantity INTEGER);
CREATE TABLE NotWorking (Product TEXT PRIMARY KEY NOT NULL, Quantity INTEGER);
CREATE TABLE VendorDet (Ven_name TEXT, Ven_no TEXT, Ven_addr TEXT);
CREATE TABLE Softwaretype (Stype TEXT, Sdis TEXT);
-- The program has no window to add users: this first one logs in as admin / admin.
CREATE TABLE Login (UserName TEXT PRIMARY KEY NOT NULL, Password TEXT);
INSERT INTO Login VALUES ('admin', 'admin');
