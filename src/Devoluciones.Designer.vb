<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Devoluciones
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
        Dim ClienteLabel As System.Windows.Forms.Label
        Dim TotalCotizaLabel As System.Windows.Forms.Label
        Dim NCotizaLabel As System.Windows.Forms.Label
        Dim TipodePagoLabel As System.Windows.Forms.Label
        Dim FechaLabel As System.Windows.Forms.Label
        Dim ResponsableLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Devoluciones))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DescripcionGastos = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FechaGasto = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ValorGastos = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NRecibo = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CotizacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.TotalCotizaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NCotizaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TipodePagoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CotizacionTableAdapter = New RaldeVan.BDDataSetTableAdapters.CotizacionTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.ResponsableTextEdit = New DevExpress.XtraEditors.TextEdit()
        ClienteLabel = New System.Windows.Forms.Label()
        TotalCotizaLabel = New System.Windows.Forms.Label()
        NCotizaLabel = New System.Windows.Forms.Label()
        TipodePagoLabel = New System.Windows.Forms.Label()
        FechaLabel = New System.Windows.Forms.Label()
        ResponsableLabel = New System.Windows.Forms.Label()
        CType(Me.FechaGasto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValorGastos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NRecibo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClienteTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoClienteTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipodePagoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResponsableTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClienteLabel
        '
        ClienteLabel.AutoSize = True
        ClienteLabel.Location = New System.Drawing.Point(528, 165)
        ClienteLabel.Name = "ClienteLabel"
        ClienteLabel.Size = New System.Drawing.Size(42, 13)
        ClienteLabel.TabIndex = 29
        ClienteLabel.Text = "Cliente:"
        '
        'TotalCotizaLabel
        '
        TotalCotizaLabel.AutoSize = True
        TotalCotizaLabel.Location = New System.Drawing.Point(342, 167)
        TotalCotizaLabel.Name = "TotalCotizaLabel"
        TotalCotizaLabel.Size = New System.Drawing.Size(34, 13)
        TotalCotizaLabel.TabIndex = 30
        TotalCotizaLabel.Text = "Total:"
        '
        'NCotizaLabel
        '
        NCotizaLabel.AutoSize = True
        NCotizaLabel.Location = New System.Drawing.Point(677, 166)
        NCotizaLabel.Name = "NCotizaLabel"
        NCotizaLabel.Size = New System.Drawing.Size(47, 13)
        NCotizaLabel.TabIndex = 31
        NCotizaLabel.Text = "NCotiza:"
        '
        'TipodePagoLabel
        '
        TipodePagoLabel.AutoSize = True
        TipodePagoLabel.Location = New System.Drawing.Point(499, 111)
        TipodePagoLabel.Name = "TipodePagoLabel"
        TipodePagoLabel.Size = New System.Drawing.Size(71, 13)
        TipodePagoLabel.TabIndex = 33
        TipodePagoLabel.Text = "Tipode Pago:"
        '
        'FechaLabel
        '
        FechaLabel.AutoSize = True
        FechaLabel.Location = New System.Drawing.Point(597, 85)
        FechaLabel.Name = "FechaLabel"
        FechaLabel.Size = New System.Drawing.Size(40, 13)
        FechaLabel.TabIndex = 34
        FechaLabel.Text = "Fecha:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(64, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Descripcion/Motivo:"
        '
        'DescripcionGastos
        '
        Me.DescripcionGastos.Enabled = False
        Me.DescripcionGastos.Location = New System.Drawing.Point(169, 184)
        Me.DescripcionGastos.Multiline = True
        Me.DescripcionGastos.Name = "DescripcionGastos"
        Me.DescripcionGastos.Size = New System.Drawing.Size(572, 104)
        Me.DescripcionGastos.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(703, 426)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Fecha:"
        '
        'FechaGasto
        '
        Me.FechaGasto.Location = New System.Drawing.Point(749, 423)
        Me.FechaGasto.Name = "FechaGasto"
        Me.FechaGasto.Properties.ReadOnly = True
        Me.FechaGasto.Size = New System.Drawing.Size(100, 20)
        Me.FechaGasto.TabIndex = 20
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(285, 351)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(313, 56)
        Me.SimpleButton1.TabIndex = 19
        Me.SimpleButton1.Text = "HACER DEVOLUCION"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(205, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(466, 25)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "DEVOLUCIONES DE PRODUCTOS EFECTIVO"
        '
        'ValorGastos
        '
        Me.ValorGastos.EditValue = "0"
        Me.ValorGastos.Enabled = False
        Me.ValorGastos.Location = New System.Drawing.Point(169, 142)
        Me.ValorGastos.Name = "ValorGastos"
        Me.ValorGastos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorGastos.Properties.Appearance.Options.UseFont = True
        Me.ValorGastos.Properties.Mask.EditMask = "n"
        Me.ValorGastos.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ValorGastos.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.ValorGastos.Properties.MaskSettings.Set("mask", "n")
        Me.ValorGastos.Size = New System.Drawing.Size(134, 36)
        Me.ValorGastos.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(84, 321)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(700, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Recuerda Sumar los productos devueltos al inventario y detallarlos en la descripc" &
    "ion de Devolucion"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(129, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Valor:"
        '
        'NRecibo
        '
        Me.NRecibo.Location = New System.Drawing.Point(169, 97)
        Me.NRecibo.Name = "NRecibo"
        Me.NRecibo.Size = New System.Drawing.Size(100, 20)
        Me.NRecibo.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(49, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Segun Numero Recibo:"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(275, 86)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(131, 42)
        Me.SimpleButton2.TabIndex = 29
        Me.SimpleButton2.Text = "Comprobar"
        '
        'ClienteTextEdit
        '
        Me.ClienteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "Cliente", True))
        Me.ClienteTextEdit.Location = New System.Drawing.Point(415, 143)
        Me.ClienteTextEdit.Name = "ClienteTextEdit"
        Me.ClienteTextEdit.Properties.ReadOnly = True
        Me.ClienteTextEdit.Size = New System.Drawing.Size(138, 20)
        Me.ClienteTextEdit.TabIndex = 30
        '
        'CotizacionBindingSource
        '
        Me.CotizacionBindingSource.DataMember = "Cotizacion"
        Me.CotizacionBindingSource.DataSource = Me.BDDataSet
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TotalCotizaTextEdit
        '
        Me.TotalCotizaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "TotalCotiza", True))
        Me.TotalCotizaTextEdit.Location = New System.Drawing.Point(309, 143)
        Me.TotalCotizaTextEdit.Name = "TotalCotizaTextEdit"
        Me.TotalCotizaTextEdit.Properties.ReadOnly = True
        Me.TotalCotizaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.TotalCotizaTextEdit.TabIndex = 31
        '
        'NCotizaTextEdit
        '
        Me.NCotizaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "NCotiza", True))
        Me.NCotizaTextEdit.Location = New System.Drawing.Point(660, 143)
        Me.NCotizaTextEdit.Name = "NCotizaTextEdit"
        Me.NCotizaTextEdit.Properties.ReadOnly = True
        Me.NCotizaTextEdit.Size = New System.Drawing.Size(81, 20)
        Me.NCotizaTextEdit.TabIndex = 32
        '
        'CodigoClienteTextEdit
        '
        Me.CodigoClienteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "CodigoCliente", True))
        Me.CodigoClienteTextEdit.Location = New System.Drawing.Point(554, 143)
        Me.CodigoClienteTextEdit.Name = "CodigoClienteTextEdit"
        Me.CodigoClienteTextEdit.Properties.ReadOnly = True
        Me.CodigoClienteTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CodigoClienteTextEdit.TabIndex = 33
        '
        'TipodePagoTextEdit
        '
        Me.TipodePagoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CotizacionBindingSource, "TipodePago", True))
        Me.TipodePagoTextEdit.Location = New System.Drawing.Point(576, 108)
        Me.TipodePagoTextEdit.Name = "TipodePagoTextEdit"
        Me.TipodePagoTextEdit.Properties.ReadOnly = True
        Me.TipodePagoTextEdit.Size = New System.Drawing.Size(167, 20)
        Me.TipodePagoTextEdit.TabIndex = 34
        '
        'FechaDateEdit
        '
        Me.FechaDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "Fecha", True))
        Me.FechaDateEdit.EditValue = Nothing
        Me.FechaDateEdit.Location = New System.Drawing.Point(643, 82)
        Me.FechaDateEdit.Name = "FechaDateEdit"
        Me.FechaDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechaDateEdit.Properties.ReadOnly = True
        Me.FechaDateEdit.Size = New System.Drawing.Size(100, 20)
        Me.FechaDateEdit.TabIndex = 35
        '
        'CotizacionTableAdapter
        '
        Me.CotizacionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Nothing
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
        'ResponsableLabel
        '
        ResponsableLabel.AutoSize = True
        ResponsableLabel.Location = New System.Drawing.Point(328, 297)
        ResponsableLabel.Name = "ResponsableLabel"
        ResponsableLabel.Size = New System.Drawing.Size(103, 13)
        ResponsableLabel.TabIndex = 35
        ResponsableLabel.Text = "Responsable Venta:"
        '
        'ResponsableTextEdit
        '
        Me.ResponsableTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "Responsable", True))
        Me.ResponsableTextEdit.Location = New System.Drawing.Point(437, 294)
        Me.ResponsableTextEdit.Name = "ResponsableTextEdit"
        Me.ResponsableTextEdit.Properties.ReadOnly = True
        Me.ResponsableTextEdit.Size = New System.Drawing.Size(304, 20)
        Me.ResponsableTextEdit.TabIndex = 36
        '
        'Devoluciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 463)
        Me.Controls.Add(ResponsableLabel)
        Me.Controls.Add(Me.ResponsableTextEdit)
        Me.Controls.Add(FechaLabel)
        Me.Controls.Add(Me.FechaDateEdit)
        Me.Controls.Add(TipodePagoLabel)
        Me.Controls.Add(Me.TipodePagoTextEdit)
        Me.Controls.Add(Me.CodigoClienteTextEdit)
        Me.Controls.Add(NCotizaLabel)
        Me.Controls.Add(Me.NCotizaTextEdit)
        Me.Controls.Add(Me.TotalCotizaTextEdit)
        Me.Controls.Add(TotalCotizaLabel)
        Me.Controls.Add(ClienteLabel)
        Me.Controls.Add(Me.ClienteTextEdit)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.NRecibo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DescripcionGastos)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FechaGasto)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ValorGastos)
        Me.Name = "Devoluciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deboluciones"
        Me.TopMost = True
        CType(Me.FechaGasto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValorGastos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NRecibo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClienteTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoClienteTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipodePagoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResponsableTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents DescripcionGastos As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents FechaGasto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents ValorGastos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents NRecibo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As Label
    Friend WithEvents BDDataSet As BDDataSet
    Friend WithEvents CotizacionBindingSource As BindingSource
    Friend WithEvents CotizacionTableAdapter As BDDataSetTableAdapters.CotizacionTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TotalCotizaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NCotizaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodigoClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TipodePagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ResponsableTextEdit As DevExpress.XtraEditors.TextEdit
End Class
