Option Compare Text
Imports DevExpress.XtraEditors.Repository
Public Class GastosDiarios

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        'VALIDACION DE LOS DATOS
        If DescripcionGastos.Text = Nothing Then
            MsgBox("Debe Ingresar un Motivo de Gasto...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        ' OrElse skips the numeric comparison for empty or non-numeric text; the text is converted
        ' to a number for "<= 0", so zero and negative amounts stop here.
        If ValorGastos.Text = Nothing OrElse Not IsNumeric(ValorGastos.Text) OrElse ValorGastos.Text <= 0 Then
            MsgBox("Debe Ingresar un Motivo de Gasto...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        '-------------------------------------------------------------------------------------

        'INGRESAR AL POS EL GASTO----------------------------------------
        My.Forms.MenuPrincipal.CotizacionTableAdapter.InsertAperturaCaja("03", DescripcionGastos.Text, 1, CDbl(ValorGastos.Text) * -1, CDbl(ValorGastos.Text) * -1, CDate(FechaGasto.Text), CDbl(ValorGastos.Text) * -1, UltimaCotizaTextEdit.Text, ComboBoxEdit1.Text, UltimoReciboTextEdit.Text, My.Forms.MenuPrincipal.NombreEmpresa.Text, My.Forms.MenuPrincipal.UsuarioSis.Caption, "Terminada")
        '---------------------------------------------------------------

        'LIMPIAR DATOS Y CARGAR UN NUEVO RECIBO
        Me.Validate()
        Me.DatosEmpresaBindingSource.EndEdit()
        ' Save this form's DatosEmpresa edits before the main window refills that table on 322;
        ' swapping them would reload the old counters.
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        My.Forms.MenuPrincipal.TableAdapterManager.UpdateAll(My.Forms.MenuPrincipal.BDDataSet)
        My.Forms.MenuPrincipal.DatosEmpresaTableAdapter.Fill(My.Forms.MenuPrincipal.BDDataSet.DatosEmpresa)
        My.Forms.MenuPrincipal.NCotizaCotiza.Text = UltimaCotizaTextEdit.Text
        My.Forms.MenuPrincipal.CargarCotiza()
        '---------------------------

        Me.Close()


    End Sub

    Private Sub GastosDiarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
        ' Only the date part is kept; the entry is booked with CDate of this text.
        FechaGasto.Text = Date.Now.Date

    End Sub

End Class
