''' <summary>
''' Invoice. Pagar sets only BPorFactura, so the report selects its own rows by it.
''' </summary>
Public Class VerFacturas
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
