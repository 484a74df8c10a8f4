''' <summary>
''' On load, fills the dataset's BDProductos table through its table adapter.
''' </summary>
Public Class FotoOriginalvb
    Private Sub FotoOriginalvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)

    End Sub
End Class
