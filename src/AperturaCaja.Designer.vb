<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AperturaCaja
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
        Dim UltimoReciboLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim TotalLabel As System.Windows.Forms.Label
        Dim UltimaCotizaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AperturaCaja))
        Me.ValorApertura = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FechaAperturaCaja = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.DatosEmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatosEmpresaTableAdapter = New RaldeVan.BDDataSetTableAdapters.DatosEmpresaTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.UltimoReciboTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.UltimaCotizaTextEdit = New DevExpress.XtraEditors.TextEdit()
        UltimoReciboLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        TotalLabel = New System.Windows.Forms.Label()
        UltimaCotizaLabel = New System.Windows.Forms.Label()
        CType(Me.ValorApertura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaAperturaCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatosEmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltimoReciboTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltimaCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltimoReciboLabel
        '
        UltimoReciboLabel.AutoSize = True
        UltimoReciboLabel.Location = New System.Drawing.Point(208, 96)
        UltimoReciboLabel.Name = "UltimoReciboLabel"
        UltimoReciboLabel.Size = New System.Drawing.Size(43, 13)
        UltimoReciboLabel.TabIndex = 6
        UltimoReciboLabel.Text = "Recibo:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(155, 51)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(91, 13)
        Label3.TabIndex = 34
        Label3.Text = "Tipo Transaccion:"
        '
        'TotalLabel
        '
        TotalLabel.AutoSize = True
        TotalLabel.Location = New System.Drawing.Point(263, 199)
        TotalLabel.Name = "TotalLabel"
        TotalLabel.Size = New System.Drawing.Size(121, 13)
        TotalLabel.TabIndex = 35
        TotalLabel.Text = "Valor de Salida en Caja:"
        '
        'UltimaCotizaLabel
        '
        UltimaCotizaLabel.AutoSize = True
        UltimaCotizaLabel.Location = New System.Drawing.Point(175, 74)
        UltimaCotizaLabel.Name = "UltimaCotizaLabel"
        UltimaCotizaLabel.Size = New System.Drawing.Size(76, 13)
        UltimaCotizaLabel.TabIndex = 46
        UltimaCotizaLabel.Text = "Comprobante:"
        '
        'ValorApertura
        '
        Me.ValorApertura.EditValue = "0"
        Me.ValorApertura.Location = New System.Drawing.Point(204, 160)
        Me.ValorApertura.Name = "ValorApertura"
        Me.ValorApertura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorApertura.Properties.Appearance.Options.UseFont = True
        Me.ValorApertura.Properties.Mask.EditMask = "n"
        Me.ValorApertura.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ValorApertura.Size = New System.Drawing.Size(237, 36)
        Me.ValorApertura.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(214, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "EFECTIVO EN CAJA"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(204, 267)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(237, 56)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "ACEPTAR"
        '
        'FechaAperturaCaja
        '
        Me.FechaAperturaCaja.Location = New System.Drawing.Point(500, 381)
        Me.FechaAperturaCaja.Name = "FechaAperturaCaja"
        Me.FechaAperturaCaja.Properties.ReadOnly = True
        Me.FechaAperturaCaja.Size = New System.Drawing.Size(100, 20)
        Me.FechaAperturaCaja.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(454, 384)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Fecha:"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DatosEmpresaBindingSource
        '
        Me.DatosEmpresaBindingSource.DataMember = "DatosEmpresa"
        Me.DatosEmpresaBindingSource.DataSource = Me.BDDataSet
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
        'UltimoReciboTextEdit
        '
        Me.UltimoReciboTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "UltimoRecibo", True))
        Me.UltimoReciboTextEdit.Location = New System.Drawing.Point(254, 93)
        Me.UltimoReciboTextEdit.Name = "UltimoReciboTextEdit"
        Me.UltimoReciboTextEdit.Properties.ReadOnly = True
        Me.UltimoReciboTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.UltimoReciboTextEdit.TabIndex = 7
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "Entrada Efectivo"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(254, 48)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Entrada Efectivo", "Apertura de Caja", "Compras", "Cierre de Caja", "Adelanto Empleado", "Pago Servicios", "Otros"})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(171, 20)
        Me.ComboBoxEdit1.TabIndex = 33
        '
        'UltimaCotizaTextEdit
        '
        Me.UltimaCotizaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "UltimaCotiza", True))
        Me.UltimaCotizaTextEdit.Location = New System.Drawing.Point(254, 71)
        Me.UltimaCotizaTextEdit.Name = "UltimaCotizaTextEdit"
        Me.UltimaCotizaTextEdit.Properties.ReadOnly = True
        Me.UltimaCotizaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.UltimaCotizaTextEdit.TabIndex = 47
        '
        'AperturaCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 421)
        Me.Controls.Add(UltimaCotizaLabel)
        Me.Controls.Add(Me.UltimaCotizaTextEdit)
        Me.Controls.Add(TotalLabel)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(UltimoReciboLabel)
        Me.Controls.Add(Me.UltimoReciboTextEdit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FechaAperturaCaja)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ValorApertura)
        Me.Name = "AperturaCaja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apertura Caja"
        CType(Me.ValorApertura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaAperturaCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatosEmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltimoReciboTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltimaCotizaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ValorApertura As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FechaAperturaCaja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents BDDataSet As BDDataSet
    Friend WithEvents DatosEmpresaBindingSource As BindingSource
    Friend WithEvents DatosEmpresaTableAdapter As BDDataSetTableAdapters.DatosEmpresaTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UltimoReciboTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents UltimaCotizaTextEdit As DevExpress.XtraEditors.TextEdit
End Class
