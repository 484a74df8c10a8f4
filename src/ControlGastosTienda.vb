Public Class ControlGastosTienda
    Private Sub ControlGastosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ControlGastosBindingNavigatorSaveItem.Click
        ' Commits the pending row, so UpdateAll also writes the expense being typed.
        Me.Validate()
        Me.ControlGastosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        Me.ControlGastosTableAdapter.Fill(Me.BDDataSet.ControlGastos)
    End Sub

    Private Sub ControlGastosTienda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ControlGastosTableAdapter.Fill(Me.BDDataSet.ControlGastos)
        ' Mono's AddNew leaves Position on the old row: after the navigator's own add, go to the row just added.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.ControlGastosBindingSource.MoveLast()
        ' A new expense is dated today; the reports find expenses by their date.
        Me.BDDataSet.ControlGastos.Columns("Fecha").DefaultValue = Date.Now.Date
    End Sub
End Class
