-- Schema of the DorbeDex database (caragavotersdb): every table the program reads or writes. Load it with db/setup.sh.
--
-- Column names, order, types and lengths follow the program's queries and the typed DataTables
-- in src/caragavotersdbDataSet*.vb (String -> VARCHAR(MaxLength), Integer -> INT). Screens read
-- several tables by column position (SELECT * then Cells(n)), so the column order matters.
-- MariaDB runs in strict mode, so every non-key column accepts NULL and has a default. Text
-- columns default to '' and the Integer `number` columns to 0, where the typed DataTables declare
-- the column AllowDBNull = False: a NULL there makes a typed Fill throw ConstraintException, and
-- the code copies such values straight into strings and NOT IN subqueries. Columns the typed
-- DataTables declare nullable default to NULL.

-- Login users. elpass holds the password as encoded by connsel.Encryptel. lastlogin is text:
-- the login screen stores the time of the last login there.
CREATE TABLE IF NOT EXISTS `elusersdb` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `eluser` VARCHAR(255) DEFAULT '',
  `elpass` VARCHAR(255) DEFAULT '',
  `elrole` VARCHAR(255) DEFAULT '',
  `lastlogin` VARCHAR(255) DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- One row per purok of a barangay. Read by position: 0 id, 1 purok, 2 barangay.
CREATE TABLE IF NOT EXISTS `purok` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `purok` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- The voters' master list. `address` holds the voter's purok.
CREATE TABLE IF NOT EXISTS `full_data` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `number` INT DEFAULT 0,
  `name` VARCHAR(255) DEFAULT '',
  `address` VARCHAR(255) DEFAULT '',
  `birthday` VARCHAR(255) DEFAULT '',
  `Gender` VARCHAR(255) DEFAULT '',
  `precinct_number` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  `municipality` VARCHAR(255) DEFAULT '',
  `province` VARCHAR(255) DEFAULT '',
  `legend` VARCHAR(255) DEFAULT '',
  `d_` VARCHAR(50) DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- Recruited members. `pco` holds the name of the member's LANSANIA (lansania.names).
-- Read by position: 2 name, 3 address, 5 Gender, 6 precinct_number, 7 barangay, 10 statusv, 11 pco.
CREATE TABLE IF NOT EXISTS `full_data_entry` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `number` INT DEFAULT 0,
  `name` VARCHAR(255) DEFAULT '',
  `address` VARCHAR(255) DEFAULT '',
  `birthday` VARCHAR(255) DEFAULT '',
  `Gender` VARCHAR(255) DEFAULT '',
  `precinct_number` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  `municipality` VARCHAR(255) DEFAULT '',
  `province` VARCHAR(255) DEFAULT '',
  `statusv` VARCHAR(255) DEFAULT '',
  `pco` VARCHAR(50) DEFAULT '',
  `cardno` VARCHAR(50) DEFAULT NULL,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- LANSANIA (household) leaders. `pcc` holds the name of the leader's PCC (pco.names).
-- Read by position: 0 id, 1 names, 2 purok, 3 barangay, 4 pcc, 5 boo, 6 contact, 7 status, 8 precint.
CREATE TABLE IF NOT EXISTS `lansania` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `names` VARCHAR(255) DEFAULT '',
  `purok` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  `pcc` VARCHAR(255) DEFAULT '',
  `boo` VARCHAR(255) DEFAULT '',
  `contact` VARCHAR(255) DEFAULT '',
  `status` VARCHAR(255) DEFAULT '',
  `precint` VARCHAR(50) DEFAULT '',
  `cardno` VARCHAR(50) DEFAULT NULL,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- PCC leaders. `bcc` holds the name of the leader's BCC (bcc.names).
