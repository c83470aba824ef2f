-- Schema of the colavirtual database (SQL Server): the tables that the TableAdapters of src/App.vbproj use.

CREATE TABLE [dbo].[agenda] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [USERID] nvarchar(100) NOT NULL,
    [BAGNUMBER] nvarchar(100),
    [NAME] nvarchar(100),
    [DEFAULTDEPTID] nvarchar(100),
    [GENDER] nvarchar(100),
    [TITLE] nvarchar(100),
    [PRIVILEGE] nvarchar(100),
    [PASSWORD] nvarchar(100),
    [CARDNO] nvarchar(100),
    [VERIFYPASS] nvarchar(100),
    [VERIFICATIONMETHOD] nvarchar(100)
);

CREATE TABLE [dbo].[configuracion] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [empresa] nvarchar(100),
    [sucursal] nvarchar(100),
    [campo] nvarchar(250),
    [valor] nvarchar(250),
    [tipodedato] nvarchar(100),
    [habilitado] bit,
    [modulo] nvarchar(50)
);

CREATE TABLE [dbo].[historico] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [servicio] nvarchar(100),
    [idpuesto] int,
    [idticket] int,
    [evento] nvarchar(100),
    [fechahora] datetime,
    [idcajero] int,
    [tipo] nvarchar(100)
);

CREATE TABLE [dbo].[llamada] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [puestoid] int,
    [nombre] nvarchar(100),
    [ticket] int,
    [estado] bit,
    [servicio] nvarchar(100)
);

CREATE TABLE [dbo].[mensajes] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nombre] nvarchar(100),
    [texto] nvarchar(max),
    [color] nvarchar(100),
    [estado] bit,
    [orden] int
);

CREATE TABLE [dbo].[puestos] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nombre] nvarchar(100),
    [fecha] datetime,
    [idpersona] int,
    [habilitada] bit,
    [libre] bit,
    [servicio] nvarchar(100),
    [atender_prioridad] bit
);

CREATE TABLE [dbo].[temp_tickets_atendidos] (
    [idticket] int NOT NULL,
    [servicio] nvarchar(100) NOT NULL,
    [hora] datetime NOT NULL,
    [nroticket] nvarchar(100) NOT NULL,
    [puesto] nvarchar(100) NOT NULL,
    [prioridad] bit NOT NULL,
    [idpantalla] int NOT NULL
);

CREATE TABLE [dbo].[tickets] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idpuesto] int,
    [idpersona] int,
    [nroticket] nchar(10),
    [servicio] nvarchar(100),
    [tarjeta] bit,
    [prioridad] bit,
    [emitido] datetime,
    [atendido] datetime,
    [finalizado] datetime,
    [derivado] bit,
    [descartado] datetime,
    [preferencial] bit,
    [boton] nvarchar(100),
    [operacion] nvarchar(100),
    [textoticket] nvarchar(max),
    [textopuesto] nvarchar(max),
    [idcliente] nvarchar(100),
    [idpantalla] int,
    [datocliente] nvarchar(max)
);

CREATE TABLE [dbo].[videos] (
    [id] int NOT NULL PRIMARY KEY,
    [nombre] nvarchar(100),
    [archivo] nvarchar(260),
    [estado] bit,
    [lunes] bit,
    [martes] bit,
    [miercoles] bit,
    [jueves] bit,
    [viernes] bit,
    [sabado] bit,
    [domingo] bit
);

CREATE TABLE [dbo].[botones] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nombre] nvarchar(100),
    [prefijo] nvarchar(100),
    [texto] nvarchar(max),
    [color] int,
    [fondo] nvarchar(100),
    [idpadre] int,
    [habilitado] bit,
    [servicio] nvarchar(100),
    [prioridad] bit,
    [tarjeta] bit,
    [orden] smallint,
    [idpuesto] int,
    [idpantalla] smallint
);
