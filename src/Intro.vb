' Splash form that fills the DatosEmpresa table on load, moves two labels onto pictureEdit2, and
' shows a network warning if that fails.
Imports DevExpress.XtraEditors
Public Class Intro
    Enum SplashScreenCommand
        SomeCommandId
    End Enum

    Public Sub New()
        InitializeComponent()
        ' The end year is read from the system clock when the form is built.
        labelCopyright.Text = "Copyright © 1998-" & DateTime.Now.Year.ToString()
    End Sub

    Public Overrides Sub ProcessCommand(cmd As [Enum], arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub

    Private Sub Intro_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)

            ' Making the labels children of pictureEdit2 draws them on top of the picture.
            NombreLabel1.Parent = pictureEdit2
            LabelControl4.Parent = pictureEdit2
        Catch ex As Exception
            ' Any exception from Fill or the re-parenting ends here and is not rethrown.
            MsgBox("Revisa la conexion de RED entre la Base de Datos y el Programa al Parecer no se Conectan...Revise si el servidor esta conectado a RED o si su equipo esta en la Misma RED del Servidor...", MsgBoxStyle.Exclamation, "CONEXION CON DATOS NO REALIZADA")

        End Try
    End Sub
End Class
