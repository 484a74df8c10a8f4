''' <summary>
''' Sales receipt on a narrow POS roll; the callers filter it by [NRecibo] = ?BPorRecibo and
''' pass the company's Legal3 and Legal4 as Imp1 and Imp2.
''' </summary>
Public Class ReciboPOS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
