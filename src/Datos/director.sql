-- director.mdb of the first company (Directorio "0", at Ruta): Direct.mdb's tables and rows, plus
-- the tables only the root file has, and the two employees of the model payroll '1º ENERO 2006'.
.read Datos/Direct.sql

ALTER TABLE Empresa ADD COLUMN Directorio TEXT(10) COLLATE NOCASE;
UPDATE Empresa SET Directorio = '0';

-- Bloqueo: minutes before the access key is asked again, 0 = off. Clave holds key^2-257 (key 2222).
CREATE TABLE Configuracion (
    DocEmpleado DOUBLE NOT NULL PRIMARY KEY,
    MaestroVentana YESNO,
    BorrarDatosIngresadosGSueldo YESNO,
    BorrarDatosIngresados YESNO,
    RedondeoTotalNeto YESNO,
    MayusculaApellido YESNO,
    CambiarPunto YESNO,
    Clave INT,
    DirectorioContador INT,
    ActualizacionVersion YESNO,
    ActualizacionSoftware YESNO,
    FechaActualizacion DATETIME,
    Bloqueo INT);

-- Valores and ValoresEmpleado keep the placeholders the program itself writes (Empresa).
CREATE TABLE Empresas (
    Empleador TEXT(40) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Domicilio TEXT(50) COLLATE NOCASE,
    Actividad TEXT(50) COLLATE NOCASE,
    LugarPago TEXT(50) COLLATE NOCASE,
    CUIT TEXT(15) COLLATE NOCASE,
    Inscripcion TEXT(15) COLLATE NOCASE,
    Caja TEXT(15) COLLATE NOCASE,
    PeriodoDeposito TEXT(25) COLLATE NOCASE,
    DocEmpleador DOUBLE,
    FechaDeposito DATETIME,
    BancoDeposito TEXT(30) COLLATE NOCASE,
    Directorio TEXT(10) COLLATE NOCASE,
    Valores TEXT(50) COLLATE NOCASE,
    ValoresEmpleado TEXT(50) COLLATE NOCASE);

INSERT INTO Configuracion VALUES (0, 1, 1, 1, 0, 0, 1, 4937027, 0, 0, 0, NULL, 0);

INSERT INTO Empresas VALUES ('EMPRESA MODELO S.A.', 'Av. Corrientes 1234, C.A.B.A.', 'Comercio minorista',
    'Av. Corrientes 1234, C.A.B.A.', '30-71234567-1', '901-123456-7', 'ANSES', 'Diciembre 2005', 0,
    '2006-01-09 00:00:00', 'Banco de la Nación Argentina', '0', '50374', '50374');

INSERT INTO SCategoria VALUES ('EMPRESA MODELO S.A.', 'Administrativo', 'Personal mensualizado');
INSERT INTO SCategoria VALUES ('EMPRESA MODELO S.A.', 'Operario', 'Personal jornalizado');

INSERT INTO SConceptos VALUES (1, 'EMPRESA MODELO S.A.', 'Sueldo básico', 'Sin Categoría', 'FF', '1500', NULL, 0, 0, NULL);
INSERT INTO SConceptos VALUES (1, 'EMPRESA MODELO S.A.', 'Horas normales', 'Operario', 'FH', '7,5', NULL, 0, 0, 'Valor hora');
INSERT INTO SConceptos VALUES (2, 'EMPRESA MODELO S.A.', 'Horas extras', 'Operario', 'FM', '7,5*1,5', '8', 0, 0, 'Al 50%');
INSERT INTO SConceptos VALUES (3, 'EMPRESA MODELO S.A.', 'Presentismo', 'Sin Categoría', 'FF', '"TotalBruto"*0,1', NULL, 1, 0, NULL);
INSERT INTO SConceptos VALUES (4, 'EMPRESA MODELO S.A.', 'Jubilación', 'Sin Categoría', 'FD', '"TotalBruto"*0,11', NULL, 1, 0, NULL);
INSERT INTO SConceptos VALUES (5, 'EMPRESA MODELO S.A.', 'Ley 19032', 'Sin Categoría', 'FD', '"TotalBruto"*0,03', NULL, 1, 0, NULL);
INSERT INTO SConceptos VALUES (6, 'EMPRESA MODELO S.A.', 'Obra social', 'Sin Categoría', 'FD', '"TotalBruto"*0,03', NULL, 1, 0, NULL);
INSERT INTO SConceptos VALUES (7, 'EMPRESA MODELO S.A.', 'Asignación por hijo', 'Sin Categoría', 'FA', '80', NULL, 0, 0, NULL);
INSERT INTO SConceptos VALUES (8, 'EMPRESA MODELO S.A.', 'Contribuciones', 'Sin Categoría', 'FI', '"TotalBruto"*0,21', NULL, 1, 0, 'Aportes del empleador');

