''' <summary>
''' Cash closing: finished sales in a date range by payment type. VistasReportes fills
''' XrLabelSumaFacturas and XrLabelSumaGastos with the invoice and expense totals.
''' </summary>
Public Class CierreGeneral
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
