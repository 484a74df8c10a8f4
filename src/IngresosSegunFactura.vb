''' <summary>
''' Entries of one product (barcode) by purchase invoice in a date range.
''' </summary>
Public Class IngresosSegunFactura
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
