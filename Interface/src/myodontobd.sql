-- The clinic database: every table and column the program's SQL uses, and the reference rows it
-- needs to run. The setup program loads this file, beside the exe, into each new client's database.
-- Dates are written as 'Y-M-D' text, booleans as True/False, ids read back with LastInsertedId.

CREATE TABLE CLINICAS (
  IdClinica INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE USUARIOS (
  IdUsuario INT AUTO_INCREMENT PRIMARY KEY,
  NombreUsuario VARCHAR(50) NOT NULL,
  Password VARCHAR(100) NOT NULL,
  IdClinica INT NOT NULL DEFAULT 1,
  -- 1 Odontologo, 2 Administrador, 3 Gestor (a fixed list in the code, not a table)
  IdTipoUsuario INT NOT NULL
);

CREATE TABLE ODONTOLOGOS (
  IdOdontologo INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT '',
  Apellido VARCHAR(100) NOT NULL DEFAULT '',
  Mail VARCHAR(100) NOT NULL DEFAULT '',
  IdUsuario INT NOT NULL
);

CREATE TABLE HORARIOS (
  IdHorario INT AUTO_INCREMENT PRIMARY KEY,
  Dia VARCHAR(10) NOT NULL,
  HoraDesde VARCHAR(10) NOT NULL,
  HoraHasta VARCHAR(10) NOT NULL,
  Orden INT NOT NULL DEFAULT 0,
  IdOdontologo INT NOT NULL
);

CREATE TABLE CONVENIOS (
  IdConvenio INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT '',
  Contacto VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE ESPECIALIDADES (
  IdEspecialidad INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE MONEDAS (
  IdMoneda INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(50) NOT NULL DEFAULT '',
  Simbolo VARCHAR(10) NOT NULL DEFAULT ''
);

CREATE TABLE PACIENTES (
  IdPaciente INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT '',
  Apellido VARCHAR(100) NOT NULL DEFAULT '',
  Ci VARCHAR(30) NOT NULL DEFAULT '',
  Direccion VARCHAR(255) NOT NULL DEFAULT '',
  Telefono VARCHAR(50) NOT NULL DEFAULT '',
  Celular VARCHAR(50) NOT NULL DEFAULT '',
  Mail VARCHAR(100) NOT NULL DEFAULT '',
  FechaNac DATE,
  AlteracionesSistemicas TEXT,
  TomaMedicamentos TEXT,
  AlteracionesMusculares TEXT,
  AlteracionesArticulares TEXT,
  ExamenExtrabucal TEXT,
  EstadoGingivoPeriodonta TEXT,
  EstadoOclusion TEXT,
  Protesis TEXT,
  IdConvenio INT NOT NULL DEFAULT 1,
  EnviarSMS TINYINT(1) NOT NULL DEFAULT 0,
  Pin VARCHAR(50) NOT NULL DEFAULT '',
  FichaRX VARCHAR(50) NOT NULL DEFAULT '',
  IdOdontologo INT NOT NULL DEFAULT 0,
  -- 'Sin foto' or the picture as Base64
  Foto LONGTEXT,
  NomPadre VARCHAR(100) NOT NULL DEFAULT '',
  NomMadre VARCHAR(100) NOT NULL DEFAULT '',
  ContactoPadre VARCHAR(100) NOT NULL DEFAULT '',
  ContactoMadre VARCHAR(100) NOT NULL DEFAULT '',
  InfoAdicional TEXT
);

CREATE TABLE FOTOS (
  IdFoto INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(255) NOT NULL DEFAULT '',
  Descripcion TEXT,
  Base64 LONGTEXT,
  IdPaciente INT NOT NULL
);

CREATE TABLE DIENTES (
  IdDiente INT AUTO_INCREMENT PRIMARY KEY,
  Numero INT NOT NULL,
  IdPaciente INT NOT NULL,
  Estado INT NOT NULL DEFAULT 1
);

CREATE TABLE CONTROLES (
  IdControl INT AUTO_INCREMENT PRIMARY KEY,
  IdPaciente INT NOT NULL,
  Cada INT NOT NULL DEFAULT 0,
  FechaProximo DATE
);

CREATE TABLE CUOTAS (
  IdCuota INT AUTO_INCREMENT PRIMARY KEY,
  IdPaciente INT NOT NULL,
  Descripcion VARCHAR(255) NOT NULL DEFAULT '',
  Valor DECIMAL(14,2) NOT NULL DEFAULT 0,
  Activa TINYINT(1) NOT NULL DEFAULT 1,
  Cantidad INT NOT NULL DEFAULT 0,
  Dia INT NOT NULL DEFAULT 1,
  FechaCreacion DATE,
  MovimientosGenerados INT NOT NULL DEFAULT 0
);

CREATE TABLE CUOTAS_GENERADAS (
  IdCuota INT NOT NULL,
  Fecha DATE NOT NULL
);

CREATE TABLE CUENTAS_CORRIENTES (
  IdCuenta INT AUTO_INCREMENT PRIMARY KEY,
  IdPaciente INT NOT NULL
);

CREATE TABLE MOVIMIENTOS (
  IdMovimiento INT AUTO_INCREMENT PRIMARY KEY,
  IdCuenta INT NOT NULL,
  IdMoneda INT NOT NULL,
  Descripcion VARCHAR(255) NOT NULL DEFAULT '',
  Fecha DATE,
  Debe DECIMAL(14,2) NOT NULL DEFAULT 0,
  Haber DECIMAL(14,2) NOT NULL DEFAULT 0,
  NroPieza INT NOT NULL DEFAULT 0,
  IdEspecialidad INT NOT NULL DEFAULT 1,
  Tratamiento TINYINT(1) NOT NULL DEFAULT 0,
  -- written as CSng(True) = -1
  Destacado INT NOT NULL DEFAULT 0
);

CREATE TABLE LABORATORIOS (
  IdLaboratorio INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT '',
  Telefono VARCHAR(50) NOT NULL DEFAULT '',
  Contacto VARCHAR(100) NOT NULL DEFAULT '',
  Direccion VARCHAR(255) NOT NULL DEFAULT '',
  Mail VARCHAR(100) NOT NULL DEFAULT '',
  Observaciones TEXT
);

CREATE TABLE CUENTAS_CORRIENTES_LABORATORIOS (
  IdCuenta INT AUTO_INCREMENT PRIMARY KEY,
  IdLaboratorio INT NOT NULL
);

CREATE TABLE MOVIMIENTOS_LABORATORIOS (
  IdMovimiento INT AUTO_INCREMENT PRIMARY KEY,
  IdCuenta INT NOT NULL,
  IdMoneda INT NOT NULL,
  Descripcion VARCHAR(255) NOT NULL DEFAULT '',
  Fecha DATE,
  Debe DECIMAL(14,2) NOT NULL DEFAULT 0,
  Haber DECIMAL(14,2) NOT NULL DEFAULT 0
);

CREATE TABLE TRABAJOS (
  IdTrabajo INT AUTO_INCREMENT PRIMARY KEY,
  IdLaboratorio INT NOT NULL,
  IdPaciente INT NOT NULL,
  Descripcion VARCHAR(255) NOT NULL DEFAULT '',
  Costo DECIMAL(14,2) NOT NULL DEFAULT 0,
  IdMoneda INT NOT NULL DEFAULT 1,
  Fecha DATE,
  EntregaPrometida DATE,
  Estado VARCHAR(50) NOT NULL DEFAULT '',
  Pago TINYINT(1) NOT NULL DEFAULT 0,
  IdOdontologo INT NOT NULL DEFAULT 0
);

CREATE TABLE CAJAS (
  IdCaja INT AUTO_INCREMENT PRIMARY KEY,
  Mes INT NOT NULL,
  Anio INT NOT NULL,
  Estado VARCHAR(20) NOT NULL DEFAULT '',
  IdOdontologo INT NOT NULL
);

CREATE TABLE CAJA_MOVIMIENTOS (
  IdCajaMovimiento INT AUTO_INCREMENT PRIMARY KEY,
  Concepto VARCHAR(255) NOT NULL DEFAULT '',
  Fecha DATE,
  Monto DECIMAL(14,2) NOT NULL DEFAULT 0,
  TipoMovimiento VARCHAR(20) NOT NULL DEFAULT '',
  IdCaja INT NOT NULL,
  IdMoneda INT NOT NULL DEFAULT 1,
  IdEspecialidad INT NOT NULL DEFAULT 1
);

CREATE TABLE MOVIMIENTO_CAJA_CUENTA (
  IdCajaMovimiento INT NOT NULL,
  IdMovimiento INT NOT NULL
);

CREATE TABLE MOVIMIENTO_CAJA_CUENTA_LABORATORIO (
  IdCajaMovimiento INT NOT NULL,
  IdMovimiento INT NOT NULL
);

CREATE TABLE MOVIMIENTO_CUENTA_TRABAJO (
  IdCuentaMovimiento INT NOT NULL,
  IdTrabajo INT NOT NULL
);

-- Read by two queries; no code writes it.
CREATE TABLE MOVIMIENTO_CAJA_TRABAJO (
  IdCajaMovimiento INT NOT NULL,
  IdTrabajo INT NOT NULL
);

CREATE TABLE CITAS (
  IdCita INT AUTO_INCREMENT PRIMARY KEY,
  Fecha DATE,
  HoraDesde VARCHAR(10) NOT NULL DEFAULT '',
  HoraHasta VARCHAR(10) NOT NULL DEFAULT '',
  IdOdontologo INT NOT NULL,
  FechaCreacion DATE,
  HoraCreacion VARCHAR(10) NOT NULL DEFAULT '',
  Observaciones TEXT,
  Asistencia VARCHAR(20) NOT NULL DEFAULT '',
  Color INT NOT NULL DEFAULT 0
);

CREATE TABLE CITA_PACIENTES (
  IdCita INT NOT NULL,
  IdPaciente INT NOT NULL
);

CREATE TABLE RECORDATORIOS (
  IdRecordatorio INT AUTO_INCREMENT PRIMARY KEY,
  Mensaje TEXT,
  Fecha DATE,
  Hora VARCHAR(10) NOT NULL DEFAULT '',
  Enviado TINYINT(1) NOT NULL DEFAULT 0,
  IdCita INT NOT NULL,
  MensajeError TEXT
);

CREATE TABLE NOTAS (
  IdNota INT AUTO_INCREMENT PRIMARY KEY,
  CoordenadaX INT NOT NULL DEFAULT 0,
  CoordenadaY INT NOT NULL DEFAULT 0,
  Texto TEXT,
  IdUsuario INT NOT NULL
);

CREATE TABLE CONTACTOS (
  IdContacto INT AUTO_INCREMENT PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT '',
  Telefono VARCHAR(50) NOT NULL DEFAULT '',
  Categoria VARCHAR(50) NOT NULL DEFAULT '',
  Direccion VARCHAR(255) NOT NULL DEFAULT '',
  Fax VARCHAR(50) NOT NULL DEFAULT '',
  Mail VARCHAR(100) NOT NULL DEFAULT '',
  PaginaWeb VARCHAR(255) NOT NULL DEFAULT ''
);

-- The updates applied on this PC; id_Actualizacion is the maker's update id and repeats across PCs.
CREATE TABLE ACTUALIZACIONES (
  id_Actualizacion INT NOT NULL,
  nro_Actualizacion VARCHAR(50) NOT NULL DEFAULT '',
  IdPC VARCHAR(100) NOT NULL DEFAULT '',
  Id_Subprograma INT NOT NULL DEFAULT 0
);

-- Reference rows: the two currencies the forms use by id (1 and 2), the built-in administrator (admin,
-- password admin, until Configuraciones changes it), clinic 1, and the first specialty and agreement the
-- code assigns by id.
INSERT INTO MONEDAS (IdMoneda, Nombre, Simbolo) VALUES (1, 'Pesos', '$'), (2, 'Dolares', 'U$S');
INSERT INTO CLINICAS (IdClinica, Nombre) VALUES (1, 'Clinica');
INSERT INTO USUARIOS (IdUsuario, NombreUsuario, Password, IdClinica, IdTipoUsuario) VALUES (1, 'admin', 'admin', 1, 2);
INSERT INTO ESPECIALIDADES (IdEspecialidad, Nombre) VALUES (1, 'General');
INSERT INTO CONVENIOS (IdConvenio, Nombre, Contacto) VALUES (1, 'Particular', '');
