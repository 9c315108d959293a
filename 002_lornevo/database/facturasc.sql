-- Schema of the database facturasc that lornevo works on (SQL Server T-SQL).
CREATE TABLE [dbo].[bancos] (
    idbanco INT IDENTITY(1,1) PRIMARY KEY,
    banco VARCHAR(100) NOT NULL
);
CREATE TABLE [dbo].[empresa] (
    idempresa INT IDENTITY(1,1) PRIMARY KEY,
    nombreem VARCHAR(100),
    razonsem VARCHAR(150),
    estadoem VARCHAR(50),
    direccionem VARCHAR(150),
    telefonoem VARCHAR(20),
    correoeleem VARCHAR(100),
    rfc VARCHAR(20)
);
CREATE TABLE [dbo].[coordinacion] (
    idcoordinacion INT IDENTITY(1,1) PRIMARY KEY,
    nombrec VARCHAR(100)
);
CREATE TABLE [dbo].[estatus] (
    idstatus INT IDENTITY(1,1) PRIMARY KEY,
    nomstatus VARCHAR(50)
);
CREATE TABLE [dbo].[conseptos] (
    idconseptos INT IDENTITY(1,1) PRIMARY KEY,
    descripcion VARCHAR(150),
    precio MONEY
);
CREATE TABLE [dbo].[conseptosc] (
    idconseptos INT IDENTITY(1,1) PRIMARY KEY,
    descripcion VARCHAR(150),
    precio MONEY
);
CREATE TABLE [dbo].[facturas] (
    idfacturas INT IDENTITY(1,1) PRIMARY KEY,
    idempresa INT REFERENCES empresa (idempresa),
    idcoordinacion INT REFERENCES coordinacion (idcoordinacion),
    fecha DATE,
    total MONEY,
    cantidadletra VARCHAR(300),
    idstatus INT REFERENCES estatus (idstatus),
    cuentacroc VARCHAR(20)
);
CREATE TABLE [dbo].[detallefac] (
    iddetallefac INT IDENTITY(1,1) PRIMARY KEY,
    idfacturas INT REFERENCES facturas (idfacturas),
    idconseptos INT REFERENCES conseptos (idconseptos),
    fecha DATE,
    precio MONEY
);
CREATE TABLE [dbo].[dtpfac] (
    iddtpfac INT IDENTITY(1,1) PRIMARY KEY,
    idfactura INT REFERENCES facturas (idfacturas),
    banco VARCHAR(100),
    fechaPago DATE,
    precio MONEY,
    nCheque VARCHAR(50)
);
CREATE TABLE [dbo].[cuota] (
    idcuota INT IDENTITY(1,1) PRIMARY KEY,
    idempresa INT REFERENCES empresa (idempresa),
    idcoordinacion INT REFERENCES coordinacion (idcoordinacion),
    fechac DATE,
    totalc MONEY,
    cantidadletrac VARCHAR(300),
    idstatus INT REFERENCES estatus (idstatus),
    cuentacrocc VARCHAR(20)
);
CREATE TABLE [dbo].[detallecuo] (
    iddetallecuo INT IDENTITY(1,1) PRIMARY KEY,
    idcuota INT REFERENCES cuota (idcuota),
    idconseptos INT REFERENCES conseptosc (idconseptos),
    fecha DATE,
    precio MONEY
);
CREATE TABLE [dbo].[dtpcuo] (
    iddtpcuo INT IDENTITY(1,1) PRIMARY KEY,
    idcuota INT REFERENCES cuota (idcuota),
    banco VARCHAR(100),
    fechaPago DATE,
    precio MONEY,
    nCheque VARCHAR(50)
);
CREATE TABLE [dbo].[usuarios] (
    idusuarios INT IDENTITY(1,1) PRIMARY KEY,
    nombreCom VARCHAR(100),
    nombreUsuario VARCHAR(50),
    contrasena VARCHAR(50),
    correoelec VARCHAR(100)
);
GO
CREATE VIEW [dbo].[facturatotales] AS
SELECT f.idfacturas, f.fecha, f.total, f.cuentacroc, e.razonsem, s.nomstatus, f.idstatus, f.idcoordinacion, c.nombrec
FROM facturas f
INNER JOIN empresa e ON f.idempresa = e.idempresa
INNER JOIN estatus s ON f.idstatus = s.idstatus
INNER JOIN coordinacion c ON f.idcoordinacion = c.idcoordinacion;
GO
CREATE VIEW [dbo].[cuotatotales] AS
SELECT q.idcuota, q.fechac, q.totalc, q.cuentacrocc, e.razonsem, s.nomstatus, q.idstatus, q.idcoordinacion, c.nombrec
FROM cuota q
INNER JOIN empresa e ON q.idempresa = e.idempresa
INNER JOIN estatus s ON q.idstatus = s.idstatus
INNER JOIN coordinacion c ON q.idcoordinacion = c.idcoordinacion;
GO
CREATE VIEW [dbo].[facturaPagadas] AS
SELECT d.idfactura, d.banco, d.fechaPago, d.precio, d.nCheque, f.cuentacroc, e.razonsem, f.idcoordinacion, c.nombrec
FROM dtpfac d
INNER JOIN facturas f ON d.idfactura = f.idfacturas
INNER JOIN empresa e ON f.idempresa = e.idempresa
INNER JOIN coordinacion c ON f.idcoordinacion = c.idcoordinacion;
GO
CREATE VIEW [dbo].[cutasPagadas] AS
SELECT d.idcuota, d.banco, d.fechaPago, d.precio, d.nCheque, q.cuentacrocc, e.razonsem, q.idcoordinacion, c.nombrec
FROM dtpcuo d
INNER JOIN cuota q ON d.idcuota = q.idcuota
INNER JOIN empresa e ON q.idempresa = e.idempresa
INNER JOIN coordinacion c ON q.idcoordinacion = c.idcoordinacion;
GO
-- The program's fixed status ids: 1 pending, 2 settled, 1003 cancelled.
SET IDENTITY_INSERT [dbo].[estatus] ON;
INSERT INTO [dbo].[estatus] (idstatus, nomstatus) VALUES (1, 'PENDIENTE');
INSERT INTO [dbo].[estatus] (idstatus, nomstatus) VALUES (2, 'LIQUIDADA');
INSERT INTO [dbo].[estatus] (idstatus, nomstatus) VALUES (1003, 'CANCELADA');
SET IDENTITY_INSERT [dbo].[estatus] OFF;
GO
