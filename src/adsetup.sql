-- Tables that ADSetup reads and writes (MariaDB). brancode is the branch's number.
CREATE TABLE IF NOT EXISTS adsetup (
  brancode INT NOT NULL PRIMARY KEY,
  cashcode VARCHAR(20) NULL,
  bankcode VARCHAR(20) NULL,
  defaloca INT NULL,
  ageperd1 INT NULL,
  ageperd2 INT NULL,
  ageperd3 INT NULL,
  ageperd4 INT NULL,
  smsoption INT NULL,
  emailoption INT NULL,
  SwBrGlobal_Entry INT NULL,
  retaildisclimit DECIMAL(12,2) NULL,
  SMSInvAmnt INT NULL,
  commcode VARCHAR(20) NULL,
  commcode2 VARCHAR(20) NULL,
  cartcode VARCHAR(20) NULL,
  FTP_HostName VARCHAR(100) NULL,
  FTP_UserName VARCHAR(50) NULL,
  FTP_Password VARCHAR(50) NULL,
  FTP_HostName_items VARCHAR(100) NULL,
  FTP_UserName_items VARCHAR(50) NULL,
  FTP_Password_items VARCHAR(50) NULL,
  Web_PictUrl VARCHAR(255) NULL,
  iscancel INT NULL
);

-- The branch lookup's list.
CREATE TABLE IF NOT EXISTS branch (
  brancode INT NOT NULL PRIMARY KEY,
  branname VARCHAR(50) NULL
);

-- The chart of accounts that the account lookups list.
CREATE TABLE IF NOT EXISTS acctmast (
  acctcode VARCHAR(20) NOT NULL PRIMARY KEY,
  acctname VARCHAR(100) NULL
);
