-- Makes donor.mdb, the data that ADOlookupadd reads and adds donations to:
--   sqlite3 donor.mdb < donor.sql
CREATE TABLE Donor2000 (DIdno TEXT PRIMARY KEY, DName TEXT);
INSERT INTO Donor2000 VALUES ('11111', 'Stephen Daniels');
INSERT INTO Donor2000 VALUES ('12121', 'Jennifer Ames');
INSERT INTO Donor2000 VALUES ('22222', 'Carl Hersey');
INSERT INTO Donor2000 VALUES ('23456', 'Susan Ash');
INSERT INTO Donor2000 VALUES ('33333', 'Nancy Taylor');

-- The order matters: btnIdnoDrive_Click takes the list's index as the position in FillArray's array.
CREATE TABLE Drive2000 (DDriveNo INTEGER, DDriveName TEXT);
INSERT INTO Drive2000 VALUES (1, 'Children''s Drive');
INSERT INTO Drive2000 VALUES (2, 'Lunch Drive');
INSERT INTO Drive2000 VALUES (3, 'Shelter Drive');

CREATE TABLE Donation2000 (DIdno TEXT, DDriveNo INTEGER, DDateCont DATETIME, DAmtCont DOUBLE);
INSERT INTO Donation2000 VALUES ('11111', 1, '2000-01-10 00:00:00', 25);
INSERT INTO Donation2000 VALUES ('22222', 3, '2000-02-15 00:00:00', 100);
