<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PagoMultipleCredito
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
        Dim ClienteLabel As System.Windows.Forms.Label
        Dim TipoPagoLabel As System.Windows.Forms.Label
        Dim FechaPagoLabel As System.Windows.Forms.Label
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.CreditosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CreditosTableAdapter = New RaldeVan.BDDataSetTableAdapters.CreditosTableAdapter()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientesTableAdapter = New RaldeVan.BDDataSetTableAdapters.ClientesTableAdapter()
        Me.FormasPagoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoTableAdapter = New RaldeVan.BDDataSetTableAdapters.FormasPagoTableAdapter()
        Me.DatosEmpresaTableAdapter = New RaldeVan.BDDataSetTableAdapters.DatosEmpresaTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.ClienteCredito = New System.Windows.Forms.ComboBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCredito = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDeuda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TipoPagoCredito = New System.Windows.Forms.ComboBox()
        Me.FechaPago = New System.Windows.Forms.DateTimePicker()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        ClienteLabel = New System.Windows.Forms.Label()
        TipoPagoLabel = New System.Windows.Forms.Label()
        FechaPagoLabel = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CreditosBindingSource
        '
        Me.CreditosBindingSource.DataMember = "Creditos"
        Me.CreditosBindingSource.DataSource = Me.BDDataSet
        Me.CreditosBindingSource.Filter = "Estado = 'Pendiente'"
        '
        'CreditosTableAdapter
        '
        Me.CreditosTableAdapter.ClearBeforeFill = True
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
        'FormasPagoBindingSource
        '
        Me.FormasPagoBindingSource.DataMember = "FormasPago"
        Me.FormasPagoBindingSource.DataSource = Me.BDDataSet
        Me.FormasPagoBindingSource.Filter = "DeCredito IS NULL OR DeCredito = False"
        '
        'FormasPagoTableAdapter
        '
        Me.FormasPagoTableAdapter.ClearBeforeFill = True
        '
        'DatosEmpresaTableAdapter
        '
        Me.DatosEmpresaTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CreditosTableAdapter = Me.CreditosTableAdapter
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
        'ClienteLabel
        '
        ClienteLabel.AutoSize = True
        ClienteLabel.Location = New System.Drawing.Point(12, 18)
        ClienteLabel.Name = "ClienteLabel"
        ClienteLabel.Size = New System.Drawing.Size(52, 13)
        ClienteLabel.TabIndex = 0
        ClienteLabel.Text = "Cliente:"
        '
        'ClienteCredito
        '
        Me.ClienteCredito.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ClienteCredito.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClienteCredito.DataSource = Me.ClientesBindingSource
        Me.ClienteCredito.DisplayMember = "Nombre"
        Me.ClienteCredito.FormattingEnabled = True
        Me.ClienteCredito.Location = New System.Drawing.Point(70, 15)
        Me.ClienteCredito.Name = "ClienteCredito"
        Me.ClienteCredito.Size = New System.Drawing.Size(300, 21)
        Me.ClienteCredito.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(380, 13)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(160, 24)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "CREDITOS PENDIENTES"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CreditosBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(12, 48)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(700, 300)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSeleccionado, Me.colNumero, Me.colFechaCredito, Me.colDescripcion, Me.colTotalDeuda, Me.colEstado})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colSeleccionado
        '
        Me.colSeleccionado.FieldName = "Seleccionado"
        Me.colSeleccionado.Name = "colSeleccionado"
        Me.colSeleccionado.Visible = True
        Me.colSeleccionado.VisibleIndex = 0
        Me.colSeleccionado.Width = 80
        '
        'colNumero
        '
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Name = "colNumero"
        Me.colNumero.OptionsColumn.ReadOnly = True
        Me.colNumero.Visible = True
        Me.colNumero.VisibleIndex = 1
        Me.colNumero.Width = 90
        '
        'colFechaCredito
        '
        Me.colFechaCredito.FieldName = "FechaCredito"
        Me.colFechaCredito.Name = "colFechaCredito"
        Me.colFechaCredito.OptionsColumn.ReadOnly = True
        Me.colFechaCredito.Visible = True
        Me.colFechaCredito.VisibleIndex = 2
        Me.colFechaCredito.Width = 90
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.ReadOnly = True
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 3
        Me.colDescripcion.Width = 250
        '
        'colTotalDeuda
        '
        Me.colTotalDeuda.FieldName = "TotalDeuda"
        Me.colTotalDeuda.Name = "colTotalDeuda"
        Me.colTotalDeuda.OptionsColumn.ReadOnly = True
        Me.colTotalDeuda.Visible = True
        Me.colTotalDeuda.VisibleIndex = 4
        Me.colTotalDeuda.Width = 90
        '
        'colEstado
        '
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.OptionsColumn.ReadOnly = True
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 5
        Me.colEstado.Width = 80
        '
        'TipoPagoLabel
        '
        TipoPagoLabel.AutoSize = True
        TipoPagoLabel.Location = New System.Drawing.Point(12, 365)
        TipoPagoLabel.Name = "TipoPagoLabel"
        TipoPagoLabel.Size = New System.Drawing.Size(75, 13)
        TipoPagoLabel.TabIndex = 4
        TipoPagoLabel.Text = "Tipo de Pago:"
        '
        'TipoPagoCredito
        '
        Me.TipoPagoCredito.DataSource = Me.FormasPagoBindingSource
        Me.TipoPagoCredito.DisplayMember = "TipoPago"
        Me.TipoPagoCredito.FormattingEnabled = True
        Me.TipoPagoCredito.Location = New System.Drawing.Point(93, 362)
        Me.TipoPagoCredito.Name = "TipoPagoCredito"
        Me.TipoPagoCredito.Size = New System.Drawing.Size(160, 21)
        Me.TipoPagoCredito.TabIndex = 5
        '
        'FechaPagoLabel
        '
        FechaPagoLabel.AutoSize = True
        FechaPagoLabel.Location = New System.Drawing.Point(270, 365)
        FechaPagoLabel.Name = "FechaPagoLabel"
        FechaPagoLabel.Size = New System.Drawing.Size(83, 13)
        FechaPagoLabel.TabIndex = 6
        FechaPagoLabel.Text = "Fecha de Pago:"
        '
        'FechaPago
        '
        Me.FechaPago.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaPago.Location = New System.Drawing.Point(359, 362)
        Me.FechaPago.Name = "FechaPago"
        Me.FechaPago.Size = New System.Drawing.Size(110, 20)
        Me.FechaPago.TabIndex = 7
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(492, 355)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(220, 36)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "PAGAR SELECCIONADOS"
        '
        'PagoMultipleCredito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 403)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.FechaPago)
        Me.Controls.Add(FechaPagoLabel)
        Me.Controls.Add(Me.TipoPagoCredito)
        Me.Controls.Add(TipoPagoLabel)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.ClienteCredito)
        Me.Controls.Add(ClienteLabel)
        Me.Name = "PagoMultipleCredito"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pago Multiple de Creditos"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As BDDataSet
    Friend WithEvents CreditosBindingSource As BindingSource
    Friend WithEvents CreditosTableAdapter As BDDataSetTableAdapters.CreditosTableAdapter
    Friend WithEvents ClientesBindingSource As BindingSource
    Friend WithEvents ClientesTableAdapter As BDDataSetTableAdapters.ClientesTableAdapter
    Friend WithEvents FormasPagoBindingSource As BindingSource
    Friend WithEvents FormasPagoTableAdapter As BDDataSetTableAdapters.FormasPagoTableAdapter
    Friend WithEvents DatosEmpresaTableAdapter As BDDataSetTableAdapters.DatosEmpresaTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClienteCredito As ComboBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSeleccionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCredito As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalDeuda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TipoPagoCredito As ComboBox
    Friend WithEvents FechaPago As DateTimePicker
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
