Public Class VentanaProductos
    Private Sub BDProductosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BDProductosBindingNavigatorSaveItem.Click
        ' Commits the product being typed, so UpdateAll also writes it.
        Me.Validate()
        Me.BDProductosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
        ' The main menu holds its own copy of the products, so refill it.
        My.Forms.MenuPrincipal.BDProductosTableAdapter.Fill(My.Forms.MenuPrincipal.BDDataSet.BDProductos)
    End Sub

    Private Sub VentanaProductos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UnidadesMedidasTableAdapter.Fill(Me.BDDataSet.UnidadesMedidas)
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
    End Sub
End Class
