Partial Class VerTablas
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ProveedorProLabel As System.Windows.Forms.Label
        Dim NoDocumentoLabel As System.Windows.Forms.Label
        Dim FechaIngresoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VerTablas))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.NavigationPane1 = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.NavigationPageProductos = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton31 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BDProductosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.BDProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.GridProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaVence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFoto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeGana = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLugarPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlerta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadCaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorCalculado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagenPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorGanancia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavigationPageSalidas = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton30 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.CotizacionGridControl = New DevExpress.XtraGrid.GridControl()
        Me.CotizacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridSalidasVentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNRecibo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNCotiza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCotiza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVLetras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipodePago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOCExon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConstRegExon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegistroSAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservacionesCotiza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResponsable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoriaProCot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedorProCot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarcaProCot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarra1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComprobantePago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuestoDelProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavigationPageCreditos = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton29 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.CreditosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.CreditosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridCreditos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcionPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFoto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuentoCredito = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorPagado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDeuda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagenDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCredito = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavigationPageProveedores = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton28 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.ProveedoresGridControl = New DevExpress.XtraGrid.GridControl()
        Me.ProveedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridProveedores = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLegal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLegal2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLegal3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatoLegal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatoLegal2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatoLegal3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDireccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEncargado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorreo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNCuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavigationPageClientes = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.SplitContainerControl5 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton27 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.ClientesGridControl = New DevExpress.XtraGrid.GridControl()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridClientes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDireccion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefono1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSexo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEdad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorreo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuntos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorPuntos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaIngreso1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuentoCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavigationPageCatEstUni = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton25 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton26 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton23 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton24 = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl7 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl8 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.CategoriasProGridControl = New DevExpress.XtraGrid.GridControl()
        Me.CategoriasProBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridCategoria = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoriaProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagenCategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditableEnVenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LugaresAlmacenGridControl = New DevExpress.XtraGrid.GridControl()
        Me.LugaresAlmacenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLugarEstante = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLugarPosicion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UnidadesMedidasGridControl = New DevExpress.XtraGrid.GridControl()
        Me.UnidadesMedidasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridUnidadMedida = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidadMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavigationPageFacturas = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.SplitContainerControl9 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.NoDocumentoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IngresoFacturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.ProveedorProTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.IngresoFacturasGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridFacturas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaIngreso2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoOrden = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedorPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequeridoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarraPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarcaPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoriaPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFoto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeGana1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMedida1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadCaja1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLugarPro1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagenPro1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlerta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BDProductosTableAdapter = New RaldeVan.BDDataSetTableAdapters.BDProductosTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.CategoriasProTableAdapter = New RaldeVan.BDDataSetTableAdapters.CategoriasProTableAdapter()
        Me.ClientesTableAdapter = New RaldeVan.BDDataSetTableAdapters.ClientesTableAdapter()
        Me.CotizacionTableAdapter = New RaldeVan.BDDataSetTableAdapters.CotizacionTableAdapter()
        Me.CreditosTableAdapter = New RaldeVan.BDDataSetTableAdapters.CreditosTableAdapter()
        Me.LugaresAlmacenTableAdapter = New RaldeVan.BDDataSetTableAdapters.LugaresAlmacenTableAdapter()
        Me.ProveedoresTableAdapter = New RaldeVan.BDDataSetTableAdapters.ProveedoresTableAdapter()
        Me.UnidadesMedidasTableAdapter = New RaldeVan.BDDataSetTableAdapters.UnidadesMedidasTableAdapter()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.IngresoFacturasTableAdapter = New RaldeVan.BDDataSetTableAdapters.IngresoFacturasTableAdapter()
        Me.FechaIngresoDateEdit = New DevExpress.XtraEditors.DateEdit()
        ProveedorProLabel = New System.Windows.Forms.Label()
        NoDocumentoLabel = New System.Windows.Forms.Label()
        FechaIngresoLabel = New System.Windows.Forms.Label()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPane1.SuspendLayout()
        Me.NavigationPageProductos.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel2.SuspendLayout()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPageSalidas.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.CotizacionGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSalidasVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPageCreditos.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl3.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl3.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.Panel2.SuspendLayout()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.CreditosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCreditos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPageProveedores.SuspendLayout()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl4.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl4.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.Panel2.SuspendLayout()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.ProveedoresGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPageClientes.SuspendLayout()
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl5.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl5.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl5.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl5.Panel2.SuspendLayout()
        Me.SplitContainerControl5.SuspendLayout()
        CType(Me.ClientesGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPageCatEstUni.SuspendLayout()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl6.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl6.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.Panel2.SuspendLayout()
        Me.SplitContainerControl6.SuspendLayout()
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl7.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl7.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl7.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl7.Panel2.SuspendLayout()
        Me.SplitContainerControl7.SuspendLayout()
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl8.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl8.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl8.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl8.Panel2.SuspendLayout()
        Me.SplitContainerControl8.SuspendLayout()
        CType(Me.CategoriasProGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriasProBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LugaresAlmacenGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LugaresAlmacenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLugarEstante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnidadesMedidasGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUnidadMedida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPageFacturas.SuspendLayout()
        CType(Me.SplitContainerControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl9.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl9.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl9.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl9.Panel2.SuspendLayout()
        Me.SplitContainerControl9.SuspendLayout()
        CType(Me.NoDocumentoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedorProTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngresoFacturasGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaIngresoDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaIngresoDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProveedorProLabel
        '
        ProveedorProLabel.AutoSize = True
        ProveedorProLabel.Location = New System.Drawing.Point(463, 46)
        ProveedorProLabel.Name = "ProveedorProLabel"
        ProveedorProLabel.Size = New System.Drawing.Size(80, 13)
        ProveedorProLabel.TabIndex = 24
        ProveedorProLabel.Text = "Proveedor Pro:"
        '
        'NoDocumentoLabel
        '
        NoDocumentoLabel.AutoSize = True
        NoDocumentoLabel.Location = New System.Drawing.Point(628, 46)
        NoDocumentoLabel.Name = "NoDocumentoLabel"
        NoDocumentoLabel.Size = New System.Drawing.Size(81, 13)
        NoDocumentoLabel.TabIndex = 25
        NoDocumentoLabel.Text = "No Documento:"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 2
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1370, 158)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "SALIR/CERRAR"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opciones Principales"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'NavigationPane1
        '
        Me.NavigationPane1.Controls.Add(Me.NavigationPageProductos)
        Me.NavigationPane1.Controls.Add(Me.NavigationPageSalidas)
        Me.NavigationPane1.Controls.Add(Me.NavigationPageCreditos)
        Me.NavigationPane1.Controls.Add(Me.NavigationPageProveedores)
        Me.NavigationPane1.Controls.Add(Me.NavigationPageClientes)
        Me.NavigationPane1.Controls.Add(Me.NavigationPageCatEstUni)
        Me.NavigationPane1.Controls.Add(Me.NavigationPageFacturas)
        Me.NavigationPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPane1.Location = New System.Drawing.Point(0, 158)
        Me.NavigationPane1.Name = "NavigationPane1"
        Me.NavigationPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPageProductos, Me.NavigationPageSalidas, Me.NavigationPageCreditos, Me.NavigationPageFacturas, Me.NavigationPageProveedores, Me.NavigationPageClientes, Me.NavigationPageCatEstUni})
        Me.NavigationPane1.RegularSize = New System.Drawing.Size(1370, 564)
        Me.NavigationPane1.SelectedPage = Me.NavigationPageProductos
        Me.NavigationPane1.Size = New System.Drawing.Size(1370, 564)
        Me.NavigationPane1.TabIndex = 1
        Me.NavigationPane1.Text = "Tabla Productos"
        '
        'NavigationPageProductos
        '
        Me.NavigationPageProductos.Caption = "Productos"
        Me.NavigationPageProductos.Controls.Add(Me.SplitContainerControl2)
        Me.NavigationPageProductos.Name = "NavigationPageProductos"
        Me.NavigationPageProductos.Size = New System.Drawing.Size(1132, 491)
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SimpleButton2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SimpleButton3)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SimpleButton31)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SimpleButton1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.BDProductosGridControl)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1132, 491)
        Me.SplitContainerControl2.SplitterPosition = 60
        Me.SplitContainerControl2.TabIndex = 1
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(273, 9)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton2.TabIndex = 24
        Me.SimpleButton2.Text = "Contraer"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(138, 9)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton3.TabIndex = 23
        Me.SimpleButton3.Text = "Expandir"
        '
        'SimpleButton31
        '
        Me.SimpleButton31.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton31.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton31.Location = New System.Drawing.Point(1003, 9)
        Me.SimpleButton31.Name = "SimpleButton31"
        Me.SimpleButton31.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton31.TabIndex = 22
        Me.SimpleButton31.Text = "A EXCEL"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(3, 9)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "VER DATOS"
        '
        'BDProductosGridControl
        '
        Me.BDProductosGridControl.DataSource = Me.BDProductosBindingSource
        Me.BDProductosGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BDProductosGridControl.Location = New System.Drawing.Point(0, 0)
        Me.BDProductosGridControl.MainView = Me.GridProductos
        Me.BDProductosGridControl.MenuManager = Me.RibbonControl1
        Me.BDProductosGridControl.Name = "BDProductosGridControl"
        Me.BDProductosGridControl.Size = New System.Drawing.Size(1132, 421)
        Me.BDProductosGridControl.TabIndex = 0
        Me.BDProductosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridProductos})
        '
        'BDProductosBindingSource
        '
        Me.BDProductosBindingSource.DataMember = "BDProductos"
        Me.BDProductosBindingSource.DataSource = Me.BDDataSet
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridProductos
        '
        Me.GridProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoBarra, Me.colNombre, Me.colDescripcion, Me.colMarca, Me.colProveedor, Me.colCostoCompra, Me.colCostoVenta, Me.colCantidad, Me.colFechaIngreso, Me.colFechaVence, Me.colFoto, Me.colImpuesto, Me.colPorcentajeGana, Me.colCategoria, Me.colLugarPro, Me.colAlerta, Me.colMinimo, Me.colId, Me.colMedida, Me.colCantidadCaja, Me.colValorCalculado, Me.colImagenPro, Me.colValorGanancia})
        Me.GridProductos.GridControl = Me.BDProductosGridControl
        Me.GridProductos.GroupCount = 1
        Me.GridProductos.Name = "GridProductos"
        Me.GridProductos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colProveedor, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCodigoBarra
        '
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.Name = "colCodigoBarra"
        Me.colCodigoBarra.OptionsColumn.ReadOnly = True
        Me.colCodigoBarra.Visible = True
        Me.colCodigoBarra.VisibleIndex = 0
        Me.colCodigoBarra.Width = 93
        '
        'colNombre
        '
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.OptionsColumn.ReadOnly = True
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 1
        Me.colNombre.Width = 155
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.ReadOnly = True
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 2
        Me.colDescripcion.Width = 228
        '
        'colMarca
        '
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.Name = "colMarca"
        Me.colMarca.OptionsColumn.ReadOnly = True
        Me.colMarca.Visible = True
        Me.colMarca.VisibleIndex = 4
        Me.colMarca.Width = 67
        '
        'colProveedor
        '
        Me.colProveedor.FieldName = "Proveedor"
        Me.colProveedor.Name = "colProveedor"
        Me.colProveedor.OptionsColumn.ReadOnly = True
        Me.colProveedor.Visible = True
        Me.colProveedor.VisibleIndex = 5
        Me.colProveedor.Width = 218
        '
        'colCostoCompra
        '
        Me.colCostoCompra.FieldName = "CostoCompra"
        Me.colCostoCompra.Name = "colCostoCompra"
        Me.colCostoCompra.OptionsColumn.ReadOnly = True
        Me.colCostoCompra.Visible = True
        Me.colCostoCompra.VisibleIndex = 5
        Me.colCostoCompra.Width = 57
        '
        'colCostoVenta
        '
        Me.colCostoVenta.FieldName = "CostoVenta"
        Me.colCostoVenta.Name = "colCostoVenta"
        Me.colCostoVenta.OptionsColumn.ReadOnly = True
        Me.colCostoVenta.Visible = True
        Me.colCostoVenta.VisibleIndex = 6
        Me.colCostoVenta.Width = 57
        '
        'colCantidad
        '
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.ReadOnly = True
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 7
        Me.colCantidad.Width = 40
        '
        'colFechaIngreso
        '
        Me.colFechaIngreso.FieldName = "FechaIngreso"
        Me.colFechaIngreso.Name = "colFechaIngreso"
        Me.colFechaIngreso.OptionsColumn.ReadOnly = True
        '
        'colFechaVence
        '
        Me.colFechaVence.FieldName = "FechaVence"
        Me.colFechaVence.Name = "colFechaVence"
        Me.colFechaVence.OptionsColumn.ReadOnly = True
        '
        'colFoto
        '
        Me.colFoto.FieldName = "Foto"
        Me.colFoto.Name = "colFoto"
        Me.colFoto.OptionsColumn.ReadOnly = True
        '
        'colImpuesto
        '
        Me.colImpuesto.FieldName = "Impuesto"
        Me.colImpuesto.Name = "colImpuesto"
        Me.colImpuesto.OptionsColumn.ReadOnly = True
        Me.colImpuesto.Visible = True
        Me.colImpuesto.VisibleIndex = 8
        Me.colImpuesto.Width = 54
        '
        'colPorcentajeGana
        '
        Me.colPorcentajeGana.FieldName = "PorcentajeGana"
        Me.colPorcentajeGana.Name = "colPorcentajeGana"
        Me.colPorcentajeGana.OptionsColumn.ReadOnly = True
        Me.colPorcentajeGana.Visible = True
        Me.colPorcentajeGana.VisibleIndex = 9
        Me.colPorcentajeGana.Width = 46
        '
        'colCategoria
        '
        Me.colCategoria.FieldName = "Categoria"
        Me.colCategoria.Name = "colCategoria"
        Me.colCategoria.OptionsColumn.ReadOnly = True
        Me.colCategoria.Visible = True
        Me.colCategoria.VisibleIndex = 3
        Me.colCategoria.Width = 102
        '
        'colLugarPro
        '
        Me.colLugarPro.FieldName = "LugarPro"
        Me.colLugarPro.Name = "colLugarPro"
        Me.colLugarPro.OptionsColumn.ReadOnly = True
        Me.colLugarPro.Visible = True
        Me.colLugarPro.VisibleIndex = 10
        Me.colLugarPro.Width = 53
        '
        'colAlerta
        '
        Me.colAlerta.FieldName = "Alerta"
        Me.colAlerta.Name = "colAlerta"
        Me.colAlerta.OptionsColumn.ReadOnly = True
        '
        'colMinimo
        '
        Me.colMinimo.FieldName = "Minimo"
        Me.colMinimo.Name = "colMinimo"
        Me.colMinimo.OptionsColumn.ReadOnly = True
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.ReadOnly = True
        '
        'colMedida
        '
        Me.colMedida.FieldName = "Medida"
        Me.colMedida.Name = "colMedida"
        Me.colMedida.OptionsColumn.ReadOnly = True
        '
        'colCantidadCaja
        '
        Me.colCantidadCaja.FieldName = "CantidadCaja"
        Me.colCantidadCaja.Name = "colCantidadCaja"
        Me.colCantidadCaja.OptionsColumn.ReadOnly = True
        '
        'colValorCalculado
        '
        Me.colValorCalculado.FieldName = "ValorCalculado"
        Me.colValorCalculado.Name = "colValorCalculado"
        Me.colValorCalculado.OptionsColumn.ReadOnly = True
        '
        'colImagenPro
        '
        Me.colImagenPro.FieldName = "ImagenPro"
        Me.colImagenPro.Name = "colImagenPro"
        Me.colImagenPro.OptionsColumn.ReadOnly = True
        '
        'colValorGanancia
        '
        Me.colValorGanancia.FieldName = "ValorGanancia"
        Me.colValorGanancia.Name = "colValorGanancia"
        Me.colValorGanancia.OptionsColumn.ReadOnly = True
        Me.colValorGanancia.Visible = True
        Me.colValorGanancia.VisibleIndex = 11
        Me.colValorGanancia.Width = 39
        '
        'NavigationPageSalidas
        '
        Me.NavigationPageSalidas.Caption = "Salidas/Ventas"
        Me.NavigationPageSalidas.Controls.Add(Me.SplitContainerControl1)
        Me.NavigationPageSalidas.Name = "NavigationPageSalidas"
        Me.NavigationPageSalidas.Size = New System.Drawing.Size(1132, 491)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SimpleButton30)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SimpleButton6)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SimpleButton7)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SimpleButton8)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CotizacionGridControl)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1132, 491)
        Me.SplitContainerControl1.SplitterPosition = 64
        Me.SplitContainerControl1.TabIndex = 1
        '
        'SimpleButton30
        '
        Me.SimpleButton30.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton30.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton30.Location = New System.Drawing.Point(1003, 13)
        Me.SimpleButton30.Name = "SimpleButton30"
        Me.SimpleButton30.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton30.TabIndex = 21
        Me.SimpleButton30.Text = "A EXCEL"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.ImageOptions.Image = CType(resources.GetObject("SimpleButton6.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton6.Location = New System.Drawing.Point(273, 13)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton6.TabIndex = 6
        Me.SimpleButton6.Text = "Contraer"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.ImageOptions.Image = CType(resources.GetObject("SimpleButton7.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton7.Location = New System.Drawing.Point(138, 13)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton7.TabIndex = 5
        Me.SimpleButton7.Text = "Expandir"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(3, 13)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton8.TabIndex = 4
        Me.SimpleButton8.Text = "VER DATOS"
        '
        'CotizacionGridControl
        '
        Me.CotizacionGridControl.DataSource = Me.CotizacionBindingSource
        Me.CotizacionGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CotizacionGridControl.Location = New System.Drawing.Point(0, 0)
        Me.CotizacionGridControl.MainView = Me.GridSalidasVentas
        Me.CotizacionGridControl.MenuManager = Me.RibbonControl1
        Me.CotizacionGridControl.Name = "CotizacionGridControl"
        Me.CotizacionGridControl.Size = New System.Drawing.Size(1132, 417)
        Me.CotizacionGridControl.TabIndex = 0
        Me.CotizacionGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridSalidasVentas})
        '
        'CotizacionBindingSource
        '
        Me.CotizacionBindingSource.DataMember = "Cotizacion"
        Me.CotizacionBindingSource.DataSource = Me.BDDataSet
        '
        'GridSalidasVentas
        '
        Me.GridSalidasVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId1, Me.colNRecibo, Me.colNFactura, Me.colNCotiza, Me.colCodigoPro, Me.colProducto, Me.colCantidad1, Me.colValor, Me.colImpuesto1, Me.colDescuento, Me.colTotal, Me.colFecha, Me.colTotalCotiza, Me.colTotalImpuesto, Me.colVLetras, Me.colCodigoCliente, Me.colCliente, Me.colTipodePago, Me.colNOCExon, Me.colConstRegExon, Me.colRegistroSAG, Me.colObservacionesCotiza, Me.colResponsable, Me.colCostoProducto, Me.colCategoriaProCot, Me.colProveedorProCot, Me.colMarcaProCot, Me.colCodigoBarra1, Me.colComprobantePago, Me.colImpuestoDelProducto, Me.colTipoEstado})
        Me.GridSalidasVentas.GridControl = Me.CotizacionGridControl
        Me.GridSalidasVentas.GroupCount = 1
        Me.GridSalidasVentas.Name = "GridSalidasVentas"
        Me.GridSalidasVentas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTipodePago, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colId1
        '
        Me.colId1.FieldName = "Id"
        Me.colId1.Name = "colId1"
        Me.colId1.OptionsColumn.ReadOnly = True
        '
        'colNRecibo
        '
        Me.colNRecibo.FieldName = "NRecibo"
        Me.colNRecibo.Name = "colNRecibo"
        Me.colNRecibo.OptionsColumn.ReadOnly = True
        Me.colNRecibo.Visible = True
        Me.colNRecibo.VisibleIndex = 1
        Me.colNRecibo.Width = 79
        '
        'colNFactura
        '
        Me.colNFactura.FieldName = "NFactura"
        Me.colNFactura.Name = "colNFactura"
        Me.colNFactura.OptionsColumn.ReadOnly = True
        Me.colNFactura.Visible = True
        Me.colNFactura.VisibleIndex = 2
        Me.colNFactura.Width = 79
        '
        'colNCotiza
        '
        Me.colNCotiza.FieldName = "NCotiza"
        Me.colNCotiza.Name = "colNCotiza"
        Me.colNCotiza.OptionsColumn.ReadOnly = True
        Me.colNCotiza.Visible = True
        Me.colNCotiza.VisibleIndex = 3
        Me.colNCotiza.Width = 79
        '
        'colCodigoPro
        '
        Me.colCodigoPro.FieldName = "CodigoPro"
        Me.colCodigoPro.Name = "colCodigoPro"
        Me.colCodigoPro.OptionsColumn.ReadOnly = True
        Me.colCodigoPro.Visible = True
        Me.colCodigoPro.VisibleIndex = 5
        Me.colCodigoPro.Width = 79
        '
        'colProducto
        '
        Me.colProducto.FieldName = "Producto"
        Me.colProducto.Name = "colProducto"
        Me.colProducto.OptionsColumn.ReadOnly = True
        Me.colProducto.Visible = True
        Me.colProducto.VisibleIndex = 6
        Me.colProducto.Width = 326
        '
        'colCantidad1
        '
        Me.colCantidad1.FieldName = "Cantidad"
        Me.colCantidad1.Name = "colCantidad1"
        Me.colCantidad1.OptionsColumn.ReadOnly = True
        Me.colCantidad1.Visible = True
        Me.colCantidad1.VisibleIndex = 7
        Me.colCantidad1.Width = 50
        '
        'colValor
        '
        Me.colValor.FieldName = "Valor"
        Me.colValor.Name = "colValor"
        Me.colValor.OptionsColumn.ReadOnly = True
        Me.colValor.Visible = True
        Me.colValor.VisibleIndex = 8
        Me.colValor.Width = 50
        '
        'colImpuesto1
        '
        Me.colImpuesto1.FieldName = "Impuesto"
        Me.colImpuesto1.Name = "colImpuesto1"
        Me.colImpuesto1.OptionsColumn.ReadOnly = True
        Me.colImpuesto1.Visible = True
        Me.colImpuesto1.VisibleIndex = 9
        Me.colImpuesto1.Width = 50
        '
        'colDescuento
        '
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Name = "colDescuento"
        Me.colDescuento.OptionsColumn.ReadOnly = True
        Me.colDescuento.Visible = True
        Me.colDescuento.VisibleIndex = 10
        Me.colDescuento.Width = 50
        '
        'colTotal
        '
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.OptionsColumn.ReadOnly = True
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 11
        Me.colTotal.Width = 50
        '
        'colFecha
        '
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.OptionsColumn.ReadOnly = True
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 0
        Me.colFecha.Width = 74
        '
        'colTotalCotiza
        '
        Me.colTotalCotiza.FieldName = "TotalCotiza"
        Me.colTotalCotiza.Name = "colTotalCotiza"
        Me.colTotalCotiza.OptionsColumn.ReadOnly = True
        '
        'colTotalImpuesto
        '
        Me.colTotalImpuesto.FieldName = "TotalImpuesto"
        Me.colTotalImpuesto.Name = "colTotalImpuesto"
        Me.colTotalImpuesto.OptionsColumn.ReadOnly = True
        '
        'colVLetras
        '
        Me.colVLetras.FieldName = "VLetras"
        Me.colVLetras.Name = "colVLetras"
        Me.colVLetras.OptionsColumn.ReadOnly = True
        '
        'colCodigoCliente
        '
        Me.colCodigoCliente.FieldName = "CodigoCliente"
        Me.colCodigoCliente.Name = "colCodigoCliente"
        Me.colCodigoCliente.OptionsColumn.ReadOnly = True
        '
        'colCliente
        '
        Me.colCliente.FieldName = "Cliente"
        Me.colCliente.Name = "colCliente"
        Me.colCliente.OptionsColumn.ReadOnly = True
        Me.colCliente.Visible = True
        Me.colCliente.VisibleIndex = 12
        Me.colCliente.Width = 50
        '
        'colTipodePago
        '
        Me.colTipodePago.FieldName = "TipodePago"
        Me.colTipodePago.Name = "colTipodePago"
        Me.colTipodePago.OptionsColumn.ReadOnly = True
        Me.colTipodePago.Visible = True
        Me.colTipodePago.VisibleIndex = 13
        Me.colTipodePago.Width = 50
        '
        'colNOCExon
        '
        Me.colNOCExon.FieldName = "NOCExon"
        Me.colNOCExon.Name = "colNOCExon"
        Me.colNOCExon.OptionsColumn.ReadOnly = True
        '
        'colConstRegExon
        '
        Me.colConstRegExon.FieldName = "ConstRegExon"
        Me.colConstRegExon.Name = "colConstRegExon"
        Me.colConstRegExon.OptionsColumn.ReadOnly = True
        '
        'colRegistroSAG
        '
        Me.colRegistroSAG.FieldName = "RegistroSAG"
        Me.colRegistroSAG.Name = "colRegistroSAG"
        Me.colRegistroSAG.OptionsColumn.ReadOnly = True
        '
        'colObservacionesCotiza
        '
        Me.colObservacionesCotiza.FieldName = "ObservacionesCotiza"
        Me.colObservacionesCotiza.Name = "colObservacionesCotiza"
        Me.colObservacionesCotiza.OptionsColumn.ReadOnly = True
        '
        'colResponsable
        '
        Me.colResponsable.FieldName = "Responsable"
        Me.colResponsable.Name = "colResponsable"
        Me.colResponsable.OptionsColumn.ReadOnly = True
        Me.colResponsable.Visible = True
        Me.colResponsable.VisibleIndex = 13
        '
        'colCostoProducto
        '
        Me.colCostoProducto.FieldName = "CostoProducto"
        Me.colCostoProducto.Name = "colCostoProducto"
        Me.colCostoProducto.OptionsColumn.ReadOnly = True
        '
        'colCategoriaProCot
        '
        Me.colCategoriaProCot.FieldName = "CategoriaProCot"
        Me.colCategoriaProCot.Name = "colCategoriaProCot"
        Me.colCategoriaProCot.OptionsColumn.ReadOnly = True
        '
        'colProveedorProCot
        '
        Me.colProveedorProCot.FieldName = "ProveedorProCot"
        Me.colProveedorProCot.Name = "colProveedorProCot"
        Me.colProveedorProCot.OptionsColumn.ReadOnly = True
        '
        'colMarcaProCot
        '
        Me.colMarcaProCot.FieldName = "MarcaProCot"
        Me.colMarcaProCot.Name = "colMarcaProCot"
        Me.colMarcaProCot.OptionsColumn.ReadOnly = True
        '
        'colCodigoBarra1
        '
        Me.colCodigoBarra1.FieldName = "CodigoBarra"
        Me.colCodigoBarra1.Name = "colCodigoBarra1"
        Me.colCodigoBarra1.OptionsColumn.ReadOnly = True
        Me.colCodigoBarra1.Visible = True
        Me.colCodigoBarra1.VisibleIndex = 4
        Me.colCodigoBarra1.Width = 79
        '
        'colComprobantePago
        '
        Me.colComprobantePago.FieldName = "ComprobantePago"
        Me.colComprobantePago.Name = "colComprobantePago"
        Me.colComprobantePago.OptionsColumn.ReadOnly = True
        '
        'colImpuestoDelProducto
        '
        Me.colImpuestoDelProducto.FieldName = "ImpuestoDelProducto"
        Me.colImpuestoDelProducto.Name = "colImpuestoDelProducto"
        Me.colImpuestoDelProducto.OptionsColumn.ReadOnly = True
        '
        'colTipoEstado
        '
        Me.colTipoEstado.FieldName = "TipoEstado"
        Me.colTipoEstado.Name = "colTipoEstado"
        Me.colTipoEstado.OptionsColumn.ReadOnly = True
        '
        'NavigationPageCreditos
        '
        Me.NavigationPageCreditos.Caption = "Control Creditos"
        Me.NavigationPageCreditos.Controls.Add(Me.SplitContainerControl3)
        Me.NavigationPageCreditos.Name = "NavigationPageCreditos"
        Me.NavigationPageCreditos.Size = New System.Drawing.Size(1132, 491)
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.SimpleButton4)
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.SimpleButton5)
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.SimpleButton29)
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.SimpleButton12)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.CreditosGridControl)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(1132, 491)
        Me.SplitContainerControl3.SplitterPosition = 67
        Me.SplitContainerControl3.TabIndex = 0
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(273, 18)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton4.TabIndex = 23
        Me.SimpleButton4.Text = "Contraer"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(138, 18)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton5.TabIndex = 22
        Me.SimpleButton5.Text = "Expandir"
        '
        'SimpleButton29
        '
        Me.SimpleButton29.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton29.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton29.Location = New System.Drawing.Point(1003, 18)
        Me.SimpleButton29.Name = "SimpleButton29"
        Me.SimpleButton29.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton29.TabIndex = 21
        Me.SimpleButton29.Text = "A EXCEL"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton12.Location = New System.Drawing.Point(3, 18)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton12.TabIndex = 8
        Me.SimpleButton12.Text = "VER DATOS"
        '
        'CreditosGridControl
        '
        Me.CreditosGridControl.DataSource = Me.CreditosBindingSource
        Me.CreditosGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreditosGridControl.Location = New System.Drawing.Point(0, 0)
        Me.CreditosGridControl.MainView = Me.GridCreditos
        Me.CreditosGridControl.MenuManager = Me.RibbonControl1
        Me.CreditosGridControl.Name = "CreditosGridControl"
        Me.CreditosGridControl.Size = New System.Drawing.Size(1132, 414)
        Me.CreditosGridControl.TabIndex = 0
        Me.CreditosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridCreditos})
        '
        'CreditosBindingSource
        '
        Me.CreditosBindingSource.DataMember = "Creditos"
        Me.CreditosBindingSource.DataSource = Me.BDDataSet
        '
        'GridCreditos
        '
        Me.GridCreditos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId2, Me.colNumero, Me.colValor1, Me.colProveedor1, Me.colDescripcion1, Me.colEstado, Me.colTipoPago, Me.colDescripcionPago, Me.colFoto1, Me.colNumeroPago, Me.colDescuentoCredito, Me.colValorPagado, Me.colTotalDeuda, Me.colImagenDocumento, Me.colSeleccionado, Me.colFechaCredito, Me.colFechaPago})
        Me.GridCreditos.GridControl = Me.CreditosGridControl
        Me.GridCreditos.GroupCount = 2
        Me.GridCreditos.Name = "GridCreditos"
        Me.GridCreditos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colProveedor1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNumero, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colId2
        '
        Me.colId2.FieldName = "Id"
        Me.colId2.Name = "colId2"
        Me.colId2.OptionsColumn.ReadOnly = True
        '
        'colNumero
        '
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Name = "colNumero"
        Me.colNumero.OptionsColumn.ReadOnly = True
        Me.colNumero.Visible = True
        Me.colNumero.VisibleIndex = 0
        Me.colNumero.Width = 100
        '
        'colValor1
        '
        Me.colValor1.FieldName = "Valor"
        Me.colValor1.Name = "colValor1"
        Me.colValor1.OptionsColumn.ReadOnly = True
        Me.colValor1.Visible = True
        Me.colValor1.VisibleIndex = 1
        Me.colValor1.Width = 100
        '
        'colProveedor1
        '
        Me.colProveedor1.Caption = "Credito Cliente"
        Me.colProveedor1.FieldName = "Proveedor"
        Me.colProveedor1.Name = "colProveedor1"
        Me.colProveedor1.OptionsColumn.ReadOnly = True
        Me.colProveedor1.Visible = True
        Me.colProveedor1.VisibleIndex = 3
        '
        'colDescripcion1
        '
        Me.colDescripcion1.FieldName = "Descripcion"
        Me.colDescripcion1.Name = "colDescripcion1"
        Me.colDescripcion1.OptionsColumn.ReadOnly = True
        Me.colDescripcion1.Visible = True
        Me.colDescripcion1.VisibleIndex = 2
        Me.colDescripcion1.Width = 100
        '
        'colEstado
        '
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.OptionsColumn.ReadOnly = True
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 10
        Me.colEstado.Width = 102
        '
        'colTipoPago
        '
        Me.colTipoPago.FieldName = "TipoPago"
        Me.colTipoPago.Name = "colTipoPago"
        Me.colTipoPago.OptionsColumn.ReadOnly = True
        Me.colTipoPago.Visible = True
        Me.colTipoPago.VisibleIndex = 3
        Me.colTipoPago.Width = 100
        '
        'colDescripcionPago
        '
        Me.colDescripcionPago.FieldName = "DescripcionPago"
        Me.colDescripcionPago.Name = "colDescripcionPago"
        Me.colDescripcionPago.OptionsColumn.ReadOnly = True
        Me.colDescripcionPago.Visible = True
        Me.colDescripcionPago.VisibleIndex = 4
        Me.colDescripcionPago.Width = 100
        '
        'colFoto1
        '
        Me.colFoto1.FieldName = "Foto"
        Me.colFoto1.Name = "colFoto1"
        Me.colFoto1.OptionsColumn.ReadOnly = True
        '
        'colNumeroPago
        '
        Me.colNumeroPago.FieldName = "NumeroPago"
        Me.colNumeroPago.Name = "colNumeroPago"
        Me.colNumeroPago.OptionsColumn.ReadOnly = True
        Me.colNumeroPago.Visible = True
        Me.colNumeroPago.VisibleIndex = 5
        Me.colNumeroPago.Width = 100
        '
        'colDescuentoCredito
        '
        Me.colDescuentoCredito.FieldName = "DescuentoCredito"
        Me.colDescuentoCredito.Name = "colDescuentoCredito"
        Me.colDescuentoCredito.OptionsColumn.ReadOnly = True
        Me.colDescuentoCredito.Visible = True
        Me.colDescuentoCredito.VisibleIndex = 6
        Me.colDescuentoCredito.Width = 100
        '
        'colValorPagado
        '
        Me.colValorPagado.FieldName = "ValorPagado"
        Me.colValorPagado.Name = "colValorPagado"
        Me.colValorPagado.OptionsColumn.ReadOnly = True
        Me.colValorPagado.Visible = True
        Me.colValorPagado.VisibleIndex = 7
        Me.colValorPagado.Width = 100
        '
        'colTotalDeuda
        '
        Me.colTotalDeuda.FieldName = "TotalDeuda"
        Me.colTotalDeuda.Name = "colTotalDeuda"
        Me.colTotalDeuda.OptionsColumn.ReadOnly = True
        Me.colTotalDeuda.Visible = True
        Me.colTotalDeuda.VisibleIndex = 9
        Me.colTotalDeuda.Width = 100
        '
        'colImagenDocumento
        '
        Me.colImagenDocumento.FieldName = "ImagenDocumento"
        Me.colImagenDocumento.Name = "colImagenDocumento"
        Me.colImagenDocumento.OptionsColumn.ReadOnly = True
        '
        'colSeleccionado
        '
        Me.colSeleccionado.FieldName = "Seleccionado"
        Me.colSeleccionado.Name = "colSeleccionado"
        Me.colSeleccionado.OptionsColumn.ReadOnly = True
        '
        'colFechaCredito
        '
        Me.colFechaCredito.FieldName = "FechaCredito"
        Me.colFechaCredito.Name = "colFechaCredito"
        Me.colFechaCredito.OptionsColumn.ReadOnly = True
        Me.colFechaCredito.Visible = True
        Me.colFechaCredito.VisibleIndex = 0
        Me.colFechaCredito.Width = 110
        '
        'colFechaPago
        '
        Me.colFechaPago.FieldName = "FechaPago"
        Me.colFechaPago.Name = "colFechaPago"
        Me.colFechaPago.OptionsColumn.ReadOnly = True
        Me.colFechaPago.Visible = True
        Me.colFechaPago.VisibleIndex = 8
        Me.colFechaPago.Width = 100
        '
        'NavigationPageProveedores
        '
        Me.NavigationPageProveedores.Caption = "Proveedores"
        Me.NavigationPageProveedores.Controls.Add(Me.SplitContainerControl4)
        Me.NavigationPageProveedores.Name = "NavigationPageProveedores"
        Me.NavigationPageProveedores.Size = New System.Drawing.Size(1132, 491)
        '
        'SplitContainerControl4
        '
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Horizontal = False
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.SimpleButton28)
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.SimpleButton16)
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        '
        'SplitContainerControl4.Panel2
        '
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.ProveedoresGridControl)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(1132, 491)
        Me.SplitContainerControl4.SplitterPosition = 64
        Me.SplitContainerControl4.TabIndex = 0
        '
        'SimpleButton28
        '
        Me.SimpleButton28.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton28.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton28.Location = New System.Drawing.Point(1000, 16)
        Me.SimpleButton28.Name = "SimpleButton28"
        Me.SimpleButton28.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton28.TabIndex = 21
        Me.SimpleButton28.Text = "A EXCEL"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton16.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton16.Location = New System.Drawing.Point(3, 16)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton16.TabIndex = 12
        Me.SimpleButton16.Text = "VER DATOS"
        '
        'ProveedoresGridControl
        '
        Me.ProveedoresGridControl.DataSource = Me.ProveedoresBindingSource
        Me.ProveedoresGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProveedoresGridControl.Location = New System.Drawing.Point(0, 0)
        Me.ProveedoresGridControl.MainView = Me.GridProveedores
        Me.ProveedoresGridControl.MenuManager = Me.RibbonControl1
        Me.ProveedoresGridControl.Name = "ProveedoresGridControl"
        Me.ProveedoresGridControl.Size = New System.Drawing.Size(1132, 417)
        Me.ProveedoresGridControl.TabIndex = 0
        Me.ProveedoresGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridProveedores})
        '
        'ProveedoresBindingSource
        '
        Me.ProveedoresBindingSource.DataMember = "Proveedores"
        Me.ProveedoresBindingSource.DataSource = Me.BDDataSet
        '
        'GridProveedores
        '
        Me.GridProveedores.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId3, Me.colNombre1, Me.colLegal1, Me.colLegal2, Me.colLegal3, Me.colDatoLegal1, Me.colDatoLegal2, Me.colDatoLegal3, Me.colDireccion, Me.colTelefono, Me.colEncargado, Me.colCorreo, Me.colNCuenta})
        Me.GridProveedores.GridControl = Me.ProveedoresGridControl
        Me.GridProveedores.Name = "GridProveedores"
        '
        'colId3
        '
        Me.colId3.FieldName = "Id"
        Me.colId3.Name = "colId3"
        Me.colId3.OptionsColumn.ReadOnly = True
        '
        'colNombre1
        '
        Me.colNombre1.FieldName = "Nombre"
        Me.colNombre1.Name = "colNombre1"
        Me.colNombre1.OptionsColumn.ReadOnly = True
        Me.colNombre1.Visible = True
        Me.colNombre1.VisibleIndex = 0
        '
        'colLegal1
        '
        Me.colLegal1.FieldName = "Legal1"
        Me.colLegal1.Name = "colLegal1"
        Me.colLegal1.OptionsColumn.ReadOnly = True
        Me.colLegal1.Visible = True
        Me.colLegal1.VisibleIndex = 1
        '
        'colLegal2
        '
        Me.colLegal2.FieldName = "Legal2"
        Me.colLegal2.Name = "colLegal2"
        Me.colLegal2.OptionsColumn.ReadOnly = True
        '
        'colLegal3
        '
        Me.colLegal3.FieldName = "Legal3"
        Me.colLegal3.Name = "colLegal3"
        Me.colLegal3.OptionsColumn.ReadOnly = True
        '
        'colDatoLegal1
        '
        Me.colDatoLegal1.FieldName = "DatoLegal1"
        Me.colDatoLegal1.Name = "colDatoLegal1"
        Me.colDatoLegal1.OptionsColumn.ReadOnly = True
        Me.colDatoLegal1.Visible = True
        Me.colDatoLegal1.VisibleIndex = 2
        '
        'colDatoLegal2
        '
        Me.colDatoLegal2.FieldName = "DatoLegal2"
        Me.colDatoLegal2.Name = "colDatoLegal2"
        Me.colDatoLegal2.OptionsColumn.ReadOnly = True
        '
        'colDatoLegal3
        '
        Me.colDatoLegal3.FieldName = "DatoLegal3"
        Me.colDatoLegal3.Name = "colDatoLegal3"
        Me.colDatoLegal3.OptionsColumn.ReadOnly = True
        '
        'colDireccion
        '
        Me.colDireccion.FieldName = "Direccion"
        Me.colDireccion.Name = "colDireccion"
        Me.colDireccion.OptionsColumn.ReadOnly = True
        Me.colDireccion.Visible = True
        Me.colDireccion.VisibleIndex = 3
        '
        'colTelefono
        '
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Name = "colTelefono"
        Me.colTelefono.OptionsColumn.ReadOnly = True
        Me.colTelefono.Visible = True
        Me.colTelefono.VisibleIndex = 4
        '
        'colEncargado
        '
        Me.colEncargado.FieldName = "Encargado"
        Me.colEncargado.Name = "colEncargado"
        Me.colEncargado.OptionsColumn.ReadOnly = True
        Me.colEncargado.Visible = True
        Me.colEncargado.VisibleIndex = 5
        '
        'colCorreo
        '
        Me.colCorreo.FieldName = "Correo"
        Me.colCorreo.Name = "colCorreo"
        Me.colCorreo.OptionsColumn.ReadOnly = True
        Me.colCorreo.Visible = True
        Me.colCorreo.VisibleIndex = 6
        '
        'colNCuenta
        '
        Me.colNCuenta.FieldName = "NCuenta"
        Me.colNCuenta.Name = "colNCuenta"
        Me.colNCuenta.OptionsColumn.ReadOnly = True
        Me.colNCuenta.Visible = True
        Me.colNCuenta.VisibleIndex = 7
        '
        'NavigationPageClientes
        '
        Me.NavigationPageClientes.Caption = "Clientes"
        Me.NavigationPageClientes.Controls.Add(Me.SplitContainerControl5)
        Me.NavigationPageClientes.Name = "NavigationPageClientes"
        Me.NavigationPageClientes.Size = New System.Drawing.Size(1132, 491)
        '
        'SplitContainerControl5
        '
        Me.SplitContainerControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl5.Horizontal = False
        Me.SplitContainerControl5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl5.Name = "SplitContainerControl5"
        '
        'SplitContainerControl5.Panel1
        '
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.SimpleButton27)
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.SimpleButton20)
        Me.SplitContainerControl5.Panel1.Text = "Panel1"
        '
        'SplitContainerControl5.Panel2
        '
        Me.SplitContainerControl5.Panel2.Controls.Add(Me.ClientesGridControl)
        Me.SplitContainerControl5.Panel2.Text = "Panel2"
        Me.SplitContainerControl5.Size = New System.Drawing.Size(1132, 491)
        Me.SplitContainerControl5.SplitterPosition = 79
        Me.SplitContainerControl5.TabIndex = 0
        '
        'SimpleButton27
        '
        Me.SimpleButton27.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton27.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton27.Location = New System.Drawing.Point(1003, 22)
        Me.SimpleButton27.Name = "SimpleButton27"
        Me.SimpleButton27.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton27.TabIndex = 20
        Me.SimpleButton27.Text = "A EXCEL"
        '
        'SimpleButton20
        '
        Me.SimpleButton20.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton20.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton20.Location = New System.Drawing.Point(3, 22)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton20.TabIndex = 16
        Me.SimpleButton20.Text = "VER DATOS"
        '
        'ClientesGridControl
        '
        Me.ClientesGridControl.DataSource = Me.ClientesBindingSource
        Me.ClientesGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientesGridControl.Location = New System.Drawing.Point(0, 0)
        Me.ClientesGridControl.MainView = Me.GridClientes
        Me.ClientesGridControl.MenuManager = Me.RibbonControl1
        Me.ClientesGridControl.Name = "ClientesGridControl"
        Me.ClientesGridControl.Size = New System.Drawing.Size(1132, 402)
        Me.ClientesGridControl.TabIndex = 0
        Me.ClientesGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridClientes})
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.BDDataSet
        '
        'GridClientes
        '
        Me.GridClientes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId4, Me.colNombre2, Me.colRTN, Me.colDireccion1, Me.colTelefono1, Me.colSexo, Me.colEdad, Me.colCorreo1, Me.colPuntos, Me.colValorPuntos, Me.colFechaIngreso1, Me.colTipoCliente, Me.colDescuentoCliente})
        Me.GridClientes.GridControl = Me.ClientesGridControl
        Me.GridClientes.Name = "GridClientes"
        '
        'colId4
        '
        Me.colId4.FieldName = "Id"
        Me.colId4.Name = "colId4"
        Me.colId4.OptionsColumn.ReadOnly = True
        '
        'colNombre2
        '
        Me.colNombre2.FieldName = "Nombre"
        Me.colNombre2.Name = "colNombre2"
        Me.colNombre2.OptionsColumn.ReadOnly = True
        Me.colNombre2.Visible = True
        Me.colNombre2.VisibleIndex = 0
        Me.colNombre2.Width = 264
        '
        'colRTN
        '
        Me.colRTN.FieldName = "RTN"
        Me.colRTN.Name = "colRTN"
        Me.colRTN.OptionsColumn.ReadOnly = True
        Me.colRTN.Visible = True
        Me.colRTN.VisibleIndex = 1
        Me.colRTN.Width = 147
        '
        'colDireccion1
        '
        Me.colDireccion1.FieldName = "Direccion"
        Me.colDireccion1.Name = "colDireccion1"
        Me.colDireccion1.OptionsColumn.ReadOnly = True
        Me.colDireccion1.Visible = True
        Me.colDireccion1.VisibleIndex = 2
        Me.colDireccion1.Width = 218
        '
        'colTelefono1
        '
        Me.colTelefono1.FieldName = "Telefono"
        Me.colTelefono1.Name = "colTelefono1"
        Me.colTelefono1.OptionsColumn.ReadOnly = True
        Me.colTelefono1.Visible = True
        Me.colTelefono1.VisibleIndex = 3
        Me.colTelefono1.Width = 82
        '
        'colSexo
        '
        Me.colSexo.FieldName = "Sexo"
        Me.colSexo.Name = "colSexo"
        Me.colSexo.OptionsColumn.ReadOnly = True
        Me.colSexo.Visible = True
        Me.colSexo.VisibleIndex = 4
        Me.colSexo.Width = 82
        '
        'colEdad
        '
        Me.colEdad.FieldName = "Edad"
        Me.colEdad.Name = "colEdad"
        Me.colEdad.OptionsColumn.ReadOnly = True
        Me.colEdad.Visible = True
        Me.colEdad.VisibleIndex = 5
        Me.colEdad.Width = 82
        '
        'colCorreo1
        '
        Me.colCorreo1.FieldName = "Correo"
        Me.colCorreo1.Name = "colCorreo1"
        Me.colCorreo1.OptionsColumn.ReadOnly = True
        Me.colCorreo1.Visible = True
        Me.colCorreo1.VisibleIndex = 6
        Me.colCorreo1.Width = 82
        '
        'colPuntos
        '
        Me.colPuntos.FieldName = "Puntos"
        Me.colPuntos.Name = "colPuntos"
        Me.colPuntos.OptionsColumn.ReadOnly = True
        '
        'colValorPuntos
        '
        Me.colValorPuntos.FieldName = "ValorPuntos"
        Me.colValorPuntos.Name = "colValorPuntos"
        Me.colValorPuntos.OptionsColumn.ReadOnly = True
        '
        'colFechaIngreso1
        '
        Me.colFechaIngreso1.FieldName = "FechaIngreso"
        Me.colFechaIngreso1.Name = "colFechaIngreso1"
        Me.colFechaIngreso1.OptionsColumn.ReadOnly = True
        Me.colFechaIngreso1.Visible = True
        Me.colFechaIngreso1.VisibleIndex = 7
        Me.colFechaIngreso1.Width = 82
        '
        'colTipoCliente
        '
        Me.colTipoCliente.FieldName = "TipoCliente"
        Me.colTipoCliente.Name = "colTipoCliente"
        Me.colTipoCliente.OptionsColumn.ReadOnly = True
        Me.colTipoCliente.Visible = True
        Me.colTipoCliente.VisibleIndex = 8
        Me.colTipoCliente.Width = 82
        '
        'colDescuentoCliente
        '
        Me.colDescuentoCliente.FieldName = "DescuentoCliente"
        Me.colDescuentoCliente.Name = "colDescuentoCliente"
        Me.colDescuentoCliente.OptionsColumn.ReadOnly = True
        Me.colDescuentoCliente.Visible = True
        Me.colDescuentoCliente.VisibleIndex = 9
        Me.colDescuentoCliente.Width = 91
        '
        'NavigationPageCatEstUni
        '
        Me.NavigationPageCatEstUni.Caption = "Categorias/Estantes/Unidades Medida"
        Me.NavigationPageCatEstUni.Controls.Add(Me.SplitContainerControl6)
        Me.NavigationPageCatEstUni.Name = "NavigationPageCatEstUni"
        Me.NavigationPageCatEstUni.Size = New System.Drawing.Size(1132, 491)
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl6.Horizontal = False
        Me.SplitContainerControl6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.SimpleButton25)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.SimpleButton26)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.SimpleButton21)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.SimpleButton22)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.SimpleButton23)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.SimpleButton24)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.SplitContainerControl7)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(1132, 491)
        Me.SplitContainerControl6.TabIndex = 0
        '
        'SimpleButton25
        '
        Me.SimpleButton25.Location = New System.Drawing.Point(973, 29)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton25.TabIndex = 21
        Me.SimpleButton25.Text = "VER"
        '
        'SimpleButton26
        '
        Me.SimpleButton26.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton26.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton26.Location = New System.Drawing.Point(838, 29)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton26.TabIndex = 20
        Me.SimpleButton26.Text = "A EXCEL"
        '
        'SimpleButton21
        '
        Me.SimpleButton21.Location = New System.Drawing.Point(582, 29)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton21.TabIndex = 19
        Me.SimpleButton21.Text = "VER"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton22.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton22.Location = New System.Drawing.Point(447, 29)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton22.TabIndex = 18
        Me.SimpleButton22.Text = "A EXCEL"
        '
        'SimpleButton23
        '
        Me.SimpleButton23.Location = New System.Drawing.Point(181, 29)
        Me.SimpleButton23.Name = "SimpleButton23"
        Me.SimpleButton23.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton23.TabIndex = 17
        Me.SimpleButton23.Text = "VER"
        '
        'SimpleButton24
        '
        Me.SimpleButton24.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton24.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton24.Location = New System.Drawing.Point(46, 29)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton24.TabIndex = 16
        Me.SimpleButton24.Text = "A EXCEL"
        '
        'SplitContainerControl7
        '
        Me.SplitContainerControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl7.Name = "SplitContainerControl7"
        '
        'SplitContainerControl7.Panel1
        '
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.SplitContainerControl8)
        Me.SplitContainerControl7.Panel1.Text = "Panel1"
        '
        'SplitContainerControl7.Panel2
        '
        Me.SplitContainerControl7.Panel2.Controls.Add(Me.UnidadesMedidasGridControl)
        Me.SplitContainerControl7.Panel2.Text = "Panel2"
        Me.SplitContainerControl7.Size = New System.Drawing.Size(1132, 381)
        Me.SplitContainerControl7.SplitterPosition = 784
        Me.SplitContainerControl7.TabIndex = 0
        '
        'SplitContainerControl8
        '
        Me.SplitContainerControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl8.Name = "SplitContainerControl8"
        '
        'SplitContainerControl8.Panel1
        '
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.CategoriasProGridControl)
        Me.SplitContainerControl8.Panel1.Text = "Panel1"
        '
        'SplitContainerControl8.Panel2
        '
        Me.SplitContainerControl8.Panel2.Controls.Add(Me.LugaresAlmacenGridControl)
        Me.SplitContainerControl8.Panel2.Text = "Panel2"
        Me.SplitContainerControl8.Size = New System.Drawing.Size(784, 381)
        Me.SplitContainerControl8.SplitterPosition = 378
        Me.SplitContainerControl8.TabIndex = 0
        '
        'CategoriasProGridControl
        '
        Me.CategoriasProGridControl.DataSource = Me.CategoriasProBindingSource
        Me.CategoriasProGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CategoriasProGridControl.Location = New System.Drawing.Point(0, 0)
        Me.CategoriasProGridControl.MainView = Me.GridCategoria
        Me.CategoriasProGridControl.MenuManager = Me.RibbonControl1
        Me.CategoriasProGridControl.Name = "CategoriasProGridControl"
        Me.CategoriasProGridControl.Size = New System.Drawing.Size(378, 381)
        Me.CategoriasProGridControl.TabIndex = 0
        Me.CategoriasProGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridCategoria})
        '
        'CategoriasProBindingSource
        '
        Me.CategoriasProBindingSource.DataMember = "CategoriasPro"
        Me.CategoriasProBindingSource.DataSource = Me.BDDataSet
        '
        'GridCategoria
        '
        Me.GridCategoria.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId5, Me.colCategoriaProducto, Me.colImagenCategoria, Me.colEditableEnVenta})
        Me.GridCategoria.GridControl = Me.CategoriasProGridControl
        Me.GridCategoria.Name = "GridCategoria"
        '
        'colId5
        '
        Me.colId5.FieldName = "Id"
        Me.colId5.Name = "colId5"
        Me.colId5.OptionsColumn.ReadOnly = True
        '
        'colCategoriaProducto
        '
        Me.colCategoriaProducto.FieldName = "CategoriaProducto"
        Me.colCategoriaProducto.Name = "colCategoriaProducto"
        Me.colCategoriaProducto.OptionsColumn.ReadOnly = True
        Me.colCategoriaProducto.Visible = True
        Me.colCategoriaProducto.VisibleIndex = 0
        Me.colCategoriaProducto.Width = 282
        '
        'colImagenCategoria
        '
        Me.colImagenCategoria.FieldName = "ImagenCategoria"
        Me.colImagenCategoria.Name = "colImagenCategoria"
        Me.colImagenCategoria.OptionsColumn.ReadOnly = True
        '
        'colEditableEnVenta
        '
        Me.colEditableEnVenta.FieldName = "EditableEnVenta"
        Me.colEditableEnVenta.Name = "colEditableEnVenta"
        Me.colEditableEnVenta.OptionsColumn.ReadOnly = True
        Me.colEditableEnVenta.Visible = True
        Me.colEditableEnVenta.VisibleIndex = 1
        Me.colEditableEnVenta.Width = 106
        '
        'LugaresAlmacenGridControl
        '
        Me.LugaresAlmacenGridControl.DataSource = Me.LugaresAlmacenBindingSource
        Me.LugaresAlmacenGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LugaresAlmacenGridControl.Location = New System.Drawing.Point(0, 0)
        Me.LugaresAlmacenGridControl.MainView = Me.GridLugarEstante
        Me.LugaresAlmacenGridControl.MenuManager = Me.RibbonControl1
        Me.LugaresAlmacenGridControl.Name = "LugaresAlmacenGridControl"
        Me.LugaresAlmacenGridControl.Size = New System.Drawing.Size(396, 381)
        Me.LugaresAlmacenGridControl.TabIndex = 1
        Me.LugaresAlmacenGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridLugarEstante})
        '
        'LugaresAlmacenBindingSource
        '
        Me.LugaresAlmacenBindingSource.DataMember = "LugaresAlmacen"
        Me.LugaresAlmacenBindingSource.DataSource = Me.BDDataSet
        '
        'GridLugarEstante
        '
        Me.GridLugarEstante.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId6, Me.colLugarPosicion, Me.colDescripcion2})
        Me.GridLugarEstante.GridControl = Me.LugaresAlmacenGridControl
        Me.GridLugarEstante.Name = "GridLugarEstante"
        '
        'colId6
        '
        Me.colId6.FieldName = "Id"
        Me.colId6.Name = "colId6"
        Me.colId6.OptionsColumn.ReadOnly = True
        '
        'colLugarPosicion
        '
        Me.colLugarPosicion.FieldName = "LugarPosicion"
        Me.colLugarPosicion.Name = "colLugarPosicion"
        Me.colLugarPosicion.OptionsColumn.ReadOnly = True
        Me.colLugarPosicion.Visible = True
        Me.colLugarPosicion.VisibleIndex = 0
        Me.colLugarPosicion.Width = 95
        '
        'colDescripcion2
        '
        Me.colDescripcion2.FieldName = "Descripcion"
        Me.colDescripcion2.Name = "colDescripcion2"
        Me.colDescripcion2.OptionsColumn.ReadOnly = True
        Me.colDescripcion2.Visible = True
        Me.colDescripcion2.VisibleIndex = 1
        Me.colDescripcion2.Width = 241
        '
        'UnidadesMedidasGridControl
        '
        Me.UnidadesMedidasGridControl.DataSource = Me.UnidadesMedidasBindingSource
        Me.UnidadesMedidasGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UnidadesMedidasGridControl.Location = New System.Drawing.Point(0, 0)
        Me.UnidadesMedidasGridControl.MainView = Me.GridUnidadMedida
        Me.UnidadesMedidasGridControl.MenuManager = Me.RibbonControl1
        Me.UnidadesMedidasGridControl.Name = "UnidadesMedidasGridControl"
        Me.UnidadesMedidasGridControl.Size = New System.Drawing.Size(338, 381)
        Me.UnidadesMedidasGridControl.TabIndex = 2
        Me.UnidadesMedidasGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridUnidadMedida})
        '
        'UnidadesMedidasBindingSource
        '
        Me.UnidadesMedidasBindingSource.DataMember = "UnidadesMedidas"
        Me.UnidadesMedidasBindingSource.DataSource = Me.BDDataSet
        '
        'GridUnidadMedida
        '
        Me.GridUnidadMedida.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId7, Me.colUnidadMedida})
        Me.GridUnidadMedida.GridControl = Me.UnidadesMedidasGridControl
        Me.GridUnidadMedida.Name = "GridUnidadMedida"
        '
        'colId7
        '
        Me.colId7.FieldName = "Id"
        Me.colId7.Name = "colId7"
        Me.colId7.OptionsColumn.ReadOnly = True
        '
        'colUnidadMedida
        '
        Me.colUnidadMedida.FieldName = "UnidadMedida"
        Me.colUnidadMedida.Name = "colUnidadMedida"
        Me.colUnidadMedida.OptionsColumn.ReadOnly = True
        Me.colUnidadMedida.Visible = True
        Me.colUnidadMedida.VisibleIndex = 0
        '
        'NavigationPageFacturas
        '
        Me.NavigationPageFacturas.Caption = "Facturas Ingresadas"
        Me.NavigationPageFacturas.Controls.Add(Me.SplitContainerControl9)
        Me.NavigationPageFacturas.Name = "NavigationPageFacturas"
        Me.NavigationPageFacturas.Size = New System.Drawing.Size(1132, 491)
        '
        'SplitContainerControl9
        '
        Me.SplitContainerControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl9.Horizontal = False
        Me.SplitContainerControl9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl9.Name = "SplitContainerControl9"
        '
        'SplitContainerControl9.Panel1
        '
        Me.SplitContainerControl9.Panel1.Controls.Add(FechaIngresoLabel)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.FechaIngresoDateEdit)
        Me.SplitContainerControl9.Panel1.Controls.Add(NoDocumentoLabel)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.SimpleButton14)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.SimpleButton9)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.NoDocumentoTextEdit)
        Me.SplitContainerControl9.Panel1.Controls.Add(ProveedorProLabel)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.SimpleButton10)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.ProveedorProTextEdit)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.SimpleButton11)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.SimpleButton13)
        Me.SplitContainerControl9.Panel1.Text = "Panel1"
        '
        'SplitContainerControl9.Panel2
        '
        Me.SplitContainerControl9.Panel2.Controls.Add(Me.IngresoFacturasGridControl)
        Me.SplitContainerControl9.Panel2.Text = "Panel2"
        Me.SplitContainerControl9.Size = New System.Drawing.Size(1132, 491)
        Me.SplitContainerControl9.SplitterPosition = 65
        Me.SplitContainerControl9.TabIndex = 0
        '
        'SimpleButton14
        '
        Me.SimpleButton14.ImageOptions.Image = CType(resources.GetObject("SimpleButton14.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton14.Location = New System.Drawing.Point(855, 13)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(139, 40)
        Me.SimpleButton14.TabIndex = 29
        Me.SimpleButton14.Text = "Imprimir Seleccion"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.ImageOptions.Image = CType(resources.GetObject("SimpleButton9.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton9.Location = New System.Drawing.Point(273, 13)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton9.TabIndex = 28
        Me.SimpleButton9.Text = "Contraer"
        '
        'NoDocumentoTextEdit
        '
        Me.NoDocumentoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IngresoFacturasBindingSource, "NoDocumento", True))
        Me.NoDocumentoTextEdit.Location = New System.Drawing.Point(607, 23)
        Me.NoDocumentoTextEdit.MenuManager = Me.RibbonControl1
        Me.NoDocumentoTextEdit.Name = "NoDocumentoTextEdit"
        Me.NoDocumentoTextEdit.Properties.ReadOnly = True
        Me.NoDocumentoTextEdit.Size = New System.Drawing.Size(120, 20)
        Me.NoDocumentoTextEdit.TabIndex = 26
        '
        'IngresoFacturasBindingSource
        '
        Me.IngresoFacturasBindingSource.DataMember = "IngresoFacturas"
        Me.IngresoFacturasBindingSource.DataSource = Me.BDDataSet
        '
        'SimpleButton10
        '
        Me.SimpleButton10.ImageOptions.Image = CType(resources.GetObject("SimpleButton10.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton10.Location = New System.Drawing.Point(138, 13)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton10.TabIndex = 27
        Me.SimpleButton10.Text = "Expandir"
        '
        'ProveedorProTextEdit
        '
        Me.ProveedorProTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IngresoFacturasBindingSource, "ProveedorPro", True))
        Me.ProveedorProTextEdit.Location = New System.Drawing.Point(418, 23)
        Me.ProveedorProTextEdit.MenuManager = Me.RibbonControl1
        Me.ProveedorProTextEdit.Name = "ProveedorProTextEdit"
        Me.ProveedorProTextEdit.Properties.ReadOnly = True
        Me.ProveedorProTextEdit.Size = New System.Drawing.Size(183, 20)
        Me.ProveedorProTextEdit.TabIndex = 25
        '
        'SimpleButton11
        '
        Me.SimpleButton11.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton11.Location = New System.Drawing.Point(1000, 13)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton11.TabIndex = 26
        Me.SimpleButton11.Text = "A EXCEL"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton13.Location = New System.Drawing.Point(3, 13)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(129, 40)
        Me.SimpleButton13.TabIndex = 25
        Me.SimpleButton13.Text = "VER DATOS"
        '
        'IngresoFacturasGridControl
        '
        Me.IngresoFacturasGridControl.DataSource = Me.IngresoFacturasBindingSource
        Me.IngresoFacturasGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IngresoFacturasGridControl.Location = New System.Drawing.Point(0, 0)
        Me.IngresoFacturasGridControl.MainView = Me.GridFacturas
        Me.IngresoFacturasGridControl.MenuManager = Me.RibbonControl1
        Me.IngresoFacturasGridControl.Name = "IngresoFacturasGridControl"
        Me.IngresoFacturasGridControl.Size = New System.Drawing.Size(1132, 416)
        Me.IngresoFacturasGridControl.TabIndex = 0
        Me.IngresoFacturasGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridFacturas})
        '
        'GridFacturas
        '
        Me.GridFacturas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId8, Me.colFechaIngreso2, Me.colTipoDocumento, Me.colNoDocumento, Me.colNoOrden, Me.colProveedorPro, Me.colRequeridoPor, Me.colCodigoBarraPro, Me.colNombrePro, Me.colMarcaPro, Me.colCategoriaPro, Me.colCantidadIngreso, Me.colFoto2, Me.colPorcentajeGana1, Me.colMedida1, Me.colCantidadCaja1, Me.colLugarPro1, Me.colImagenPro1, Me.colImpuesto2, Me.colAlerta1, Me.colUsuario, Me.colMinimo1, Me.colObservaciones, Me.colCostoVenta1, Me.colPrecioCompra, Me.colTotalPrecio})
        Me.GridFacturas.GridControl = Me.IngresoFacturasGridControl
        Me.GridFacturas.GroupCount = 4
        Me.GridFacturas.Name = "GridFacturas"
        Me.GridFacturas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTipoDocumento, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colProveedorPro, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFechaIngreso2, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNoDocumento, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colId8
        '
        Me.colId8.FieldName = "Id"
        Me.colId8.Name = "colId8"
        Me.colId8.OptionsColumn.ReadOnly = True
        '
        'colFechaIngreso2
        '
        Me.colFechaIngreso2.FieldName = "FechaIngreso"
        Me.colFechaIngreso2.Name = "colFechaIngreso2"
        Me.colFechaIngreso2.OptionsColumn.ReadOnly = True
        Me.colFechaIngreso2.Visible = True
        Me.colFechaIngreso2.VisibleIndex = 0
        '
        'colTipoDocumento
        '
        Me.colTipoDocumento.FieldName = "TipoDocumento"
        Me.colTipoDocumento.Name = "colTipoDocumento"
        Me.colTipoDocumento.OptionsColumn.ReadOnly = True
        Me.colTipoDocumento.Visible = True
        Me.colTipoDocumento.VisibleIndex = 0
        '
        'colNoDocumento
        '
        Me.colNoDocumento.FieldName = "NoDocumento"
        Me.colNoDocumento.Name = "colNoDocumento"
        Me.colNoDocumento.OptionsColumn.ReadOnly = True
        Me.colNoDocumento.Visible = True
        Me.colNoDocumento.VisibleIndex = 0
        '
        'colNoOrden
        '
        Me.colNoOrden.FieldName = "NoOrden"
        Me.colNoOrden.Name = "colNoOrden"
        Me.colNoOrden.OptionsColumn.ReadOnly = True
        '
        'colProveedorPro
        '
        Me.colProveedorPro.FieldName = "ProveedorPro"
        Me.colProveedorPro.Name = "colProveedorPro"
        Me.colProveedorPro.OptionsColumn.ReadOnly = True
        Me.colProveedorPro.Visible = True
        Me.colProveedorPro.VisibleIndex = 4
        Me.colProveedorPro.Width = 94
        '
        'colRequeridoPor
        '
        Me.colRequeridoPor.FieldName = "RequeridoPor"
        Me.colRequeridoPor.Name = "colRequeridoPor"
        Me.colRequeridoPor.OptionsColumn.ReadOnly = True
        Me.colRequeridoPor.Visible = True
        Me.colRequeridoPor.VisibleIndex = 7
        Me.colRequeridoPor.Width = 94
        '
        'colCodigoBarraPro
        '
        Me.colCodigoBarraPro.FieldName = "CodigoBarraPro"
        Me.colCodigoBarraPro.Name = "colCodigoBarraPro"
        Me.colCodigoBarraPro.OptionsColumn.ReadOnly = True
        Me.colCodigoBarraPro.Visible = True
        Me.colCodigoBarraPro.VisibleIndex = 0
        Me.colCodigoBarraPro.Width = 118
        '
        'colNombrePro
        '
        Me.colNombrePro.FieldName = "NombrePro"
        Me.colNombrePro.Name = "colNombrePro"
        Me.colNombrePro.OptionsColumn.ReadOnly = True
        Me.colNombrePro.Visible = True
        Me.colNombrePro.VisibleIndex = 1
        Me.colNombrePro.Width = 284
        '
        'colMarcaPro
        '
        Me.colMarcaPro.FieldName = "MarcaPro"
        Me.colMarcaPro.Name = "colMarcaPro"
        Me.colMarcaPro.OptionsColumn.ReadOnly = True
        Me.colMarcaPro.Visible = True
        Me.colMarcaPro.VisibleIndex = 2
        Me.colMarcaPro.Width = 88
        '
        'colCategoriaPro
        '
        Me.colCategoriaPro.FieldName = "CategoriaPro"
        Me.colCategoriaPro.Name = "colCategoriaPro"
        Me.colCategoriaPro.OptionsColumn.ReadOnly = True
        Me.colCategoriaPro.Visible = True
        Me.colCategoriaPro.VisibleIndex = 3
        Me.colCategoriaPro.Width = 94
        '
        'colCantidadIngreso
        '
        Me.colCantidadIngreso.FieldName = "CantidadIngreso"
        Me.colCantidadIngreso.Name = "colCantidadIngreso"
        Me.colCantidadIngreso.OptionsColumn.ReadOnly = True
        Me.colCantidadIngreso.Visible = True
        Me.colCantidadIngreso.VisibleIndex = 4
        Me.colCantidadIngreso.Width = 67
        '
        'colFoto2
        '
        Me.colFoto2.FieldName = "Foto"
        Me.colFoto2.Name = "colFoto2"
        Me.colFoto2.OptionsColumn.ReadOnly = True
        '
        'colPorcentajeGana1
        '
        Me.colPorcentajeGana1.FieldName = "PorcentajeGana"
        Me.colPorcentajeGana1.Name = "colPorcentajeGana1"
        Me.colPorcentajeGana1.OptionsColumn.ReadOnly = True
        '
        'colMedida1
        '
        Me.colMedida1.FieldName = "Medida"
        Me.colMedida1.Name = "colMedida1"
        Me.colMedida1.OptionsColumn.ReadOnly = True
        '
        'colCantidadCaja1
        '
        Me.colCantidadCaja1.FieldName = "CantidadCaja"
        Me.colCantidadCaja1.Name = "colCantidadCaja1"
        Me.colCantidadCaja1.OptionsColumn.ReadOnly = True
        '
        'colLugarPro1
        '
        Me.colLugarPro1.FieldName = "LugarPro"
        Me.colLugarPro1.Name = "colLugarPro1"
        Me.colLugarPro1.OptionsColumn.ReadOnly = True
        Me.colLugarPro1.Width = 67
        '
        'colImagenPro1
        '
        Me.colImagenPro1.FieldName = "ImagenPro"
        Me.colImagenPro1.Name = "colImagenPro1"
        Me.colImagenPro1.OptionsColumn.ReadOnly = True
        '
        'colImpuesto2
        '
        Me.colImpuesto2.FieldName = "Impuesto"
        Me.colImpuesto2.Name = "colImpuesto2"
        Me.colImpuesto2.OptionsColumn.ReadOnly = True
        '
        'colAlerta1
        '
        Me.colAlerta1.FieldName = "Alerta"
        Me.colAlerta1.Name = "colAlerta1"
        Me.colAlerta1.OptionsColumn.ReadOnly = True
        '
        'colUsuario
        '
        Me.colUsuario.FieldName = "Usuario"
        Me.colUsuario.Name = "colUsuario"
        Me.colUsuario.OptionsColumn.ReadOnly = True
        '
        'colMinimo1
        '
        Me.colMinimo1.FieldName = "Minimo"
        Me.colMinimo1.Name = "colMinimo1"
        Me.colMinimo1.OptionsColumn.ReadOnly = True
        '
        'colObservaciones
        '
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.OptionsColumn.ReadOnly = True
        '
        'colCostoVenta1
        '
        Me.colCostoVenta1.FieldName = "CostoVenta"
        Me.colCostoVenta1.Name = "colCostoVenta1"
        Me.colCostoVenta1.OptionsColumn.ReadOnly = True
        Me.colCostoVenta1.Width = 67
        '
        'colPrecioCompra
        '
        Me.colPrecioCompra.FieldName = "PrecioCompra"
        Me.colPrecioCompra.Name = "colPrecioCompra"
        Me.colPrecioCompra.OptionsColumn.ReadOnly = True
        Me.colPrecioCompra.Visible = True
        Me.colPrecioCompra.VisibleIndex = 5
        Me.colPrecioCompra.Width = 67
        '
        'colTotalPrecio
        '
        Me.colTotalPrecio.FieldName = "TotalPrecio"
        Me.colTotalPrecio.Name = "colTotalPrecio"
        Me.colTotalPrecio.OptionsColumn.ReadOnly = True
        Me.colTotalPrecio.Visible = True
        Me.colTotalPrecio.VisibleIndex = 6
        Me.colTotalPrecio.Width = 67
        '
        'BDProductosTableAdapter
        '
        Me.BDProductosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Me.BDProductosTableAdapter
        Me.TableAdapterManager.CategoriasProTableAdapter = Me.CategoriasProTableAdapter
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Me.ClientesTableAdapter
        Me.TableAdapterManager.ControlGastosTableAdapter = Nothing
        Me.TableAdapterManager.CotizacionTableAdapter = Me.CotizacionTableAdapter
        Me.TableAdapterManager.CreditosTableAdapter = Me.CreditosTableAdapter
        Me.TableAdapterManager.DatosEmpresaTableAdapter = Nothing
        Me.TableAdapterManager.DatosFacturasTableAdapter = Nothing
        Me.TableAdapterManager.FormasPagoTableAdapter = Nothing
        Me.TableAdapterManager.ImpuestosTableAdapter = Nothing
        Me.TableAdapterManager.IngresoFacturasTableAdapter = Nothing
        Me.TableAdapterManager.LugaresAlmacenTableAdapter = Me.LugaresAlmacenTableAdapter
        Me.TableAdapterManager.ProveedoresListaFacturasTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresTableAdapter = Me.ProveedoresTableAdapter
        Me.TableAdapterManager.RecibosFacturasCotizasTableAdapter = Nothing
        Me.TableAdapterManager.RecibosTableAdapter = Nothing
        Me.TableAdapterManager.SalidasTableAdapter = Nothing
        Me.TableAdapterManager.SalidasVentasTableAdapter = Nothing
        Me.TableAdapterManager.TiposDescuentosTableAdapter = Nothing
        Me.TableAdapterManager.UnidadesMedidasTableAdapter = Me.UnidadesMedidasTableAdapter
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsuariosTableAdapter = Nothing
        '
        'CategoriasProTableAdapter
        '
        Me.CategoriasProTableAdapter.ClearBeforeFill = True
        '
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'CotizacionTableAdapter
        '
        Me.CotizacionTableAdapter.ClearBeforeFill = True
        '
        'CreditosTableAdapter
        '
        Me.CreditosTableAdapter.ClearBeforeFill = True
        '
        'LugaresAlmacenTableAdapter
        '
        Me.LugaresAlmacenTableAdapter.ClearBeforeFill = True
        '
        'ProveedoresTableAdapter
        '
        Me.ProveedoresTableAdapter.ClearBeforeFill = True
        '
        'UnidadesMedidasTableAdapter
        '
        Me.UnidadesMedidasTableAdapter.ClearBeforeFill = True
        '
        'IngresoFacturasTableAdapter
        '
        Me.IngresoFacturasTableAdapter.ClearBeforeFill = True
        '
        'FechaIngresoLabel
        '
        FechaIngresoLabel.AutoSize = True
        FechaIngresoLabel.Location = New System.Drawing.Point(747, 46)
        FechaIngresoLabel.Name = "FechaIngresoLabel"
        FechaIngresoLabel.Size = New System.Drawing.Size(80, 13)
        FechaIngresoLabel.TabIndex = 29
        FechaIngresoLabel.Text = "Fecha Ingreso:"
        '
        'FechaIngresoDateEdit
        '
        Me.FechaIngresoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IngresoFacturasBindingSource, "FechaIngreso", True))
        Me.FechaIngresoDateEdit.EditValue = Nothing
        Me.FechaIngresoDateEdit.Location = New System.Drawing.Point(733, 23)
        Me.FechaIngresoDateEdit.MenuManager = Me.RibbonControl1
        Me.FechaIngresoDateEdit.Name = "FechaIngresoDateEdit"
        Me.FechaIngresoDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaIngresoDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaIngresoDateEdit.Properties.ReadOnly = True
        Me.FechaIngresoDateEdit.Size = New System.Drawing.Size(100, 20)
        Me.FechaIngresoDateEdit.TabIndex = 30
        '
        'VerTablas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 722)
        Me.Controls.Add(Me.NavigationPane1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "VerTablas"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ver Tablas Del Sistema"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPane1.ResumeLayout(False)
        Me.NavigationPageProductos.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridProductos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPageSalidas.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.CotizacionGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSalidasVentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPageCreditos.ResumeLayout(False)
        CType(Me.SplitContainerControl3.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl3.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.CreditosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCreditos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPageProveedores.ResumeLayout(False)
        CType(Me.SplitContainerControl4.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl4.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.ResumeLayout(False)
        CType(Me.ProveedoresGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPageClientes.ResumeLayout(False)
        CType(Me.SplitContainerControl5.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl5.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl5.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl5.ResumeLayout(False)
        CType(Me.ClientesGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPageCatEstUni.ResumeLayout(False)
        CType(Me.SplitContainerControl6.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl6.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.ResumeLayout(False)
        CType(Me.SplitContainerControl7.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl7.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.ResumeLayout(False)
        CType(Me.SplitContainerControl8.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl8.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.ResumeLayout(False)
        CType(Me.CategoriasProGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriasProBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LugaresAlmacenGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LugaresAlmacenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLugarEstante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnidadesMedidasGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUnidadMedida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPageFacturas.ResumeLayout(False)
        CType(Me.SplitContainerControl9.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl9.Panel1.ResumeLayout(False)
        Me.SplitContainerControl9.Panel1.PerformLayout()
        CType(Me.SplitContainerControl9.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl9.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl9.ResumeLayout(False)
        CType(Me.NoDocumentoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedorProTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngresoFacturasGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaIngresoDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaIngresoDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
