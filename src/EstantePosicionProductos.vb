''' <summary>
''' Lets the user add and edit warehouse locations: adding a row unlocks the position and
''' description fields, and saving writes all changes to the database, reloads this form's and the
''' main menu's copies of the table, then locks the fields again.
''' </summary>
Public Class EstantePosicionProductos
    Private Sub LugaresAlmacenBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LugaresAlmacenBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit to the dataset so UpdateAll includes it.
        Me.LugaresAlmacenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        LugaresAlmacenTableAdapter.Fill(Me.BDDataSet.LugaresAlmacen)
        ' The main menu holds its own dataset, so it is refilled to show the saved rows.
        My.Forms.MenuPrincipal.LugaresAlmacenTableAdapter.Fill(My.Forms.MenuPrincipal.BDDataSet.LugaresAlmacen)
        LugarPosicionTextEdit.Enabled = False
        DescripcionTextEdit.Enabled = False
    End Sub

    Private Sub EstantePosicionProductos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LugaresAlmacenTableAdapter.Fill(Me.BDDataSet.LugaresAlmacen)
        ' Mono's AddNew leaves Position on the old row: after the navigator's own add, go to the row just added.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.LugaresAlmacenBindingSource.MoveLast()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        LugarPosicionTextEdit.Enabled = True
        DescripcionTextEdit.Enabled = True
    End Sub
End Class
