-- Direct.mdb: template of each company's director.mdb (Empresa copies it for a new company and
-- overwrites its Empresa row). director.mdb reads this file first, so both share these tables
-- and rows. Types are Jet names that Mono.Data.Sqlite reads as the DataSets' types: TEXT String,
-- INT Integer, DOUBLE Double, REAL Single, YESNO Boolean, DATETIME Date ('yyyy-MM-dd HH:mm:ss').
-- Text compares without regard to case, as in Jet. Foreign keys are the DataSets' relations.
PRAGMA foreign_keys = ON;

CREATE TABLE Empresa (
    Empleador TEXT(40) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Domicilio TEXT(50) COLLATE NOCASE,
    Actividad TEXT(50) COLLATE NOCASE,
    LugarPago TEXT(50) COLLATE NOCASE,
    CUIT TEXT(15) COLLATE NOCASE,
    Inscripcion TEXT(15) COLLATE NOCASE,
    Caja TEXT(15) COLLATE NOCASE,
    PeriodoDeposito TEXT(25) COLLATE NOCASE,
    FechaDeposito DATETIME,
    BancoDeposito TEXT(30) COLLATE NOCASE);

-- Read by position (rows 0-3 DocEmpleado1-4, 4 DocEmpleadoA, 5-7 DocEmpleador1-3): the keys sort
-- in that order.
CREATE TABLE Documentacion (
    TipoDocumento TEXT(13) COLLATE NOCASE NOT NULL PRIMARY KEY,
    NombreDocumento TEXT(20) COLLATE NOCASE UNIQUE);

CREATE TABLE SCampoSIJP (
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Tipo TEXT(1) COLLATE NOCASE,
    NombreCampo TEXT(50) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Expresion TEXT(1) COLLATE NOCASE,
    Valor TEXT(200) COLLATE NOCASE,
    Inicio INT,
    Largo INT);

CREATE TABLE SCategoria (
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Categoria TEXT(20) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Observacion TEXT(50) COLLATE NOCASE);

CREATE TABLE SCentroCosto (
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Codigo TEXT(10) COLLATE NOCASE,
    CentroCosto TEXT(50) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Observacion TEXT(100) COLLATE NOCASE);

CREATE TABLE SConceptos (
    Orden INT,
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Concepto TEXT(20) COLLATE NOCASE NOT NULL,
    Categoria TEXT(20) COLLATE NOCASE NOT NULL REFERENCES SCategoria (Categoria) ON UPDATE CASCADE,
    Tipo TEXT(2) COLLATE NOCASE,
    Valor TEXT(200) COLLATE NOCASE,
    Multiplicador TEXT(200) COLLATE NOCASE,
    General YESNO,
    Alternativo YESNO,
    Observacion TEXT(50) COLLATE NOCASE,
    PRIMARY KEY (Concepto, Categoria));

CREATE TABLE SEmpleados (
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Orden INT,
    Legajo INT NOT NULL PRIMARY KEY,
    Apellido TEXT(20) COLLATE NOCASE,
    Nombre TEXT(25) COLLATE NOCASE,
    Documento TEXT(6) COLLATE NOCASE REFERENCES Documentacion (NombreDocumento) ON UPDATE CASCADE,
    Numero INT,
    Sector TEXT(20) COLLATE NOCASE,
    Turno TEXT(15) COLLATE NOCASE,
    Domicilio TEXT(40) COLLATE NOCASE,
    Localidad TEXT(15) COLLATE NOCASE,
    CP TEXT(8) COLLATE NOCASE,
    Provincia TEXT(45) COLLATE NOCASE,
    Telefono TEXT(30) COLLATE NOCASE,
    Email TEXT(50) COLLATE NOCASE,
    Nacimiento DATETIME,
    Nacionalidad TEXT(20) COLLATE NOCASE,
    EestadoCivil TEXT(12) COLLATE NOCASE,
    Ingreso DATETIME,
    Egreso DATETIME,
    Categoria TEXT(20) COLLATE NOCASE REFERENCES SCategoria (Categoria) ON UPDATE CASCADE,
    Cargo TEXT(20) COLLATE NOCASE,
    [Jornal/Mensual] TEXT(3) COLLATE NOCASE,
    RemuneracionAsignada TEXT(20) COLLATE NOCASE,
    Sindicato TEXT(10) COLLATE NOCASE,
    ObraSocial TEXT(20) COLLATE NOCASE,
    CentroCosto TEXT(50) COLLATE NOCASE REFERENCES SCentroCosto (CentroCosto) ON UPDATE CASCADE,
    NombreConyuge TEXT(40) COLLATE NOCASE,
    DocumentoConyuge TEXT(6) COLLATE NOCASE REFERENCES Documentacion (NombreDocumento) ON UPDATE CASCADE,
    NumeroConyuge INT,
    NacimientoConyuge DATETIME,
    NacionalidadConyuge TEXT(20) COLLATE NOCASE,
    OpcionJubilacion TEXT(3) COLLATE NOCASE,
    AFJP TEXT(12) COLLATE NOCASE,
    CUIL TEXT(15) COLLATE NOCASE,
    SituacionSIJP TEXT(80) COLLATE NOCASE,
    CondicionSIJP TEXT(120) COLLATE NOCASE,
    ActividadSIJP TEXT(120) COLLATE NOCASE,
    ZonaSIJP TEXT(50) COLLATE NOCASE,
    ContratacionSIJP TEXT(150) COLLATE NOCASE,
    OSocialSIJP TEXT(255) COLLATE NOCASE,
    Observacion TEXT(100) COLLATE NOCASE);

