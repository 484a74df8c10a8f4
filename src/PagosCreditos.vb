''' <summary>
''' Payments of credits opened or paid in a date range, optionally of one client.
''' </summary>
Public Class PagosCreditos
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
