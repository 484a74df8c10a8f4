''' <summary>
''' Movement of each product in a date range: quantity and amount per product.
''' </summary>
Public Class ProductosMovimiento
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
