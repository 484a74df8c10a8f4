-- RaldeVan database (SQLite through the OleDb stand-in): one table per table of BDDataSet, but for
-- the queries over them (ClientesPuntos reads Clientes; DatosFacturas, DatosEmpresa;
-- ProveedoresListaFacturas, IngresoFacturas; Recibos, RecibosFacturasCotizas, Salidas and
-- SalidasVentas, Cotizacion), and the one DatosEmpresa row the program starts with: company data
-- and the counters. Number columns start at 0, as Access makes them.

CREATE TABLE BDProductos (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    CodigoBarra TEXT,
    Nombre TEXT,
    Descripcion TEXT,
    Marca TEXT,
    Proveedor TEXT,
    CostoCompra DOUBLE DEFAULT 0,
    CostoVenta DOUBLE DEFAULT 0,
    Cantidad DOUBLE DEFAULT 0,
    FechaIngreso DATETIME,
    FechaVence DATETIME,
    Foto TEXT,
    Impuesto DOUBLE DEFAULT 0,
    PorcentajeGana DOUBLE DEFAULT 0,
    Categoria TEXT,
    LugarPro TEXT,
    Alerta BOOLEAN,
    Minimo DOUBLE DEFAULT 0,
    Medida TEXT,
    CantidadCaja DOUBLE DEFAULT 0,
    ValorCalculado BOOLEAN,
    ImagenPro BLOB,
    ValorGanancia DOUBLE DEFAULT 0,
    TipoDescuento TEXT,
    ValorD1 DOUBLE DEFAULT 0,
    ValorD2 DOUBLE DEFAULT 0,
    ValorD3 DOUBLE DEFAULT 0,
    ValorD4 DOUBLE DEFAULT 0
);

CREATE TABLE CategoriasPro (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    CategoriaProducto TEXT,
    ImagenCategoria BLOB,
    EditableEnVenta BOOLEAN
);

CREATE TABLE Clientes (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre TEXT,
    RTN TEXT,
    Direccion TEXT,
    Telefono TEXT,
    Sexo TEXT,
    Edad INTEGER DEFAULT 0,
    Correo TEXT,
    Puntos DOUBLE DEFAULT 0,
    ValorPuntos DOUBLE DEFAULT 0,
    FechaIngreso DATETIME,
    TipoCliente TEXT,
    DescuentoCliente TEXT,
    CreditosHabilitados TEXT,
    Creditos BOOLEAN,
    FechaPagoCredito DATETIME
);

CREATE TABLE ControlGastos (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Fecha DATETIME,
    Motivo TEXT,
    Total DOUBLE DEFAULT 0
);

CREATE TABLE Cotizacion (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    NRecibo TEXT,
    NFactura TEXT,
    NCotiza TEXT,
    CodigoPro TEXT,
    Producto TEXT,
    Cantidad DOUBLE DEFAULT 0,
    Valor DOUBLE DEFAULT 0,
    Impuesto DOUBLE DEFAULT 0,
    Descuento DOUBLE DEFAULT 0,
    Total DOUBLE DEFAULT 0,
    Fecha DATETIME,
    TotalCotiza DOUBLE DEFAULT 0,
    TotalImpuesto DOUBLE DEFAULT 0,
    VLetras TEXT,
    CodigoCliente TEXT,
    Cliente TEXT,
    TipodePago TEXT,
    NOCExon TEXT,
    ConstRegExon TEXT,
    RegistroSAG TEXT,
    ObservacionesCotiza TEXT,
    Responsable TEXT,
    CostoProducto DOUBLE DEFAULT 0,
    CategoriaProCot TEXT,
    ProveedorProCot TEXT,
    MarcaProCot TEXT,
    CodigoBarra TEXT,
    ComprobantePago TEXT,
    ImpuestoDelProducto TEXT,
    TipoEstado TEXT
);

CREATE TABLE Creditos (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Numero TEXT,
    Valor DOUBLE DEFAULT 0,
    Proveedor TEXT,
    Descripcion TEXT,
    Estado TEXT,
    TipoPago TEXT,
    DescripcionPago TEXT,
    Foto TEXT,
    NumeroPago TEXT,
    DescuentoCredito DOUBLE DEFAULT 0,
    ValorPagado DOUBLE DEFAULT 0,
    TotalDeuda DOUBLE DEFAULT 0,
    ImagenDocumento BLOB,
    Seleccionado BOOLEAN,
    FechaCredito DATETIME,
    FechaPago DATETIME
);