INSERT INTO SEmpleados VALUES ('EMPRESA MODELO S.A.', 1, 1, 'GÓMEZ', 'Juan Carlos', 'D.N.I.', 12345678,
    'Administración', 'Mañana', 'Lavalle 567', 'C.A.B.A.', '1047', 'Ciudad Autónoma de Buenos Aires',
    '4321-5678', NULL, '1970-03-15 00:00:00', 'Argentina', 'Casado/a', '1998-04-01 00:00:00', NULL,
    'Administrativo', 'Auxiliar contable', 'MEN', 'Sueldo básico', 'FAECYS', 'OSECAC',
    'Sin Centro de costos', 'LÓPEZ María Inés', 'D.N.I.', 14567890, '1972-08-20 00:00:00', 'Argentina',
    'PRI', 'Orígenes', '20-12345678-6', '01 - Activo', '01 - Servicios comunes mayor de 18 años',
    '049 - Actividades no clasificadas', 'Capital Federal - 00', '008 - A tiempo completo indeterminado',
    '126205 - OSECAC', 'Empleado de la liquidación modelo');
INSERT INTO SEmpleados VALUES ('EMPRESA MODELO S.A.', 2, 2, 'FERNÁNDEZ', 'Laura', 'D.N.I.', 23456789,
    'Depósito', 'Tarde', 'Perú 890', 'C.A.B.A.', '1068', 'Ciudad Autónoma de Buenos Aires',
    '4362-1234', NULL, '1980-11-02 00:00:00', 'Argentina', 'Soltero/a', '2003-09-15 00:00:00', NULL,
    'Operario', 'Operaria de depósito', 'JOR', 'Horas normales', 'FAECYS', 'OSECAC',
    'Sin Centro de costos', NULL, NULL, 0, NULL, NULL,
    'EST', NULL, '27-23456789-1', '01 - Activo', '01 - Servicios comunes mayor de 18 años',
    '049 - Actividades no clasificadas', 'Capital Federal - 00', '008 - A tiempo completo indeterminado',
    '126205 - OSECAC', 'Empleada de la liquidación modelo');

INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 1, 1, 'Sueldo básico', 'Sin Categoría', 'FF', '1500', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 1, 3, 'Presentismo', 'Sin Categoría', 'FF', '"TotalBruto"*0,1', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 1, 4, 'Jubilación', 'Sin Categoría', 'FD', '"TotalBruto"*0,11', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 1, 5, 'Ley 19032', 'Sin Categoría', 'FD', '"TotalBruto"*0,03', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 1, 6, 'Obra social', 'Sin Categoría', 'FD', '"TotalBruto"*0,03', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 1, 7, 'Asignación por hijo', 'Sin Categoría', 'FA', '80', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 1, 8, 'Contribuciones', 'Sin Categoría', 'FI', '"TotalBruto"*0,21', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 2, 1, 'Horas normales', 'Operario', 'FH', '7,5', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 2, 2, 'Horas extras', 'Operario', 'FM', '7,5*1,5', '8', 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 2, 3, 'Presentismo', 'Sin Categoría', 'FF', '"TotalBruto"*0,1', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 2, 4, 'Jubilación', 'Sin Categoría', 'FD', '"TotalBruto"*0,11', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 2, 5, 'Ley 19032', 'Sin Categoría', 'FD', '"TotalBruto"*0,03', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 2, 6, 'Obra social', 'Sin Categoría', 'FD', '"TotalBruto"*0,03', NULL, 0, 0);
INSERT INTO SEmpleadosConceptos VALUES ('EMPRESA MODELO S.A.', 2, 8, 'Contribuciones', 'Sin Categoría', 'FI', '"TotalBruto"*0,21', NULL, 0, 0);

INSERT INTO SHijos VALUES ('EMPRESA MODELO S.A.', 1, 'GÓMEZ Martín', 'D.N.I.', '45123456', '2004-06-10 00:00:00', NULL);

-- Variable SICOSS fields, after the fixed ones, linked to both employees.
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'V', 'Cantidad de adherentes', 'N', '0', 63, 2);
INSERT INTO SCampoSIJP VALUES ('EMPRESA MODELO S.A.', 'V', 'Remuneración total', 'N', '"TotalBruto"', 65, 12);
INSERT INTO SEmpleadosCampoSIJP VALUES ('EMPRESA MODELO S.A.', 1, 'GÓMEZ', 'Juan Carlos', 'Cantidad de adherentes', 'N', '0');
INSERT INTO SEmpleadosCampoSIJP VALUES ('EMPRESA MODELO S.A.', 1, 'GÓMEZ', 'Juan Carlos', 'Remuneración total', 'N', '"TotalBruto"');
INSERT INTO SEmpleadosCampoSIJP VALUES ('EMPRESA MODELO S.A.', 2, 'FERNÁNDEZ', 'Laura', 'Cantidad de adherentes', 'N', '0');
INSERT INTO SEmpleadosCampoSIJP VALUES ('EMPRESA MODELO S.A.', 2, 'FERNÁNDEZ', 'Laura', 'Remuneración total', 'N', '"TotalBruto"');
