''' <summary>
''' Purchase invoices entered, by date range or by document and supplier.
''' </summary>
Public Class ControlFacturasIngreso
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
