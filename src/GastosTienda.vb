''' <summary>
''' Shop expenses, filtered by the callers on a word of [Motivo] or a date range.
''' </summary>
Public Class GastosTienda
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
