<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UnidadesMedidas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UnidadesMedidas))
        Dim IdLabel As System.Windows.Forms.Label
        Dim UnidadMedidaLabel As System.Windows.Forms.Label
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.UnidadesMedidasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnidadesMedidasTableAdapter = New RaldeVan.BDDataSetTableAdapters.UnidadesMedidasTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.UnidadesMedidasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.UnidadesMedidasBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.UnidadesMedidasGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidadMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IdTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UnidadMedidaTextEdit = New DevExpress.XtraEditors.TextEdit()
        IdLabel = New System.Windows.Forms.Label()
        UnidadMedidaLabel = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnidadesMedidasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnidadesMedidasBindingNavigator.SuspendLayout()
        CType(Me.UnidadesMedidasGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnidadMedidaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.BDProductosTableAdapter = Nothing
        Me.TableAdapterManager.CategoriasProTableAdapter = Nothing
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.CotizacionTableAdapter = Nothing
        Me.TableAdapterManager.CreditosTableAdapter = Nothing
        Me.TableAdapterManager.DatosEmpresaTableAdapter = Nothing
        Me.TableAdapterManager.DatosFacturasTableAdapter = Nothing
        Me.TableAdapterManager.FormasPagoTableAdapter = Nothing
        Me.TableAdapterManager.ImpuestosTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresTableAdapter = Nothing
        Me.TableAdapterManager.RecibosFacturasCotizasTableAdapter = Nothing
        Me.TableAdapterManager.RecibosTableAdapter = Nothing
        Me.TableAdapterManager.SalidasTableAdapter = Nothing
        Me.TableAdapterManager.SalidasVentasTableAdapter = Nothing
        Me.TableAdapterManager.TiposDescuentosTableAdapter = Nothing
        Me.TableAdapterManager.UnidadesMedidasTableAdapter = Me.UnidadesMedidasTableAdapter
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsuariosTableAdapter = Nothing
        '
        'UnidadesMedidasBindingNavigator
        '
        Me.UnidadesMedidasBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UnidadesMedidasBindingNavigator.BindingSource = Me.UnidadesMedidasBindingSource
        Me.UnidadesMedidasBindingNavigator.CountItem = Nothing
        Me.UnidadesMedidasBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UnidadesMedidasBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.UnidadesMedidasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UnidadesMedidasBindingNavigatorSaveItem})
        Me.UnidadesMedidasBindingNavigator.Location = New System.Drawing.Point(56, 367)
        Me.UnidadesMedidasBindingNavigator.MoveFirstItem = Nothing
        Me.UnidadesMedidasBindingNavigator.MoveLastItem = Nothing
        Me.UnidadesMedidasBindingNavigator.MoveNextItem = Nothing
        Me.UnidadesMedidasBindingNavigator.MovePreviousItem = Nothing
        Me.UnidadesMedidasBindingNavigator.Name = "UnidadesMedidasBindingNavigator"
        Me.UnidadesMedidasBindingNavigator.PositionItem = Nothing
        Me.UnidadesMedidasBindingNavigator.Size = New System.Drawing.Size(288, 25)
        Me.UnidadesMedidasBindingNavigator.TabIndex = 0
        Me.UnidadesMedidasBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(105, 22)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(70, 22)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
        '
        'UnidadesMedidasBindingNavigatorSaveItem
        '
        Me.UnidadesMedidasBindingNavigatorSaveItem.Image = CType(resources.GetObject("UnidadesMedidasBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UnidadesMedidasBindingNavigatorSaveItem.Name = "UnidadesMedidasBindingNavigatorSaveItem"
        Me.UnidadesMedidasBindingNavigatorSaveItem.Size = New System.Drawing.Size(101, 22)
        Me.UnidadesMedidasBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'UnidadesMedidasGridControl
        '
        Me.UnidadesMedidasGridControl.DataSource = Me.UnidadesMedidasBindingSource
        Me.UnidadesMedidasGridControl.Location = New System.Drawing.Point(108, 132)
        Me.UnidadesMedidasGridControl.MainView = Me.GridView1
        Me.UnidadesMedidasGridControl.Name = "UnidadesMedidasGridControl"
        Me.UnidadesMedidasGridControl.Size = New System.Drawing.Size(200, 220)
        Me.UnidadesMedidasGridControl.TabIndex = 1
        Me.UnidadesMedidasGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colUnidadMedida})
        Me.GridView1.GridControl = Me.UnidadesMedidasGridControl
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
        'colUnidadMedida
        '
        Me.colUnidadMedida.FieldName = "UnidadMedida"
        Me.colUnidadMedida.Name = "colUnidadMedida"
        Me.colUnidadMedida.Visible = True
        Me.colUnidadMedida.VisibleIndex = 1
        Me.colUnidadMedida.Width = 232
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(168, 67)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(19, 13)
        IdLabel.TabIndex = 2
        IdLabel.Text = "Id:"
        '
        'IdTextEdit
        '
        Me.IdTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UnidadesMedidasBindingSource, "Id", True))
        Me.IdTextEdit.Location = New System.Drawing.Point(193, 64)
        Me.IdTextEdit.Name = "IdTextEdit"
        Me.IdTextEdit.Properties.ReadOnly = True
        Me.IdTextEdit.Size = New System.Drawing.Size(62, 20)
        Me.IdTextEdit.TabIndex = 3
        '
        'UnidadMedidaLabel
        '
        UnidadMedidaLabel.AutoSize = True
        UnidadMedidaLabel.Location = New System.Drawing.Point(105, 93)
        UnidadMedidaLabel.Name = "UnidadMedidaLabel"
        UnidadMedidaLabel.Size = New System.Drawing.Size(82, 13)
        UnidadMedidaLabel.TabIndex = 4
        UnidadMedidaLabel.Text = "Unidad Medida:"
        '
        'UnidadMedidaTextEdit
        '
        Me.UnidadMedidaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UnidadesMedidasBindingSource, "UnidadMedida", True))
        Me.UnidadMedidaTextEdit.Location = New System.Drawing.Point(193, 90)
        Me.UnidadMedidaTextEdit.Name = "UnidadMedidaTextEdit"
        Me.UnidadMedidaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.UnidadMedidaTextEdit.TabIndex = 5
        '
        'UnidadesMedidas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 441)
        Me.Controls.Add(UnidadMedidaLabel)
        Me.Controls.Add(Me.UnidadMedidaTextEdit)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextEdit)
        Me.Controls.Add(Me.UnidadesMedidasGridControl)
        Me.Controls.Add(Me.UnidadesMedidasBindingNavigator)
        Me.Name = "UnidadesMedidas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UnidadesMedidas"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnidadesMedidasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnidadesMedidasBindingNavigator.ResumeLayout(False)
        Me.UnidadesMedidasBindingNavigator.PerformLayout()
        CType(Me.UnidadesMedidasGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnidadMedidaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As RaldeVan.BDDataSet
    Friend WithEvents UnidadesMedidasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnidadesMedidasTableAdapter As RaldeVan.BDDataSetTableAdapters.UnidadesMedidasTableAdapter
    Friend WithEvents TableAdapterManager As RaldeVan.BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UnidadesMedidasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents UnidadesMedidasBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents UnidadesMedidasGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidadMedida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IdTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UnidadMedidaTextEdit As DevExpress.XtraEditors.TextEdit
End Class