CREATE TABLE DatosEmpresa (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre TEXT,
    Legal1 TEXT,
    Legal2 TEXT,
    Legal3 TEXT,
    Legal4 TEXT,
    Datolegal1 TEXT,
    Datolegal2 TEXT,
    Datolegal3 TEXT,
    Datolegal4 TEXT,
    Direccion TEXT,
    Eslogan TEXT,
    Descripcion TEXT,
    Telefono TEXT,
    Correo TEXT,
    Web TEXT,
    Logo TEXT,
    Serial TEXT,
    ValorPuntos DOUBLE DEFAULT 0,
    UltimaFactura INTEGER DEFAULT 0,
    UltimaCotiza INTEGER DEFAULT 0,
    UltimoRecibo INTEGER DEFAULT 0,
    RutaServer TEXT,
    DivicionPuntos DOUBLE DEFAULT 0,
    ImagenLogo BLOB
);

CREATE TABLE FormasPago (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    TipoPago TEXT,
    DescripcionTP TEXT,
    CuentaTP TEXT,
    DeCredito BOOLEAN
);

CREATE TABLE Impuestos (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    ValorImpuesto DOUBLE DEFAULT 0,
    Descripcion TEXT
);

CREATE TABLE IngresoFacturas (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    FechaIngreso DATETIME,
    TipoDocumento TEXT,
    NoDocumento TEXT,
    NoOrden TEXT,
    ProveedorPro TEXT,
    RequeridoPor TEXT,
    CodigoBarraPro TEXT,
    CostoVenta DOUBLE DEFAULT 0,
    NombrePro TEXT,
    MarcaPro TEXT,
    CategoriaPro TEXT,
    CantidadIngreso DOUBLE DEFAULT 0,
    Foto TEXT,
    PrecioCompra DOUBLE DEFAULT 0,
    PorcentajeGana DOUBLE DEFAULT 0,
    TotalPrecio DOUBLE DEFAULT 0,
    Medida TEXT,
    CantidadCaja DOUBLE DEFAULT 0,
    LugarPro TEXT,
    ImagenPro BLOB,
    Impuesto DOUBLE DEFAULT 0,
    Alerta BOOLEAN,
    Usuario TEXT,
    Minimo DOUBLE DEFAULT 0,
    Observaciones TEXT
);

CREATE TABLE LugaresAlmacen (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    LugarPosicion TEXT,
    Descripcion TEXT
);

CREATE TABLE Proveedores (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre TEXT,
    Legal1 TEXT,
    Legal2 TEXT,
    Legal3 TEXT,
    DatoLegal1 TEXT,
    DatoLegal2 TEXT,
    DatoLegal3 TEXT,
    Direccion TEXT,
    Telefono TEXT,
    Encargado TEXT,
    Correo TEXT,
    NCuenta TEXT
);

CREATE TABLE TiposDescuentos (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    TipoDescuento TEXT,
    ValorDescuento DOUBLE DEFAULT 0
);

CREATE TABLE UnidadesMedidas (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    UnidadMedida TEXT
);

CREATE TABLE Usuarios (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre TEXT,
    Clave TEXT,
    Op1 BOOLEAN,
    Op2 BOOLEAN,
    Op3 BOOLEAN,
    Op4 BOOLEAN,
    Op5 BOOLEAN,
    Op6 BOOLEAN,
    Op7 BOOLEAN,
    Op8 BOOLEAN,
    Op9 BOOLEAN,
    Op10 BOOLEAN,
    Op11 BOOLEAN,
    Op12 BOOLEAN,
    Op13 BOOLEAN,
    Op14 BOOLEAN,
    Op15 BOOLEAN,
    Op16 BOOLEAN,
    Op17 BOOLEAN,
    Op18 BOOLEAN,
    Op19 BOOLEAN,
    Op20 BOOLEAN
);

INSERT INTO DatosEmpresa (Nombre, Legal1, Datolegal1, Legal2, Datolegal2, Legal3, Legal4, Direccion, Telefono, Correo, ValorPuntos, UltimaFactura, UltimaCotiza, UltimoRecibo, DivicionPuntos)
VALUES ('Mi Empresa', 'RTN', '', 'CAI', '', '0', '0', '', '', '', 0, 0, 0, 0, 1);
