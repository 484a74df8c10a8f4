<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VentasUsuarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VentasUsuarios))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.CotizacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CotizacionTableAdapter = New RaldeVan.BDDataSetTableAdapters.CotizacionTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.BDProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDProductosTableAdapter = New RaldeVan.BDDataSetTableAdapters.BDProductosTableAdapter()
        Me.NombreLabel10 = New System.Windows.Forms.Label()
        Me.SimpleButton71 = New DevExpress.XtraEditors.SimpleButton()
        Me.FechaCotiza = New System.Windows.Forms.DateTimePicker()
        Me.ImagenProPictureBox = New System.Windows.Forms.PictureBox()
        Me.CodigoBarraP = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.CodigoBarraSalida = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadSpinEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.ExistenciaCantidadProductoCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.CostoVentaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TotImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.TotalCotizacion = New DevExpress.XtraEditors.TextEdit()
        Me.TipoDescuentoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PanelSeleccionVentas = New System.Windows.Forms.Panel()
        Me.TotalValorProducto = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadCotiza = New DevExpress.XtraEditors.SpinEdit()
        Me.CostoVentaCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.DescuentoProducto = New DevExpress.XtraEditors.TextEdit()
        Me.ValorImpuestoCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.NombreProductoSalida = New DevExpress.XtraEditors.TextEdit()
        Me.ValorDescuentoCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.BtnCrearCotizacion = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnBuscarCotiza = New DevExpress.XtraEditors.SimpleButton()
        Me.ClienteCotiza = New System.Windows.Forms.ComboBox()
        Me.DescuentoClienteTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.NCotizaCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.RTNTextEdit1Cliente = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelAgregarQuitar = New System.Windows.Forms.Panel()
        Me.EsPagoAlCredito = New DevExpress.XtraEditors.CheckEdit()
        Me.BtnAgregarCotiza = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnQuitarCotiza = New DevExpress.XtraEditors.SimpleButton()
        Me.DARSALIDA = New DevExpress.XtraEditors.SimpleButton()
        Me.TipoPagoCot = New System.Windows.Forms.ComboBox()
        Me.CostoCompraTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoBarraComboBox = New System.Windows.Forms.ComboBox()
        Me.CategoriaProSelecc = New System.Windows.Forms.ComboBox()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.ObservacionesCot = New DevExpress.XtraEditors.MemoEdit()
        Me.ValorLetras = New System.Windows.Forms.TextBox()
        Me.ValorCalculadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ImpuestoProducto = New DevExpress.XtraEditors.TextEdit()
        Me.TipoClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.QuitarImpuesto = New System.Windows.Forms.CheckBox()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.ListadeSalidas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNRecibo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNCotiza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCotiza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVLetras1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipodePago1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOCExon1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConstRegExon1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegistroSAG1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservacionesCotiza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarra5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoriaProCot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.VTerminarVenta = New DevExpress.XtraEditors.GroupControl()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ClienteSeleccionado = New DevExpress.XtraEditors.TextEdit()
        Me.BntReciboVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.BntCancelarVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.TerminarVenta = New DevExpress.XtraEditors.SimpleButton()
        Me.TPagoFinal = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Cambio = New DevExpress.XtraEditors.TextEdit()
        Me.EfectivoPaga = New DevExpress.XtraEditors.TextEdit()
        Me.GranTotal = New DevExpress.XtraEditors.TextEdit()
        Me.FotoTextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.ActivoCreditos = New DevExpress.XtraEditors.CheckEdit()
        Me.FechaPagoCreditoDateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.CreditosHabilitadosTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Dim CodigoProLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CantidadLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CostoVentaLabel3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label36 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TipoDescuentoLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label45 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NombreLabel5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label48 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label31 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CostoVentaLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FotoLabel5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CreditosHabilitadosLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenProPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoBarraP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoBarraSalida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CantidadSpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistenciaCantidadProductoCotiza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoVentaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TotImpuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalCotizacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDescuentoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSeleccionVentas.SuspendLayout()
        CType(Me.TotalValorProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CantidadCotiza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoVentaCotiza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescuentoProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValorImpuestoCotiza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NombreProductoSalida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValorDescuentoCotiza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescuentoClienteTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCotizaCotiza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTNTextEdit1Cliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAgregarQuitar.SuspendLayout()
        CType(Me.EsPagoAlCredito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoCompraTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObservacionesCot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValorCalculadoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpuestoProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoClienteTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListadeSalidas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTerminarVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VTerminarVenta.SuspendLayout()
        CType(Me.ClienteSeleccionado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfectivoPaga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GranTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FotoTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivoCreditos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaPagoCreditoDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaPagoCreditoDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditosHabilitadosTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Size = New System.Drawing.Size(1351, 58)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 844)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1351, 24)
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Me.BDProductosTableAdapter
        Me.TableAdapterManager.CategoriasProTableAdapter = Nothing
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.ControlGastosTableAdapter = Nothing
        Me.TableAdapterManager.CotizacionTableAdapter = Me.CotizacionTableAdapter
        Me.TableAdapterManager.CreditosTableAdapter = Nothing
        Me.TableAdapterManager.DatosEmpresaTableAdapter = Nothing
        Me.TableAdapterManager.DatosFacturasTableAdapter = Nothing
        Me.TableAdapterManager.FormasPagoTableAdapter = Nothing
        Me.TableAdapterManager.ImpuestosTableAdapter = Nothing
        Me.TableAdapterManager.IngresoFacturasTableAdapter = Nothing
        Me.TableAdapterManager.LugaresAlmacenTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresListaFacturasTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresTableAdapter = Nothing
        Me.TableAdapterManager.RecibosFacturasCotizasTableAdapter = Nothing
        Me.TableAdapterManager.RecibosTableAdapter = Nothing
        Me.TableAdapterManager.SalidasTableAdapter = Nothing
        Me.TableAdapterManager.SalidasVentasTableAdapter = Nothing
        Me.TableAdapterManager.TiposDescuentosTableAdapter = Nothing
        Me.TableAdapterManager.UnidadesMedidasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsuariosTableAdapter = Nothing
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
        'NombreLabel10
        '
        Me.NombreLabel10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Nombre", True))
        Me.NombreLabel10.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel10.Location = New System.Drawing.Point(142, 75)
        Me.NombreLabel10.Name = "NombreLabel10"
        Me.NombreLabel10.Size = New System.Drawing.Size(1018, 39)
        Me.NombreLabel10.TabIndex = 146
        Me.NombreLabel10.Text = "Nombre Producto:"
        '
        'SimpleButton71
        '
        Me.SimpleButton71.ImageOptions.Image = CType(resources.GetObject("SimpleButton71.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton71.Location = New System.Drawing.Point(5, 160)
        Me.SimpleButton71.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButton71.Name = "SimpleButton71"
        Me.SimpleButton71.Size = New System.Drawing.Size(131, 21)
        Me.SimpleButton71.TabIndex = 145
        Me.SimpleButton71.Text = "Copiar Imagen"
        '
        'FechaCotiza
        '
        Me.FechaCotiza.Enabled = False
        Me.FechaCotiza.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.FechaCotiza.Location = New System.Drawing.Point(996, 123)
        Me.FechaCotiza.Name = "FechaCotiza"
        Me.FechaCotiza.Size = New System.Drawing.Size(93, 21)
        Me.FechaCotiza.TabIndex = 134
        '
        'CodigoProLabel
        '
        CodigoProLabel.AutoSize = True
        CodigoProLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CodigoProLabel.Location = New System.Drawing.Point(145, 123)
        CodigoProLabel.Name = "CodigoProLabel"
        CodigoProLabel.Size = New System.Drawing.Size(134, 14)
        CodigoProLabel.TabIndex = 142
        CodigoProLabel.Text = "Escanea CodigoBarra"
        '
        'ImagenProPictureBox
        '
        Me.ImagenProPictureBox.Location = New System.Drawing.Point(5, 67)
        Me.ImagenProPictureBox.Name = "ImagenProPictureBox"
        Me.ImagenProPictureBox.Size = New System.Drawing.Size(131, 98)
        Me.ImagenProPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImagenProPictureBox.TabIndex = 143
        Me.ImagenProPictureBox.TabStop = False
        '
        'CodigoBarraP
        '
        Me.CodigoBarraP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "CodigoBarra", True))
        Me.CodigoBarraP.Location = New System.Drawing.Point(142, 147)
        Me.CodigoBarraP.Name = "CodigoBarraP"
        Me.CodigoBarraP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CodigoBarraP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBarraP.Properties.Appearance.Options.UseBackColor = True
        Me.CodigoBarraP.Properties.Appearance.Options.UseFont = True
        Me.CodigoBarraP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CodigoBarraP.Size = New System.Drawing.Size(451, 30)
        Me.CodigoBarraP.TabIndex = 136
        '
        'CodigoBarraSalida
        '
        Me.CodigoBarraSalida.Location = New System.Drawing.Point(285, 117)
        Me.CodigoBarraSalida.Name = "CodigoBarraSalida"
        Me.CodigoBarraSalida.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CodigoBarraSalida.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBarraSalida.Properties.Appearance.Options.UseBackColor = True
        Me.CodigoBarraSalida.Properties.Appearance.Options.UseFont = True
        Me.CodigoBarraSalida.Properties.Appearance.Options.UseTextOptions = True
        Me.CodigoBarraSalida.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CodigoBarraSalida.Properties.ValidateOnEnterKey = True
        Me.CodigoBarraSalida.Size = New System.Drawing.Size(308, 26)
        Me.CodigoBarraSalida.TabIndex = 135
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(1020, 146)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(40, 13)
        Label8.TabIndex = 141
        Label8.Text = "Fecha:"
        '
        'CantidadSpinEdit2
        '
        Me.CantidadSpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Cantidad", True))
        Me.CantidadSpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CantidadSpinEdit2.Location = New System.Drawing.Point(599, 116)
        Me.CantidadSpinEdit2.Name = "CantidadSpinEdit2"
        Me.CantidadSpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CantidadSpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.CantidadSpinEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.CantidadSpinEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CantidadSpinEdit2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.CantidadSpinEdit2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.CantidadSpinEdit2.Properties.ReadOnly = True
        Me.CantidadSpinEdit2.Size = New System.Drawing.Size(75, 30)
        Me.CantidadSpinEdit2.TabIndex = 140
        '
        'ExistenciaCantidadProductoCotiza
        '
        Me.ExistenciaCantidadProductoCotiza.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Cantidad", True))
        Me.ExistenciaCantidadProductoCotiza.Location = New System.Drawing.Point(824, 117)
        Me.ExistenciaCantidadProductoCotiza.Name = "ExistenciaCantidadProductoCotiza"
        Me.ExistenciaCantidadProductoCotiza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExistenciaCantidadProductoCotiza.Properties.Appearance.Options.UseFont = True
        Me.ExistenciaCantidadProductoCotiza.Properties.ReadOnly = True
        Me.ExistenciaCantidadProductoCotiza.Size = New System.Drawing.Size(94, 30)
        Me.ExistenciaCantidadProductoCotiza.TabIndex = 147
        '
        'CantidadLabel1
        '
        CantidadLabel1.AutoSize = True
        CantidadLabel1.Location = New System.Drawing.Point(610, 149)
        CantidadLabel1.Name = "CantidadLabel1"
        CantidadLabel1.Size = New System.Drawing.Size(54, 13)
        CantidadLabel1.TabIndex = 138
        CantidadLabel1.Text = "Cantidad:"
        '
        'CostoVentaLabel3
        '
        CostoVentaLabel3.AutoSize = True
        CostoVentaLabel3.Location = New System.Drawing.Point(694, 155)
        CostoVentaLabel3.Name = "CostoVentaLabel3"
        CostoVentaLabel3.Size = New System.Drawing.Size(106, 13)
        CostoVentaLabel3.TabIndex = 137
        CostoVentaLabel3.Text = "Costo Venta Normal:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(841, 150)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(59, 13)
        Label36.TabIndex = 144
        Label36.Text = "Existencia:"
        '
        'CostoVentaTextEdit
        '
        Me.CostoVentaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoVenta", True))
        Me.CostoVentaTextEdit.Location = New System.Drawing.Point(680, 114)
        Me.CostoVentaTextEdit.Name = "CostoVentaTextEdit"
        Me.CostoVentaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostoVentaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CostoVentaTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CostoVentaTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CostoVentaTextEdit.Properties.BeepOnError = True
        Me.CostoVentaTextEdit.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.CostoVentaTextEdit.Properties.MaskSettings.Set("mask", "n")
        Me.CostoVentaTextEdit.Properties.ReadOnly = True
        Me.CostoVentaTextEdit.Properties.UseMaskAsDisplayFormat = True
        Me.CostoVentaTextEdit.Size = New System.Drawing.Size(138, 36)
        Me.CostoVentaTextEdit.TabIndex = 139
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Me.TotImpuesto)
        Me.Panel2.Controls.Add(Me.TotalCotizacion)
        Me.Panel2.Location = New System.Drawing.Point(920, 186)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(238, 82)
        Me.Panel2.TabIndex = 159
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(12, 53)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(56, 13)
        Label7.TabIndex = 114
        Label7.Text = "Impuesto:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(2, 16)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(70, 19)
        Label4.TabIndex = 55
        Label4.Text = "TOTAL:"
        '
        'TotImpuesto
        '
        Me.TotImpuesto.EditValue = "0"
        Me.TotImpuesto.Location = New System.Drawing.Point(74, 47)
        Me.TotImpuesto.Name = "TotImpuesto"
        Me.TotImpuesto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotImpuesto.Properties.Appearance.Options.UseFont = True
        Me.TotImpuesto.Properties.Appearance.Options.UseTextOptions = True
        Me.TotImpuesto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TotImpuesto.Properties.BeepOnError = True
        Me.TotImpuesto.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TotImpuesto.Properties.MaskSettings.Set("mask", "n")
        Me.TotImpuesto.Properties.ReadOnly = True
        Me.TotImpuesto.Properties.UseMaskAsDisplayFormat = True
        Me.TotImpuesto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotImpuesto.Size = New System.Drawing.Size(155, 26)
        Me.TotImpuesto.TabIndex = 111
        '
        'TotalCotizacion
        '
        Me.TotalCotizacion.EditValue = "0"
        Me.TotalCotizacion.Location = New System.Drawing.Point(74, 10)
        Me.TotalCotizacion.Name = "TotalCotizacion"
        Me.TotalCotizacion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TotalCotizacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCotizacion.Properties.Appearance.Options.UseBackColor = True
        Me.TotalCotizacion.Properties.Appearance.Options.UseFont = True
        Me.TotalCotizacion.Properties.Appearance.Options.UseTextOptions = True
        Me.TotalCotizacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TotalCotizacion.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TotalCotizacion.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.TotalCotizacion.Properties.MaskSettings.Set("mask", "n")
        Me.TotalCotizacion.Properties.ReadOnly = True
        Me.TotalCotizacion.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotalCotizacion.Size = New System.Drawing.Size(155, 36)
        Me.TotalCotizacion.TabIndex = 89
        '
        'TipoDescuentoLabel1
        '
        TipoDescuentoLabel1.AutoSize = True
        TipoDescuentoLabel1.Location = New System.Drawing.Point(678, 211)
        TipoDescuentoLabel1.Name = "TipoDescuentoLabel1"
        TipoDescuentoLabel1.Size = New System.Drawing.Size(132, 13)
        TipoDescuentoLabel1.TabIndex = 156
        TipoDescuentoLabel1.Text = "Tipo Descuento Asignado:"
        '
        'TipoDescuentoTextEdit
        '
        Me.TipoDescuentoTextEdit.Location = New System.Drawing.Point(811, 208)
        Me.TipoDescuentoTextEdit.Name = "TipoDescuentoTextEdit"
        Me.TipoDescuentoTextEdit.Properties.ReadOnly = True
        Me.TipoDescuentoTextEdit.Size = New System.Drawing.Size(41, 20)
        Me.TipoDescuentoTextEdit.TabIndex = 158
        '
        'PanelSeleccionVentas
        '
        Me.PanelSeleccionVentas.BackColor = System.Drawing.Color.Silver
        Me.PanelSeleccionVentas.Controls.Add(Label45)
        Me.PanelSeleccionVentas.Controls.Add(Me.TotalValorProducto)
        Me.PanelSeleccionVentas.Controls.Add(Me.CantidadCotiza)
        Me.PanelSeleccionVentas.Controls.Add(Me.CostoVentaCotiza)
        Me.PanelSeleccionVentas.Controls.Add(Label5)
        Me.PanelSeleccionVentas.Controls.Add(Me.DescuentoProducto)
        Me.PanelSeleccionVentas.Controls.Add(Me.ValorImpuestoCotiza)
        Me.PanelSeleccionVentas.Controls.Add(Me.NombreProductoSalida)
        Me.PanelSeleccionVentas.Controls.Add(Me.ValorDescuentoCotiza)
        Me.PanelSeleccionVentas.Enabled = False
        Me.PanelSeleccionVentas.Location = New System.Drawing.Point(3, 229)
        Me.PanelSeleccionVentas.Name = "PanelSeleccionVentas"
        Me.PanelSeleccionVentas.Size = New System.Drawing.Size(909, 43)
        Me.PanelSeleccionVentas.TabIndex = 157
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(632, 1)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(52, 13)
        Label45.TabIndex = 135
        Label45.Text = "Impuesto"
        '
        'TotalValorProducto
        '
        Me.TotalValorProducto.EditValue = "0"
        Me.TotalValorProducto.Enabled = False
        Me.TotalValorProducto.Location = New System.Drawing.Point(801, 6)
        Me.TotalValorProducto.Name = "TotalValorProducto"
        Me.TotalValorProducto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValorProducto.Properties.Appearance.Options.UseFont = True
        Me.TotalValorProducto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.TotalValorProducto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TotalValorProducto.Properties.BeepOnError = True
        Me.TotalValorProducto.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TotalValorProducto.Properties.MaskSettings.Set("mask", "n")
        Me.TotalValorProducto.Properties.UseMaskAsDisplayFormat = True
        Me.TotalValorProducto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotalValorProducto.Size = New System.Drawing.Size(105, 30)
        Me.TotalValorProducto.TabIndex = 31
        '
        'CantidadCotiza
        '
        Me.CantidadCotiza.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CantidadCotiza.Enabled = False
        Me.CantidadCotiza.Location = New System.Drawing.Point(552, 4)
        Me.CantidadCotiza.Name = "CantidadCotiza"
        Me.CantidadCotiza.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CantidadCotiza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CantidadCotiza.Properties.Appearance.Options.UseBackColor = True
        Me.CantidadCotiza.Properties.Appearance.Options.UseFont = True
        Me.CantidadCotiza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CantidadCotiza.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.CantidadCotiza.Size = New System.Drawing.Size(73, 32)
        Me.CantidadCotiza.TabIndex = 4
        '
        'CostoVentaCotiza
        '
        Me.CostoVentaCotiza.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CostoVentaCotiza.Location = New System.Drawing.Point(461, 5)
        Me.CostoVentaCotiza.Name = "CostoVentaCotiza"
        Me.CostoVentaCotiza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostoVentaCotiza.Properties.Appearance.Options.UseFont = True
        Me.CostoVentaCotiza.Properties.BeepOnError = True
        Me.CostoVentaCotiza.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.CostoVentaCotiza.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.CostoVentaCotiza.Properties.MaskSettings.Set("mask", "n")
        Me.CostoVentaCotiza.Properties.ReadOnly = True
        Me.CostoVentaCotiza.Properties.UseMaskAsDisplayFormat = True
        Me.CostoVentaCotiza.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostoVentaCotiza.Size = New System.Drawing.Size(89, 30)
        Me.CostoVentaCotiza.TabIndex = 26
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(748, 2)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(48, 13)
        Label5.TabIndex = 130
        Label5.Text = "Desc. %"
        '
        'DescuentoProducto
        '
        Me.DescuentoProducto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DescuentoProducto.Location = New System.Drawing.Point(745, 15)
        Me.DescuentoProducto.Name = "DescuentoProducto"
        Me.DescuentoProducto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.DescuentoProducto.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.DescuentoProducto.Size = New System.Drawing.Size(55, 20)
        Me.DescuentoProducto.TabIndex = 4
        '
        'ValorImpuestoCotiza
        '
        Me.ValorImpuestoCotiza.EditValue = "0"
        Me.ValorImpuestoCotiza.Enabled = False
        Me.ValorImpuestoCotiza.Location = New System.Drawing.Point(627, 14)
        Me.ValorImpuestoCotiza.Name = "ValorImpuestoCotiza"
        Me.ValorImpuestoCotiza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorImpuestoCotiza.Properties.Appearance.Options.UseFont = True
        Me.ValorImpuestoCotiza.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.ValorImpuestoCotiza.Properties.MaskSettings.Set("mask", "n")
        Me.ValorImpuestoCotiza.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ValorImpuestoCotiza.Size = New System.Drawing.Size(61, 22)
        Me.ValorImpuestoCotiza.TabIndex = 29
        '
        'NombreProductoSalida
        '
        Me.NombreProductoSalida.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Nombre", True))
        Me.NombreProductoSalida.Location = New System.Drawing.Point(1, 5)
        Me.NombreProductoSalida.Name = "NombreProductoSalida"
        Me.NombreProductoSalida.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreProductoSalida.Properties.Appearance.Options.UseFont = True
        Me.NombreProductoSalida.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Red
        Me.NombreProductoSalida.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NombreProductoSalida.Properties.ReadOnly = True
        Me.NombreProductoSalida.Size = New System.Drawing.Size(458, 30)
        Me.NombreProductoSalida.TabIndex = 24
        '
        'ValorDescuentoCotiza
        '
        Me.ValorDescuentoCotiza.EditValue = "0"
        Me.ValorDescuentoCotiza.Location = New System.Drawing.Point(689, 14)
        Me.ValorDescuentoCotiza.Name = "ValorDescuentoCotiza"
        Me.ValorDescuentoCotiza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorDescuentoCotiza.Properties.Appearance.Options.UseFont = True
        Me.ValorDescuentoCotiza.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.ValorDescuentoCotiza.Properties.MaskSettings.Set("mask", "n")
        Me.ValorDescuentoCotiza.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ValorDescuentoCotiza.Size = New System.Drawing.Size(55, 22)
        Me.ValorDescuentoCotiza.TabIndex = 5
        '
        'BtnCrearCotizacion
        '
        Me.BtnCrearCotizacion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCrearCotizacion.Appearance.Options.UseFont = True
        Me.BtnCrearCotizacion.ImageOptions.Image = CType(resources.GetObject("BtnCrearCotizacion.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCrearCotizacion.Location = New System.Drawing.Point(185, 186)
        Me.BtnCrearCotizacion.Name = "BtnCrearCotizacion"
        Me.BtnCrearCotizacion.Size = New System.Drawing.Size(87, 37)
        Me.BtnCrearCotizacion.TabIndex = 150
        Me.BtnCrearCotizacion.Text = "CREAR"
        '
        'BtnBuscarCotiza
        '
        Me.BtnBuscarCotiza.ImageOptions.Image = CType(resources.GetObject("BtnBuscarCotiza.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnBuscarCotiza.Location = New System.Drawing.Point(140, 186)
        Me.BtnBuscarCotiza.Name = "BtnBuscarCotiza"
        Me.BtnBuscarCotiza.Size = New System.Drawing.Size(39, 37)
        Me.BtnBuscarCotiza.TabIndex = 149
        '
        'ClienteCotiza
        '
        Me.ClienteCotiza.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ClienteCotiza.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClienteCotiza.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClienteCotiza.DisplayMember = "Nombre"
        Me.ClienteCotiza.Enabled = False
        Me.ClienteCotiza.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteCotiza.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ClienteCotiza.FormattingEnabled = True
        Me.ClienteCotiza.Location = New System.Drawing.Point(345, 185)
        Me.ClienteCotiza.Name = "ClienteCotiza"
        Me.ClienteCotiza.Size = New System.Drawing.Size(327, 31)
        Me.ClienteCotiza.TabIndex = 154
        '
        'DescuentoClienteTextEdit1
        '
        Me.DescuentoClienteTextEdit1.Location = New System.Drawing.Point(855, 184)
        Me.DescuentoClienteTextEdit1.Name = "DescuentoClienteTextEdit1"
        Me.DescuentoClienteTextEdit1.Properties.ReadOnly = True
        Me.DescuentoClienteTextEdit1.Size = New System.Drawing.Size(43, 20)
        Me.DescuentoClienteTextEdit1.TabIndex = 155
        '
        'NCotizaCotiza
        '
        Me.NCotizaCotiza.Location = New System.Drawing.Point(5, 186)
        Me.NCotizaCotiza.Name = "NCotizaCotiza"
        Me.NCotizaCotiza.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCotizaCotiza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCotizaCotiza.Properties.Appearance.Options.UseBackColor = True
        Me.NCotizaCotiza.Properties.Appearance.Options.UseFont = True
        Me.NCotizaCotiza.Properties.Appearance.Options.UseTextOptions = True
        Me.NCotizaCotiza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCotizaCotiza.Properties.MaskSettings.Set("mask", "n0")
        Me.NCotizaCotiza.Size = New System.Drawing.Size(129, 36)
        Me.NCotizaCotiza.TabIndex = 148
        '
        'NombreLabel5
        '
        NombreLabel5.AutoSize = True
        NombreLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NombreLabel5.Location = New System.Drawing.Point(282, 191)
        NombreLabel5.Name = "NombreLabel5"
        NombreLabel5.Size = New System.Drawing.Size(62, 16)
        NombreLabel5.TabIndex = 151
        NombreLabel5.Text = "CLIENTE:"
        '
        'RTNTextEdit1Cliente
        '
        Me.RTNTextEdit1Cliente.Location = New System.Drawing.Point(708, 184)
        Me.RTNTextEdit1Cliente.Name = "RTNTextEdit1Cliente"
        Me.RTNTextEdit1Cliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTNTextEdit1Cliente.Properties.Appearance.Options.UseFont = True
        Me.RTNTextEdit1Cliente.Properties.ReadOnly = True
        Me.RTNTextEdit1Cliente.Size = New System.Drawing.Size(144, 22)
        Me.RTNTextEdit1Cliente.TabIndex = 152
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(673, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "RTN:"
        '
        'PanelAgregarQuitar
        '
        Me.PanelAgregarQuitar.Controls.Add(Me.EsPagoAlCredito)
        Me.PanelAgregarQuitar.Controls.Add(Me.BtnAgregarCotiza)
        Me.PanelAgregarQuitar.Controls.Add(Me.BtnQuitarCotiza)
        Me.PanelAgregarQuitar.Controls.Add(Me.DARSALIDA)
        Me.PanelAgregarQuitar.Controls.Add(Me.TipoPagoCot)
        Me.PanelAgregarQuitar.Controls.Add(Label48)
        Me.PanelAgregarQuitar.Controls.Add(Me.CostoCompraTextEdit)
        Me.PanelAgregarQuitar.Enabled = False
        Me.PanelAgregarQuitar.Location = New System.Drawing.Point(929, 278)
        Me.PanelAgregarQuitar.Name = "PanelAgregarQuitar"
        Me.PanelAgregarQuitar.Size = New System.Drawing.Size(223, 445)
        Me.PanelAgregarQuitar.TabIndex = 160
        '
        'EsPagoAlCredito
        '
        Me.EsPagoAlCredito.Location = New System.Drawing.Point(141, 156)
        Me.EsPagoAlCredito.Name = "EsPagoAlCredito"
        Me.EsPagoAlCredito.Properties.Caption = "De Credito"
        Me.EsPagoAlCredito.Properties.ReadOnly = True
        Me.EsPagoAlCredito.Size = New System.Drawing.Size(75, 20)
        Me.EsPagoAlCredito.TabIndex = 115
        '
        'BtnAgregarCotiza
        '
        Me.BtnAgregarCotiza.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAgregarCotiza.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregarCotiza.Appearance.Options.UseBackColor = True
        Me.BtnAgregarCotiza.Appearance.Options.UseFont = True
        Me.BtnAgregarCotiza.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnAgregarCotiza.Enabled = False
        Me.BtnAgregarCotiza.ImageOptions.Image = CType(resources.GetObject("BtnAgregarCotiza.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnAgregarCotiza.Location = New System.Drawing.Point(5, 10)
        Me.BtnAgregarCotiza.Name = "BtnAgregarCotiza"
        Me.BtnAgregarCotiza.Size = New System.Drawing.Size(213, 60)
        Me.BtnAgregarCotiza.TabIndex = 0
        Me.BtnAgregarCotiza.Text = "AGREGAR AL CARRO"
        '
        'BtnQuitarCotiza
        '
        Me.BtnQuitarCotiza.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnQuitarCotiza.Appearance.Options.UseFont = True
        Me.BtnQuitarCotiza.Enabled = False
        Me.BtnQuitarCotiza.ImageOptions.Image = CType(resources.GetObject("BtnQuitarCotiza.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnQuitarCotiza.Location = New System.Drawing.Point(47, 81)
        Me.BtnQuitarCotiza.Name = "BtnQuitarCotiza"
        Me.BtnQuitarCotiza.Size = New System.Drawing.Size(134, 42)
        Me.BtnQuitarCotiza.TabIndex = 7
        Me.BtnQuitarCotiza.Text = "QUITAR"
        '
        'DARSALIDA
        '
        Me.DARSALIDA.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DARSALIDA.Appearance.Options.UseFont = True
        Me.DARSALIDA.Enabled = False
        Me.DARSALIDA.ImageOptions.Image = CType(resources.GetObject("DARSALIDA.ImageOptions.Image"), System.Drawing.Image)
        Me.DARSALIDA.Location = New System.Drawing.Point(30, 181)
        Me.DARSALIDA.Name = "DARSALIDA"
        Me.DARSALIDA.Size = New System.Drawing.Size(161, 52)
        Me.DARSALIDA.TabIndex = 9
        Me.DARSALIDA.Text = "TERMINAR ORDEN"
        '
        'TipoPagoCot
        '
        Me.TipoPagoCot.Enabled = False
        Me.TipoPagoCot.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoPagoCot.FormattingEnabled = True
        Me.TipoPagoCot.Location = New System.Drawing.Point(4, 129)
        Me.TipoPagoCot.Name = "TipoPagoCot"
        Me.TipoPagoCot.Size = New System.Drawing.Size(213, 27)
        Me.TipoPagoCot.TabIndex = 109
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(4, 159)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(82, 13)
        Label48.TabIndex = 110
        Label48.Text = "TIPO DE PAGO:"
        '
        'CostoCompraTextEdit
        '
        Me.CostoCompraTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "CostoCompra", True))
        Me.CostoCompraTextEdit.Location = New System.Drawing.Point(61, 28)
        Me.CostoCompraTextEdit.Name = "CostoCompraTextEdit"
        Me.CostoCompraTextEdit.Properties.ReadOnly = True
        Me.CostoCompraTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CostoCompraTextEdit.TabIndex = 121
        '
        'CodigoBarraComboBox
        '
        Me.CodigoBarraComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CodigoBarraComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CodigoBarraComboBox.DataSource = Me.BDProductosBindingSource
        Me.CodigoBarraComboBox.DisplayMember = "CodigoBarra"
        Me.CodigoBarraComboBox.Enabled = False
        Me.CodigoBarraComboBox.FormattingEnabled = True
        Me.CodigoBarraComboBox.Location = New System.Drawing.Point(739, 720)
        Me.CodigoBarraComboBox.Name = "CodigoBarraComboBox"
        Me.CodigoBarraComboBox.Size = New System.Drawing.Size(175, 21)
        Me.CodigoBarraComboBox.TabIndex = 169
        '
        'CategoriaProSelecc
        '
        Me.CategoriaProSelecc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Categoria", True))
        Me.CategoriaProSelecc.DisplayMember = "CategoriaProducto"
        Me.CategoriaProSelecc.Enabled = False
        Me.CategoriaProSelecc.FormattingEnabled = True
        Me.CategoriaProSelecc.Location = New System.Drawing.Point(573, 720)
        Me.CategoriaProSelecc.Name = "CategoriaProSelecc"
        Me.CategoriaProSelecc.Size = New System.Drawing.Size(158, 21)
        Me.CategoriaProSelecc.TabIndex = 172
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(481, 721)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Valor Editable"
        Me.CheckEdit1.Properties.ReadOnly = True
        Me.CheckEdit1.Size = New System.Drawing.Size(86, 20)
        Me.CheckEdit1.TabIndex = 171
        '
        'ObservacionesCot
        '
        Me.ObservacionesCot.Location = New System.Drawing.Point(106, 663)
        Me.ObservacionesCot.Name = "ObservacionesCot"
        Me.ObservacionesCot.Size = New System.Drawing.Size(809, 27)
        Me.ObservacionesCot.TabIndex = 163
        '
        'ValorLetras
        '
        Me.ValorLetras.Enabled = False
        Me.ValorLetras.Location = New System.Drawing.Point(17, 693)
        Me.ValorLetras.Name = "ValorLetras"
        Me.ValorLetras.Size = New System.Drawing.Size(899, 21)
        Me.ValorLetras.TabIndex = 162
        Me.ValorLetras.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(18, 663)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(82, 13)
        Label31.TabIndex = 164
        Label31.Text = "Observaciones:"
        '
        'ValorCalculadoCheckEdit
        '
        Me.ValorCalculadoCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "ValorCalculado", True))
        Me.ValorCalculadoCheckEdit.Location = New System.Drawing.Point(20, 720)
        Me.ValorCalculadoCheckEdit.Name = "ValorCalculadoCheckEdit"
        Me.ValorCalculadoCheckEdit.Properties.Caption = "Este Producto se Calcula Segun Valor Venta"
        Me.ValorCalculadoCheckEdit.Properties.ReadOnly = True
        Me.ValorCalculadoCheckEdit.Size = New System.Drawing.Size(237, 20)
        Me.ValorCalculadoCheckEdit.TabIndex = 168
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(263, 725)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(56, 13)
        Label6.TabIndex = 167
        Label6.Text = "Impuesto:"
        '
        'ImpuestoProducto
        '
        Me.ImpuestoProducto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Impuesto", True))
        Me.ImpuestoProducto.EditValue = "0"
        Me.ImpuestoProducto.Location = New System.Drawing.Point(320, 721)
        Me.ImpuestoProducto.Name = "ImpuestoProducto"
        Me.ImpuestoProducto.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.ImpuestoProducto.Properties.MaskSettings.Set("mask", "n")
        Me.ImpuestoProducto.Properties.ReadOnly = True
        Me.ImpuestoProducto.Size = New System.Drawing.Size(40, 20)
        Me.ImpuestoProducto.TabIndex = 161
        '
        'TipoClienteTextEdit
        '
        Me.TipoClienteTextEdit.Location = New System.Drawing.Point(86, 746)
        Me.TipoClienteTextEdit.Name = "TipoClienteTextEdit"
        Me.TipoClienteTextEdit.Properties.ReadOnly = True
        Me.TipoClienteTextEdit.Size = New System.Drawing.Size(114, 20)
        Me.TipoClienteTextEdit.TabIndex = 170
        '
        'QuitarImpuesto
        '
        Me.QuitarImpuesto.AutoSize = True
        Me.QuitarImpuesto.Location = New System.Drawing.Point(372, 723)
        Me.QuitarImpuesto.Name = "QuitarImpuesto"
        Me.QuitarImpuesto.Size = New System.Drawing.Size(104, 17)
        Me.QuitarImpuesto.TabIndex = 166
        Me.QuitarImpuesto.Text = "Quitar Impuesto"
        Me.QuitarImpuesto.UseVisualStyleBackColor = True
        '
        'CostoVentaLabel1
        '
        CostoVentaLabel1.AutoSize = True
        CostoVentaLabel1.Location = New System.Drawing.Point(21, 749)
        CostoVentaLabel1.Name = "CostoVentaLabel1"
        CostoVentaLabel1.Size = New System.Drawing.Size(67, 13)
        CostoVentaLabel1.TabIndex = 165
        CostoVentaLabel1.Text = "Tipo Cliente:"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.CotizacionBindingSource
        Me.GridControl4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl4.Location = New System.Drawing.Point(3, 278)
        Me.GridControl4.MainView = Me.ListadeSalidas
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(917, 361)
        Me.GridControl4.TabIndex = 173
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ListadeSalidas, Me.GridView10})
        '
        'ListadeSalidas
        '
        Me.ListadeSalidas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId3, Me.colNRecibo, Me.colNFactura, Me.colNCotiza, Me.colCodigoPro, Me.colProducto, Me.colCantidad1, Me.colValor1, Me.colImpuesto, Me.colDescuento, Me.colTotal, Me.colFecha, Me.colTotalCotiza, Me.colTotalImpuesto, Me.colVLetras1, Me.colCodigoCliente, Me.colCliente, Me.colTipodePago1, Me.colNOCExon1, Me.colConstRegExon1, Me.colRegistroSAG1, Me.colObservacionesCotiza, Me.colCodigoBarra5, Me.colCategoriaProCot, Me.colId13})
        Me.ListadeSalidas.GridControl = Me.GridControl4
        Me.ListadeSalidas.Name = "ListadeSalidas"
        Me.ListadeSalidas.OptionsView.EnableAppearanceOddRow = True
        Me.ListadeSalidas.OptionsView.ShowFooter = True
        Me.ListadeSalidas.OptionsView.ShowGroupPanel = False
        Me.ListadeSalidas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colId3, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId3
        '
        Me.colId3.FieldName = "Id"
        Me.colId3.Name = "colId3"
        '
        'colNRecibo
        '
        Me.colNRecibo.FieldName = "NRecibo"
        Me.colNRecibo.Name = "colNRecibo"
        '
        'colNFactura
        '
        Me.colNFactura.FieldName = "NFactura"
        Me.colNFactura.Name = "colNFactura"
        '
        'colNCotiza
        '
        Me.colNCotiza.FieldName = "NCotiza"
        Me.colNCotiza.Name = "colNCotiza"
        '
        'colCodigoPro
        '
        Me.colCodigoPro.FieldName = "CodigoPro"
        Me.colCodigoPro.Name = "colCodigoPro"
        Me.colCodigoPro.OptionsColumn.ReadOnly = True
        Me.colCodigoPro.Width = 89
        '
        'colProducto
        '
        Me.colProducto.FieldName = "Producto"
        Me.colProducto.Name = "colProducto"
        Me.colProducto.OptionsColumn.ReadOnly = True
        Me.colProducto.Visible = True
        Me.colProducto.VisibleIndex = 1
        Me.colProducto.Width = 356
        '
        'colCantidad1
        '
        Me.colCantidad1.FieldName = "Cantidad"
        Me.colCantidad1.Name = "colCantidad1"
        Me.colCantidad1.Visible = True
        Me.colCantidad1.VisibleIndex = 2
        Me.colCantidad1.Width = 69
        '
        'colValor1
        '
        Me.colValor1.FieldName = "Valor"
        Me.colValor1.Name = "colValor1"
        Me.colValor1.OptionsColumn.ReadOnly = True
        Me.colValor1.Visible = True
        Me.colValor1.VisibleIndex = 3
        Me.colValor1.Width = 96
        '
        'colImpuesto
        '
        Me.colImpuesto.FieldName = "Impuesto"
        Me.colImpuesto.Name = "colImpuesto"
        Me.colImpuesto.OptionsColumn.ReadOnly = True
        Me.colImpuesto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Impuesto", "{0:#.##}")})
        Me.colImpuesto.Visible = True
        Me.colImpuesto.VisibleIndex = 4
        Me.colImpuesto.Width = 63
        '
        'colDescuento
        '
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Name = "colDescuento"
        Me.colDescuento.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Descuento", "{0:#.##}")})
        Me.colDescuento.Visible = True
        Me.colDescuento.VisibleIndex = 5
        Me.colDescuento.Width = 63
        '
        'colTotal
        '
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.OptionsColumn.ReadOnly = True
        Me.colTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total", "{0:#.##}")})
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 6
        Me.colTotal.Width = 123
        '
        'colFecha
        '
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        '
        'colTotalCotiza
        '
        Me.colTotalCotiza.FieldName = "TotalCotiza"
        Me.colTotalCotiza.Name = "colTotalCotiza"
        '
        'colTotalImpuesto
        '
        Me.colTotalImpuesto.FieldName = "TotalImpuesto"
        Me.colTotalImpuesto.Name = "colTotalImpuesto"
        '
        'colVLetras1
        '
        Me.colVLetras1.FieldName = "VLetras"
        Me.colVLetras1.Name = "colVLetras1"
        '
        'colCodigoCliente
        '
        Me.colCodigoCliente.FieldName = "CodigoCliente"
        Me.colCodigoCliente.Name = "colCodigoCliente"
        '
        'colCliente
        '
        Me.colCliente.FieldName = "Cliente"
        Me.colCliente.Name = "colCliente"
        '
        'colTipodePago1
        '
        Me.colTipodePago1.FieldName = "TipodePago"
        Me.colTipodePago1.Name = "colTipodePago1"
        '
        'colNOCExon1
        '
        Me.colNOCExon1.FieldName = "NOCExon"
        Me.colNOCExon1.Name = "colNOCExon1"
        '
        'colConstRegExon1
        '
        Me.colConstRegExon1.FieldName = "ConstRegExon"
        Me.colConstRegExon1.Name = "colConstRegExon1"
        '
        'colRegistroSAG1
        '
        Me.colRegistroSAG1.FieldName = "RegistroSAG"
        Me.colRegistroSAG1.Name = "colRegistroSAG1"
        '
        'colObservacionesCotiza
        '
        Me.colObservacionesCotiza.FieldName = "ObservacionesCotiza"
        Me.colObservacionesCotiza.Name = "colObservacionesCotiza"
        '
        'colCodigoBarra5
        '
        Me.colCodigoBarra5.FieldName = "CodigoBarra"
        Me.colCodigoBarra5.Name = "colCodigoBarra5"
        Me.colCodigoBarra5.Visible = True
        Me.colCodigoBarra5.VisibleIndex = 0
        Me.colCodigoBarra5.Width = 98
        '
        'colCategoriaProCot
        '
        Me.colCategoriaProCot.FieldName = "CategoriaProCot"
        Me.colCategoriaProCot.Name = "colCategoriaProCot"
        Me.colCategoriaProCot.OptionsColumn.ReadOnly = True
        '
        'colId13
        '
        Me.colId13.FieldName = "Id"
        Me.colId13.Name = "colId13"
        Me.colId13.OptionsColumn.ReadOnly = True
        '
        'GridView10
        '
        Me.GridView10.GridControl = Me.GridControl4
        Me.GridView10.Name = "GridView10"
        '
        'VTerminarVenta
        '
        Me.VTerminarVenta.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.VTerminarVenta.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.VTerminarVenta.Appearance.Options.UseBackColor = True
        Me.VTerminarVenta.Appearance.Options.UseBorderColor = True
        Me.VTerminarVenta.Controls.Add(Me.CheckBox1)
        Me.VTerminarVenta.Controls.Add(Label12)
        Me.VTerminarVenta.Controls.Add(Me.ClienteSeleccionado)
        Me.VTerminarVenta.Controls.Add(Me.BntReciboVentas)
        Me.VTerminarVenta.Controls.Add(Me.BntCancelarVentas)
        Me.VTerminarVenta.Controls.Add(Me.TerminarVenta)
        Me.VTerminarVenta.Controls.Add(Me.TPagoFinal)
        Me.VTerminarVenta.Controls.Add(Me.Label22)
        Me.VTerminarVenta.Controls.Add(Me.Label24)
        Me.VTerminarVenta.Controls.Add(Me.Label25)
        Me.VTerminarVenta.Controls.Add(Me.Label26)
        Me.VTerminarVenta.Controls.Add(Me.Cambio)
        Me.VTerminarVenta.Controls.Add(Me.EfectivoPaga)
        Me.VTerminarVenta.Controls.Add(Me.GranTotal)
        Me.VTerminarVenta.Location = New System.Drawing.Point(326, 278)
        Me.VTerminarVenta.Name = "VTerminarVenta"
        Me.VTerminarVenta.Size = New System.Drawing.Size(495, 362)
        Me.VTerminarVenta.TabIndex = 174
        Me.VTerminarVenta.Text = "Terminar Venta"
        Me.VTerminarVenta.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(423, 27)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox1.TabIndex = 49
        Me.CheckBox1.Text = "Editar"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(55, 27)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(52, 13)
        Label12.TabIndex = 48
        Label12.Text = "CLIENTE:"
        '
        'ClienteSeleccionado
        '
        Me.ClienteSeleccionado.Enabled = False
        Me.ClienteSeleccionado.Location = New System.Drawing.Point(113, 25)
        Me.ClienteSeleccionado.Name = "ClienteSeleccionado"
        Me.ClienteSeleccionado.Size = New System.Drawing.Size(304, 20)
        Me.ClienteSeleccionado.TabIndex = 22
        '
        'BntReciboVentas
        '
        Me.BntReciboVentas.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BntReciboVentas.Appearance.Options.UseFont = True
        Me.BntReciboVentas.ImageOptions.Image = CType(resources.GetObject("BntReciboVentas.ImageOptions.Image"), System.Drawing.Image)
        Me.BntReciboVentas.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.BntReciboVentas.Location = New System.Drawing.Point(46, 258)
        Me.BntReciboVentas.Name = "BntReciboVentas"
        Me.BntReciboVentas.Size = New System.Drawing.Size(414, 49)
        Me.BntReciboVentas.TabIndex = 21
        Me.BntReciboVentas.Text = "RECIBO"
        '
        'BntCancelarVentas
        '
        Me.BntCancelarVentas.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BntCancelarVentas.Appearance.Options.UseFont = True
        Me.BntCancelarVentas.ImageOptions.Image = CType(resources.GetObject("BntCancelarVentas.ImageOptions.Image"), System.Drawing.Image)
        Me.BntCancelarVentas.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.BntCancelarVentas.Location = New System.Drawing.Point(119, 313)
        Me.BntCancelarVentas.Name = "BntCancelarVentas"
        Me.BntCancelarVentas.Size = New System.Drawing.Size(270, 39)
        Me.BntCancelarVentas.TabIndex = 20
        Me.BntCancelarVentas.Text = "CANCELAR"
        '
        'TerminarVenta
        '
        Me.TerminarVenta.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminarVenta.Appearance.Options.UseFont = True
        Me.TerminarVenta.ImageOptions.Image = CType(resources.GetObject("TerminarVenta.ImageOptions.Image"), System.Drawing.Image)
        Me.TerminarVenta.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.TerminarVenta.Location = New System.Drawing.Point(46, 203)
        Me.TerminarVenta.Name = "TerminarVenta"
        Me.TerminarVenta.Size = New System.Drawing.Size(414, 49)
        Me.TerminarVenta.TabIndex = 19
        Me.TerminarVenta.Text = "FACTURAR"
        '
        'TPagoFinal
        '
        Me.TPagoFinal.DisplayMember = "TipoPago"
        Me.TPagoFinal.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPagoFinal.FormattingEnabled = True
        Me.TPagoFinal.Location = New System.Drawing.Point(113, 52)
        Me.TPagoFinal.Name = "TPagoFinal"
        Me.TPagoFinal.Size = New System.Drawing.Size(359, 37)
        Me.TPagoFinal.TabIndex = 18
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 61)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 19)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "TIPO PAGO"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(70, 173)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 19)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "CAMBIO/SALDO"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(120, 140)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 19)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "EFECTIVO"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(121, 98)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(91, 29)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "TOTAL"
        '
        'Cambio
        '
        Me.Cambio.EditValue = "0"
        Me.Cambio.Enabled = False
        Me.Cambio.Location = New System.Drawing.Point(218, 168)
        Me.Cambio.Name = "Cambio"
        Me.Cambio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cambio.Properties.Appearance.Options.UseFont = True
        Me.Cambio.Properties.BeepOnError = True
        Me.Cambio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.Cambio.Properties.MaskSettings.Set("mask", "n")
        Me.Cambio.Properties.UseMaskAsDisplayFormat = True
        Me.Cambio.Size = New System.Drawing.Size(169, 26)
        Me.Cambio.TabIndex = 13
        '
        'EfectivoPaga
        '
        Me.EfectivoPaga.EditValue = "0"
        Me.EfectivoPaga.Location = New System.Drawing.Point(218, 137)
        Me.EfectivoPaga.Name = "EfectivoPaga"
        Me.EfectivoPaga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EfectivoPaga.Properties.Appearance.Options.UseFont = True
        Me.EfectivoPaga.Properties.BeepOnError = True
        Me.EfectivoPaga.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.EfectivoPaga.Properties.MaskSettings.Set("mask", "n")
        Me.EfectivoPaga.Properties.UseMaskAsDisplayFormat = True
        Me.EfectivoPaga.Size = New System.Drawing.Size(169, 26)
        Me.EfectivoPaga.TabIndex = 12
        '
        'GranTotal
        '
        Me.GranTotal.EditValue = "0"
        Me.GranTotal.Enabled = False
        Me.GranTotal.Location = New System.Drawing.Point(218, 95)
        Me.GranTotal.Name = "GranTotal"
        Me.GranTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GranTotal.Properties.Appearance.Options.UseFont = True
        Me.GranTotal.Properties.BeepOnError = True
        Me.GranTotal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.GranTotal.Properties.MaskSettings.Set("mask", "n")
        Me.GranTotal.Properties.UseMaskAsDisplayFormat = True
        Me.GranTotal.Size = New System.Drawing.Size(169, 36)
        Me.GranTotal.TabIndex = 11
        '
        'FotoLabel5
        '
        FotoLabel5.AutoSize = True
        FotoLabel5.Location = New System.Drawing.Point(781, 783)
        FotoLabel5.Name = "FotoLabel5"
        FotoLabel5.Size = New System.Drawing.Size(33, 13)
        FotoLabel5.TabIndex = 178
        FotoLabel5.Text = "Foto:"
        '
        'FotoTextEdit4
        '
        Me.FotoTextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Foto", True))
        Me.FotoTextEdit4.Location = New System.Drawing.Point(820, 780)
        Me.FotoTextEdit4.Name = "FotoTextEdit4"
        Me.FotoTextEdit4.Properties.ReadOnly = True
        Me.FotoTextEdit4.Size = New System.Drawing.Size(182, 20)
        Me.FotoTextEdit4.TabIndex = 180
        '
        'ActivoCreditos
        '
        Me.ActivoCreditos.Location = New System.Drawing.Point(151, 780)
        Me.ActivoCreditos.Name = "ActivoCreditos"
        Me.ActivoCreditos.Properties.Caption = "Creditos para pagar:"
        Me.ActivoCreditos.Properties.ReadOnly = True
        Me.ActivoCreditos.Size = New System.Drawing.Size(121, 20)
        Me.ActivoCreditos.TabIndex = 179
        '
        'FechaPagoCreditoDateEdit1
        '
        Me.FechaPagoCreditoDateEdit1.EditValue = Nothing
        Me.FechaPagoCreditoDateEdit1.Location = New System.Drawing.Point(278, 780)
        Me.FechaPagoCreditoDateEdit1.Name = "FechaPagoCreditoDateEdit1"
        Me.FechaPagoCreditoDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaPagoCreditoDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaPagoCreditoDateEdit1.Properties.ReadOnly = True
        Me.FechaPagoCreditoDateEdit1.Size = New System.Drawing.Size(100, 20)
        Me.FechaPagoCreditoDateEdit1.TabIndex = 177
        '
        'CreditosHabilitadosLabel1
        '
        CreditosHabilitadosLabel1.AutoSize = True
        CreditosHabilitadosLabel1.Location = New System.Drawing.Point(14, 783)
        CreditosHabilitadosLabel1.Name = "CreditosHabilitadosLabel1"
        CreditosHabilitadosLabel1.Size = New System.Drawing.Size(134, 13)
        CreditosHabilitadosLabel1.TabIndex = 175
        CreditosHabilitadosLabel1.Text = "Transacciones Habilitados:"
        '
        'CreditosHabilitadosTextEdit1
        '
        Me.CreditosHabilitadosTextEdit1.Location = New System.Drawing.Point(384, 780)
        Me.CreditosHabilitadosTextEdit1.Name = "CreditosHabilitadosTextEdit1"
        Me.CreditosHabilitadosTextEdit1.Properties.ReadOnly = True
        Me.CreditosHabilitadosTextEdit1.Size = New System.Drawing.Size(389, 20)
        Me.CreditosHabilitadosTextEdit1.TabIndex = 176
        '
        'VentasUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1351, 868)
        Me.Controls.Add(FotoLabel5)
        Me.Controls.Add(Me.FotoTextEdit4)
        Me.Controls.Add(Me.ActivoCreditos)
        Me.Controls.Add(Me.FechaPagoCreditoDateEdit1)
        Me.Controls.Add(CreditosHabilitadosLabel1)
        Me.Controls.Add(Me.CreditosHabilitadosTextEdit1)
        Me.Controls.Add(Me.VTerminarVenta)
        Me.Controls.Add(Me.GridControl4)
        Me.Controls.Add(Me.CodigoBarraComboBox)
        Me.Controls.Add(Me.CategoriaProSelecc)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.ObservacionesCot)
        Me.Controls.Add(Me.ValorLetras)
        Me.Controls.Add(Label31)
        Me.Controls.Add(Me.ValorCalculadoCheckEdit)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.ImpuestoProducto)
        Me.Controls.Add(Me.TipoClienteTextEdit)
        Me.Controls.Add(Me.QuitarImpuesto)
        Me.Controls.Add(CostoVentaLabel1)
        Me.Controls.Add(Me.PanelAgregarQuitar)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(TipoDescuentoLabel1)
        Me.Controls.Add(Me.TipoDescuentoTextEdit)
        Me.Controls.Add(Me.PanelSeleccionVentas)
        Me.Controls.Add(Me.BtnCrearCotizacion)
        Me.Controls.Add(Me.BtnBuscarCotiza)
        Me.Controls.Add(Me.ClienteCotiza)
        Me.Controls.Add(Me.DescuentoClienteTextEdit1)
        Me.Controls.Add(Me.NCotizaCotiza)
        Me.Controls.Add(NombreLabel5)
        Me.Controls.Add(Me.RTNTextEdit1Cliente)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NombreLabel10)
        Me.Controls.Add(Me.SimpleButton71)
        Me.Controls.Add(Me.FechaCotiza)
        Me.Controls.Add(CodigoProLabel)
        Me.Controls.Add(Me.ImagenProPictureBox)
        Me.Controls.Add(Me.CodigoBarraP)
        Me.Controls.Add(Me.CodigoBarraSalida)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.CantidadSpinEdit2)
        Me.Controls.Add(Me.ExistenciaCantidadProductoCotiza)
        Me.Controls.Add(CantidadLabel1)
        Me.Controls.Add(CostoVentaLabel3)
        Me.Controls.Add(Label36)
        Me.Controls.Add(Me.CostoVentaTextEdit)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "VentasUsuarios"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Ventas Usuarios"
        Me.TopMost = True
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenProPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoBarraP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoBarraSalida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CantidadSpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistenciaCantidadProductoCotiza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoVentaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TotImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalCotizacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDescuentoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSeleccionVentas.ResumeLayout(False)
        Me.PanelSeleccionVentas.PerformLayout()
        CType(Me.TotalValorProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CantidadCotiza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoVentaCotiza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescuentoProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValorImpuestoCotiza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NombreProductoSalida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValorDescuentoCotiza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescuentoClienteTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCotizaCotiza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTNTextEdit1Cliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAgregarQuitar.ResumeLayout(False)
        Me.PanelAgregarQuitar.PerformLayout()
        CType(Me.EsPagoAlCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoCompraTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObservacionesCot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValorCalculadoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpuestoProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoClienteTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListadeSalidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTerminarVenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VTerminarVenta.ResumeLayout(False)
        Me.VTerminarVenta.PerformLayout()
        CType(Me.ClienteSeleccionado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfectivoPaga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GranTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FotoTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivoCreditos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaPagoCreditoDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaPagoCreditoDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditosHabilitadosTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BDDataSet As BDDataSet
    Friend WithEvents CotizacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CotizacionTableAdapter As BDDataSetTableAdapters.CotizacionTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BDProductosTableAdapter As BDDataSetTableAdapters.BDProductosTableAdapter
    Friend WithEvents BDProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NombreLabel10 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton71 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FechaCotiza As System.Windows.Forms.DateTimePicker
    Friend WithEvents ImagenProPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CodigoBarraP As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents CodigoBarraSalida As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadSpinEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ExistenciaCantidadProductoCotiza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoVentaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TotImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TotalCotizacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TipoDescuentoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelSeleccionVentas As System.Windows.Forms.Panel
    Friend WithEvents TotalValorProducto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadCotiza As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CostoVentaCotiza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescuentoProducto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ValorImpuestoCotiza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreProductoSalida As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ValorDescuentoCotiza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnCrearCotizacion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnBuscarCotiza As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClienteCotiza As System.Windows.Forms.ComboBox
    Friend WithEvents DescuentoClienteTextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NCotizaCotiza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RTNTextEdit1Cliente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelAgregarQuitar As System.Windows.Forms.Panel
    Friend WithEvents EsPagoAlCredito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnAgregarCotiza As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnQuitarCotiza As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DARSALIDA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TipoPagoCot As System.Windows.Forms.ComboBox
    Friend WithEvents CostoCompraTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodigoBarraComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CategoriaProSelecc As System.Windows.Forms.ComboBox
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ObservacionesCot As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ValorLetras As System.Windows.Forms.TextBox
    Friend WithEvents ValorCalculadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ImpuestoProducto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TipoClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents QuitarImpuesto As System.Windows.Forms.CheckBox
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ListadeSalidas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNRecibo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNCotiza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImpuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalCotiza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalImpuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVLetras1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipodePago1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOCExon1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConstRegExon1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegistroSAG1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservacionesCotiza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBarra5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoriaProCot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView10 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents VTerminarVenta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ClienteSeleccionado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BntReciboVentas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BntCancelarVentas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TerminarVenta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TPagoFinal As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Cambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EfectivoPaga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GranTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FotoTextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ActivoCreditos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FechaPagoCreditoDateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CreditosHabilitadosTextEdit1 As DevExpress.XtraEditors.TextEdit
End Class
