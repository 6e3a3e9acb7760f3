-- sueldos.mdb of the first company, and Sueld.mdb, the template Empresa copies for a new company
-- (overwriting its Descripcion row). Both hold the model payroll '1º ENERO 2006' that the Demo
-- state shows and copies (GSueldos), for the two employees of director.mdb. Types as in Direct.sql.
PRAGMA foreign_keys = ON;

CREATE TABLE Descripcion (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL PRIMARY KEY,
    FechaDerecha DATETIME,
    FechaPeriodoDerecho DATETIME,
    Descripcion TEXT(80) COLLATE NOCASE,
    Empleador TEXT(40) COLLATE NOCASE,
    Domicilio TEXT(50) COLLATE NOCASE,
    Actividad TEXT(50) COLLATE NOCASE,
    LugarPago TEXT(50) COLLATE NOCASE,
    DocEmpleador1 TEXT(20) COLLATE NOCASE,
    CUIT TEXT(15) COLLATE NOCASE,
    DocEmpleador2 TEXT(20) COLLATE NOCASE,
    Inscripcion TEXT(15) COLLATE NOCASE,
    DocEmpleador3 TEXT(20) COLLATE NOCASE,
    Caja TEXT(15) COLLATE NOCASE,
    Confirmado YESNO,
    DocEmpleadoA TEXT(6) COLLATE NOCASE,
    PeriodoDeposito TEXT(25) COLLATE NOCASE,
    FechaDeposito DATETIME,
    BancoDeposito TEXT(30) COLLATE NOCASE,
    GranTotalNeto REAL,
    DocEmpleado1 TEXT(6) COLLATE NOCASE,
    DocEmpleado2 TEXT(6) COLLATE NOCASE,
    DocEmpleado3 TEXT(6) COLLATE NOCASE,
    DocEmpleado4 TEXT(6) COLLATE NOCASE);

CREATE TABLE Empleado (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL REFERENCES Descripcion (NombreSueldo) ON UPDATE CASCADE,
    Legajo INT NOT NULL,
    Nombre TEXT(46) COLLATE NOCASE,
    IngresoDerecho DATETIME,
    Egreso DATETIME,
    Sector TEXT(20) COLLATE NOCASE,
    EstadoCivil TEXT(12) COLLATE NOCASE,
    Categoria TEXT(20) COLLATE NOCASE,
    RemuneracionAsignada TEXT(20) COLLATE NOCASE,
    Cargo TEXT(20) COLLATE NOCASE,
    CUIL TEXT(13) COLLATE NOCASE,
    CentroCosto TEXT(50) COLLATE NOCASE,
    SituacionSIJP TEXT(80) COLLATE NOCASE,
    CondicionSIJP TEXT(120) COLLATE NOCASE,
    ActividadSIJP TEXT(120) COLLATE NOCASE,
    ZonaSIJP TEXT(50) COLLATE NOCASE,
    ContratacionSIJP TEXT(125) COLLATE NOCASE,
    OSocialSIJP TEXT(255) COLLATE NOCASE,
    PRIMARY KEY (NombreSueldo, Legajo));

CREATE TABLE CampoSIJP (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL REFERENCES Descripcion (NombreSueldo) ON UPDATE CASCADE,
    NombreCampo TEXT(50) COLLATE NOCASE NOT NULL,
    Tipo TEXT(1) COLLATE NOCASE,
    Expresion TEXT(1) COLLATE NOCASE,
    Inicio INT,
    Largo INT,
    PRIMARY KEY (NombreSueldo, NombreCampo));

CREATE TABLE EmpleadoCampo (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL,
    Legajo INT NOT NULL,
    NombreCampo TEXT(50) COLLATE NOCASE NOT NULL,
    Valor TEXT(200) COLLATE NOCASE,
    PRIMARY KEY (NombreSueldo, Legajo, NombreCampo),
    FOREIGN KEY (NombreSueldo, Legajo) REFERENCES Empleado (NombreSueldo, Legajo) ON UPDATE CASCADE,
    FOREIGN KEY (NombreSueldo, NombreCampo) REFERENCES CampoSIJP (NombreSueldo, NombreCampo) ON UPDATE CASCADE);

