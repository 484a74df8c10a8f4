Public Class Exoneradas


    Private Sub CotizacionBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.CotizacionBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)

    End Sub

    Private Sub Exoneradas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CotizacionTableAdapter.BuscarCotiza(Me.BDDataSet.Cotizacion, MenuPrincipal.NCotizaCotiza.Text)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        CotizacionBindingNavigatorSaveItem_Click(sender, e)
        ' CDate and CDec throw if the main form's date or total text is empty or unparsable;
        ' the sale is not finished then and the window stays open.
        MenuPrincipal.CotizacionTableAdapter.UpdateSalidas(MenuPrincipal.ClienteCotiza.Text, MenuPrincipal.RTNTextEdit1Cliente.Text, CDate(MenuPrincipal.FechaCotiza.Text), CDec(MenuPrincipal.TotalCotizacion.Text), MenuPrincipal.ValorLetras.Text, MenuPrincipal.TipoPagoCot.Text, CDec(MenuPrincipal.TotalImpuestoSpinEdit.Text), MenuPrincipal.ObservacionesCot.Text, MenuPrincipal.UsuarioSis.Caption, "Terminada", MenuPrincipal.NCotizaCotiza.Text)
        ' Reload the main form's quotation so it shows the finished state.
        MenuPrincipal.CotizacionTableAdapter.BuscarCotiza(MenuPrincipal.BDDataSet.Cotizacion, MenuPrincipal.NCotizaCotiza.Text)
        Me.Close()
    End Sub
End Class
