-- Stand-in for the maker's central server (ConfigGlob.ini lines 3-9): its clients, programs, plans, the
-- trusted date, the mail queue and the updates, as the setup program, the updater, Dominio and Datos read
-- them.
-- Reference rows only: program 6 (the clinic program), plans 1-3 and today in `fechas`. No client
-- (no licence is made) and no update.

CREATE TABLE Clientes (
  id_cliente INT AUTO_INCREMENT PRIMARY KEY,
  nro_cliente VARCHAR(20) NOT NULL,
  Nombre VARCHAR(200) NOT NULL DEFAULT '',
  id_programa INT NOT NULL,
  ci VARCHAR(50) NOT NULL DEFAULT '',
  rut VARCHAR(50) NOT NULL DEFAULT '',
  -- booleans arrive as -1 or as the words True/False
  Habilitado TINYINT(1) NOT NULL DEFAULT 0,
  -- the date as text (ToShortDateString), read back with CDate
  fechaRegistro VARCHAR(20) NOT NULL DEFAULT '',
  dePrueba TINYINT(1) NOT NULL DEFAULT 1,
  mail VARCHAR(200) NOT NULL DEFAULT '',
  CantVehiculos INT NOT NULL DEFAULT 0,
  Local TINYINT(1) NOT NULL DEFAULT 0,
  Server VARCHAR(100) NOT NULL DEFAULT '',
  Pais VARCHAR(100) NOT NULL DEFAULT '',
  IdPlan INT NOT NULL DEFAULT 0
);

CREATE TABLE PROGRAMA (
  id_programa INT PRIMARY KEY,
  -- the folder of its updates on the FTP server and of the updater's images
  nombre VARCHAR(100) NOT NULL,
  generico TINYINT(1) NOT NULL DEFAULT 1,
  -- 0 for a program of its own, else the program it belongs to
  id_progpadre INT NOT NULL DEFAULT 0,
  precio DECIMAL(10,2) NOT NULL DEFAULT 0
);

CREATE TABLE fechas (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Fecha DATE NOT NULL
);

CREATE TABLE PLANES (
  IdPlan INT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL,
  CostoMensual DECIMAL(10,2) NOT NULL DEFAULT 0,
  CostoAnual DECIMAL(10,2) NOT NULL DEFAULT 0,
  UnicoCosto DECIMAL(10,2) NOT NULL DEFAULT 0
);

-- Mails queued for the maker's sender (nothing here sends them)
CREATE TABLE MAILS (
  IdMail INT AUTO_INCREMENT PRIMARY KEY,
  Mail VARCHAR(200) NOT NULL,
  Contrasenia VARCHAR(100) NOT NULL,
  Destino VARCHAR(200) NOT NULL,
  Asunto VARCHAR(200) NOT NULL,
  Cuerpo TEXT NOT NULL,
  Host VARCHAR(100) NOT NULL,
  Enviado TINYINT(1) NOT NULL DEFAULT 0
);

-- Updates published per program: id_cliente 0 for everyone; Tipo 1 program, 2 database, 3 both
CREATE TABLE ACTUALIZACIONES (
  id_actualizacion INT PRIMARY KEY,
  nro_actualizacion VARCHAR(50) NOT NULL,
  id_programa INT NOT NULL,
  id_cliente INT NOT NULL DEFAULT 0,
  Descripcion VARCHAR(255) NOT NULL DEFAULT '',
  Fecha DATE NOT NULL,
  Tipo INT NOT NULL
);

-- Files of each update on the FTP server: tipo 1 under SW/, 2 under BD/
CREATE TABLE ARCHIVOS_ACTUALIZACION (
  id_actualizacion INT NOT NULL,
  tipo INT NOT NULL,
  archivo VARCHAR(255) NOT NULL
);

INSERT INTO PROGRAMA (id_programa, nombre, generico, id_progpadre, precio) VALUES (6, 'MyOdonto', 1, 0, 0);
INSERT INTO PLANES (IdPlan, Nombre, CostoMensual, CostoAnual, UnicoCosto) VALUES
  (1, 'Mensual', 30, 300, 0),
  (2, 'Anual', 30, 300, 0),
  (3, 'Licencia', 30, 300, 900);
INSERT INTO fechas (Fecha) VALUES (CURDATE());
