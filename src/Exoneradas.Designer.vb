<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Exoneradas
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
        Dim NOCExonLabel As System.Windows.Forms.Label
        Dim ConstRegExonLabel As System.Windows.Forms.Label
        Dim RegistroSAGLabel As System.Windows.Forms.Label
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.CotizacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CotizacionTableAdapter = New RaldeVan.BDDataSetTableAdapters.CotizacionTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.NOCExonTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ConstRegExonTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RegistroSAGTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        NOCExonLabel = New System.Windows.Forms.Label()
        ConstRegExonLabel = New System.Windows.Forms.Label()
        RegistroSAGLabel = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOCExonTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConstRegExonTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistroSAGTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NOCExonLabel
        '
        NOCExonLabel.AutoSize = True
        NOCExonLabel.Location = New System.Drawing.Point(93, 78)
        NOCExonLabel.Name = "NOCExonLabel"
        NOCExonLabel.Size = New System.Drawing.Size(57, 13)
        NOCExonLabel.TabIndex = 1
        NOCExonLabel.Text = "NOCExon:"
        '
        'ConstRegExonLabel
        '
        ConstRegExonLabel.AutoSize = True
        ConstRegExonLabel.Location = New System.Drawing.Point(62, 104)
        ConstRegExonLabel.Name = "ConstRegExonLabel"
        ConstRegExonLabel.Size = New System.Drawing.Size(88, 13)
        ConstRegExonLabel.TabIndex = 2
        ConstRegExonLabel.Text = "Const Reg Exon:"
        '
        'RegistroSAGLabel
        '
        RegistroSAGLabel.AutoSize = True
        RegistroSAGLabel.Location = New System.Drawing.Point(76, 130)
        RegistroSAGLabel.Name = "RegistroSAGLabel"
        RegistroSAGLabel.Size = New System.Drawing.Size(74, 13)
        RegistroSAGLabel.TabIndex = 4
        RegistroSAGLabel.Text = "Registro SAG:"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CotizacionBindingSource
        '
        Me.CotizacionBindingSource.DataMember = "Cotizacion"
        Me.CotizacionBindingSource.DataSource = Me.BDDataSet
        '
        'CotizacionTableAdapter
        '
        Me.CotizacionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.CotizacionTableAdapter = Me.CotizacionTableAdapter
        Me.TableAdapterManager.CreditosTableAdapter = Nothing
        Me.TableAdapterManager.DatosEmpresaTableAdapter = Nothing
        Me.TableAdapterManager.DatosFacturasTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresTableAdapter = Nothing
        Me.TableAdapterManager.RecibosFacturasCotizasTableAdapter = Nothing
        Me.TableAdapterManager.RecibosTableAdapter = Nothing
        Me.TableAdapterManager.SalidasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsuariosTableAdapter = Nothing
        '
        'NOCExonTextEdit
        '
        Me.NOCExonTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "NOCExon", True))
        Me.NOCExonTextEdit.Location = New System.Drawing.Point(156, 75)
        Me.NOCExonTextEdit.Name = "NOCExonTextEdit"
        Me.NOCExonTextEdit.Size = New System.Drawing.Size(300, 20)
        Me.NOCExonTextEdit.TabIndex = 2
        '
        'ConstRegExonTextEdit
        '
        Me.ConstRegExonTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "ConstRegExon", True))
        Me.ConstRegExonTextEdit.Location = New System.Drawing.Point(156, 101)
        Me.ConstRegExonTextEdit.Name = "ConstRegExonTextEdit"
        Me.ConstRegExonTextEdit.Size = New System.Drawing.Size(300, 20)
        Me.ConstRegExonTextEdit.TabIndex = 3
        '
        'RegistroSAGTextEdit
        '
        Me.RegistroSAGTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "RegistroSAG", True))
        Me.RegistroSAGTextEdit.Location = New System.Drawing.Point(156, 127)
        Me.RegistroSAGTextEdit.Name = "RegistroSAGTextEdit"
        Me.RegistroSAGTextEdit.Size = New System.Drawing.Size(300, 20)
        Me.RegistroSAGTextEdit.TabIndex = 5
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(111, 175)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(345, 45)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "GUARDAR DATOS EXENTA"
        '
        'Exoneradas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 314)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(RegistroSAGLabel)
        Me.Controls.Add(Me.RegistroSAGTextEdit)
        Me.Controls.Add(ConstRegExonLabel)
        Me.Controls.Add(Me.ConstRegExonTextEdit)
        Me.Controls.Add(NOCExonLabel)
        Me.Controls.Add(Me.NOCExonTextEdit)
        Me.Name = "Exoneradas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exoneradas"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOCExonTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConstRegExonTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistroSAGTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As RaldeVan.BDDataSet
    Friend WithEvents CotizacionBindingSource As BindingSource
    Friend WithEvents CotizacionTableAdapter As RaldeVan.BDDataSetTableAdapters.CotizacionTableAdapter
    Friend WithEvents TableAdapterManager As RaldeVan.BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NOCExonTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ConstRegExonTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RegistroSAGTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
