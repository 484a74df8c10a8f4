<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Reportes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelProductos = New System.Windows.Forms.Panel()
        Me.PanelFacturas = New System.Windows.Forms.Panel()
        Me.BDProductosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.IngresoFacturasGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaIngreso1 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colPrecioCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeGana1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadCaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLugarPro1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFoto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagenPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlerta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Fecha1 = New System.Windows.Forms.DateTimePicker()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Fecha2 = New System.Windows.Forms.DateTimePicker()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton55 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton53 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton56 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton52 = New DevExpress.XtraEditors.SimpleButton()
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton54 = New DevExpress.XtraEditors.SimpleButton()
        Me.CodigoBarraTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton40 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DocumentViewer1 = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.BDProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDProductosTableAdapter = New RaldeVan.BDDataSetTableAdapters.BDProductosTableAdapter()
        Me.IngresoFacturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IngresoFacturasTableAdapter = New RaldeVan.BDDataSetTableAdapters.IngresoFacturasTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngresoFacturasGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoBarraTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.XtraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2})
        Me.RibbonControl.Size = New System.Drawing.Size(1200, 158)
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Cerrar"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Etiquetas de Código de Barra"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reportes de Productos"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Opciones"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 158)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.DocumentViewer1)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1200, 592)
        Me.SplitContainerControl1.SplitterPosition = 300
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.BDProductosGridControl)
        Me.XtraTabPage1.Controls.Add(Me.PanelProductos)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Productos"
        '
        'PanelProductos
        '
        Me.PanelProductos.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelProductos.Name = "PanelProductos"
        Me.PanelProductos.Size = New System.Drawing.Size(1196, 70)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.IngresoFacturasGridControl)
        Me.XtraTabPage2.Controls.Add(Me.PanelFacturas)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Ingresos Segun Factura"
        '
        'PanelFacturas
        '
        Me.PanelFacturas.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelFacturas.Name = "PanelFacturas"
        Me.PanelFacturas.Size = New System.Drawing.Size(1196, 36)
        Me.PanelProductos.Controls.Add(Me.Label45)
        Me.PanelProductos.Controls.Add(Me.Fecha1)
        Me.PanelProductos.Controls.Add(Me.Label46)
        Me.PanelProductos.Controls.Add(Me.Fecha2)
        Me.PanelProductos.Controls.Add(Me.SimpleButton2)
        Me.PanelProductos.Controls.Add(Me.SimpleButton55)
        Me.PanelProductos.Controls.Add(Me.SimpleButton53)
        Me.PanelProductos.Controls.Add(Me.SimpleButton56)
        Me.PanelProductos.Controls.Add(Me.Label47)
        Me.PanelProductos.Controls.Add(Me.SpinEdit2)
        Me.PanelProductos.Controls.Add(Me.SimpleButton52)
        Me.PanelProductos.Controls.Add(Me.SpinEdit3)
        Me.PanelProductos.Controls.Add(Me.SimpleButton54)
        Me.PanelProductos.Controls.Add(Me.CodigoBarraTextEdit1)
        Me.PanelProductos.Controls.Add(Me.SimpleButton1)
        Me.PanelProductos.Controls.Add(Me.CheckEdit2)
        Me.PanelProductos.Controls.Add(Me.SimpleButton40)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 24)
        Me.Label45.Text = "Desde:"
        '
        'Fecha1
        '
        Me.Fecha1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Fecha1.Location = New System.Drawing.Point(52, 6)
        Me.Fecha1.Name = "Fecha1"
        Me.Fecha1.Size = New System.Drawing.Size(100, 24)
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(158, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 24)
        Me.Label46.Text = "Hasta:"
        '
        'Fecha2
        '
        Me.Fecha2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Fecha2.Location = New System.Drawing.Point(204, 6)
        Me.Fecha2.Name = "Fecha2"
        Me.Fecha2.Size = New System.Drawing.Size(100, 24)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(310, 6)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(130, 24)
        Me.SimpleButton2.Text = "Min/Max por Fechas"
        '
        'SimpleButton55
        '
        Me.SimpleButton55.Location = New System.Drawing.Point(446, 6)
        Me.SimpleButton55.Name = "SimpleButton55"
        Me.SimpleButton55.Size = New System.Drawing.Size(140, 24)
        Me.SimpleButton55.Text = "Ingresados por Fechas"
        '
        'SimpleButton53
        '
        Me.SimpleButton53.Location = New System.Drawing.Point(592, 6)
        Me.SimpleButton53.Name = "SimpleButton53"
        Me.SimpleButton53.Size = New System.Drawing.Size(130, 24)
        Me.SimpleButton53.Text = "Ingresados este Mes"
        '
        'SimpleButton56
        '
        Me.SimpleButton56.Location = New System.Drawing.Point(728, 6)
        Me.SimpleButton56.Name = "SimpleButton56"
        Me.SimpleButton56.Size = New System.Drawing.Size(120, 24)
        Me.SimpleButton56.Text = "Salidas por Fechas"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 38)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(55, 24)
        Me.Label47.Text = "Cantidad:"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.Location = New System.Drawing.Point(67, 38)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Size = New System.Drawing.Size(60, 24)
        '
        'SimpleButton52
        '
        Me.SimpleButton52.Location = New System.Drawing.Point(133, 38)
        Me.SimpleButton52.Name = "SimpleButton52"
        Me.SimpleButton52.Size = New System.Drawing.Size(110, 24)
        Me.SimpleButton52.Text = "Cantidad Mínima"
        '
        'SpinEdit3
        '
        Me.SpinEdit3.Location = New System.Drawing.Point(249, 38)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Size = New System.Drawing.Size(60, 24)
        '
        'SimpleButton54
        '
        Me.SimpleButton54.Location = New System.Drawing.Point(315, 38)
        Me.SimpleButton54.Name = "SimpleButton54"
        Me.SimpleButton54.Size = New System.Drawing.Size(110, 24)
        Me.SimpleButton54.Text = "Cantidad Máxima"
        '
        'CodigoBarraTextEdit1
        '
        Me.CodigoBarraTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CodigoBarra", True))
        Me.CodigoBarraTextEdit1.Location = New System.Drawing.Point(431, 38)
        Me.CodigoBarraTextEdit1.Name = "CodigoBarraTextEdit1"
        Me.CodigoBarraTextEdit1.Size = New System.Drawing.Size(120, 24)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(557, 38)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(140, 24)
        Me.SimpleButton1.Text = "Ingresos del Producto"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(703, 38)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Combinar Celdas"
        Me.CheckEdit2.Size = New System.Drawing.Size(110, 24)
        '
        'SimpleButton40
        '
        Me.SimpleButton40.Location = New System.Drawing.Point(819, 38)
        Me.SimpleButton40.Name = "SimpleButton40"
        Me.SimpleButton40.Size = New System.Drawing.Size(110, 24)
        Me.SimpleButton40.Text = "Exportar a Excel"
        Me.PanelFacturas.Controls.Add(Me.SimpleButton4)
        Me.PanelFacturas.Controls.Add(Me.CheckEdit1)
        Me.PanelFacturas.Controls.Add(Me.SimpleButton3)
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(6, 6)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(120, 24)
        Me.SimpleButton4.Text = "Cargar Facturas"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(132, 6)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Combinar Celdas"
        Me.CheckEdit1.Size = New System.Drawing.Size(110, 24)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(248, 6)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(110, 24)
        Me.SimpleButton3.Text = "Exportar a Excel"
        '
        'BDProductosGridControl
        '
        Me.BDProductosGridControl.DataSource = Me.BDProductosBindingSource
        Me.BDProductosGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BDProductosGridControl.MainView = Me.GridView1
        Me.BDProductosGridControl.MenuManager = Me.RibbonControl
        Me.BDProductosGridControl.Name = "BDProductosGridControl"
        Me.BDProductosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colCodigoBarra, Me.colNombre, Me.colDescripcion, Me.colMarca, Me.colProveedor, Me.colCostoCompra, Me.colCostoVenta, Me.colCantidad, Me.colFechaIngreso, Me.colFechaVence, Me.colFoto, Me.colImpuesto, Me.colPorcentajeGana, Me.colCategoria, Me.colLugarPro})
        Me.GridView1.GridControl = Me.BDProductosGridControl
        Me.GridView1.Name = "GridView1"
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        '
        'colCodigoBarra
        '
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.Name = "colCodigoBarra"
        Me.colCodigoBarra.Visible = True
        Me.colCodigoBarra.VisibleIndex = 1
        '
        'colNombre
        '
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 2
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 3
        '
        'colMarca
        '
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.Name = "colMarca"
        Me.colMarca.Visible = True
        Me.colMarca.VisibleIndex = 4
        '
        'colProveedor
        '
        Me.colProveedor.FieldName = "Proveedor"
        Me.colProveedor.Name = "colProveedor"
        Me.colProveedor.Visible = True
        Me.colProveedor.VisibleIndex = 5
        '
        'colCostoCompra
        '
        Me.colCostoCompra.FieldName = "CostoCompra"
        Me.colCostoCompra.Name = "colCostoCompra"
        Me.colCostoCompra.Visible = True
        Me.colCostoCompra.VisibleIndex = 6
        '
        'colCostoVenta
        '
        Me.colCostoVenta.FieldName = "CostoVenta"
        Me.colCostoVenta.Name = "colCostoVenta"
        Me.colCostoVenta.Visible = True
        Me.colCostoVenta.VisibleIndex = 7
        '
        'colCantidad
        '
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 8
        '
        'colFechaIngreso
        '
        Me.colFechaIngreso.FieldName = "FechaIngreso"
        Me.colFechaIngreso.Name = "colFechaIngreso"
        Me.colFechaIngreso.Visible = True
        Me.colFechaIngreso.VisibleIndex = 9
        '
        'colFechaVence
        '
        Me.colFechaVence.FieldName = "FechaVence"
        Me.colFechaVence.Name = "colFechaVence"
        Me.colFechaVence.Visible = True
        Me.colFechaVence.VisibleIndex = 10
        '
        'colFoto
        '
        Me.colFoto.FieldName = "Foto"
        Me.colFoto.Name = "colFoto"
        Me.colFoto.Visible = True
        Me.colFoto.VisibleIndex = 11
        '
        'colImpuesto
        '
        Me.colImpuesto.FieldName = "Impuesto"
        Me.colImpuesto.Name = "colImpuesto"
        Me.colImpuesto.Visible = True
        Me.colImpuesto.VisibleIndex = 12
        '
        'colPorcentajeGana
        '
        Me.colPorcentajeGana.FieldName = "PorcentajeGana"
        Me.colPorcentajeGana.Name = "colPorcentajeGana"
        Me.colPorcentajeGana.Visible = True
        Me.colPorcentajeGana.VisibleIndex = 13
        '
        'colCategoria
        '
        Me.colCategoria.FieldName = "Categoria"
        Me.colCategoria.Name = "colCategoria"
        Me.colCategoria.Visible = True
        Me.colCategoria.VisibleIndex = 14
        '
        'colLugarPro
        '
        Me.colLugarPro.FieldName = "LugarPro"
        Me.colLugarPro.Name = "colLugarPro"
        Me.colLugarPro.Visible = True
        Me.colLugarPro.VisibleIndex = 15
        '
        'IngresoFacturasGridControl
        '
        Me.IngresoFacturasGridControl.DataSource = Me.IngresoFacturasBindingSource
        Me.IngresoFacturasGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IngresoFacturasGridControl.MainView = Me.GridView2
        Me.IngresoFacturasGridControl.MenuManager = Me.RibbonControl
        Me.IngresoFacturasGridControl.Name = "IngresoFacturasGridControl"
        Me.IngresoFacturasGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId1, Me.colFechaIngreso1, Me.colTipoDocumento, Me.colNoDocumento, Me.colNoOrden, Me.colProveedorPro, Me.colRequeridoPor, Me.colCodigoBarraPro, Me.colNombrePro, Me.colMarcaPro, Me.colCategoriaPro, Me.colCantidadIngreso, Me.colPrecioCompra, Me.colCostoVenta1, Me.colPorcentajeGana1, Me.colTotalPrecio, Me.colImpuesto1, Me.colMedida, Me.colCantidadCaja, Me.colLugarPro1, Me.colFoto1, Me.colImagenPro, Me.colAlerta, Me.colUsuario, Me.colMinimo, Me.colObservaciones})
        Me.GridView2.GridControl = Me.IngresoFacturasGridControl
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNoDocumento, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colId1
        '
        Me.colId1.FieldName = "Id"
        Me.colId1.Name = "colId1"
        Me.colId1.Visible = True
        Me.colId1.VisibleIndex = 0
        '
        'colFechaIngreso1
        '
        Me.colFechaIngreso1.FieldName = "FechaIngreso"
        Me.colFechaIngreso1.Name = "colFechaIngreso1"
        Me.colFechaIngreso1.Visible = True
        Me.colFechaIngreso1.VisibleIndex = 1
        '
        'colTipoDocumento
        '
        Me.colTipoDocumento.FieldName = "TipoDocumento"
        Me.colTipoDocumento.Name = "colTipoDocumento"
        Me.colTipoDocumento.Visible = True
        Me.colTipoDocumento.VisibleIndex = 2
        '
        'colNoDocumento
        '
        Me.colNoDocumento.FieldName = "NoDocumento"
        Me.colNoDocumento.Name = "colNoDocumento"
        Me.colNoDocumento.Visible = True
        Me.colNoDocumento.VisibleIndex = 3
        '
        'colNoOrden
        '
        Me.colNoOrden.FieldName = "NoOrden"
        Me.colNoOrden.Name = "colNoOrden"
        Me.colNoOrden.Visible = True
        Me.colNoOrden.VisibleIndex = 4
        '
        'colProveedorPro
        '
        Me.colProveedorPro.FieldName = "ProveedorPro"
        Me.colProveedorPro.Name = "colProveedorPro"
        Me.colProveedorPro.Visible = True
        Me.colProveedorPro.VisibleIndex = 5
        '
        'colRequeridoPor
        '
        Me.colRequeridoPor.FieldName = "RequeridoPor"
        Me.colRequeridoPor.Name = "colRequeridoPor"
        Me.colRequeridoPor.Visible = True
        Me.colRequeridoPor.VisibleIndex = 6
        '
        'colCodigoBarraPro
        '
        Me.colCodigoBarraPro.FieldName = "CodigoBarraPro"
        Me.colCodigoBarraPro.Name = "colCodigoBarraPro"
        Me.colCodigoBarraPro.Visible = True
        Me.colCodigoBarraPro.VisibleIndex = 7
        '
        'colNombrePro
        '
        Me.colNombrePro.FieldName = "NombrePro"
        Me.colNombrePro.Name = "colNombrePro"
        Me.colNombrePro.Visible = True
        Me.colNombrePro.VisibleIndex = 8
        '
        'colMarcaPro
        '
        Me.colMarcaPro.FieldName = "MarcaPro"
        Me.colMarcaPro.Name = "colMarcaPro"
        Me.colMarcaPro.Visible = True
        Me.colMarcaPro.VisibleIndex = 9
        '
        'colCategoriaPro
        '
        Me.colCategoriaPro.FieldName = "CategoriaPro"
        Me.colCategoriaPro.Name = "colCategoriaPro"
        Me.colCategoriaPro.Visible = True
        Me.colCategoriaPro.VisibleIndex = 10
        '
        'colCantidadIngreso
        '
        Me.colCantidadIngreso.FieldName = "CantidadIngreso"
        Me.colCantidadIngreso.Name = "colCantidadIngreso"
        Me.colCantidadIngreso.Visible = True
        Me.colCantidadIngreso.VisibleIndex = 11
        '
        'colPrecioCompra
        '
        Me.colPrecioCompra.FieldName = "PrecioCompra"
        Me.colPrecioCompra.Name = "colPrecioCompra"
        Me.colPrecioCompra.Visible = True
        Me.colPrecioCompra.VisibleIndex = 12
        '
        'colCostoVenta1
        '
        Me.colCostoVenta1.FieldName = "CostoVenta"
        Me.colCostoVenta1.Name = "colCostoVenta1"
        Me.colCostoVenta1.Visible = True
        Me.colCostoVenta1.VisibleIndex = 13
        '
        'colPorcentajeGana1
        '
        Me.colPorcentajeGana1.FieldName = "PorcentajeGana"
        Me.colPorcentajeGana1.Name = "colPorcentajeGana1"
        Me.colPorcentajeGana1.Visible = True
        Me.colPorcentajeGana1.VisibleIndex = 14
        '
        'colTotalPrecio
        '
        Me.colTotalPrecio.FieldName = "TotalPrecio"
        Me.colTotalPrecio.Name = "colTotalPrecio"
        Me.colTotalPrecio.Visible = True
        Me.colTotalPrecio.VisibleIndex = 15
        '
        'colImpuesto1
        '
        Me.colImpuesto1.FieldName = "Impuesto"
        Me.colImpuesto1.Name = "colImpuesto1"
        Me.colImpuesto1.Visible = True
        Me.colImpuesto1.VisibleIndex = 16
        '
        'colMedida
        '
        Me.colMedida.FieldName = "Medida"
        Me.colMedida.Name = "colMedida"
        Me.colMedida.Visible = True
        Me.colMedida.VisibleIndex = 17
        '
        'colCantidadCaja
        '
        Me.colCantidadCaja.FieldName = "CantidadCaja"
        Me.colCantidadCaja.Name = "colCantidadCaja"
        Me.colCantidadCaja.Visible = True
        Me.colCantidadCaja.VisibleIndex = 18
        '
        'colLugarPro1
        '
        Me.colLugarPro1.FieldName = "LugarPro"
        Me.colLugarPro1.Name = "colLugarPro1"
        Me.colLugarPro1.Visible = True
        Me.colLugarPro1.VisibleIndex = 19
        '
        'colFoto1
        '
        Me.colFoto1.FieldName = "Foto"
        Me.colFoto1.Name = "colFoto1"
        Me.colFoto1.Visible = True
        Me.colFoto1.VisibleIndex = 20
        '
        'colImagenPro
        '
        Me.colImagenPro.FieldName = "ImagenPro"
        Me.colImagenPro.Name = "colImagenPro"
        Me.colImagenPro.Visible = True
        Me.colImagenPro.VisibleIndex = 21
        '
        'colAlerta
        '
        Me.colAlerta.FieldName = "Alerta"
        Me.colAlerta.Name = "colAlerta"
        Me.colAlerta.Visible = True
        Me.colAlerta.VisibleIndex = 22
        '
        'colUsuario
        '
        Me.colUsuario.FieldName = "Usuario"
        Me.colUsuario.Name = "colUsuario"
        Me.colUsuario.Visible = True
        Me.colUsuario.VisibleIndex = 23
        '
        'colMinimo
        '
        Me.colMinimo.FieldName = "Minimo"
        Me.colMinimo.Name = "colMinimo"
        Me.colMinimo.Visible = True
        Me.colMinimo.VisibleIndex = 24
        '
        'colObservaciones
        '
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 25
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xlsx"
        '
        'DocumentViewer1
        '
        Me.DocumentViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewer1.Name = "DocumentViewer1"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BDProductosBindingSource
        '
        Me.BDProductosBindingSource.DataMember = "BDProductos"
        Me.BDProductosBindingSource.DataSource = Me.BDDataSet
        '
        'BDProductosTableAdapter
        '
        Me.BDProductosTableAdapter.ClearBeforeFill = True
        '
        'IngresoFacturasBindingSource
        '
        Me.IngresoFacturasBindingSource.DataMember = "IngresoFacturas"
        Me.IngresoFacturasBindingSource.DataSource = Me.BDDataSet
        '
        'IngresoFacturasTableAdapter
        '
        Me.IngresoFacturasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Me.BDProductosTableAdapter
        Me.TableAdapterManager.IngresoFacturasTableAdapter = Me.IngresoFacturasTableAdapter
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Reportes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 750)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "Reportes"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Reportes de Productos e Ingresos"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngresoFacturasGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoBarraTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPageGroup2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup6 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup7 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup8 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BDDataSet As Global.RaldeVan.BDDataSet
    Friend WithEvents BDProductosBindingSource As BindingSource
    Friend WithEvents BDProductosTableAdapter As Global.RaldeVan.BDDataSetTableAdapters.BDProductosTableAdapter
    Friend WithEvents TableAdapterManager As Global.RaldeVan.BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BDProductosGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBarra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProveedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaVence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFoto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImpuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentajeGana As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLugarPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Fecha2 As DateTimePicker
    Friend WithEvents Fecha1 As DateTimePicker
    Friend WithEvents Label46 As Label
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton52 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label45 As Label
    Friend WithEvents SimpleButton53 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label47 As Label
    Friend WithEvents SpinEdit3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton54 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton56 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton55 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CodigoBarraTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents CostoVentaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescripcionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NombreComboBox As ComboBox
    Friend WithEvents CodigoBarraTextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IngresoFacturasBindingSource As BindingSource
    Friend WithEvents IngresoFacturasTableAdapter As Global.RaldeVan.BDDataSetTableAdapters.IngresoFacturasTableAdapter
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents IngresoFacturasGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelProductos As System.Windows.Forms.Panel
    Friend WithEvents PanelFacturas As System.Windows.Forms.Panel
End Class
