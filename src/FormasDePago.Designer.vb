<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormasDePago
  Inherits System.Windows.Forms.Form

  'Form reemplaza a Dispose para limpiar la lista de componentes.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Requerido por el Diseñador de Windows Forms
  Private components As System.ComponentModel.IContainer

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim TipoPagoLabel As System.Windows.Forms.Label
    Dim DescripcionTPLabel As System.Windows.Forms.Label
    Dim CuentaTPLabel As System.Windows.Forms.Label
    Dim Id_Label As System.Windows.Forms.Label
    Dim Label1 As System.Windows.Forms.Label
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormasDePago))
    Me.BDDataSet = New RaldeVan.BDDataSet()
    Me.FormasPagoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.FormasPagoTableAdapter = New RaldeVan.BDDataSetTableAdapters.FormasPagoTableAdapter()
    Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
    Me.FormasPagoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
    Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
    Me.FormasPagoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
    Me.FormasPagoGridControl = New DevExpress.XtraGrid.GridControl()
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTipoPago = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDescripcionTP = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCuentaTP = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.TipoPagoTextEdit = New DevExpress.XtraEditors.TextEdit()
    Me.DescripcionTPTextEdit = New DevExpress.XtraEditors.TextEdit()
    Me.CuentaTPTextEdit = New DevExpress.XtraEditors.TextEdit()
    Me.IdTextEdit = New DevExpress.XtraEditors.TextEdit()
    Me.colDeCredito = New DevExpress.XtraGrid.Columns.GridColumn()
    TipoPagoLabel = New System.Windows.Forms.Label()
    DescripcionTPLabel = New System.Windows.Forms.Label()
    CuentaTPLabel = New System.Windows.Forms.Label()
    Id_Label = New System.Windows.Forms.Label()
    Label1 = New System.Windows.Forms.Label()
    CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FormasPagoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.FormasPagoBindingNavigator.SuspendLayout()
    CType(Me.FormasPagoGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TipoPagoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DescripcionTPTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CuentaTPTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TipoPagoLabel
    '
    TipoPagoLabel.AutoSize = True
    TipoPagoLabel.Location = New System.Drawing.Point(40, 107)
    TipoPagoLabel.Name = "TipoPagoLabel"
    TipoPagoLabel.Size = New System.Drawing.Size(59, 13)
    TipoPagoLabel.TabIndex = 4
    TipoPagoLabel.Text = "Tipo Pago:"
    '
    'DescripcionTPLabel
    '
    DescripcionTPLabel.AutoSize = True
    DescripcionTPLabel.Location = New System.Drawing.Point(40, 133)
    DescripcionTPLabel.Name = "DescripcionTPLabel"
    DescripcionTPLabel.Size = New System.Drawing.Size(83, 13)
    DescripcionTPLabel.TabIndex = 6
    DescripcionTPLabel.Text = "Descripcion TP:"
    '
    'CuentaTPLabel
    '
    CuentaTPLabel.AutoSize = True
    CuentaTPLabel.Location = New System.Drawing.Point(40, 159)
    CuentaTPLabel.Name = "CuentaTPLabel"
    CuentaTPLabel.Size = New System.Drawing.Size(61, 13)
    CuentaTPLabel.TabIndex = 8
    CuentaTPLabel.Text = "Cuenta TP:"
    '
    'Id_Label
    '
    Id_Label.AutoSize = True
    Id_Label.Location = New System.Drawing.Point(632, 241)
    Id_Label.Name = "IdLabel1"
    Id_Label.Size = New System.Drawing.Size(19, 13)
    Id_Label.TabIndex = 9
    Id_Label.Text = "Id:"
    '
    'Label1
    '
    Label1.AutoSize = True
    Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label1.Location = New System.Drawing.Point(40, 46)
    Label1.Name = "Label1"
    Label1.Size = New System.Drawing.Size(171, 25)
    Label1.TabIndex = 11
    Label1.Text = "Tipos de Pago:"
    '
    'BDDataSet
    '
    Me.BDDataSet.DataSetName = "BDDataSet"
    Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
    'TableAdapterManager
    '
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.BDProductosTableAdapter = Nothing
    Me.TableAdapterManager.CategoriasProTableAdapter = Nothing
    Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
    Me.TableAdapterManager.ClientesTableAdapter = Nothing
    Me.TableAdapterManager.CotizacionTableAdapter = Nothing
    Me.TableAdapterManager.CreditosTableAdapter = Nothing
    Me.TableAdapterManager.DatosEmpresaTableAdapter = Nothing
    Me.TableAdapterManager.DatosFacturasTableAdapter = Nothing
    Me.TableAdapterManager.FormasPagoTableAdapter = Me.FormasPagoTableAdapter
    Me.TableAdapterManager.ImpuestosTableAdapter = Nothing
    Me.TableAdapterManager.IngresoFacturasTableAdapter = Nothing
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
    'FormasPagoBindingNavigator
    '
    Me.FormasPagoBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
    Me.FormasPagoBindingNavigator.BindingSource = Me.FormasPagoBindingSource
    Me.FormasPagoBindingNavigator.CountItem = Nothing
    Me.FormasPagoBindingNavigator.DeleteItem = Nothing
    Me.FormasPagoBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
    Me.FormasPagoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.FormasPagoBindingNavigatorSaveItem})
    Me.FormasPagoBindingNavigator.Location = New System.Drawing.Point(32, 224)
    Me.FormasPagoBindingNavigator.MoveFirstItem = Nothing
    Me.FormasPagoBindingNavigator.MoveLastItem = Nothing
    Me.FormasPagoBindingNavigator.MoveNextItem = Nothing
    Me.FormasPagoBindingNavigator.MovePreviousItem = Nothing
    Me.FormasPagoBindingNavigator.Name = "FormasPagoBindingNavigator"
    Me.FormasPagoBindingNavigator.PositionItem = Nothing
    Me.FormasPagoBindingNavigator.Size = New System.Drawing.Size(218, 25)
    Me.FormasPagoBindingNavigator.TabIndex = 0
    Me.FormasPagoBindingNavigator.Text = "BindingNavigator1"
    '
    'BindingNavigatorAddNewItem
    '
    Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
    Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
    Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
    Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(105, 22)
    Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
    '
    'FormasPagoBindingNavigatorSaveItem
    '
    Me.FormasPagoBindingNavigatorSaveItem.Image = CType(resources.GetObject("FormasPagoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
    Me.FormasPagoBindingNavigatorSaveItem.Name = "FormasPagoBindingNavigatorSaveItem"
    Me.FormasPagoBindingNavigatorSaveItem.Size = New System.Drawing.Size(101, 22)
    Me.FormasPagoBindingNavigatorSaveItem.Text = "Guardar datos"
    '
    'FormasPagoGridControl
    '
    Me.FormasPagoGridControl.DataSource = Me.FormasPagoBindingSource
    Me.FormasPagoGridControl.Location = New System.Drawing.Point(32, 264)
    Me.FormasPagoGridControl.MainView = Me.GridView1
    Me.FormasPagoGridControl.Name = "FormasPagoGridControl"
    Me.FormasPagoGridControl.Size = New System.Drawing.Size(725, 220)
    Me.FormasPagoGridControl.TabIndex = 1
    Me.FormasPagoGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'GridView1
    '
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colTipoPago, Me.colDescripcionTP, Me.colCuentaTP, Me.colDeCredito})
    Me.GridView1.GridControl = Me.FormasPagoGridControl
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsView.ShowAutoFilterRow = True
    '
    'colId
    '
    Me.colId.FieldName = "Id"
    Me.colId.Name = "colId"
    Me.colId.OptionsColumn.ReadOnly = True
    '
    'colTipoPago
    '
    Me.colTipoPago.FieldName = "TipoPago"
    Me.colTipoPago.Name = "colTipoPago"
    Me.colTipoPago.OptionsColumn.ReadOnly = True
    Me.colTipoPago.Visible = True
    Me.colTipoPago.VisibleIndex = 0
    '
    'colDescripcionTP
    '
    Me.colDescripcionTP.FieldName = "DescripcionTP"
    Me.colDescripcionTP.Name = "colDescripcionTP"
    Me.colDescripcionTP.Visible = True
    Me.colDescripcionTP.VisibleIndex = 1
    '
    'colCuentaTP
    '
    Me.colCuentaTP.FieldName = "CuentaTP"
    Me.colCuentaTP.Name = "colCuentaTP"
    Me.colCuentaTP.Visible = True
    Me.colCuentaTP.VisibleIndex = 2
    '
    'TipoPagoTextEdit
    '
    Me.TipoPagoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.FormasPagoBindingSource, "TipoPago", True))
    Me.TipoPagoTextEdit.Location = New System.Drawing.Point(129, 104)
    Me.TipoPagoTextEdit.Name = "TipoPagoTextEdit"
    Me.TipoPagoTextEdit.Size = New System.Drawing.Size(163, 20)
    Me.TipoPagoTextEdit.TabIndex = 5
    '
    'DescripcionTPTextEdit
    '
    Me.DescripcionTPTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.FormasPagoBindingSource, "DescripcionTP", True))
    Me.DescripcionTPTextEdit.Location = New System.Drawing.Point(129, 130)
    Me.DescripcionTPTextEdit.Name = "DescripcionTPTextEdit"
    Me.DescripcionTPTextEdit.Size = New System.Drawing.Size(556, 20)
    Me.DescripcionTPTextEdit.TabIndex = 7
    '
    'CuentaTPTextEdit
    '
    Me.CuentaTPTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.FormasPagoBindingSource, "CuentaTP", True))
    Me.CuentaTPTextEdit.Location = New System.Drawing.Point(129, 156)
    Me.CuentaTPTextEdit.Name = "CuentaTPTextEdit"
    Me.CuentaTPTextEdit.Size = New System.Drawing.Size(295, 20)
    Me.CuentaTPTextEdit.TabIndex = 9
    '
    'IdTextEdit
    '
    Me.IdTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.FormasPagoBindingSource, "Id", True))
    Me.IdTextEdit.Location = New System.Drawing.Point(657, 238)
    Me.IdTextEdit.Name = "IdTextEdit"
    Me.IdTextEdit.Properties.ReadOnly = True
    Me.IdTextEdit.Size = New System.Drawing.Size(100, 20)
    Me.IdTextEdit.TabIndex = 10
    '
    'colDeCredito
    '
    Me.colDeCredito.FieldName = "DeCredito"
    Me.colDeCredito.Name = "colDeCredito"
    Me.colDeCredito.Visible = True
    Me.colDeCredito.VisibleIndex = 3
    '
    'FormasDePago
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(781, 537)
    Me.Controls.Add(Label1)
    Me.Controls.Add(Id_Label)
    Me.Controls.Add(Me.IdTextEdit)
    Me.Controls.Add(TipoPagoLabel)
    Me.Controls.Add(Me.TipoPagoTextEdit)
    Me.Controls.Add(DescripcionTPLabel)
    Me.Controls.Add(Me.DescripcionTPTextEdit)
    Me.Controls.Add(CuentaTPLabel)
    Me.Controls.Add(Me.CuentaTPTextEdit)
    Me.Controls.Add(Me.FormasPagoGridControl)
    Me.Controls.Add(Me.FormasPagoBindingNavigator)
    Me.Name = "FormasDePago"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "FormasDePago"
    CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FormasPagoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
    Me.FormasPagoBindingNavigator.ResumeLayout(False)
    Me.FormasPagoBindingNavigator.PerformLayout()
    CType(Me.FormasPagoGridControl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TipoPagoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DescripcionTPTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CuentaTPTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents BDDataSet As BDDataSet
  Friend WithEvents FormasPagoBindingSource As BindingSource
  Friend WithEvents FormasPagoTableAdapter As BDDataSetTableAdapters.FormasPagoTableAdapter
  Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
  Friend WithEvents FormasPagoBindingNavigator As BindingNavigator
  Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
  Friend WithEvents FormasPagoBindingNavigatorSaveItem As ToolStripButton
  Friend WithEvents FormasPagoGridControl As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTipoPago As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDescripcionTP As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colCuentaTP As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents TipoPagoTextEdit As DevExpress.XtraEditors.TextEdit
  Friend WithEvents DescripcionTPTextEdit As DevExpress.XtraEditors.TextEdit
  Friend WithEvents CuentaTPTextEdit As DevExpress.XtraEditors.TextEdit
  Friend WithEvents IdTextEdit As DevExpress.XtraEditors.TextEdit
  Friend WithEvents colDeCredito As DevExpress.XtraGrid.Columns.GridColumn
End Class
