<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VerFoto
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
        Me.Foto = New System.Windows.Forms.PictureBox()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Foto
        '
        Me.Foto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Foto.Location = New System.Drawing.Point(0, 0)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(800, 600)
        Me.Foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Foto.TabIndex = 0
        Me.Foto.TabStop = False
        '
        'VerFoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Foto)
        Me.Name = "VerFoto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ver Foto"
        Me.TopMost = True
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Foto As PictureBox
End Class
