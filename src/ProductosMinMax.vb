''' <summary>
''' Products by stock, entry date, category, supplier or brand, as each caller filters.
''' </summary>
Public Class ProductosMinMax
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
