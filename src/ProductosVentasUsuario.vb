''' <summary>
''' Products sold in a date range, grouped by user ([Responsable]).
''' </summary>
Public Class ProductosVentasUsuario
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
