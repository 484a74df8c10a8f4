Public Class UnidadesMedidas
    Private Sub UnidadesMedidasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UnidadesMedidasBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row; otherwise UpdateAll misses the last edit.
        Me.UnidadesMedidasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        Me.UnidadesMedidasTableAdapter.Fill(Me.BDDataSet.UnidadesMedidas)
        ' The main menu and product screens hold their own copies of the table, so refill them.
        My.Forms.MenuPrincipal.UnidadesMedidasTableAdapter.Fill(My.Forms.MenuPrincipal.BDDataSet.UnidadesMedidas)
        My.Forms.VentanaProductos.UnidadesMedidasTableAdapter.Fill(My.Forms.VentanaProductos.BDDataSet.UnidadesMedidas)
    End Sub

    Private Sub UnidadesMedidas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UnidadesMedidasTableAdapter.Fill(Me.BDDataSet.UnidadesMedidas)
        ' Mono's AddNew leaves Position on the old row: after the navigator's own add, go to the row just added.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.UnidadesMedidasBindingSource.MoveLast()

    End Sub
End Class
