-- Schema of the drugstore database: the tables that drugstoreDataSet and its table adapters use.
CREATE TABLE [dbo].[categorias] (
    [idcat] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nombrecat] nvarchar(50) NOT NULL,
    [Activa] bit NULL
);

CREATE TABLE [dbo].[productos] (
    [id] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [categoriaID] bigint NOT NULL,
    [descripcion] nvarchar(50) NOT NULL,
    [codproveedor] nvarchar(50) NOT NULL,
    [stock] bigint NOT NULL,
    [stockminimo] bigint NOT NULL,
    [preciodecosto] real NOT NULL,
    [preciodeventa] real NOT NULL,
    [activo] bit NOT NULL
);

CREATE TABLE [dbo].[ventas] (
    [idm] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fecha] datetime NULL,
    [nroventa] bigint NULL,
    [id] bigint NULL,
    [cantidad] int NULL,
    [preciounitario] real NULL,
    [subtotal] real NULL
);
