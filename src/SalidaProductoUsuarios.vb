''' <summary>
''' Sales in a date range grouped by user ([Responsable]).
''' </summary>
Public Class SalidaProductoUsuarios
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
