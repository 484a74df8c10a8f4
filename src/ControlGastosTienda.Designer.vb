<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ControlGastosTienda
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
        Dim FechaLabel As System.Windows.Forms.Label
        Dim MotivoLabel As System.Windows.Forms.Label
        Dim TotalLabel As System.Windows.Forms.Label
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.ControlGastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlGastosTableAdapter = New RaldeVan.BDDataSetTableAdapters.ControlGastosTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.ControlGastosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ControlGastosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ControlGastosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMotivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.MotivoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TotalTextEdit = New DevExpress.XtraEditors.TextEdit()
        FechaLabel = New System.Windows.Forms.Label()
        MotivoLabel = New System.Windows.Forms.Label()
        TotalLabel = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlGastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlGastosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ControlGastosBindingNavigator.SuspendLayout()
        CType(Me.ControlGastosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotivoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.BDProductosTableAdapter = Nothing
        Me.TableAdapterManager.CategoriasProTableAdapter = Nothing
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.ControlGastosTableAdapter = Me.ControlGastosTableAdapter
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
        'ControlGastosBindingNavigator
        '
        Me.ControlGastosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ControlGastosBindingNavigator.BindingSource = Me.ControlGastosBindingSource
        Me.ControlGastosBindingNavigator.CountItem = Nothing
        Me.ControlGastosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ControlGastosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ControlGastosBindingNavigatorSaveItem})
        Me.ControlGastosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ControlGastosBindingNavigator.MoveFirstItem = Nothing
        Me.ControlGastosBindingNavigator.MoveLastItem = Nothing
        Me.ControlGastosBindingNavigator.MoveNextItem = Nothing
        Me.ControlGastosBindingNavigator.MovePreviousItem = Nothing
        Me.ControlGastosBindingNavigator.Name = "ControlGastosBindingNavigator"
        Me.ControlGastosBindingNavigator.PositionItem = Nothing
        Me.ControlGastosBindingNavigator.Size = New System.Drawing.Size(624, 25)
        Me.ControlGastosBindingNavigator.TabIndex = 0
        Me.ControlGastosBindingNavigator.Text = "BindingNavigator1"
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
        'ControlGastosBindingNavigatorSaveItem
        '
        Me.ControlGastosBindingNavigatorSaveItem.Name = "ControlGastosBindingNavigatorSaveItem"
        Me.ControlGastosBindingNavigatorSaveItem.Size = New System.Drawing.Size(85, 22)
        Me.ControlGastosBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'ControlGastosGridControl
        '
        Me.ControlGastosGridControl.DataSource = Me.ControlGastosBindingSource
        Me.ControlGastosGridControl.Location = New System.Drawing.Point(12, 118)
        Me.ControlGastosGridControl.MainView = Me.GridView1
        Me.ControlGastosGridControl.Name = "ControlGastosGridControl"
        Me.ControlGastosGridControl.Size = New System.Drawing.Size(600, 300)
        Me.ControlGastosGridControl.TabIndex = 7
        Me.ControlGastosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colFecha, Me.colMotivo, Me.colTotal})
        Me.GridView1.GridControl = Me.ControlGastosGridControl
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
        'colFecha
        '
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 1
        Me.colFecha.Width = 100
        '
        'colMotivo
        '
        Me.colMotivo.FieldName = "Motivo"
        Me.colMotivo.Name = "colMotivo"
        Me.colMotivo.Visible = True
        Me.colMotivo.VisibleIndex = 2
        Me.colMotivo.Width = 330
        '
        'colTotal
        '
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 3
        Me.colTotal.Width = 100
        '
        'FechaLabel
        '
        FechaLabel.AutoSize = True
        FechaLabel.Location = New System.Drawing.Point(31, 41)
        FechaLabel.Name = "FechaLabel"
        FechaLabel.Size = New System.Drawing.Size(40, 13)
        FechaLabel.TabIndex = 1
        FechaLabel.Text = "Fecha:"
        '
        'FechaDateEdit
        '
        Me.FechaDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ControlGastosBindingSource, "Fecha", True))
        Me.FechaDateEdit.EditValue = Nothing
        Me.FechaDateEdit.Location = New System.Drawing.Point(77, 38)
        Me.FechaDateEdit.Name = "FechaDateEdit"
        Me.FechaDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaDateEdit.Size = New System.Drawing.Size(120, 20)
        Me.FechaDateEdit.TabIndex = 2
        '
        'MotivoLabel
        '
        MotivoLabel.AutoSize = True
        MotivoLabel.Location = New System.Drawing.Point(27, 67)
        MotivoLabel.Name = "MotivoLabel"
        MotivoLabel.Size = New System.Drawing.Size(44, 13)
        MotivoLabel.TabIndex = 3
        MotivoLabel.Text = "Motivo:"
        '
        'MotivoTextEdit
        '
        Me.MotivoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ControlGastosBindingSource, "Motivo", True))
        Me.MotivoTextEdit.Location = New System.Drawing.Point(77, 64)
        Me.MotivoTextEdit.Name = "MotivoTextEdit"
        Me.MotivoTextEdit.Size = New System.Drawing.Size(400, 20)
        Me.MotivoTextEdit.TabIndex = 4
        '
        'TotalLabel
        '
        TotalLabel.AutoSize = True
        TotalLabel.Location = New System.Drawing.Point(37, 93)
        TotalLabel.Name = "TotalLabel"
        TotalLabel.Size = New System.Drawing.Size(34, 13)
        TotalLabel.TabIndex = 5
        TotalLabel.Text = "Total:"
        '
        'TotalTextEdit
        '
        Me.TotalTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ControlGastosBindingSource, "Total", True))
        Me.TotalTextEdit.Location = New System.Drawing.Point(77, 90)
        Me.TotalTextEdit.Name = "TotalTextEdit"
        Me.TotalTextEdit.Properties.Mask.EditMask = "n"
        Me.TotalTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TotalTextEdit.Size = New System.Drawing.Size(120, 20)
        Me.TotalTextEdit.TabIndex = 6
        '
        'ControlGastosTienda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 430)
        Me.Controls.Add(Me.ControlGastosGridControl)
        Me.Controls.Add(TotalLabel)
        Me.Controls.Add(Me.TotalTextEdit)
        Me.Controls.Add(MotivoLabel)
        Me.Controls.Add(Me.MotivoTextEdit)
        Me.Controls.Add(FechaLabel)
        Me.Controls.Add(Me.FechaDateEdit)
        Me.Controls.Add(Me.ControlGastosBindingNavigator)
        Me.Name = "ControlGastosTienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Control de Gastos de la Tienda"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlGastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlGastosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlGastosBindingNavigator.ResumeLayout(False)
        Me.ControlGastosBindingNavigator.PerformLayout()
        CType(Me.ControlGastosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotivoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As BDDataSet
    Friend WithEvents ControlGastosBindingSource As BindingSource
    Friend WithEvents ControlGastosTableAdapter As BDDataSetTableAdapters.ControlGastosTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ControlGastosBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents ControlGastosBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ControlGastosGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMotivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MotivoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TotalTextEdit As DevExpress.XtraEditors.TextEdit
End Class
