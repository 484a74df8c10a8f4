Public Class PagoMultipleCredito
    Private Sub PagoMultipleCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClientesTableAdapter.Fill(Me.BDDataSet.Clientes)
        Me.FormasPagoTableAdapter.Fill(Me.BDDataSet.FormasPago)
        FechaPago.Value = Date.Now.Date
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The credits keep the client's name in Proveedor; the binding source shows only the pending ones.
        Me.CreditosTableAdapter.BuscarCreditosCliente(Me.BDDataSet.Creditos, ClienteCredito.Text)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Commits the check mark being edited in the grid.
        Me.Validate()
        Me.CreditosBindingSource.EndEdit()
        Dim Seleccionados As New List(Of DataRow)
        Dim Total As Double = 0
        For Each credito As DataRowView In CreditosBindingSource
            If Not IsDBNull(credito("Seleccionado")) AndAlso CBool(credito("Seleccionado")) Then
                Seleccionados.Add(credito.Row)
                Total += Val(credito("TotalDeuda").ToString)
            End If
        Next
        If Seleccionados.Count = 0 Then
            MsgBox("Seleccione los Creditos a Pagar...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If

        If MsgBox("Esta seguro de registrar el Pago de " & Seleccionados.Count & " Creditos por " & Format(Total, "###,###,##0.00") & "...", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "PAGO MULTIPLE DE CREDITOS") = MsgBoxResult.Yes Then
            ' One receipt for all the credits paid, numbered from the counters as a single payment is.
            Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
            Dim empresa As DataRow = Me.BDDataSet.DatosEmpresa.Rows(0)
            Dim Recibo As String = Val(empresa("UltimoRecibo").ToString) + 1
            Me.DatosEmpresaTableAdapter.UpdateNumeracion(empresa("UltimaFactura"), empresa("UltimaCotiza"), Recibo, empresa("Id"))

            ' Each credit is paid in full: its payment line in Cotizacion (under the receipt, in no order), then the credit row.
            For Each credito As DataRow In Seleccionados
                Dim Pagado As Double = Val(credito("TotalDeuda").ToString)
                MenuPrincipal.CotizacionTableAdapter.InsertPagoCredito(Recibo, Nothing, "05", "Pago de Credito No. " & credito("Numero").ToString, 1, Pagado, FechaPago.Value.Date, credito("Proveedor").ToString, TipoPagoCredito.Text, MenuPrincipal.UsuarioSis.Caption, "Pago Credito", "Terminada", Pagado, Nothing)
                credito("NumeroPago") = Recibo
                credito("ValorPagado") = Val(credito("ValorPagado").ToString) + Pagado
                credito("TotalDeuda") = 0
                credito("FechaPago") = FechaPago.Value.Date
                credito("Estado") = "Cancelado"
                credito("Seleccionado") = False
            Next
            Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
            Me.CreditosTableAdapter.BuscarCreditosCliente(Me.BDDataSet.Creditos, ClienteCredito.Text)

            ' The main window shows the credits and the receipt counter from its own copies.
            MenuPrincipal.CreditosTableAdapter.Fill(MenuPrincipal.BDDataSet.Creditos)
            MenuPrincipal.DatosEmpresaTableAdapter.Fill(MenuPrincipal.BDDataSet.DatosEmpresa)
            MenuPrincipal.UltimoReciboTextEdit.Caption = Recibo
            MsgBox("Pago registrado en el Recibo No. " & Recibo, MsgBoxStyle.Information, "PAGO MULTIPLE DE CREDITOS")
        End If
    End Sub
End Class
