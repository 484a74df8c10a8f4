''' <summary>
''' Daily sales journal of finished sales; SimpleButton1 narrows it by the boxes filled.
''' </summary>
Public Class DiarioDeVentas
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
