<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CierreCaja
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim TotalLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim UltimoReciboLabel As System.Windows.Forms.Label
        Dim UltimaCotizaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CierreCaja))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FechaCierre = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ValorCierre = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.UltimoReciboTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DatosEmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.DatosEmpresaTableAdapter = New RaldeVan.BDDataSetTableAdapters.DatosEmpresaTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.UltimaCotizaTextEdit = New DevExpress.XtraEditors.TextEdit()
        TotalLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        UltimoReciboLabel = New System.Windows.Forms.Label()
        UltimaCotizaLabel = New System.Windows.Forms.Label()
        CType(Me.FechaCierre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValorCierre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltimoReciboTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatosEmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltimaCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalLabel
        '
        TotalLabel.AutoSize = True
        TotalLabel.Location = New System.Drawing.Point(253, 145)
        TotalLabel.Name = "TotalLabel"
        TotalLabel.Size = New System.Drawing.Size(121, 13)
        TotalLabel.TabIndex = 42
        TotalLabel.Text = "Valor de Salida en Caja:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(166, 193)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(91, 13)
        Label3.TabIndex = 41
        Label3.Text = "Tipo Transaccion:"
        '
        'UltimoReciboLabel
        '
        UltimoReciboLabel.AutoSize = True
        UltimoReciboLabel.Location = New System.Drawing.Point(185, 240)
        UltimoReciboLabel.Name = "UltimoReciboLabel"
        UltimoReciboLabel.Size = New System.Drawing.Size(75, 13)
        UltimoReciboLabel.TabIndex = 38
        UltimoReciboLabel.Text = "Ultimo Recibo:"
        '
        'UltimaCotizaLabel
        '
        UltimaCotizaLabel.AutoSize = True
        UltimaCotizaLabel.Location = New System.Drawing.Point(186, 216)
        UltimaCotizaLabel.Name = "UltimaCotizaLabel"
        UltimaCotizaLabel.Size = New System.Drawing.Size(73, 13)
        UltimaCotizaLabel.TabIndex = 46
        UltimaCotizaLabel.Text = "Ultima Cotiza:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(450, 405)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Fecha:"
        '
        'FechaCierre
        '
        Me.FechaCierre.Location = New System.Drawing.Point(496, 402)
        Me.FechaCierre.Name = "FechaCierre"
        Me.FechaCierre.Properties.ReadOnly = True
        Me.FechaCierre.Size = New System.Drawing.Size(100, 20)
        Me.FechaCierre.TabIndex = 8
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(197, 287)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(237, 56)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "ACEPTAR"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(141, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "EFECTIVO RETIRADO DE CAJA"
        '
        'ValorCierre
        '
        Me.ValorCierre.EditValue = "0"
        Me.ValorCierre.Location = New System.Drawing.Point(194, 107)
        Me.ValorCierre.Name = "ValorCierre"
        Me.ValorCierre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorCierre.Properties.Appearance.Options.UseFont = True
        Me.ValorCierre.Properties.Mask.EditMask = "n"
        Me.ValorCierre.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ValorCierre.Size = New System.Drawing.Size(237, 36)
        Me.ValorCierre.TabIndex = 5
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(265, 190)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Compras", "Cierre de Caja", "Adelanto Empleado", "Pago Servicios", "Otros"})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(171, 20)
        Me.ComboBoxEdit1.TabIndex = 40
        '
        'UltimoReciboTextEdit
        '
        Me.UltimoReciboTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "UltimoRecibo", True))
        Me.UltimoReciboTextEdit.Location = New System.Drawing.Point(266, 237)
        Me.UltimoReciboTextEdit.Name = "UltimoReciboTextEdit"
        Me.UltimoReciboTextEdit.Properties.ReadOnly = True
        Me.UltimoReciboTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.UltimoReciboTextEdit.TabIndex = 39
        '
        'DatosEmpresaBindingSource
        '
        Me.DatosEmpresaBindingSource.DataMember = "DatosEmpresa"
        Me.DatosEmpresaBindingSource.DataSource = Me.BDDataSet
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.CreditosTableAdapter = Nothing
        Me.TableAdapterManager.DatosEmpresaTableAdapter = Me.DatosEmpresaTableAdapter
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
        'UltimaCotizaTextEdit
        '
        Me.UltimaCotizaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "UltimaCotiza", True))
        Me.UltimaCotizaTextEdit.Location = New System.Drawing.Point(265, 213)
        Me.UltimaCotizaTextEdit.Name = "UltimaCotizaTextEdit"
        Me.UltimaCotizaTextEdit.Properties.ReadOnly = True
        Me.UltimaCotizaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.UltimaCotizaTextEdit.TabIndex = 47
        '
        'CierreCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 439)
        Me.Controls.Add(UltimaCotizaLabel)
        Me.Controls.Add(Me.UltimaCotizaTextEdit)
        Me.Controls.Add(TotalLabel)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(UltimoReciboLabel)
        Me.Controls.Add(Me.UltimoReciboTextEdit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FechaCierre)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ValorCierre)
        Me.Name = "CierreCaja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cierre Caja"
        CType(Me.FechaCierre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValorCierre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltimoReciboTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatosEmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltimaCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FechaCierre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ValorCierre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents UltimoReciboTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BDDataSet As RaldeVan.BDDataSet
    Friend WithEvents DatosEmpresaBindingSource As BindingSource
    Friend WithEvents DatosEmpresaTableAdapter As RaldeVan.BDDataSetTableAdapters.DatosEmpresaTableAdapter
    Friend WithEvents TableAdapterManager As RaldeVan.BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UltimaCotizaTextEdit As DevExpress.XtraEditors.TextEdit
End Class