-- An employee's export values go with the employee and with the field (every employee gets every
-- variable field, MACampoSIJP deletes and renames only the field); concepts and children must be
-- unlinked first (MEmpleado).
CREATE TABLE SEmpleadosCampoSIJP (
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Legajo INT NOT NULL REFERENCES SEmpleados (Legajo) ON UPDATE CASCADE ON DELETE CASCADE,
    Apellido TEXT(20) COLLATE NOCASE,
    Nombre TEXT(25) COLLATE NOCASE,
    NombreCampo TEXT(50) COLLATE NOCASE NOT NULL REFERENCES SCampoSIJP (NombreCampo) ON UPDATE CASCADE ON DELETE CASCADE,
    Expresion TEXT(1) COLLATE NOCASE,
    Valor TEXT(200) COLLATE NOCASE,
    PRIMARY KEY (Legajo, NombreCampo));

CREATE TABLE SEmpleadosConceptos (
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Legajo INT NOT NULL REFERENCES SEmpleados (Legajo) ON UPDATE CASCADE,
    Orden INT,
    Concepto TEXT(20) COLLATE NOCASE NOT NULL,
    Categoria TEXT(20) COLLATE NOCASE,
    Tipo TEXT(2) COLLATE NOCASE,
    Valor TEXT(200) COLLATE NOCASE,
    Multiplicador TEXT(200) COLLATE NOCASE,
    Desactivado YESNO,
    Alternativo YESNO,
    PRIMARY KEY (Legajo, Concepto),
    FOREIGN KEY (Concepto, Categoria) REFERENCES SConceptos (Concepto, Categoria) ON UPDATE CASCADE);

CREATE TABLE SHijos (
    Empleador TEXT(40) COLLATE NOCASE REFERENCES Empresa (Empleador) ON UPDATE CASCADE,
    Legajo INT NOT NULL REFERENCES SEmpleados (Legajo) ON UPDATE CASCADE,
    ApellidoNombreHijo TEXT(35) COLLATE NOCASE NOT NULL,
    DocumentoHijo TEXT(6) COLLATE NOCASE REFERENCES Documentacion (NombreDocumento) ON UPDATE CASCADE,
    NumeroHijo TEXT(12) COLLATE NOCASE,
    NacimientoHijo DATETIME,
    ObservacionHijo TEXT(80) COLLATE NOCASE,
    PRIMARY KEY (Legajo, ApellidoNombreHijo));

INSERT INTO Empresa VALUES ('EMPRESA MODELO S.A.', 'Av. Corrientes 1234, C.A.B.A.', 'Comercio minorista',
    'Av. Corrientes 1234, C.A.B.A.', '30-71234567-1', '901-123456-7', 'ANSES', 'Diciembre 2005',
    '2006-01-09 00:00:00', 'Banco de la Nación Argentina');

INSERT INTO Documentacion VALUES ('DocEmpleado1', 'D.N.I.');
INSERT INTO Documentacion VALUES ('DocEmpleado2', 'L.E.');
INSERT INTO Documentacion VALUES ('DocEmpleado3', 'L.C.');
INSERT INTO Documentacion VALUES ('DocEmpleado4', 'C.I.');
INSERT INTO Documentacion VALUES ('DocEmpleadoA', 'CUIL');
INSERT INTO Documentacion VALUES ('DocEmpleador1', 'C.U.I.T.');
INSERT INTO Documentacion VALUES ('DocEmpleador2', 'Ingresos Brutos');
INSERT INTO Documentacion VALUES ('DocEmpleador3', 'Caja previsional');

INSERT INTO SCategoria VALUES ('EMPRESA MODELO S.A.', 'Sin Categoría', 'Conceptos de todas las categorías');
INSERT INTO SCentroCosto VALUES ('EMPRESA MODELO S.A.', NULL, 'Sin Centro de costos', NULL);

-- SICOSS fixed fields, written by name in the export (ISueldos); contiguous from 1.
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'CUIL', 'N', 'No aplicable', 1, 11);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Apellido y Nombre', 'A', 'No aplicable', 12, 30);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Cónyuge', 'A', 'No aplicable', 42, 1);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Cantidad de Hijos', 'N', 'No aplicable', 43, 2);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Código de Situación', 'N', 'No aplicable', 45, 2);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Código de Condición', 'N', 'No aplicable', 47, 2);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Código de Actividad', 'N', 'No aplicable', 49, 3);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Código de Zona', 'N', 'No aplicable', 52, 2);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Código de Modalidad de Contratación', 'N', 'No aplicable', 54, 3);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'F', 'Código de Obra Social', 'N', 'No aplicable', 57, 6);
