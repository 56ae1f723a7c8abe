-- Stand-in for the maker's billing server (ConfigGlob.ini line 11): clients, invoices and their lines.
-- No rows. An invoice is unpaid until someone marks it otherwise; nothing here does.

CREATE TABLE client (
  id INT AUTO_INCREMENT PRIMARY KEY,
  email VARCHAR(200) NOT NULL,
  -- sha1 of the password, lower-case hex
  pass CHAR(40) NOT NULL,
  first_name VARCHAR(100) NOT NULL DEFAULT '',
  last_name VARCHAR(100) NOT NULL DEFAULT '',
  company VARCHAR(100) NOT NULL DEFAULT '',
  country VARCHAR(100) NOT NULL DEFAULT '',
  currency VARCHAR(10) NOT NULL DEFAULT 'USD'
);

-- Dates arrive as 'Y-M-DT17:12:24-02:00' text, which a DATETIME column refuses: kept as text
CREATE TABLE invoice (
  id INT AUTO_INCREMENT PRIMARY KEY,
  client_id INT NOT NULL,
  serie VARCHAR(10) NOT NULL DEFAULT '',
  nr VARCHAR(20) NOT NULL DEFAULT '',
  hash VARCHAR(40) NOT NULL DEFAULT '',
  approved TINYINT(1) NOT NULL DEFAULT 0,
  currency VARCHAR(10) NOT NULL DEFAULT '',
  seller_company VARCHAR(100) NOT NULL DEFAULT '',
  seller_email VARCHAR(200) NOT NULL DEFAULT '',
  buyer_first_name VARCHAR(100) NOT NULL DEFAULT '',
  buyer_last_name VARCHAR(100) NOT NULL DEFAULT '',
  buyer_country VARCHAR(100) NOT NULL DEFAULT '',
  buyer_email VARCHAR(200) NOT NULL DEFAULT '',
  due_at VARCHAR(40) NOT NULL DEFAULT '',
  created_at VARCHAR(40) NOT NULL DEFAULT '',
  updated_at VARCHAR(40) NOT NULL DEFAULT '',
  gateway_id INT NOT NULL DEFAULT 0,
  status VARCHAR(20) NOT NULL DEFAULT 'unpaid'
);

CREATE TABLE invoice_item (
  id INT AUTO_INCREMENT PRIMARY KEY,
  invoice_id INT NOT NULL,
  type VARCHAR(20) NOT NULL DEFAULT '',
  task VARCHAR(20) NOT NULL DEFAULT '',
  status VARCHAR(30) NOT NULL DEFAULT '',
  title VARCHAR(200) NOT NULL DEFAULT '',
  quantity INT NOT NULL DEFAULT 1,
  price DECIMAL(10,2) NOT NULL DEFAULT 0,
  created_at VARCHAR(40) NOT NULL DEFAULT '',
  updated_at VARCHAR(40) NOT NULL DEFAULT ''
);
