''' <summary>
''' Fills the IngresoFacturas table on load, saves dataset edits through the table adapter manager,
''' and exports the grid to an Excel file the user picks.
''' </summary>
Public Class FacturasControlIngreso

    Private Sub IngresoFacturasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        ' Commits the pending row edit into the dataset first, or UpdateAll would miss it.
        Me.IngresoFacturasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)

    End Sub

    Private Sub FacturasIngresadas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.IngresoFacturasTableAdapter.Fill(Me.BDDataSet.IngresoFacturas)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"

        ' Nothing is exported if the dialog is cancelled.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            GridView1.ExportToXlsx(SaveFileDialog1.FileName)
        End If

    End Sub
End Class
