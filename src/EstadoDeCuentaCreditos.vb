''' <summary>
''' Statement of account of one client's credits in a date range.
''' </summary>
Public Class EstadoDeCuentaCreditos
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
