<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pagar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pagar))
        Me.GranTotal = New DevExpress.XtraEditors.TextEdit()
        Me.Efectivo = New DevExpress.XtraEditors.TextEdit()
        Me.Cambio = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TerminarVenta = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        CType(Me.GranTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Efectivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GranTotal
        '
        Me.GranTotal.Enabled = False
        Me.GranTotal.Location = New System.Drawing.Point(274, 81)
        Me.GranTotal.Name = "GranTotal"
        Me.GranTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GranTotal.Properties.Appearance.Options.UseFont = True
        Me.GranTotal.Size = New System.Drawing.Size(169, 36)
        Me.GranTotal.TabIndex = 0
        '
        'Efectivo
        '
        Me.Efectivo.Enabled = False
        Me.Efectivo.Location = New System.Drawing.Point(274, 123)
        Me.Efectivo.Name = "Efectivo"
        Me.Efectivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Efectivo.Properties.Appearance.Options.UseFont = True
        Me.Efectivo.Size = New System.Drawing.Size(169, 36)
        Me.Efectivo.TabIndex = 1
        '
        'Cambio
        '
        Me.Cambio.Enabled = False
        Me.Cambio.Location = New System.Drawing.Point(274, 165)
        Me.Cambio.Name = "Cambio"
        Me.Cambio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cambio.Properties.Appearance.Options.UseFont = True
        Me.Cambio.Size = New System.Drawing.Size(169, 36)
        Me.Cambio.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(177, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 29)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "TOTAL"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(134, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 29)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "EFECTIVO"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(61, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 29)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "CAMBIO/SALDO"
        '
        'TerminarVenta
        '
        Me.TerminarVenta.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminarVenta.Appearance.Options.UseFont = True
        Me.TerminarVenta.Enabled = False
        Me.TerminarVenta.ImageOptions.Image = CType(resources.GetObject("TerminarVenta.ImageOptions.Image"), System.Drawing.Image)
        Me.TerminarVenta.Location = New System.Drawing.Point(27, 211)
        Me.TerminarVenta.Name = "TerminarVenta"
        Me.TerminarVenta.Size = New System.Drawing.Size(473, 49)
        Me.TerminarVenta.TabIndex = 8
        Me.TerminarVenta.Text = "TERMINAR VENTA"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(119, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 29)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "TIPO PAGO"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"EFECTIVO", "TARJETA", "CREDITO", "OTRO"})
        Me.ComboBox1.Location = New System.Drawing.Point(274, 40)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(167, 37)
        Me.ComboBox1.TabIndex = 10
        '
        'Pagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 284)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TerminarVenta)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cambio)
        Me.Controls.Add(Me.Efectivo)
        Me.Controls.Add(Me.GranTotal)
        Me.Name = "Pagar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pagar"
        CType(Me.GranTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Efectivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GranTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Efectivo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Cambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TerminarVenta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBox1 As ComboBox
End Class
