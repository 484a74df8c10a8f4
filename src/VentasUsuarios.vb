''' <summary>
''' Fills the product and quotation tables of one shared dataset when the form loads, and saves
''' edited quotation rows back to the database.
''' </summary>
Public Class VentasUsuarios
    Private Sub CotizacionBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        ' Commits the row still being edited so that UpdateAll sees it; without this, the last
        ' change would not be saved.
        Me.CotizacionBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)

    End Sub
    Private Sub VentasUsuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)

    End Sub
End Class
