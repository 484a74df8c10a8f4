<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EstantePosicionProductos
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
        Dim IdLabel As System.Windows.Forms.Label
        Dim LugarPosicionLabel As System.Windows.Forms.Label
        Dim DescripcionLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EstantePosicionProductos))
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.LugaresAlmacenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LugaresAlmacenTableAdapter = New RaldeVan.BDDataSetTableAdapters.LugaresAlmacenTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.LugaresAlmacenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.LugaresAlmacenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LugaresAlmacenGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLugarPosicion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IdTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LugarPosicionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescripcionTextEdit = New DevExpress.XtraEditors.TextEdit()
        IdLabel = New System.Windows.Forms.Label()
        LugarPosicionLabel = New System.Windows.Forms.Label()
        DescripcionLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LugaresAlmacenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LugaresAlmacenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LugaresAlmacenBindingNavigator.SuspendLayout()
        CType(Me.LugaresAlmacenGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LugarPosicionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(60, 69)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(19, 13)
        IdLabel.TabIndex = 2
        IdLabel.Text = "Id:"
        '
        'LugarPosicionLabel
        '
        LugarPosicionLabel.AutoSize = True
        LugarPosicionLabel.Location = New System.Drawing.Point(60, 95)
        LugarPosicionLabel.Name = "LugarPosicionLabel"
        LugarPosicionLabel.Size = New System.Drawing.Size(80, 13)
        LugarPosicionLabel.TabIndex = 4
        LugarPosicionLabel.Text = "Lugar Posicion:"
        '
        'DescripcionLabel
        '
        DescripcionLabel.AutoSize = True
        DescripcionLabel.Location = New System.Drawing.Point(60, 121)
        DescripcionLabel.Name = "DescripcionLabel"
        DescripcionLabel.Size = New System.Drawing.Size(66, 13)
        DescripcionLabel.TabIndex = 6
        DescripcionLabel.Text = "Descripcion:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(97, 22)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(311, 20)
        Label1.TabIndex = 8
        Label1.Text = "Lugar Posicion Estante de Productos:"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LugaresAlmacenBindingSource
        '
        Me.LugaresAlmacenBindingSource.DataMember = "LugaresAlmacen"
        Me.LugaresAlmacenBindingSource.DataSource = Me.BDDataSet
        '
        'LugaresAlmacenTableAdapter
        '
        Me.LugaresAlmacenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Nothing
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
        Me.TableAdapterManager.LugaresAlmacenTableAdapter = Me.LugaresAlmacenTableAdapter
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
        'LugaresAlmacenBindingNavigator
        '
        Me.LugaresAlmacenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LugaresAlmacenBindingNavigator.BindingSource = Me.LugaresAlmacenBindingSource
        Me.LugaresAlmacenBindingNavigator.CountItem = Nothing
        Me.LugaresAlmacenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LugaresAlmacenBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.LugaresAlmacenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LugaresAlmacenBindingNavigatorSaveItem})
        Me.LugaresAlmacenBindingNavigator.Location = New System.Drawing.Point(56, 156)
        Me.LugaresAlmacenBindingNavigator.MoveFirstItem = Nothing
        Me.LugaresAlmacenBindingNavigator.MoveLastItem = Nothing
        Me.LugaresAlmacenBindingNavigator.MoveNextItem = Nothing
        Me.LugaresAlmacenBindingNavigator.MovePreviousItem = Nothing
        Me.LugaresAlmacenBindingNavigator.Name = "LugaresAlmacenBindingNavigator"
        Me.LugaresAlmacenBindingNavigator.PositionItem = Nothing
        Me.LugaresAlmacenBindingNavigator.Size = New System.Drawing.Size(319, 25)
        Me.LugaresAlmacenBindingNavigator.TabIndex = 0
        Me.LugaresAlmacenBindingNavigator.Text = "BindingNavigator1"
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
        'LugaresAlmacenBindingNavigatorSaveItem
        '
        Me.LugaresAlmacenBindingNavigatorSaveItem.Image = CType(resources.GetObject("LugaresAlmacenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LugaresAlmacenBindingNavigatorSaveItem.Name = "LugaresAlmacenBindingNavigatorSaveItem"
        Me.LugaresAlmacenBindingNavigatorSaveItem.Size = New System.Drawing.Size(101, 22)
        Me.LugaresAlmacenBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'LugaresAlmacenGridControl
        '
        Me.LugaresAlmacenGridControl.DataSource = Me.LugaresAlmacenBindingSource
        Me.LugaresAlmacenGridControl.Location = New System.Drawing.Point(56, 184)
        Me.LugaresAlmacenGridControl.MainView = Me.GridView1
        Me.LugaresAlmacenGridControl.Name = "LugaresAlmacenGridControl"
        Me.LugaresAlmacenGridControl.Size = New System.Drawing.Size(405, 272)
        Me.LugaresAlmacenGridControl.TabIndex = 1
        Me.LugaresAlmacenGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colLugarPosicion, Me.colDescripcion})
        Me.GridView1.GridControl = Me.LugaresAlmacenGridControl
        Me.GridView1.Name = "GridView1"
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 63
        '
        'colLugarPosicion
        '
        Me.colLugarPosicion.FieldName = "LugarPosicion"
        Me.colLugarPosicion.Name = "colLugarPosicion"
        Me.colLugarPosicion.Visible = True
        Me.colLugarPosicion.VisibleIndex = 1
        Me.colLugarPosicion.Width = 162
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 2
        Me.colDescripcion.Width = 162
        '
        'IdTextEdit
        '
        Me.IdTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LugaresAlmacenBindingSource, "Id", True))
        Me.IdTextEdit.Location = New System.Drawing.Point(146, 66)
        Me.IdTextEdit.Name = "IdTextEdit"
        Me.IdTextEdit.Properties.ReadOnly = True
        Me.IdTextEdit.Size = New System.Drawing.Size(64, 20)
        Me.IdTextEdit.TabIndex = 3
        '
        'LugarPosicionTextEdit
        '
        Me.LugarPosicionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LugaresAlmacenBindingSource, "LugarPosicion", True))
        Me.LugarPosicionTextEdit.Enabled = False
        Me.LugarPosicionTextEdit.Location = New System.Drawing.Point(146, 92)
        Me.LugarPosicionTextEdit.Name = "LugarPosicionTextEdit"
        Me.LugarPosicionTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.LugarPosicionTextEdit.TabIndex = 5
        '
        'DescripcionTextEdit
        '
        Me.DescripcionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LugaresAlmacenBindingSource, "Descripcion", True))
        Me.DescripcionTextEdit.Enabled = False
        Me.DescripcionTextEdit.Location = New System.Drawing.Point(146, 118)
        Me.DescripcionTextEdit.Name = "DescripcionTextEdit"
        Me.DescripcionTextEdit.Size = New System.Drawing.Size(314, 20)
        Me.DescripcionTextEdit.TabIndex = 7
        '
        'EstantePosicionProductos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 482)
        Me.Controls.Add(Label1)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextEdit)
        Me.Controls.Add(LugarPosicionLabel)
        Me.Controls.Add(Me.LugarPosicionTextEdit)
        Me.Controls.Add(DescripcionLabel)
        Me.Controls.Add(Me.DescripcionTextEdit)
        Me.Controls.Add(Me.LugaresAlmacenGridControl)
        Me.Controls.Add(Me.LugaresAlmacenBindingNavigator)
        Me.Name = "EstantePosicionProductos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EstantePosicionProductos"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LugaresAlmacenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LugaresAlmacenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LugaresAlmacenBindingNavigator.ResumeLayout(False)
        Me.LugaresAlmacenBindingNavigator.PerformLayout()
        CType(Me.LugaresAlmacenGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LugarPosicionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As RaldeVan.BDDataSet
    Friend WithEvents LugaresAlmacenBindingSource As Windows.Forms.BindingSource
    Friend WithEvents LugaresAlmacenTableAdapter As RaldeVan.BDDataSetTableAdapters.LugaresAlmacenTableAdapter
    Friend WithEvents TableAdapterManager As RaldeVan.BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LugaresAlmacenBindingNavigator As Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As Windows.Forms.ToolStripButton
    Friend WithEvents LugaresAlmacenBindingNavigatorSaveItem As Windows.Forms.ToolStripButton
    Friend WithEvents LugaresAlmacenGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLugarPosicion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IdTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LugarPosicionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescripcionTextEdit As DevExpress.XtraEditors.TextEdit
End Class