CREATE TABLE Hijos (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL,
    Legajo INT NOT NULL,
    ApellidoNombreHijo TEXT(35) COLLATE NOCASE NOT NULL,
    DocumentoHijo TEXT(6) COLLATE NOCASE,
    NumeroHijo TEXT(12) COLLATE NOCASE,
    NacimientoHijo DATETIME,
    PRIMARY KEY (NombreSueldo, Legajo, ApellidoNombreHijo),
    FOREIGN KEY (NombreSueldo, Legajo) REFERENCES Empleado (NombreSueldo, Legajo) ON UPDATE CASCADE);

-- The DataSets' relation from Valores is left out: a run stores Valores rows only for FH concepts.
CREATE TABLE Parcial (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL,
    Legajo INT NOT NULL,
    Apellido TEXT(20) COLLATE NOCASE,
    Nombre TEXT(25) COLLATE NOCASE,
    Tipo TEXT(2) COLLATE NOCASE,
    Orden INT,
    Concepto TEXT(20) COLLATE NOCASE NOT NULL,
    Multiplicador REAL,
    Resultado REAL,
    Retencion REAL,
    Exento REAL,
    Descuento REAL,
    FormulaMulti TEXT(200) COLLATE NOCASE,
    FormulaValor TEXT(200) COLLATE NOCASE,
    PRIMARY KEY (NombreSueldo, Legajo, Concepto),
    FOREIGN KEY (NombreSueldo, Legajo) REFERENCES Empleado (NombreSueldo, Legajo) ON UPDATE CASCADE);

CREATE TABLE Resultado (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL,
    Legajo INT NOT NULL,
    Apellido TEXT(20) COLLATE NOCASE,
    Nombre TEXT(25) COLLATE NOCASE,
    Bruto REAL,
    Adicional REAL,
    Deduccion REAL,
    Neto REAL,
    Letra TEXT(200) COLLATE NOCASE,
    Invisible REAL,
    Historico YESNO,
    PRIMARY KEY (NombreSueldo, Legajo),
    FOREIGN KEY (NombreSueldo, Legajo) REFERENCES Empleado (NombreSueldo, Legajo) ON UPDATE CASCADE);

CREATE TABLE Valores (
    NombreSueldo TEXT(50) COLLATE NOCASE NOT NULL REFERENCES Descripcion (NombreSueldo) ON UPDATE CASCADE,
    Legajo INT NOT NULL,
    Apellido TEXT(20) COLLATE NOCASE,
    Nombre TEXT(25) COLLATE NOCASE,
    Concepto TEXT(20) COLLATE NOCASE NOT NULL,
    Categoria TEXT(20) COLLATE NOCASE,
    Tipo TEXT(2) COLLATE NOCASE,
    Valor REAL,
    Multiplicador REAL,
    PRIMARY KEY (NombreSueldo, Legajo, Concepto));

INSERT INTO Descripcion VALUES ('1º ENERO 2006', '2006-01-31 00:00:00', '2006-01-01 00:00:00',
    'Liquidación de sueldos modelo', 'EMPRESA MODELO S.A.', 'Av. Corrientes 1234, C.A.B.A.',
    'Comercio minorista', 'Av. Corrientes 1234, C.A.B.A.', 'C.U.I.T.', '30-71234567-1',
    'Ingresos Brutos', '901-123456-7', 'Caja previsional', 'ANSES', 1, 'CUIL', 'Diciembre 2005',
    '2006-01-09 00:00:00', 'Banco de la Nación Argentina', 2627.27, 'D.N.I.', 'L.E.', 'L.C.', 'C.I.');

INSERT INTO Empleado VALUES ('1º ENERO 2006', 1, 'GÓMEZ Juan Carlos', '1998-04-01 00:00:00', NULL,
    'Administración', 'Casado/a', 'Administrativo', 'Sueldo básico', 'Auxiliar contable', '20-12345678-6',
    'Sin Centro de costos', '01 - Activo', '01 - Servicios comunes mayor de 18 años',
    '049 - Actividades no clasificadas', 'Capital Federal - 00', '008 - A tiempo completo indeterminado',
    '126205 - OSECAC');
INSERT INTO Empleado VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ Laura', '2003-09-15 00:00:00', NULL,
    'Depósito', 'Soltero/a', 'Operario', 'Horas normales', 'Operaria de depósito', '27-23456789-1',
    'Sin Centro de costos', '01 - Activo', '01 - Servicios comunes mayor de 18 años',
    '049 - Actividades no clasificadas', 'Capital Federal - 00', '008 - A tiempo completo indeterminado',
    '126205 - OSECAC');

