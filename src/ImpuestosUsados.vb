''' <summary>
''' Shows the Impuestos table through a navigator and edits its value and description fields, which
''' are unlocked only after Add. Saving commits pending edits, writes the dataset's changes back,
''' reloads the table and locks the fields again.
''' </summary>
Public Class ImpuestosUsados
    Private Sub ImpuestosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpuestosBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run before UpdateAll, or the edit still in progress would not
        ' be saved.
        Me.Validate()
        Me.ImpuestosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        ' Refills the table from the database after saving, so the bound controls show the stored
        ' rows.
        Me.ImpuestosTableAdapter.Fill(Me.BDDataSet.Impuestos)
        ValorImpuestoTextEdit.Enabled = False
        DescripcionTextEdit.Enabled = False
    End Sub

    Private Sub ImpuestosUsados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ImpuestosTableAdapter.Fill(Me.BDDataSet.Impuestos)
        ' Mono's AddNew leaves Position on the old row: after the navigator's own add, go to the row just added.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.ImpuestosBindingSource.MoveLast()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' These fields stay editable only until the next save locks them.
        ValorImpuestoTextEdit.Enabled = True
        DescripcionTextEdit.Enabled = True
    End Sub
End Class
