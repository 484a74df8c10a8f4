''' <summary>
''' Delivery slip for a quote; the caller filters it by [NCotiza] = ?BPorCotizacion.
''' </summary>
Public Class ComprobanteEntregado
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
