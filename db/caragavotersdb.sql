-- Schema of caragavotersdb: the tables and columns that the TableAdapters' SQL names,
-- typed after their parameters and the DataSet's MaxLength and AllowDBNull.

CREATE TABLE IF NOT EXISTS full_data (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  number INT NOT NULL,
  name VARCHAR(255) NOT NULL,
  address VARCHAR(255) NOT NULL,
  birthday VARCHAR(255) NOT NULL,
  Gender VARCHAR(255) NOT NULL,
  precinct_number VARCHAR(255) NOT NULL,
  barangay VARCHAR(255) NOT NULL,
  municipality VARCHAR(255) NOT NULL,
  province VARCHAR(255) NOT NULL,
  legend VARCHAR(255) NOT NULL,
  d_ VARCHAR(50) NOT NULL
);

CREATE TABLE IF NOT EXISTS full_data_entry (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  number INT NOT NULL,
  name VARCHAR(255) NOT NULL,
  address VARCHAR(255) NOT NULL,
  birthday VARCHAR(255) NOT NULL,
  Gender VARCHAR(255) NOT NULL,
  precinct_number VARCHAR(255) NOT NULL,
  barangay VARCHAR(255) NOT NULL,
  municipality VARCHAR(255) NOT NULL,
  province VARCHAR(255) NOT NULL,
  statusv VARCHAR(255) NOT NULL,
  pco VARCHAR(50) NOT NULL,
  cardno VARCHAR(50) NULL
);

CREATE TABLE IF NOT EXISTS bcc (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  names VARCHAR(255) NOT NULL,
  purok VARCHAR(255) NOT NULL,
  barangay VARCHAR(255) NOT NULL,
  boo VARCHAR(255) NOT NULL,
  contact VARCHAR(255) NOT NULL,
  status VARCHAR(255) NOT NULL,
  precint VARCHAR(50) NOT NULL,
  cardno VARCHAR(50) NOT NULL,
  number INT NOT NULL
);

CREATE TABLE IF NOT EXISTS pco (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  names VARCHAR(255) NOT NULL,
  purok VARCHAR(255) NOT NULL,
  barangay VARCHAR(255) NOT NULL,
  bcc VARCHAR(255) NOT NULL,
  boo VARCHAR(255) NOT NULL,
  contact VARCHAR(255) NOT NULL,
  status VARCHAR(255) NOT NULL,
  precint VARCHAR(50) NOT NULL,
  cardno VARCHAR(50) NOT NULL,
  number INT NOT NULL
);

-- cardno: read by the hlldetails queries, never written by the hhl adapter
CREATE TABLE IF NOT EXISTS hhl (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  names VARCHAR(255) NOT NULL,
  purok VARCHAR(255) NOT NULL,
  barangay VARCHAR(255) NOT NULL,
  pcc VARCHAR(255) NOT NULL,
  boo VARCHAR(255) NOT NULL,
  contact VARCHAR(255) NOT NULL,
  status VARCHAR(255) NOT NULL,
  precint VARCHAR(50) NOT NULL,
  cardno VARCHAR(50) NULL
);

CREATE TABLE IF NOT EXISTS purok (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  purok VARCHAR(255) NOT NULL,
  barangay VARCHAR(255) NOT NULL
);

-- one ID card of a member, PCC, BCC or HHL; printed is '' until the card is printed ('Y')
CREATE TABLE IF NOT EXISTS idcardrecor (
  cardno VARCHAR(255) NOT NULL,
  memidno INT NULL,
  pccidno INT NULL,
  bccidno INT NULL,
  hhlidno INT NULL,
  printed VARCHAR(50) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS bccofpcc (
  bccname VARCHAR(100) NOT NULL,
  bccbrgy VARCHAR(100) NOT NULL,
  bccpurok VARCHAR(100) NOT NULL,
  pccidno INT NOT NULL
);
