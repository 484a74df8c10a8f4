<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImpresorasPantallas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImpresorasPantallas))
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ChkMostrarPantallaPedidos = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CopiasReciboBodega = New DevExpress.XtraEditors.SpinEdit()
        Me.CopiasReciboCaja = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ImpresoraSeleccionadaBodega = New System.Windows.Forms.ComboBox()
        Me.ImpresoraSeleccionadaCaja = New System.Windows.Forms.ComboBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.CopiasReciboBodega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopiasReciboCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(72, 265)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(167, 13)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "Activar Pantalla para ver Pedidos "
        '
        'ChkMostrarPantallaPedidos
        '
        Me.ChkMostrarPantallaPedidos.AutoSize = True
        Me.ChkMostrarPantallaPedidos.Location = New System.Drawing.Point(245, 265)
        Me.ChkMostrarPantallaPedidos.Name = "ChkMostrarPantallaPedidos"
        Me.ChkMostrarPantallaPedidos.Size = New System.Drawing.Size(15, 14)
        Me.ChkMostrarPantallaPedidos.TabIndex = 32
        Me.ChkMostrarPantallaPedidos.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(72, 226)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Copias Bodega:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(72, 163)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Copias Recibo:"
        '
        'CopiasReciboBodega
        '
        Me.CopiasReciboBodega.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CopiasReciboBodega.Location = New System.Drawing.Point(173, 221)
        Me.CopiasReciboBodega.Name = "CopiasReciboBodega"
        Me.CopiasReciboBodega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CopiasReciboBodega.Size = New System.Drawing.Size(68, 20)
        Me.CopiasReciboBodega.TabIndex = 29
        '
        'CopiasReciboCaja
        '
        Me.CopiasReciboCaja.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CopiasReciboCaja.Location = New System.Drawing.Point(173, 160)
        Me.CopiasReciboCaja.Name = "CopiasReciboCaja"
        Me.CopiasReciboCaja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CopiasReciboCaja.Size = New System.Drawing.Size(68, 20)
        Me.CopiasReciboCaja.TabIndex = 28
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(446, 192)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(62, 30)
        Me.SimpleButton5.TabIndex = 25
        Me.SimpleButton5.Text = "Provar"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(446, 131)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(62, 30)
        Me.SimpleButton3.TabIndex = 24
        Me.SimpleButton3.Text = "Provar"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(573, 163)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(180, 56)
        Me.SimpleButton2.TabIndex = 23
        Me.SimpleButton2.Text = "Guardar"
        '
        'ImpresoraSeleccionadaBodega
        '
        Me.ImpresoraSeleccionadaBodega.FormattingEnabled = True
        Me.ImpresoraSeleccionadaBodega.Location = New System.Drawing.Point(173, 197)
        Me.ImpresoraSeleccionadaBodega.Name = "ImpresoraSeleccionadaBodega"
        Me.ImpresoraSeleccionadaBodega.Size = New System.Drawing.Size(267, 21)
        Me.ImpresoraSeleccionadaBodega.TabIndex = 22
        '
        'ImpresoraSeleccionadaCaja
        '
        Me.ImpresoraSeleccionadaCaja.FormattingEnabled = True
        Me.ImpresoraSeleccionadaCaja.Location = New System.Drawing.Point(173, 136)
        Me.ImpresoraSeleccionadaCaja.Name = "ImpresoraSeleccionadaCaja"
        Me.ImpresoraSeleccionadaCaja.Size = New System.Drawing.Size(267, 21)
        Me.ImpresoraSeleccionadaCaja.TabIndex = 21
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(573, 128)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(180, 29)
        Me.SimpleButton1.TabIndex = 20
        Me.SimpleButton1.Text = "Actualizar Lista Impresoras"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(72, 200)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 13)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Impresora Bodega:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(72, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Impresora Caja:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(101, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(583, 24)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "CONFIGURACION DE IMPRESORAS Y VISTA EN PANTALLA"
        '
        'ImpresorasPantallas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 356)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ChkMostrarPantallaPedidos)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.CopiasReciboBodega)
        Me.Controls.Add(Me.CopiasReciboCaja)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.ImpresoraSeleccionadaBodega)
        Me.Controls.Add(Me.ImpresoraSeleccionadaCaja)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Name = "ImpresorasPantallas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresoras y Pantallas"
        Me.TopMost = True
        CType(Me.CopiasReciboBodega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopiasReciboCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ChkMostrarPantallaPedidos As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CopiasReciboBodega As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CopiasReciboCaja As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImpresoraSeleccionadaBodega As System.Windows.Forms.ComboBox
    Friend WithEvents ImpresoraSeleccionadaCaja As System.Windows.Forms.ComboBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As Label
End Class
