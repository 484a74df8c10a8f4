Public Class VerFoto
    Private Sub VerFoto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The main window puts the path of the product's or the credit voucher's picture in DatoFoto.
        Dim ruta As String = MenuPrincipal.DatoFoto.Caption
        If ruta = Nothing OrElse Not IO.File.Exists(ruta) Then
            MsgBox("No se encontro la Foto: " & ruta, MsgBoxStyle.Information, "VER FOTO")
        Else
            Foto.Image = Image.FromFile(ruta)
            Me.Text = "Ver Foto: " & ruta
        End If
    End Sub
End Class