-- The SICOSS layout of director.mdb's SCampoSIJP (Inicio <> 0) and the employees' variable values.
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'CUIL', 'F', 'N', 1, 11);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Apellido y Nombre', 'F', 'A', 12, 30);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Cónyuge', 'F', 'A', 42, 1);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Cantidad de Hijos', 'F', 'N', 43, 2);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Código de Situación', 'F', 'N', 45, 2);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Código de Condición', 'F', 'N', 47, 2);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Código de Actividad', 'F', 'N', 49, 3);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Código de Zona', 'F', 'N', 52, 2);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Código de Modalidad de Contratación', 'F', 'N', 54, 3);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Código de Obra Social', 'F', 'N', 57, 6);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Cantidad de adherentes', 'V', 'N', 63, 2);
INSERT INTO CampoSIJP VALUES ('1º ENERO 2006', 'Remuneración total', 'V', 'N', 65, 12);
INSERT INTO EmpleadoCampo VALUES ('1º ENERO 2006', 1, 'Cantidad de adherentes', '0');
INSERT INTO EmpleadoCampo VALUES ('1º ENERO 2006', 1, 'Remuneración total', '"TotalBruto"');
INSERT INTO EmpleadoCampo VALUES ('1º ENERO 2006', 2, 'Cantidad de adherentes', '0');
INSERT INTO EmpleadoCampo VALUES ('1º ENERO 2006', 2, 'Remuneración total', '"TotalBruto"');

INSERT INTO Hijos VALUES ('1º ENERO 2006', 1, 'GÓMEZ Martín', 'D.N.I.', '45123456', '2004-06-10 00:00:00');

-- The hours entered for the FH concept (Multiplicador) and its hourly value.
INSERT INTO Valores VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'Horas normales', 'Operario', 'FH', 7.5, 160);

-- What GSueldos stores for each concept: FF/FH/FM in Retencion (Bruto), FA in Exento (Adicional),
-- FD in Descuento (Deduccion), FI only in Resultado (Invisible).
INSERT INTO Parcial VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 'FF', 1, 'Sueldo básico', NULL, 1500, 1500, NULL, NULL, NULL, '1500');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 'FF', 3, 'Presentismo', NULL, 150, 150, NULL, NULL, NULL, '"TotalBruto"*0,1');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 'FD', 4, 'Jubilación', NULL, 181.5, NULL, NULL, 181.5, NULL, '"TotalBruto"*0,11');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 'FD', 5, 'Ley 19032', NULL, 49.5, NULL, NULL, 49.5, NULL, '"TotalBruto"*0,03');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 'FD', 6, 'Obra social', NULL, 49.5, NULL, NULL, 49.5, NULL, '"TotalBruto"*0,03');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 'FA', 7, 'Asignación por hijo', NULL, 80, NULL, 80, NULL, NULL, '80');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 'FI', 8, 'Contribuciones', NULL, 346.5, NULL, NULL, NULL, NULL, '"TotalBruto"*0,21');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'FH', 1, 'Horas normales', 160, 1200, 1200, NULL, NULL, NULL, '7,5');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'FM', 2, 'Horas extras', 8, 90, 90, NULL, NULL, '8', '7,5*1,5');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'FF', 3, 'Presentismo', NULL, 129, 129, NULL, NULL, NULL, '"TotalBruto"*0,1');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'FD', 4, 'Jubilación', NULL, 156.09, NULL, NULL, 156.09, NULL, '"TotalBruto"*0,11');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'FD', 5, 'Ley 19032', NULL, 42.57, NULL, NULL, 42.57, NULL, '"TotalBruto"*0,03');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'FD', 6, 'Obra social', NULL, 42.57, NULL, NULL, 42.57, NULL, '"TotalBruto"*0,03');
INSERT INTO Parcial VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 'FI', 8, 'Contribuciones', NULL, 297.99, NULL, NULL, NULL, NULL, '"TotalBruto"*0,21');

INSERT INTO Resultado VALUES ('1º ENERO 2006', 1, 'GÓMEZ', 'Juan Carlos', 1650, 80, 280.5, 1449.5,
    'un mil cuatrocientos cuarenta y nueve con 50/100', 346.5, 1);
INSERT INTO Resultado VALUES ('1º ENERO 2006', 2, 'FERNÁNDEZ', 'Laura', 1419, 0, 241.23, 1177.77,
    'un mil ciento setenta y siete con 77/100', 297.99, 1);
