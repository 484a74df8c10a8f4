''' <summary>
''' Quote on a narrow POS roll; the callers filter it by [NCotiza] = ?BPorCotizacion.
''' </summary>
Public Class VerCotizacionPOS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
