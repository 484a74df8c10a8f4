Public Class FormasDePago

  Private Sub FormasPagoBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles FormasPagoBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Ends the row's pending edit so UpdateAll sends it.
        Me.FormasPagoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        ' MenuPrincipal keeps its own dataset; refill it after saving.
        MenuPrincipal.FormasPagoTableAdapter.Fill(MenuPrincipal.BDDataSet.FormasPago)
        MenuPrincipal.llenarCreditosClientes()
    End Sub
    Private Sub FormasDePago_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormasPagoTableAdapter.Fill(Me.BDDataSet.FormasPago)
        ' Mono's AddNew leaves Position on the old row: after the navigator's own add, go to the row just added.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.FormasPagoBindingSource.MoveLast()

    End Sub
End Class
