<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ImpuestosUsados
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
        Dim Label1 As System.Windows.Forms.Label
        Dim ValorImpuestoLabel As System.Windows.Forms.Label
        Dim DescripcionLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImpuestosUsados))
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.ImpuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImpuestosTableAdapter = New RaldeVan.BDDataSetTableAdapters.ImpuestosTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.ImpuestosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ImpuestosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ImpuestosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IdTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ValorImpuestoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescripcionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Label1 = New System.Windows.Forms.Label()
        ValorImpuestoLabel = New System.Windows.Forms.Label()
        DescripcionLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpuestosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpuestosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpuestosBindingNavigator.SuspendLayout()
        CType(Me.ImpuestosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValorImpuestoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(46, 84)
        Label1.Name = "IdLabel"
        Label1.Size = New System.Drawing.Size(19, 13)
        Label1.TabIndex = 2
        Label1.Text = "Id:"
        '
        'ValorImpuestoLabel
        '
        ValorImpuestoLabel.AutoSize = True
        ValorImpuestoLabel.Location = New System.Drawing.Point(46, 110)
        ValorImpuestoLabel.Name = "ValorImpuestoLabel"
        ValorImpuestoLabel.Size = New System.Drawing.Size(80, 13)
        ValorImpuestoLabel.TabIndex = 4
        ValorImpuestoLabel.Text = "Valor Impuesto:"
        '
        'DescripcionLabel
        '
        DescripcionLabel.AutoSize = True
        DescripcionLabel.Location = New System.Drawing.Point(46, 136)
        DescripcionLabel.Name = "DescripcionLabel"
        DescripcionLabel.Size = New System.Drawing.Size(66, 13)
        DescripcionLabel.TabIndex = 6
        DescripcionLabel.Text = "Descripcion:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(39, 42)
        Label2.Name = "Label1"
        Label2.Size = New System.Drawing.Size(363, 24)
        Label2.TabIndex = 8
        Label2.Text = "Lista de Impuesto Usados en  Sistema"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImpuestosBindingSource
        '
        Me.ImpuestosBindingSource.DataMember = "Impuestos"
        Me.ImpuestosBindingSource.DataSource = Me.BDDataSet
        '
        'ImpuestosTableAdapter
        '
        Me.ImpuestosTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ImpuestosTableAdapter = Me.ImpuestosTableAdapter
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
        'ImpuestosBindingNavigator
        '
        Me.ImpuestosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ImpuestosBindingNavigator.BindingSource = Me.ImpuestosBindingSource
        Me.ImpuestosBindingNavigator.CountItem = Nothing
        Me.ImpuestosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ImpuestosBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ImpuestosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ImpuestosBindingNavigatorSaveItem})
        Me.ImpuestosBindingNavigator.Location = New System.Drawing.Point(43, 175)
        Me.ImpuestosBindingNavigator.MoveFirstItem = Nothing
        Me.ImpuestosBindingNavigator.MoveLastItem = Nothing
        Me.ImpuestosBindingNavigator.MoveNextItem = Nothing
        Me.ImpuestosBindingNavigator.MovePreviousItem = Nothing
        Me.ImpuestosBindingNavigator.Name = "ImpuestosBindingNavigator"
        Me.ImpuestosBindingNavigator.PositionItem = Nothing
        Me.ImpuestosBindingNavigator.Size = New System.Drawing.Size(319, 25)
        Me.ImpuestosBindingNavigator.TabIndex = 0
        Me.ImpuestosBindingNavigator.Text = "BindingNavigator1"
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
        'ImpuestosBindingNavigatorSaveItem
        '
        Me.ImpuestosBindingNavigatorSaveItem.Image = CType(resources.GetObject("ImpuestosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ImpuestosBindingNavigatorSaveItem.Name = "ImpuestosBindingNavigatorSaveItem"
        Me.ImpuestosBindingNavigatorSaveItem.Size = New System.Drawing.Size(101, 22)
        Me.ImpuestosBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'ImpuestosGridControl
        '
        Me.ImpuestosGridControl.DataSource = Me.ImpuestosBindingSource
        Me.ImpuestosGridControl.Location = New System.Drawing.Point(43, 216)
        Me.ImpuestosGridControl.MainView = Me.GridView1
        Me.ImpuestosGridControl.Name = "ImpuestosGridControl"
        Me.ImpuestosGridControl.Size = New System.Drawing.Size(566, 220)
        Me.ImpuestosGridControl.TabIndex = 1
        Me.ImpuestosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colValorImpuesto, Me.colDescripcion})
        Me.GridView1.GridControl = Me.ImpuestosGridControl
        Me.GridView1.Name = "GridView1"
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colValorImpuesto
        '
        Me.colValorImpuesto.FieldName = "ValorImpuesto"
        Me.colValorImpuesto.Name = "colValorImpuesto"
        Me.colValorImpuesto.Visible = True
        Me.colValorImpuesto.VisibleIndex = 0
        Me.colValorImpuesto.Width = 100
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 448
        '
        'IdTextEdit
        '
        Me.IdTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ImpuestosBindingSource, "Id", True))
        Me.IdTextEdit.Location = New System.Drawing.Point(132, 81)
        Me.IdTextEdit.Name = "IdTextEdit"
        Me.IdTextEdit.Properties.ReadOnly = True
        Me.IdTextEdit.Size = New System.Drawing.Size(60, 20)
        Me.IdTextEdit.TabIndex = 3
        '
        'ValorImpuestoTextEdit
        '
        Me.ValorImpuestoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ImpuestosBindingSource, "ValorImpuesto", True))
        Me.ValorImpuestoTextEdit.Enabled = False
        Me.ValorImpuestoTextEdit.Location = New System.Drawing.Point(132, 107)
        Me.ValorImpuestoTextEdit.Name = "ValorImpuestoTextEdit"
        Me.ValorImpuestoTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.ValorImpuestoTextEdit.TabIndex = 5
        '
        'DescripcionTextEdit
        '
        Me.DescripcionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ImpuestosBindingSource, "Descripcion", True))
        Me.DescripcionTextEdit.Enabled = False
        Me.DescripcionTextEdit.Location = New System.Drawing.Point(132, 133)
        Me.DescripcionTextEdit.Name = "DescripcionTextEdit"
        Me.DescripcionTextEdit.Size = New System.Drawing.Size(421, 20)
        Me.DescripcionTextEdit.TabIndex = 7
        '
        'ImpuestosUsados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 445)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.IdTextEdit)
        Me.Controls.Add(ValorImpuestoLabel)
        Me.Controls.Add(Me.ValorImpuestoTextEdit)
        Me.Controls.Add(DescripcionLabel)
        Me.Controls.Add(Me.DescripcionTextEdit)
        Me.Controls.Add(Me.ImpuestosGridControl)
        Me.Controls.Add(Me.ImpuestosBindingNavigator)
        Me.Name = "ImpuestosUsados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ImpuestosUsados"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpuestosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpuestosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpuestosBindingNavigator.ResumeLayout(False)
        Me.ImpuestosBindingNavigator.PerformLayout()
        CType(Me.ImpuestosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValorImpuestoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As RaldeVan.BDDataSet
    Friend WithEvents ImpuestosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpuestosTableAdapter As RaldeVan.BDDataSetTableAdapters.ImpuestosTableAdapter
    Friend WithEvents TableAdapterManager As RaldeVan.BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ImpuestosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImpuestosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImpuestosGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IdTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ValorImpuestoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescripcionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValorImpuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
End Class
