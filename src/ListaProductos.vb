''' <summary>
''' List of products; one caller keeps those with [Cantidad] >= ?PCantidad.
''' </summary>
Public Class ListaProductos
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
