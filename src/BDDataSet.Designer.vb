Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class BDDataSet
    Inherits Global.System.Data.DataSet

    Private tableBDProductos As BDProductosDataTable
    Private tableCategoriasPro As CategoriasProDataTable
    Private tableClientesPuntos As ClientesPuntosDataTable
    Private tableClientes As ClientesDataTable
    Private tableControlGastos As ControlGastosDataTable
    Private tableCotizacion As CotizacionDataTable
    Private tableCreditos As CreditosDataTable
    Private tableDatosEmpresa As DatosEmpresaDataTable
    Private tableDatosFacturas As DatosFacturasDataTable
    Private tableFormasPago As FormasPagoDataTable
    Private tableImpuestos As ImpuestosDataTable
    Private tableIngresoFacturas As IngresoFacturasDataTable
    Private tableLugaresAlmacen As LugaresAlmacenDataTable
    Private tableProveedoresListaFacturas As ProveedoresListaFacturasDataTable
    Private tableProveedores As ProveedoresDataTable
    Private tableRecibosFacturasCotizas As RecibosFacturasCotizasDataTable
    Private tableRecibos As RecibosDataTable
    Private tableSalidas As SalidasDataTable
    Private tableSalidasVentas As SalidasVentasDataTable
    Private tableTiposDescuentos As TiposDescuentosDataTable
    Private tableUnidadesMedidas As UnidadesMedidasDataTable
    Private tableUsuarios As UsuariosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property BDProductos() As BDProductosDataTable
        Get
            Return Me.tableBDProductos
        End Get
    End Property

    Public ReadOnly Property CategoriasPro() As CategoriasProDataTable
        Get
            Return Me.tableCategoriasPro
        End Get
    End Property

    Public ReadOnly Property ClientesPuntos() As ClientesPuntosDataTable
        Get
            Return Me.tableClientesPuntos
        End Get
    End Property

    Public ReadOnly Property Clientes() As ClientesDataTable
        Get
            Return Me.tableClientes
        End Get
    End Property

    Public ReadOnly Property ControlGastos() As ControlGastosDataTable
        Get
            Return Me.tableControlGastos
        End Get
    End Property

    Public ReadOnly Property Cotizacion() As CotizacionDataTable
        Get
            Return Me.tableCotizacion
        End Get
    End Property

    Public ReadOnly Property Creditos() As CreditosDataTable
        Get
            Return Me.tableCreditos
        End Get
    End Property

    Public ReadOnly Property DatosEmpresa() As DatosEmpresaDataTable
        Get
            Return Me.tableDatosEmpresa
        End Get
    End Property

    Public ReadOnly Property DatosFacturas() As DatosFacturasDataTable
        Get
            Return Me.tableDatosFacturas
        End Get
    End Property

    Public ReadOnly Property FormasPago() As FormasPagoDataTable
        Get
            Return Me.tableFormasPago
        End Get
    End Property

    Public ReadOnly Property Impuestos() As ImpuestosDataTable
        Get
            Return Me.tableImpuestos
        End Get
    End Property

    Public ReadOnly Property IngresoFacturas() As IngresoFacturasDataTable
        Get
            Return Me.tableIngresoFacturas
        End Get
    End Property

    Public ReadOnly Property LugaresAlmacen() As LugaresAlmacenDataTable
        Get
            Return Me.tableLugaresAlmacen
        End Get
    End Property

    Public ReadOnly Property ProveedoresListaFacturas() As ProveedoresListaFacturasDataTable
        Get
            Return Me.tableProveedoresListaFacturas
        End Get
    End Property

    Public ReadOnly Property Proveedores() As ProveedoresDataTable
        Get
            Return Me.tableProveedores
        End Get
    End Property

    Public ReadOnly Property RecibosFacturasCotizas() As RecibosFacturasCotizasDataTable
        Get
            Return Me.tableRecibosFacturasCotizas
        End Get
    End Property

    Public ReadOnly Property Recibos() As RecibosDataTable
        Get
            Return Me.tableRecibos
        End Get
    End Property

    Public ReadOnly Property Salidas() As SalidasDataTable
        Get
            Return Me.tableSalidas
        End Get
    End Property

    Public ReadOnly Property SalidasVentas() As SalidasVentasDataTable
        Get
            Return Me.tableSalidasVentas
        End Get
    End Property

    Public ReadOnly Property TiposDescuentos() As TiposDescuentosDataTable
        Get
            Return Me.tableTiposDescuentos
        End Get
    End Property

    Public ReadOnly Property UnidadesMedidas() As UnidadesMedidasDataTable
        Get
            Return Me.tableUnidadesMedidas
        End Get
    End Property

    Public ReadOnly Property Usuarios() As UsuariosDataTable
        Get
            Return Me.tableUsuarios
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "BDDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BDDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBDProductos = New BDProductosDataTable()
        MyBase.Tables.Add(Me.tableBDProductos)
        Me.tableCategoriasPro = New CategoriasProDataTable()
        MyBase.Tables.Add(Me.tableCategoriasPro)
        Me.tableClientesPuntos = New ClientesPuntosDataTable()
        MyBase.Tables.Add(Me.tableClientesPuntos)
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableControlGastos = New ControlGastosDataTable()
        MyBase.Tables.Add(Me.tableControlGastos)
        Me.tableCotizacion = New CotizacionDataTable()
        MyBase.Tables.Add(Me.tableCotizacion)
        Me.tableCreditos = New CreditosDataTable()
        MyBase.Tables.Add(Me.tableCreditos)
        Me.tableDatosEmpresa = New DatosEmpresaDataTable()
        MyBase.Tables.Add(Me.tableDatosEmpresa)
        Me.tableDatosFacturas = New DatosFacturasDataTable()
        MyBase.Tables.Add(Me.tableDatosFacturas)
        Me.tableFormasPago = New FormasPagoDataTable()
        MyBase.Tables.Add(Me.tableFormasPago)
        Me.tableImpuestos = New ImpuestosDataTable()
        MyBase.Tables.Add(Me.tableImpuestos)
        Me.tableIngresoFacturas = New IngresoFacturasDataTable()
        MyBase.Tables.Add(Me.tableIngresoFacturas)
        Me.tableLugaresAlmacen = New LugaresAlmacenDataTable()
        MyBase.Tables.Add(Me.tableLugaresAlmacen)
        Me.tableProveedoresListaFacturas = New ProveedoresListaFacturasDataTable()
        MyBase.Tables.Add(Me.tableProveedoresListaFacturas)
        Me.tableProveedores = New ProveedoresDataTable()
        MyBase.Tables.Add(Me.tableProveedores)
        Me.tableRecibosFacturasCotizas = New RecibosFacturasCotizasDataTable()
        MyBase.Tables.Add(Me.tableRecibosFacturasCotizas)
        Me.tableRecibos = New RecibosDataTable()
        MyBase.Tables.Add(Me.tableRecibos)
        Me.tableSalidas = New SalidasDataTable()
        MyBase.Tables.Add(Me.tableSalidas)
        Me.tableSalidasVentas = New SalidasVentasDataTable()
        MyBase.Tables.Add(Me.tableSalidasVentas)
        Me.tableTiposDescuentos = New TiposDescuentosDataTable()
        MyBase.Tables.Add(Me.tableTiposDescuentos)
        Me.tableUnidadesMedidas = New UnidadesMedidasDataTable()
        MyBase.Tables.Add(Me.tableUnidadesMedidas)
        Me.tableUsuarios = New UsuariosDataTable()
        MyBase.Tables.Add(Me.tableUsuarios)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class BDProductosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BDProductos")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("CodigoBarra", GetType(String))
            Me.Columns.Add("Nombre", GetType(String))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.Columns.Add("Marca", GetType(String))
            Me.Columns.Add("Proveedor", GetType(String))
            Me.Columns.Add("CostoCompra", GetType(Double))
            Me.Columns.Add("CostoVenta", GetType(Double))
            Me.Columns.Add("Cantidad", GetType(Double))
            Me.Columns.Add("FechaIngreso", GetType(Date))
            Me.Columns.Add("FechaVence", GetType(Date))
            Me.Columns.Add("Foto", GetType(String))
            Me.Columns.Add("Impuesto", GetType(Double))
            Me.Columns.Add("PorcentajeGana", GetType(Double))
            Me.Columns.Add("Categoria", GetType(String))
            Me.Columns.Add("LugarPro", GetType(String))
            Me.Columns.Add("Alerta", GetType(Boolean))
            Me.Columns.Add("Minimo", GetType(Double))
            Me.Columns.Add("Medida", GetType(String))
            Me.Columns.Add("CantidadCaja", GetType(Double))
            Me.Columns.Add("ValorCalculado", GetType(Boolean))
            Me.Columns.Add("ImagenPro", GetType(Byte()))
            Me.Columns.Add("ValorGanancia", GetType(Double))
            Me.Columns.Add("TipoDescuento", GetType(String))
            Me.Columns.Add("ValorD1", GetType(Double))
            Me.Columns.Add("ValorD2", GetType(Double))
            Me.Columns.Add("ValorD3", GetType(Double))
            Me.Columns.Add("ValorD4", GetType(Double))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CategoriasProDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CategoriasPro")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("CategoriaProducto", GetType(String))
            Me.Columns.Add("ImagenCategoria", GetType(Byte()))
            Me.Columns.Add("EditableEnVenta", GetType(Boolean))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ClientesPuntosDataTable
        Inherits ClientesDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "ClientesPuntos"
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Clientes")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("Nombre", GetType(String))
            Me.Columns.Add("RTN", GetType(String))
            Me.Columns.Add("Direccion", GetType(String))
            Me.Columns.Add("Telefono", GetType(String))
            Me.Columns.Add("Sexo", GetType(String))
            Me.Columns.Add("Edad", GetType(Integer))
            Me.Columns.Add("Correo", GetType(String))
            Me.Columns.Add("Puntos", GetType(Double))
            Me.Columns.Add("ValorPuntos", GetType(Double))
            Me.Columns.Add("FechaIngreso", GetType(Date))
            Me.Columns.Add("TipoCliente", GetType(String))
            Me.Columns.Add("DescuentoCliente", GetType(String))
            Me.Columns.Add("CreditosHabilitados", GetType(String))
            Me.Columns.Add("Creditos", GetType(Boolean))
            Me.Columns.Add("FechaPagoCredito", GetType(Date))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ControlGastosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ControlGastos")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("Fecha", GetType(Date))
            Me.Columns.Add("Motivo", GetType(String))
            Me.Columns.Add("Total", GetType(Double))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CotizacionDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Cotizacion")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("NRecibo", GetType(String))
            Me.Columns.Add("NFactura", GetType(String))
            Me.Columns.Add("NCotiza", GetType(String))
            Me.Columns.Add("CodigoPro", GetType(String))
            Me.Columns.Add("Producto", GetType(String))
            Me.Columns.Add("Cantidad", GetType(Double))
            Me.Columns.Add("Valor", GetType(Double))
            Me.Columns.Add("Impuesto", GetType(Double))
            Me.Columns.Add("Descuento", GetType(Double))
            Me.Columns.Add("Total", GetType(Double))
            Me.Columns.Add("Fecha", GetType(Date))
            Me.Columns.Add("TotalCotiza", GetType(Double))
            Me.Columns.Add("TotalImpuesto", GetType(Double))
            Me.Columns.Add("VLetras", GetType(String))
            Me.Columns.Add("CodigoCliente", GetType(String))
            Me.Columns.Add("Cliente", GetType(String))
            Me.Columns.Add("TipodePago", GetType(String))
            Me.Columns.Add("NOCExon", GetType(String))
            Me.Columns.Add("ConstRegExon", GetType(String))
            Me.Columns.Add("RegistroSAG", GetType(String))
            Me.Columns.Add("ObservacionesCotiza", GetType(String))
            Me.Columns.Add("Responsable", GetType(String))
            Me.Columns.Add("CostoProducto", GetType(Double))
            Me.Columns.Add("CategoriaProCot", GetType(String))
            Me.Columns.Add("ProveedorProCot", GetType(String))
            Me.Columns.Add("MarcaProCot", GetType(String))
            Me.Columns.Add("CodigoBarra", GetType(String))
            Me.Columns.Add("ComprobantePago", GetType(String))
            Me.Columns.Add("ImpuestoDelProducto", GetType(String))
            Me.Columns.Add("TipoEstado", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub

        Public Function FindById(ByVal Id As Integer) As CotizacionRow
            Return CType(Me.Rows.Find(New Object() {Id}),CotizacionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CotizacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CotizacionRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CreditosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Creditos")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("Numero", GetType(String))
            Me.Columns.Add("Valor", GetType(Double))
            Me.Columns.Add("Proveedor", GetType(String))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.Columns.Add("Estado", GetType(String))
            Me.Columns.Add("TipoPago", GetType(String))
            Me.Columns.Add("DescripcionPago", GetType(String))
            Me.Columns.Add("Foto", GetType(String))
            Me.Columns.Add("NumeroPago", GetType(String))
            Me.Columns.Add("DescuentoCredito", GetType(Double))
            Me.Columns.Add("ValorPagado", GetType(Double))
            Me.Columns.Add("TotalDeuda", GetType(Double))
            Me.Columns.Add("ImagenDocumento", GetType(Byte()))
            Me.Columns.Add("Seleccionado", GetType(Boolean))
            Me.Columns.Add("FechaCredito", GetType(Date))
            Me.Columns.Add("FechaPago", GetType(Date))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DatosEmpresaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DatosEmpresa")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("Nombre", GetType(String))
            Me.Columns.Add("Legal1", GetType(String))
            Me.Columns.Add("Legal2", GetType(String))
            Me.Columns.Add("Legal3", GetType(String))
            Me.Columns.Add("Legal4", GetType(String))
            Me.Columns.Add("Datolegal1", GetType(String))
            Me.Columns.Add("Datolegal2", GetType(String))
            Me.Columns.Add("Datolegal3", GetType(String))
            Me.Columns.Add("Datolegal4", GetType(String))
            Me.Columns.Add("Direccion", GetType(String))
            Me.Columns.Add("Eslogan", GetType(String))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.Columns.Add("Telefono", GetType(String))
            Me.Columns.Add("Correo", GetType(String))
            Me.Columns.Add("Web", GetType(String))
            Me.Columns.Add("Logo", GetType(String))
            Me.Columns.Add("Serial", GetType(String))
            Me.Columns.Add("ValorPuntos", GetType(Double))
            Me.Columns.Add("UltimaFactura", GetType(Integer))
            Me.Columns.Add("UltimaCotiza", GetType(Integer))
            Me.Columns.Add("UltimoRecibo", GetType(Integer))
            Me.Columns.Add("RutaServer", GetType(String))
            Me.Columns.Add("DivicionPuntos", GetType(Double))
            Me.Columns.Add("ImagenLogo", GetType(Byte()))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DatosFacturasDataTable
        Inherits DatosEmpresaDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "DatosFacturas"
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FormasPagoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("FormasPago")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("TipoPago", GetType(String))
            Me.Columns.Add("DescripcionTP", GetType(String))
            Me.Columns.Add("CuentaTP", GetType(String))
            Me.Columns.Add("DeCredito", GetType(Boolean))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ImpuestosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Impuestos")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("ValorImpuesto", GetType(Double))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class IngresoFacturasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("IngresoFacturas")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("FechaIngreso", GetType(Date))
            Me.Columns.Add("TipoDocumento", GetType(String))
            Me.Columns.Add("NoDocumento", GetType(String))
            Me.Columns.Add("NoOrden", GetType(String))
            Me.Columns.Add("ProveedorPro", GetType(String))
            Me.Columns.Add("RequeridoPor", GetType(String))
            Me.Columns.Add("CodigoBarraPro", GetType(String))
            Me.Columns.Add("CostoVenta", GetType(Double))
            Me.Columns.Add("NombrePro", GetType(String))
            Me.Columns.Add("MarcaPro", GetType(String))
            Me.Columns.Add("CategoriaPro", GetType(String))
            Me.Columns.Add("CantidadIngreso", GetType(Double))
            Me.Columns.Add("Foto", GetType(String))
            Me.Columns.Add("PrecioCompra", GetType(Double))
            Me.Columns.Add("PorcentajeGana", GetType(Double))
            Me.Columns.Add("TotalPrecio", GetType(Double))
            Me.Columns.Add("Medida", GetType(String))
            Me.Columns.Add("CantidadCaja", GetType(Double))
            Me.Columns.Add("LugarPro", GetType(String))
            Me.Columns.Add("ImagenPro", GetType(Byte()))
            Me.Columns.Add("Impuesto", GetType(Double))
            Me.Columns.Add("Alerta", GetType(Boolean))
            Me.Columns.Add("Usuario", GetType(String))
            Me.Columns.Add("Minimo", GetType(Double))
            Me.Columns.Add("Observaciones", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LugaresAlmacenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LugaresAlmacen")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("LugarPosicion", GetType(String))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ProveedoresListaFacturasDataTable
        Inherits IngresoFacturasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "ProveedoresListaFacturas"
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ProveedoresDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Proveedores")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("Nombre", GetType(String))
            Me.Columns.Add("Legal1", GetType(String))
            Me.Columns.Add("Legal2", GetType(String))
            Me.Columns.Add("Legal3", GetType(String))
            Me.Columns.Add("DatoLegal1", GetType(String))
            Me.Columns.Add("DatoLegal2", GetType(String))
            Me.Columns.Add("DatoLegal3", GetType(String))
            Me.Columns.Add("Direccion", GetType(String))
            Me.Columns.Add("Telefono", GetType(String))
            Me.Columns.Add("Encargado", GetType(String))
            Me.Columns.Add("Correo", GetType(String))
            Me.Columns.Add("NCuenta", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RecibosFacturasCotizasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RecibosFacturasCotizas")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add("NRecibo", GetType(String))
            Me.Columns.Add("NFactura", GetType(String))
            Me.Columns.Add("NCotiza", GetType(String))
            Me.Columns.Add("TipodePago", GetType(String))
            Me.Columns.Add("Fecha", GetType(Date))
            Me.Columns.Add("Responsable", GetType(String))
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RecibosDataTable
        Inherits CotizacionDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Recibos"
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SalidasDataTable
        Inherits CotizacionDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Salidas"
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SalidasVentasDataTable
        Inherits CotizacionDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "SalidasVentas"
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TiposDescuentosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TiposDescuentos")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("TipoDescuento", GetType(String))
            Me.Columns.Add("ValorDescuento", GetType(Double))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UnidadesMedidasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("UnidadesMedidas")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("UnidadMedida", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UsuariosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Usuarios")
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)) With {.AutoIncrement = true, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = false, .ReadOnly = true})
            Me.Columns.Add("Nombre", GetType(String))
            Me.Columns.Add("Clave", GetType(String))
            Me.Columns.Add("Op1", GetType(Boolean))
            Me.Columns.Add("Op2", GetType(Boolean))
            Me.Columns.Add("Op3", GetType(Boolean))
            Me.Columns.Add("Op4", GetType(Boolean))
            Me.Columns.Add("Op5", GetType(Boolean))
            Me.Columns.Add("Op6", GetType(Boolean))
            Me.Columns.Add("Op7", GetType(Boolean))
            Me.Columns.Add("Op8", GetType(Boolean))
            Me.Columns.Add("Op9", GetType(Boolean))
            Me.Columns.Add("Op10", GetType(Boolean))
            Me.Columns.Add("Op11", GetType(Boolean))
            Me.Columns.Add("Op12", GetType(Boolean))
            Me.Columns.Add("Op13", GetType(Boolean))
            Me.Columns.Add("Op14", GetType(Boolean))
            Me.Columns.Add("Op15", GetType(Boolean))
            Me.Columns.Add("Op16", GetType(Boolean))
            Me.Columns.Add("Op17", GetType(Boolean))
            Me.Columns.Add("Op18", GetType(Boolean))
            Me.Columns.Add("Op19", GetType(Boolean))
            Me.Columns.Add("Op20", GetType(Boolean))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CotizacionRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