-- Read by position: 0 id, 1 names, 2 purok, 3 barangay, 4 bcc, 5 boo, 6 contact, 7 status, 8 precint.
CREATE TABLE IF NOT EXISTS `pco` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `names` VARCHAR(255) DEFAULT '',
  `purok` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  `bcc` VARCHAR(255) DEFAULT '',
  `boo` VARCHAR(255) DEFAULT '',
  `contact` VARCHAR(255) DEFAULT '',
  `status` VARCHAR(255) DEFAULT '',
  `precint` VARCHAR(50) DEFAULT '',
  `cardno` VARCHAR(50) DEFAULT '',
  `number` INT DEFAULT 0,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- BCC leaders.
CREATE TABLE IF NOT EXISTS `bcc` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `names` VARCHAR(255) DEFAULT '',
  `purok` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  `boo` VARCHAR(255) DEFAULT '',
  `contact` VARCHAR(255) DEFAULT '',
  `status` VARCHAR(255) DEFAULT '',
  `precint` VARCHAR(50) DEFAULT '',
  `cardno` VARCHAR(50) DEFAULT '',
  `number` INT DEFAULT 0,
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- The BCCs listed under a PCC. pccidno holds a pco.id, written from a text box's text (blank
-- when no PCC row is selected), so it is text. Read by position: 0 idno, 1 pccidno, 2 bccidno,
-- 3 bccname, 4 bccbrgy, 5 bccpurok.
CREATE TABLE IF NOT EXISTS `bccofpcc` (
  `idno` INT NOT NULL AUTO_INCREMENT,
  `pccidno` VARCHAR(50) DEFAULT NULL,
  `bccidno` INT DEFAULT NULL,
  `bccname` VARCHAR(100) DEFAULT '',
  `bccbrgy` VARCHAR(100) DEFAULT '',
  `bccpurok` VARCHAR(100) DEFAULT '',
  `status` VARCHAR(255) DEFAULT '',
  PRIMARY KEY (`idno`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- ID cards. Each row belongs to one holder: hhlidno = lansania.id, memidno = full_data_entry.id,
-- pccidno = pco.id or bccidno = bcc.id. printed is '' (not yet printed) or 'Y'.
CREATE TABLE IF NOT EXISTS `idcardrecor` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `cardno` VARCHAR(255) DEFAULT '',
  `hhlidno` INT DEFAULT NULL,
  `memidno` INT DEFAULT NULL,
  `pccidno` INT DEFAULT NULL,
  `bccidno` INT DEFAULT NULL,
  `printed` VARCHAR(50) DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- Working copy of the master list used when correcting names (UpdateLetterInNames, updatemasterlist).
CREATE TABLE IF NOT EXISTS `full_data_nametes1` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `number` INT DEFAULT 0,
  `name` VARCHAR(255) DEFAULT '',
  `address` VARCHAR(255) DEFAULT '',
  `birthday` VARCHAR(255) DEFAULT '',
  `Gender` VARCHAR(255) DEFAULT '',
  `precinct_number` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- Master list imported from a text file (updatemasterlist); every value arrives as text.
CREATE TABLE IF NOT EXISTS `masterlist2` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `vno` VARCHAR(255) DEFAULT '',
  `vlegend` VARCHAR(255) DEFAULT '',
  `vname` VARCHAR(255) DEFAULT '',
  `vaddress` VARCHAR(255) DEFAULT '',
  `vbarangay` VARCHAR(255) DEFAULT '',
  `vprecintno` VARCHAR(255) DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- Second master list, compared against full_data_nametes1 in UpdateLetterInNames.
CREATE TABLE IF NOT EXISTS `masterlist2_test1` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `number` INT DEFAULT 0,
  `name` VARCHAR(255) DEFAULT '',
  `address` VARCHAR(255) DEFAULT '',
  `birthday` VARCHAR(255) DEFAULT '',
  `Gender` VARCHAR(255) DEFAULT '',
  `precinct_number` VARCHAR(255) DEFAULT '',
  `barangay` VARCHAR(255) DEFAULT '',
  PRIMARY KEY (`id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;
