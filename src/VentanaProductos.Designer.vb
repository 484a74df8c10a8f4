<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VentanaProductos
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim CodigoBarraLabel As System.Windows.Forms.Label
        Dim NombreLabel As System.Windows.Forms.Label
        Dim DescripcionLabel As System.Windows.Forms.Label
        Dim CostoCompraLabel As System.Windows.Forms.Label
        Dim CostoVentaLabel As System.Windows.Forms.Label
        Dim CantidadLabel As System.Windows.Forms.Label
        Dim MedidaLabel As System.Windows.Forms.Label
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.BDProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDProductosTableAdapter = New RaldeVan.BDDataSetTableAdapters.BDProductosTableAdapter()
        Me.UnidadesMedidasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnidadesMedidasTableAdapter = New RaldeVan.BDDataSetTableAdapters.UnidadesMedidasTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.BDProductosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BDProductosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BDProductosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CantidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CostoVentaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CostoCompraTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescripcionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoBarraTextEdit = New DevExpress.XtraEditors.TextEdit()
        CodigoBarraLabel = New System.Windows.Forms.Label()
        NombreLabel = New System.Windows.Forms.Label()
        DescripcionLabel = New System.Windows.Forms.Label()
        CostoCompraLabel = New System.Windows.Forms.Label()
        CostoVentaLabel = New System.Windows.Forms.Label()
        CantidadLabel = New System.Windows.Forms.Label()
        Me.MedidaComboBox = New System.Windows.Forms.ComboBox()
        MedidaLabel = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BDProductosBindingNavigator.SuspendLayout()
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoBarraTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NombreTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoCompraTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoVentaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CantidadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'UnidadesMedidasBindingSource
        '
        Me.UnidadesMedidasBindingSource.DataMember = "UnidadesMedidas"
        Me.UnidadesMedidasBindingSource.DataSource = Me.BDDataSet
        '
        'UnidadesMedidasTableAdapter
        '
        Me.UnidadesMedidasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Me.BDProductosTableAdapter
        Me.TableAdapterManager.CategoriasProTableAdapter = Nothing
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.ControlGastosTableAdapter = Nothing
        Me.TableAdapterManager.CotizacionTableAdapter = Nothing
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
        'BDProductosBindingNavigator
        '
        Me.BDProductosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BDProductosBindingNavigator.BindingSource = Me.BDProductosBindingSource
        Me.BDProductosBindingNavigator.CountItem = Nothing
        Me.BDProductosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BDProductosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BDProductosBindingNavigatorSaveItem})
        Me.BDProductosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BDProductosBindingNavigator.MoveFirstItem = Nothing
        Me.BDProductosBindingNavigator.MoveLastItem = Nothing
        Me.BDProductosBindingNavigator.MoveNextItem = Nothing
        Me.BDProductosBindingNavigator.MovePreviousItem = Nothing
        Me.BDProductosBindingNavigator.Name = "BDProductosBindingNavigator"
        Me.BDProductosBindingNavigator.PositionItem = Nothing
        Me.BDProductosBindingNavigator.Size = New System.Drawing.Size(784, 25)
        Me.BDProductosBindingNavigator.TabIndex = 0
        Me.BDProductosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(89, 22)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(54, 22)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
        '
        'BDProductosBindingNavigatorSaveItem
        '
        Me.BDProductosBindingNavigatorSaveItem.Name = "BDProductosBindingNavigatorSaveItem"
        Me.BDProductosBindingNavigatorSaveItem.Size = New System.Drawing.Size(85, 22)
        Me.BDProductosBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'BDProductosGridControl
        '
        Me.BDProductosGridControl.DataSource = Me.BDProductosBindingSource
        Me.BDProductosGridControl.Location = New System.Drawing.Point(12, 236)
        Me.BDProductosGridControl.MainView = Me.GridView1
        Me.BDProductosGridControl.Name = "BDProductosGridControl"
        Me.BDProductosGridControl.Size = New System.Drawing.Size(760, 300)
        Me.BDProductosGridControl.TabIndex = 15
        Me.BDProductosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colCodigoBarra, Me.colNombre, Me.colCostoVenta, Me.colCantidad, Me.colMedida})
        Me.GridView1.GridControl = Me.BDProductosGridControl
        Me.GridView1.Name = "GridView1"
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 50
        '
        'colCodigoBarra
        '
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.Name = "colCodigoBarra"
        Me.colCodigoBarra.Visible = True
        Me.colCodigoBarra.VisibleIndex = 1
        Me.colCodigoBarra.Width = 110
        '
        'colNombre
        '
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 2
        Me.colNombre.Width = 200
        '
        'colCostoVenta
        '
        Me.colCostoVenta.FieldName = "CostoVenta"
        Me.colCostoVenta.Name = "colCostoVenta"
        Me.colCostoVenta.Visible = True
        Me.colCostoVenta.VisibleIndex = 3
        Me.colCostoVenta.Width = 80
        '
        'colCantidad
        '
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 4
        Me.colCantidad.Width = 70
        '
        'colMedida
        '
        Me.colMedida.FieldName = "Medida"
        Me.colMedida.Name = "colMedida"
        Me.colMedida.Visible = True
        Me.colMedida.VisibleIndex = 5
        Me.colMedida.Width = 80
        '
        'CodigoBarraLabel
        '
        CodigoBarraLabel.AutoSize = True
        CodigoBarraLabel.Location = New System.Drawing.Point(38, 43)
        CodigoBarraLabel.Name = "CodigoBarraLabel"
        CodigoBarraLabel.Size = New System.Drawing.Size(76, 13)
        CodigoBarraLabel.TabIndex = 1
        CodigoBarraLabel.Text = "Codigo Barra:"
        '
        'CodigoBarraTextEdit
        '
        Me.CodigoBarraTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CodigoBarra", True))
        Me.CodigoBarraTextEdit.Location = New System.Drawing.Point(120, 40)
        Me.CodigoBarraTextEdit.Name = "CodigoBarraTextEdit"
        Me.CodigoBarraTextEdit.Size = New System.Drawing.Size(150, 20)
        Me.CodigoBarraTextEdit.TabIndex = 2
        '
        'NombreLabel
        '
        NombreLabel.AutoSize = True
        NombreLabel.Location = New System.Drawing.Point(74, 69)
        NombreLabel.Name = "NombreLabel"
        NombreLabel.Size = New System.Drawing.Size(40, 13)
        NombreLabel.TabIndex = 3
        NombreLabel.Text = "Nombre:"
        '
        'NombreTextEdit
        '
        Me.NombreTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Nombre", True))
        Me.NombreTextEdit.Location = New System.Drawing.Point(120, 66)
        Me.NombreTextEdit.Name = "NombreTextEdit"
        Me.NombreTextEdit.Size = New System.Drawing.Size(300, 20)
        Me.NombreTextEdit.TabIndex = 4
        '
        'DescripcionLabel
        '
        DescripcionLabel.AutoSize = True
        DescripcionLabel.Location = New System.Drawing.Point(44, 95)
        DescripcionLabel.Name = "DescripcionLabel"
        DescripcionLabel.Size = New System.Drawing.Size(70, 13)
        DescripcionLabel.TabIndex = 5
        DescripcionLabel.Text = "Descripcion:"
        '
        'DescripcionTextEdit
        '
        Me.DescripcionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Descripcion", True))
        Me.DescripcionTextEdit.Location = New System.Drawing.Point(120, 92)
        Me.DescripcionTextEdit.Name = "DescripcionTextEdit"
        Me.DescripcionTextEdit.Size = New System.Drawing.Size(300, 20)
        Me.DescripcionTextEdit.TabIndex = 6
        '
        'CostoCompraLabel
        '
        CostoCompraLabel.AutoSize = True
        CostoCompraLabel.Location = New System.Drawing.Point(38, 121)
        CostoCompraLabel.Name = "CostoCompraLabel"
        CostoCompraLabel.Size = New System.Drawing.Size(76, 13)
        CostoCompraLabel.TabIndex = 7
        CostoCompraLabel.Text = "Costo Compra:"
        '
        'CostoCompraTextEdit
        '
        Me.CostoCompraTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoCompra", True))
        Me.CostoCompraTextEdit.Location = New System.Drawing.Point(120, 118)
        Me.CostoCompraTextEdit.Name = "CostoCompraTextEdit"
        Me.CostoCompraTextEdit.Properties.Mask.EditMask = "n"
        Me.CostoCompraTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CostoCompraTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CostoCompraTextEdit.TabIndex = 8
        '
        'CostoVentaLabel
        '
        CostoVentaLabel.AutoSize = True
        CostoVentaLabel.Location = New System.Drawing.Point(44, 147)
        CostoVentaLabel.Name = "CostoVentaLabel"
        CostoVentaLabel.Size = New System.Drawing.Size(70, 13)
        CostoVentaLabel.TabIndex = 9
        CostoVentaLabel.Text = "Costo Venta:"
        '
        'CostoVentaTextEdit
        '
        Me.CostoVentaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoVenta", True))
        Me.CostoVentaTextEdit.Location = New System.Drawing.Point(120, 144)
        Me.CostoVentaTextEdit.Name = "CostoVentaTextEdit"
        Me.CostoVentaTextEdit.Properties.Mask.EditMask = "n"
        Me.CostoVentaTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CostoVentaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CostoVentaTextEdit.TabIndex = 10
        '
        'CantidadLabel
        '
        CantidadLabel.AutoSize = True
        CantidadLabel.Location = New System.Drawing.Point(62, 173)
        CantidadLabel.Name = "CantidadLabel"
        CantidadLabel.Size = New System.Drawing.Size(52, 13)
        CantidadLabel.TabIndex = 11
        CantidadLabel.Text = "Cantidad:"
        '
        'CantidadTextEdit
        '
        Me.CantidadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Cantidad", True))
        Me.CantidadTextEdit.Location = New System.Drawing.Point(120, 170)
        Me.CantidadTextEdit.Name = "CantidadTextEdit"
        Me.CantidadTextEdit.Properties.Mask.EditMask = "n"
        Me.CantidadTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CantidadTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CantidadTextEdit.TabIndex = 12
        '
        'MedidaLabel
        '
        MedidaLabel.AutoSize = True
        MedidaLabel.Location = New System.Drawing.Point(64, 199)
        MedidaLabel.Name = "MedidaLabel"
        MedidaLabel.Size = New System.Drawing.Size(50, 13)
        MedidaLabel.TabIndex = 13
        MedidaLabel.Text = "Medida:"
        '
        'MedidaComboBox
        '
        Me.MedidaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Medida", True))
        Me.MedidaComboBox.DataSource = Me.UnidadesMedidasBindingSource
        Me.MedidaComboBox.DisplayMember = "UnidadMedida"
        Me.MedidaComboBox.FormattingEnabled = True
        Me.MedidaComboBox.Location = New System.Drawing.Point(120, 196)
        Me.MedidaComboBox.Name = "MedidaComboBox"
        Me.MedidaComboBox.Size = New System.Drawing.Size(150, 21)
        Me.MedidaComboBox.TabIndex = 14
        '
        'VentanaProductos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 548)
        Me.Controls.Add(Me.BDProductosGridControl)
        Me.Controls.Add(MedidaLabel)
        Me.Controls.Add(Me.MedidaComboBox)
        Me.Controls.Add(CodigoBarraLabel)
        Me.Controls.Add(Me.CodigoBarraTextEdit)
        Me.Controls.Add(NombreLabel)
        Me.Controls.Add(Me.NombreTextEdit)
        Me.Controls.Add(DescripcionLabel)
        Me.Controls.Add(Me.DescripcionTextEdit)
        Me.Controls.Add(CostoCompraLabel)
        Me.Controls.Add(Me.CostoCompraTextEdit)
        Me.Controls.Add(CostoVentaLabel)
        Me.Controls.Add(Me.CostoVentaTextEdit)
        Me.Controls.Add(CantidadLabel)
        Me.Controls.Add(Me.CantidadTextEdit)
        Me.Controls.Add(Me.BDProductosBindingNavigator)
        Me.Name = "VentanaProductos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Productos"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BDProductosBindingNavigator.ResumeLayout(False)
        Me.BDProductosBindingNavigator.PerformLayout()
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoBarraTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NombreTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoCompraTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoVentaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CantidadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As BDDataSet
    Friend WithEvents BDProductosBindingSource As BindingSource
    Friend WithEvents BDProductosTableAdapter As BDDataSetTableAdapters.BDProductosTableAdapter
    Friend WithEvents UnidadesMedidasBindingSource As BindingSource
    Friend WithEvents UnidadesMedidasTableAdapter As BDDataSetTableAdapters.UnidadesMedidasTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BDProductosBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BDProductosBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents BDProductosGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBarra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMedida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodigoBarraTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescripcionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoCompraTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoVentaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MedidaComboBox As ComboBox
End Class
