''' <summary>
''' Costs and profit of finished sales: the sum of [CostoProducto] against that of [Total].
''' </summary>
Public Class CostosyGanancias
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
