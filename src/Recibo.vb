''' <summary>
''' Sales receipt on letter paper. The callers filter it by [NRecibo] = ?BPorRecibo and pass the
''' company's Legal3 and Legal4 as Imp1 and Imp2, shown under the totals.
''' </summary>
Public Class Recibo
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
