''' <summary>
''' Credits, filtered by the callers on number, client ([Proveedor]), state or date.
''' </summary>
Public Class ReporteCreditos
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
