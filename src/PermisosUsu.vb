''' <summary>
''' Loads the Usuarios table into this form's dataset. On button click, it saves pending edits to
''' the database, reloads the main menu's copy, closes this form and shows Acceso.
''' </summary>
Public Class PermisosUsu
    Private Sub PermisosUsu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UsuariosTableAdapter.Fill(Me.BDDataSet.Usuarios)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Validate and EndEdit must run before UpdateAll so the last edited value reaches the
        ' dataset; otherwise that change would be missing from the save.
        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)

        ' MenuPrincipal holds its own dataset, so it is refilled to show the saved rows.
        MenuPrincipal.UsuariosTableAdapter.Fill(MenuPrincipal.BDDataSet.Usuarios)
        Me.Close()
        Acceso.Show()


    End Sub
End Class
