<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VistasReportes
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
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.PalabraB = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.NCredito = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.DocumentViewer1 = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.PanelFiltros = New System.Windows.Forms.Panel()
        Me.Fecha1 = New System.Windows.Forms.DateTimePicker()
        Me.Fecha2 = New System.Windows.Forms.DateTimePicker()
        Me.TipodePagoCot = New System.Windows.Forms.ComboBox()
        Me.UsuarioSeleccionado = New System.Windows.Forms.ComboBox()
        Me.CategoriaProductoComboBox = New System.Windows.Forms.ComboBox()
        Me.NombreProveedor = New System.Windows.Forms.ComboBox()
        Me.NombreCliente = New System.Windows.Forms.ComboBox()
        Me.MarcaProducto = New DevExpress.XtraEditors.TextEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.CotizacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CotizacionTableAdapter = New RaldeVan.BDDataSetTableAdapters.CotizacionTableAdapter()
        Me.CreditosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CreditosTableAdapter = New RaldeVan.BDDataSetTableAdapters.CreditosTableAdapter()
        Me.IngresoFacturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IngresoFacturasTableAdapter = New RaldeVan.BDDataSetTableAdapters.IngresoFacturasTableAdapter()
        Me.FormasPagoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoTableAdapter = New RaldeVan.BDDataSetTableAdapters.FormasPagoTableAdapter()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientesTableAdapter = New RaldeVan.BDDataSetTableAdapters.ClientesTableAdapter()
        Me.ProveedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProveedoresTableAdapter = New RaldeVan.BDDataSetTableAdapters.ProveedoresTableAdapter()
        Me.CategoriasProBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoriasProTableAdapter = New RaldeVan.BDDataSetTableAdapters.CategoriasProTableAdapter()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosTableAdapter = New RaldeVan.BDDataSetTableAdapters.UsuariosTableAdapter()
        Me.ControlGastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlGastosTableAdapter = New RaldeVan.BDDataSetTableAdapters.ControlGastosTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.LabelFiltro1 = New System.Windows.Forms.Label()
        Me.LabelFiltro2 = New System.Windows.Forms.Label()
        Me.LabelFiltro3 = New System.Windows.Forms.Label()
        Me.LabelFiltro4 = New System.Windows.Forms.Label()
        Me.LabelFiltro5 = New System.Windows.Forms.Label()
        Me.LabelFiltro6 = New System.Windows.Forms.Label()
        Me.LabelFiltro7 = New System.Windows.Forms.Label()
        Me.LabelFiltro8 = New System.Windows.Forms.Label()
        Me.LabelFiltro9 = New System.Windows.Forms.Label()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriasProBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlGastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFiltros.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem2, Me.BarButtonItem14, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem12, Me.BarButtonItem8, Me.BarButtonItem17, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem66, Me.BarButtonItem67, Me.BarButtonItem5, Me.BarButtonItem23, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem36, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem59, Me.BarButtonItem58, Me.PalabraB, Me.BarButtonItem42, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem20, Me.BarButtonItem25, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem24, Me.BarButtonItem26, Me.BarButtonItem35, Me.BarButtonItem18, Me.BarButtonItem32, Me.BarButtonItem60, Me.BarButtonItem62, Me.BarButtonItem61, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem46, Me.BarButtonItem47, Me.NCredito, Me.BarButtonItem48, Me.BarButtonItem45, Me.BarButtonItem49, Me.BarButtonItem64, Me.BarButtonItem57, Me.BarButtonItem63, Me.BarButtonItem65, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarButtonItem7, Me.BarButtonItem9, Me.BarButtonItem16, Me.BarButtonItem11, Me.BarButtonItem30, Me.BarButtonItem31})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 60
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage6, Me.RibbonPage5})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.RibbonControl1.Size = New System.Drawing.Size(1200, 158)
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Ventas del Día por Tipo de Pago"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Ventas por Fechas y Tipo de Pago"
        Me.BarButtonItem14.Id = 2
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Ventas por Fechas sin Cotizaciones"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Ventas por Fechas y Usuario"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Ventas por Fechas, Usuario y Tipo de Pago"
        Me.BarButtonItem12.Id = 5
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Ventas por Fechas, Tipo de Pago y Cliente"
        Me.BarButtonItem8.Id = 6
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Ventas por Fechas, Tipo de Pago y Proveedor"
        Me.BarButtonItem17.Id = 7
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "Ventas por Fechas, Tipo de Pago y Categoría"
        Me.BarButtonItem33.Id = 8
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Caption = "Ventas por Fechas, Tipo de Pago y Marca"
        Me.BarButtonItem34.Id = 9
        Me.BarButtonItem34.Name = "BarButtonItem34"
        '
        'BarButtonItem55
        '
        Me.BarButtonItem55.Caption = "Diario de Salidas"
        Me.BarButtonItem55.Id = 10
        Me.BarButtonItem55.Name = "BarButtonItem55"
        '
        'BarButtonItem56
        '
        Me.BarButtonItem56.Caption = "General de Ventas"
        Me.BarButtonItem56.Id = 11
        Me.BarButtonItem56.Name = "BarButtonItem56"
        '
        'BarButtonItem66
        '
        Me.BarButtonItem66.Caption = "Productos Vendidos por Usuario"
        Me.BarButtonItem66.Id = 12
        Me.BarButtonItem66.Name = "BarButtonItem66"
        '
        'BarButtonItem67
        '
        Me.BarButtonItem67.Caption = "Productos Vendidos por Todos los Usuarios"
        Me.BarButtonItem67.Id = 13
        Me.BarButtonItem67.Name = "BarButtonItem67"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Costos del Día por Tipo de Pago"
        Me.BarButtonItem5.Id = 14
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Costos por Fechas y Tipo de Pago"
        Me.BarButtonItem23.Id = 15
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "Costos por Fechas, Tipo de Pago y Categoría"
        Me.BarButtonItem27.Id = 16
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "Costos por Fechas, Tipo de Pago y Proveedor"
        Me.BarButtonItem28.Id = 17
        Me.BarButtonItem28.Name = "BarButtonItem28"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "Costos por Fechas, Proveedor y Categoría"
        Me.BarButtonItem29.Id = 18
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "Gastos Extraordinarios del Día"
        Me.BarButtonItem36.Id = 19
        Me.BarButtonItem36.Name = "BarButtonItem36"
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Caption = "Gastos Deducibles por Fechas"
        Me.BarButtonItem40.Id = 20
        Me.BarButtonItem40.Name = "BarButtonItem40"
        '
        'BarButtonItem41
        '
        Me.BarButtonItem41.Caption = "Gastos Extraordinarios Generales"
        Me.BarButtonItem41.Id = 21
        Me.BarButtonItem41.Name = "BarButtonItem41"
        '
        'BarButtonItem59
        '
        Me.BarButtonItem59.Caption = "Gastos de Tienda por Fechas"
        Me.BarButtonItem59.Id = 22
        Me.BarButtonItem59.Name = "BarButtonItem59"
        '
        'BarButtonItem58
        '
        Me.BarButtonItem58.Caption = "Gastos de Tienda Generales"
        Me.BarButtonItem58.Id = 23
        Me.BarButtonItem58.Name = "BarButtonItem58"
        '
        'PalabraB
        '
        Me.PalabraB.Caption = "Motivo:"
        Me.PalabraB.Edit = Me.RepositoryItemTextEdit1
        Me.PalabraB.EditWidth = 120
        Me.PalabraB.Id = 24
        Me.PalabraB.Name = "PalabraB"
        '
        'BarButtonItem42
        '
        Me.BarButtonItem42.Caption = "Gastos de Tienda por Motivo"
        Me.BarButtonItem42.Id = 25
        Me.BarButtonItem42.Name = "BarButtonItem42"
        '
        'BarButtonItem51
        '
        Me.BarButtonItem51.Caption = "Cierre General de Caja"
        Me.BarButtonItem51.Id = 26
        Me.BarButtonItem51.Name = "BarButtonItem51"
        '
        'BarButtonItem52
        '
        Me.BarButtonItem52.Caption = "Cierre General de Caja por Usuario"
        Me.BarButtonItem52.Id = 27
        Me.BarButtonItem52.Name = "BarButtonItem52"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Productos con Cantidad Mínima"
        Me.BarButtonItem20.Id = 28
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "Productos con Cantidad Máxima"
        Me.BarButtonItem25.Id = 29
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Productos Ingresados por Fechas"
        Me.BarButtonItem21.Id = 30
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Productos por Categoría"
        Me.BarButtonItem22.Id = 31
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Productos por Proveedor"
        Me.BarButtonItem24.Id = 32
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "Productos por Proveedor y Categoría"
        Me.BarButtonItem26.Id = 33
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "Productos por Marca"
        Me.BarButtonItem35.Id = 34
        Me.BarButtonItem35.Name = "BarButtonItem35"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Lista de Productos"
        Me.BarButtonItem18.Id = 35
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "Lista de Productos desde Cantidad"
        Me.BarButtonItem32.Id = 36
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'BarButtonItem60
        '
        Me.BarButtonItem60.Caption = "Movimiento de Productos por Fechas"
        Me.BarButtonItem60.Id = 37
        Me.BarButtonItem60.Name = "BarButtonItem60"
        '
        'BarButtonItem62
        '
        Me.BarButtonItem62.Caption = "Movimiento de Productos por Categoría"
        Me.BarButtonItem62.Id = 38
        Me.BarButtonItem62.Name = "BarButtonItem62"
        '
        'BarButtonItem61
        '
        Me.BarButtonItem61.Caption = "Movimiento General de Productos"
        Me.BarButtonItem61.Id = 39
        Me.BarButtonItem61.Name = "BarButtonItem61"
        '
        'BarButtonItem43
        '
        Me.BarButtonItem43.Caption = "Créditos por Fechas"
        Me.BarButtonItem43.Id = 40
        Me.BarButtonItem43.Name = "BarButtonItem43"
        '
        'BarButtonItem44
        '
        Me.BarButtonItem44.Caption = "Créditos por Fechas y Cliente"
        Me.BarButtonItem44.Id = 41
        Me.BarButtonItem44.Name = "BarButtonItem44"
        '
        'BarButtonItem46
        '
        Me.BarButtonItem46.Caption = "Créditos Pendientes"
        Me.BarButtonItem46.Id = 42
        Me.BarButtonItem46.Name = "BarButtonItem46"
        '
        'BarButtonItem47
        '
        Me.BarButtonItem47.Caption = "Créditos Cancelados"
        Me.BarButtonItem47.Id = 43
        Me.BarButtonItem47.Name = "BarButtonItem47"
        '
        'NCredito
        '
        Me.NCredito.Caption = "No. Crédito:"
        Me.NCredito.Edit = Me.RepositoryItemTextEdit2
        Me.NCredito.EditWidth = 120
        Me.NCredito.Id = 44
        Me.NCredito.Name = "NCredito"
        '
        'BarButtonItem48
        '
        Me.BarButtonItem48.Caption = "Crédito por Número"
        Me.BarButtonItem48.Id = 45
        Me.BarButtonItem48.Name = "BarButtonItem48"
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "Pagos de Créditos Generales"
        Me.BarButtonItem45.Id = 46
        Me.BarButtonItem45.Name = "BarButtonItem45"
        '
        'BarButtonItem49
        '
        Me.BarButtonItem49.Caption = "Pagos de Créditos por Fechas"
        Me.BarButtonItem49.Id = 47
        Me.BarButtonItem49.Name = "BarButtonItem49"
        '
        'BarButtonItem64
        '
        Me.BarButtonItem64.Caption = "Pagos de Créditos por Fechas (2)"
        Me.BarButtonItem64.Id = 48
        Me.BarButtonItem64.Name = "BarButtonItem64"
        '
        'BarButtonItem57
        '
        Me.BarButtonItem57.Caption = "Pagos de Créditos por Fechas y Cliente"
        Me.BarButtonItem57.Id = 49
        Me.BarButtonItem57.Name = "BarButtonItem57"
        '
        'BarButtonItem63
        '
        Me.BarButtonItem63.Caption = "Pagos de Créditos por Cliente (2)"
        Me.BarButtonItem63.Id = 50
        Me.BarButtonItem63.Name = "BarButtonItem63"
        '
        'BarButtonItem65
        '
        Me.BarButtonItem65.Caption = "Estado de Cuenta del Cliente"
        Me.BarButtonItem65.Id = 51
        Me.BarButtonItem65.Name = "BarButtonItem65"
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "Control de Facturas de Ingreso"
        Me.BarButtonItem53.Id = 52
        Me.BarButtonItem53.Name = "BarButtonItem53"
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "General de Facturas de Ingreso"
        Me.BarButtonItem54.Id = 53
        Me.BarButtonItem54.Name = "BarButtonItem54"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Imprimir"
        Me.BarButtonItem7.Id = 54
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Imprimir Reporte"
        Me.BarButtonItem9.Id = 55
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Imprimir Vista"
        Me.BarButtonItem16.Id = 56
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Cerrar"
        Me.BarButtonItem11.Id = 57
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "Salir"
        Me.BarButtonItem30.Id = 58
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "Regresar al Menú"
        Me.BarButtonItem31.Id = 59
        Me.BarButtonItem31.Name = "BarButtonItem31"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup13, Me.RibbonPageGroup14, Me.RibbonPageGroup15})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Ventas, Costos y Gastos"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Productos"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup16, Me.RibbonPageGroup17})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Créditos y Facturas"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup10})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Imprimir / Cerrar"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem33)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem55)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem56)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem66)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem67)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Ventas"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Costos y Ganancias"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem36)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem59)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem58)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.PalabraB)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Gastos"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem51)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem52)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Cierre de Caja"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem35)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Existencias"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem32)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem60)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem62)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem61)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Listas y Movimientos"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem46)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem47)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.NCredito)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem48)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem49)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem64)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem57)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem63)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem65)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "Créditos"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem53)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem54)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "Facturas de Ingreso"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Imprimir"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem30)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem31)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Cerrar"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CotizacionBindingSource
        '
        Me.CotizacionBindingSource.DataMember = "Cotizacion"
        Me.CotizacionBindingSource.DataSource = Me.BDDataSet
        '
        'CotizacionTableAdapter
        '
        Me.CotizacionTableAdapter.ClearBeforeFill = True
        '
        'CreditosBindingSource
        '
        Me.CreditosBindingSource.DataMember = "Creditos"
        Me.CreditosBindingSource.DataSource = Me.BDDataSet
        '
        'CreditosTableAdapter
        '
        Me.CreditosTableAdapter.ClearBeforeFill = True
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
        'FormasPagoBindingSource
        '
        Me.FormasPagoBindingSource.DataMember = "FormasPago"
        Me.FormasPagoBindingSource.DataSource = Me.BDDataSet
        '
        'FormasPagoTableAdapter
        '
        Me.FormasPagoTableAdapter.ClearBeforeFill = True
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.BDDataSet
        '
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'ProveedoresBindingSource
        '
        Me.ProveedoresBindingSource.DataMember = "Proveedores"
        Me.ProveedoresBindingSource.DataSource = Me.BDDataSet
        '
        'ProveedoresTableAdapter
        '
        Me.ProveedoresTableAdapter.ClearBeforeFill = True
        '
        'CategoriasProBindingSource
        '
        Me.CategoriasProBindingSource.DataMember = "CategoriasPro"
        Me.CategoriasProBindingSource.DataSource = Me.BDDataSet
        '
        'CategoriasProTableAdapter
        '
        Me.CategoriasProTableAdapter.ClearBeforeFill = True
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "Usuarios"
        Me.UsuariosBindingSource.DataSource = Me.BDDataSet
        '
        'UsuariosTableAdapter
        '
        Me.UsuariosTableAdapter.ClearBeforeFill = True
        '
        'ControlGastosBindingSource
        '
        Me.ControlGastosBindingSource.DataMember = "ControlGastos"
        Me.ControlGastosBindingSource.DataSource = Me.BDDataSet
        '
        'ControlGastosTableAdapter
        '
        Me.ControlGastosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CotizacionTableAdapter = Me.CotizacionTableAdapter
        Me.TableAdapterManager.CreditosTableAdapter = Me.CreditosTableAdapter
        Me.TableAdapterManager.IngresoFacturasTableAdapter = Me.IngresoFacturasTableAdapter
        Me.TableAdapterManager.FormasPagoTableAdapter = Me.FormasPagoTableAdapter
        Me.TableAdapterManager.ClientesTableAdapter = Me.ClientesTableAdapter
        Me.TableAdapterManager.ProveedoresTableAdapter = Me.ProveedoresTableAdapter
        Me.TableAdapterManager.CategoriasProTableAdapter = Me.CategoriasProTableAdapter
        Me.TableAdapterManager.UsuariosTableAdapter = Me.UsuariosTableAdapter
        Me.TableAdapterManager.ControlGastosTableAdapter = Me.ControlGastosTableAdapter
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PanelFiltros
        '
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro1)
        Me.PanelFiltros.Controls.Add(Me.Fecha1)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro2)
        Me.PanelFiltros.Controls.Add(Me.Fecha2)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro3)
        Me.PanelFiltros.Controls.Add(Me.TipodePagoCot)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro4)
        Me.PanelFiltros.Controls.Add(Me.UsuarioSeleccionado)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro5)
        Me.PanelFiltros.Controls.Add(Me.CategoriaProductoComboBox)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro6)
        Me.PanelFiltros.Controls.Add(Me.NombreProveedor)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro7)
        Me.PanelFiltros.Controls.Add(Me.NombreCliente)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro8)
        Me.PanelFiltros.Controls.Add(Me.MarcaProducto)
        Me.PanelFiltros.Controls.Add(Me.LabelFiltro9)
        Me.PanelFiltros.Controls.Add(Me.SpinEdit1)
        Me.PanelFiltros.Controls.Add(Me.RadioButton1)
        Me.PanelFiltros.Controls.Add(Me.RadioButton3)
        Me.PanelFiltros.Controls.Add(Me.SimpleButton1)
        Me.PanelFiltros.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelFiltros.Location = New System.Drawing.Point(0, 158)
        Me.PanelFiltros.Name = "PanelFiltros"
        Me.PanelFiltros.Size = New System.Drawing.Size(260, 542)
        '
        'LabelFiltro1
        '
        Me.LabelFiltro1.AutoSize = True
        Me.LabelFiltro1.Location = New System.Drawing.Point(8, 13)
        Me.LabelFiltro1.Name = "LabelFiltro1"
        Me.LabelFiltro1.Text = "Desde:"
        '
        'Fecha1
        '
        Me.Fecha1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Fecha1.Location = New System.Drawing.Point(90, 10)
        Me.Fecha1.Name = "Fecha1"
        Me.Fecha1.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro2
        '
        Me.LabelFiltro2.AutoSize = True
        Me.LabelFiltro2.Location = New System.Drawing.Point(8, 43)
        Me.LabelFiltro2.Name = "LabelFiltro2"
        Me.LabelFiltro2.Text = "Hasta:"
        '
        'Fecha2
        '
        Me.Fecha2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Fecha2.Location = New System.Drawing.Point(90, 40)
        Me.Fecha2.Name = "Fecha2"
        Me.Fecha2.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro3
        '
        Me.LabelFiltro3.AutoSize = True
        Me.LabelFiltro3.Location = New System.Drawing.Point(8, 73)
        Me.LabelFiltro3.Name = "LabelFiltro3"
        Me.LabelFiltro3.Text = "Tipo de Pago:"
        '
        'TipodePagoCot
        '
        Me.TipodePagoCot.DataSource = Me.FormasPagoBindingSource
        Me.TipodePagoCot.DisplayMember = "TipoPago"
        Me.TipodePagoCot.FormattingEnabled = True
        Me.TipodePagoCot.Location = New System.Drawing.Point(90, 70)
        Me.TipodePagoCot.Name = "TipodePagoCot"
        Me.TipodePagoCot.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro4
        '
        Me.LabelFiltro4.AutoSize = True
        Me.LabelFiltro4.Location = New System.Drawing.Point(8, 103)
        Me.LabelFiltro4.Name = "LabelFiltro4"
        Me.LabelFiltro4.Text = "Usuario:"
        '
        'UsuarioSeleccionado
        '
        Me.UsuarioSeleccionado.DataSource = Me.UsuariosBindingSource
        Me.UsuarioSeleccionado.DisplayMember = "Nombre"
        Me.UsuarioSeleccionado.FormattingEnabled = True
        Me.UsuarioSeleccionado.Location = New System.Drawing.Point(90, 100)
        Me.UsuarioSeleccionado.Name = "UsuarioSeleccionado"
        Me.UsuarioSeleccionado.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro5
        '
        Me.LabelFiltro5.AutoSize = True
        Me.LabelFiltro5.Location = New System.Drawing.Point(8, 133)
        Me.LabelFiltro5.Name = "LabelFiltro5"
        Me.LabelFiltro5.Text = "Categoría:"
        '
        'CategoriaProductoComboBox
        '
        Me.CategoriaProductoComboBox.DataSource = Me.CategoriasProBindingSource
        Me.CategoriaProductoComboBox.DisplayMember = "CategoriaProducto"
        Me.CategoriaProductoComboBox.FormattingEnabled = True
        Me.CategoriaProductoComboBox.Location = New System.Drawing.Point(90, 130)
        Me.CategoriaProductoComboBox.Name = "CategoriaProductoComboBox"
        Me.CategoriaProductoComboBox.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro6
        '
        Me.LabelFiltro6.AutoSize = True
        Me.LabelFiltro6.Location = New System.Drawing.Point(8, 163)
        Me.LabelFiltro6.Name = "LabelFiltro6"
        Me.LabelFiltro6.Text = "Proveedor:"
        '
        'NombreProveedor
        '
        Me.NombreProveedor.DataSource = Me.ProveedoresBindingSource
        Me.NombreProveedor.DisplayMember = "Nombre"
        Me.NombreProveedor.FormattingEnabled = True
        Me.NombreProveedor.Location = New System.Drawing.Point(90, 160)
        Me.NombreProveedor.Name = "NombreProveedor"
        Me.NombreProveedor.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro7
        '
        Me.LabelFiltro7.AutoSize = True
        Me.LabelFiltro7.Location = New System.Drawing.Point(8, 193)
        Me.LabelFiltro7.Name = "LabelFiltro7"
        Me.LabelFiltro7.Text = "Cliente:"
        '
        'NombreCliente
        '
        Me.NombreCliente.DataSource = Me.ClientesBindingSource
        Me.NombreCliente.DisplayMember = "Nombre"
        Me.NombreCliente.FormattingEnabled = True
        Me.NombreCliente.Location = New System.Drawing.Point(90, 190)
        Me.NombreCliente.Name = "NombreCliente"
        Me.NombreCliente.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro8
        '
        Me.LabelFiltro8.AutoSize = True
        Me.LabelFiltro8.Location = New System.Drawing.Point(8, 223)
        Me.LabelFiltro8.Name = "LabelFiltro8"
        Me.LabelFiltro8.Text = "Marca:"
        '
        'MarcaProducto
        '
        Me.MarcaProducto.Location = New System.Drawing.Point(90, 220)
        Me.MarcaProducto.Name = "MarcaProducto"
        Me.MarcaProducto.Size = New System.Drawing.Size(160, 21)
        '
        'LabelFiltro9
        '
        Me.LabelFiltro9.AutoSize = True
        Me.LabelFiltro9.Location = New System.Drawing.Point(8, 253)
        Me.LabelFiltro9.Name = "LabelFiltro9"
        Me.LabelFiltro9.Text = "Cantidad:"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Location = New System.Drawing.Point(90, 250)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Size = New System.Drawing.Size(160, 21)
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 280)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "Diario filtrado"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(8, 306)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Text = "Todos los filtros"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(8, 332)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(242, 30)
        Me.SimpleButton1.Text = "Diario de Ventas con Filtros"
        '
        'DocumentViewer1
        '
        Me.DocumentViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewer1.Location = New System.Drawing.Point(260, 158)
        Me.DocumentViewer1.Name = "DocumentViewer1"
        Me.DocumentViewer1.Size = New System.Drawing.Size(940, 542)
        '
        'VistasReportes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.DocumentViewer1)
        Me.Controls.Add(Me.PanelFiltros)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "VistasReportes"
        Me.Ribbon = Me.RibbonControl1
        Me.Text = "Reportes"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriasProBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlGastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFiltros.ResumeLayout(False)
        Me.PanelFiltros.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents CategoriasProBindingSource As BindingSource
    Friend WithEvents CategoriasProTableAdapter As BDDataSetTableAdapters.CategoriasProTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CategoriaProductoComboBox As ComboBox
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ProveedoresBindingSource As BindingSource
    Friend WithEvents ProveedoresTableAdapter As BDDataSetTableAdapters.ProveedoresTableAdapter
    Friend WithEvents NombreProveedor As ComboBox
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CotizacionBindingSource As BindingSource
    Friend WithEvents CotizacionTableAdapter As BDDataSetTableAdapters.CotizacionTableAdapter
    Friend WithEvents NombreCliente As ComboBox
    Friend WithEvents ClientesBindingSource As BindingSource
    Friend WithEvents ClientesTableAdapter As BDDataSetTableAdapters.ClientesTableAdapter
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MarcaProducto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FormasPagoBindingSource As BindingSource
    Friend WithEvents FormasPagoTableAdapter As BDDataSetTableAdapters.FormasPagoTableAdapter
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ControlGastosBindingSource As BindingSource
    Friend WithEvents ControlGastosTableAdapter As BDDataSetTableAdapters.ControlGastosTableAdapter
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PalabraB As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelFiltro1 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro2 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro3 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro4 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro5 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro6 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro7 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro8 As System.Windows.Forms.Label
    Friend WithEvents LabelFiltro9 As System.Windows.Forms.Label
    Friend WithEvents PanelFiltros As System.Windows.Forms.Panel
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuariosTableAdapter As RaldeVan.BDDataSetTableAdapters.UsuariosTableAdapter
End Class
