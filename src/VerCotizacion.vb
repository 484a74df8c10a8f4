''' <summary>
''' Quote on letter paper. The callers filter it by [NCotiza] = ?BPorCotizacion, show or hide
''' XrPictureBox2 and size the detail band; RutaFoto is the picture folder they pass.
''' </summary>
Public Class VerCotizacion
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
