''' <summary>
''' Every sale line in a date range.
''' </summary>
Public Class MovimientoProductosGeneral
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
