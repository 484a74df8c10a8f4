Option Compare Text

Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class MenuPrincipal

    ''' <summary>
    ''' Asks before removing the current row of a catalogue. It returns False, and removes nothing,
    ''' when the list is empty or the answer is No; the caller then writes the removal with its
    ''' adapter.
    ''' </summary>
    Private Function Eliminar(Fuente As BindingSource, Que As String) As Boolean
        ' Returns False when the list is empty: with no current row, RemoveCurrent has nothing to
        ' act on. Under Option Compare Text, every = and <> between strings in this file ignores
        ' case, and a Text compared with Nothing is true when the box is empty.
        If Fuente.Current Is Nothing Then
            MsgBox("No hay Ninguno Seleccionado para Eliminar...", MsgBoxStyle.Information, "ELIMINAR")
            Return False
        End If
        ' Only a Yes answer removes the row. No leaves the data untouched, and the caller sends
        ' nothing to the database.
        If MsgBox("Esta seguro de Eliminar " & Que & "...", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "ELIMINAR") = MsgBoxResult.Yes Then
            ' RemoveCurrent deletes the DataRow behind the current item in the dataset only. The
            ' caller's adapter Update is what sends the DELETE; a row that was added and never
            ' saved is simply dropped.
            Fuente.RemoveCurrent()
            Return True
        End If
        Return False
    End Function

    '---- PRODUCTOS -----------------------------------------------------------------------------

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        ' The products window opens on a new product, ready to be typed and saved there.
        VentanaProductos.Show()
        ' Select brings the window to the front when it was already open behind this one.
        VentanaProductos.Select()
        ' Mono's AddNew leaves Position on the old row (.NET moves to the new one): go to the row just added.
        VentanaProductos.BDProductosBindingSource.AddNew()
        VentanaProductos.BDProductosBindingSource.MoveLast()
    End Sub

    Private Sub BtnModificar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnModificar.ItemClick
        ' The page's fields are bound to the product in focus, so they open on it.
        MenuVentanas.SelectedTabPage = OpcionesProductos
        ' Selecting the ribbon page together with the tab keeps the menu of commands in step with
        ' the window shown.
        CintadeOpciones.SelectedPage = OpProductos
        NombreProductos.Focus()
    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click, SimpleButton41.Click
        ' An empty name is refused before anything reaches the database.
        If NombreProductos.Text = Nothing Then
            MsgBox("Debe Ingresar el Nombre del Producto...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        ' Validate pushes the value still in the focused editor into its bound row. EndEdit then
        ' commits that row, so Update sees it as changed.
        Me.Validate()
        Me.BDProductosBindingSource.EndEdit()
        Me.BDProductosTableAdapter.Update(Me.BDDataSet.BDProductos)
        ' The reload after Update brings back values the database sets on insert, such as the new
        ' row's key.
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        ' The product's name is read before the removal, so the question names the row about to
        ' go.
        If Eliminar(BDProductosBindingSource, "el Producto " & NombreProductos.Text) Then
            Me.BDProductosTableAdapter.Update(Me.BDDataSet.BDProductos)
        End If
    End Sub

    Private Sub SimpleButton29_Click(sender As Object, e As EventArgs) Handles SimpleButton29.Click
        ' Sale price = purchase cost plus the gain percentage, e.g. 80 at 25 % gives 100.
        CostoVentaProductos.Text = Val(CostoCompraProductos.Text) * (1 + Val(PorcentajeGanaTextEdit.Text) / 100)
    End Sub

    Private Sub SimpleButton42_Click(sender As Object, e As EventArgs) Handles SimpleButton42.Click
        ' The spin-edit version of the same formula. Val reads digits only up to the first
        ' character it can't use, so a text of "12,5" counts as 12 %, and empty text counts as 0
        ' %, which leaves the price equal to the cost.
        CostoVentaSpinEdit.Value = CostoCompraSpinEdit.Value * (1 + Val(PorcentajeGanaTextEdit1.Text) / 100)
    End Sub

    Private Sub GridView14_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView14.FocusedRowChanged
        ' Each time focus moves to another product row, MostrarImagenProducto runs again.
        MostrarImagenProducto()
    End Sub

    Private Sub SimpleButton58_Click(sender As Object, e As EventArgs) Handles SimpleButton58.Click
        ' An empty box does not filter; with both empty every product shows again.
        Dim Filtro As String = ""
        ' Doubling the apostrophe keeps the quoted value whole in the filter, e.g. O'Brien becomes
        ' 'O''Brien'.
        If CategoriaComboBox.Text <> "" Then Filtro = "[Categoria] = '" & CategoriaComboBox.Text.Replace("'", "''") & "'"
        If ProveedorComboBox.Text <> "" Then
            ' With both boxes filled, the filter reads [Categoria] = 'X' And [Proveedor] = 'Y'.
            If Filtro <> "" Then Filtro = Filtro & " And "
            Filtro = Filtro & "[Proveedor] = '" & ProveedorComboBox.Text.Replace("'", "''") & "'"
        End If
        ' An empty filter string clears any earlier filter on the grid.
        GridView1.ActiveFilterString = Filtro
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            ' Only the view changes: card or grid, the control still shows the same bound product
            ' rows.
            BDProductosGridControl1.MainView = CardView1
        Else
            BDProductosGridControl1.MainView = GridView1
        End If
    End Sub

    Private Sub SimpleButton71_Click(sender As Object, e As EventArgs) Handles SimpleButton71.Click
        ' "Copiar Imagen": the product picture goes to the clipboard, to paste it elsewhere.
        If ImagenProPictureBox.Image IsNot Nothing Then Clipboard.SetImage(ImagenProPictureBox.Image)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Lists the products whose stock is at or below the minimum typed, from a fresh read.
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
        ListBoxControl1.Items.Clear()
        For Each Fila As DataRow In Me.BDDataSet.BDProductos.Rows
            ' A null Cantidad turns into empty text, which Val reads as 0, so such a product
            ' counts as out of stock. With a minimum of 5, a product with 3 appears as "Name -
            ' Existencia: 3".
            If Val(Fila("Cantidad").ToString) <= MinimoSpinEdit.Value Then
                ListBoxControl1.Items.Add(Fila("Nombre").ToString & " - Existencia: " & Val(Fila("Cantidad").ToString))
            End If
        Next
    End Sub

    Private Sub BarButtonItem78_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem78.ItemClick
        ' Show followed by Select opens the window, or brings it forward if it is already open;
        ' the two handlers below do the same.
        FotoOriginalvb.Show()
        FotoOriginalvb.Select()
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem40.ItemClick
        Reportes.Show()
        Reportes.Select()
    End Sub

    Private Sub BarButtonItem79_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem79.ItemClick
        FacturasControlIngreso.Show()
        FacturasControlIngreso.Select()
    End Sub

    '---- CATEGORIAS ----------------------------------------------------------------------------

    Private Sub SimpleButton61_Click(sender As Object, e As EventArgs) Handles SimpleButton61.Click
        ' The new category goes to the end of the list, and MoveLast puts the editors on it before
        ' the panel is unlocked for typing.
        Me.CategoriasProBindingSource.AddNew()
        Me.CategoriasProBindingSource.MoveLast()
        PanelControl2.Enabled = True
        CategoriaProductoTextEdit.Focus()
    End Sub

    Private Sub SimpleButton62_Click(sender As Object, e As EventArgs) Handles SimpleButton62.Click
        ' The category is written as deleted only when Eliminar confirms.
        If Eliminar(CategoriasProBindingSource, "la Categoria " & CategoriaProductoTextEdit.Text) Then
            Me.CategoriasProTableAdapter.Update(Me.BDDataSet.CategoriasPro)
        End If
    End Sub

    Private Sub SimpleButton64_Click(sender As Object, e As EventArgs) Handles SimpleButton64.Click
        ' Drops the unsaved new row or edit and locks the fields again.
        Me.CategoriasProBindingSource.CancelEdit()
        ' Fields stay locked until SimpleButton61 starts a new category.
        PanelControl2.Enabled = False
    End Sub

    '---- CLIENTES ------------------------------------------------------------------------------

    Private Sub BarButtonItem66_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem66.ItemClick
        Me.ClientesBindingSource.AddNew()
        Me.ClientesBindingSource.MoveLast()
        ' FechaIngreso is set only after MoveLast, so it goes to the new client and not to the row
        ' that was current before.
        Me.ClientesBindingSource.Current("FechaIngreso") = Date.Now.Date
        NombreClientes.Focus()
    End Sub

    Private Sub BarButtonItem67_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem67.ItemClick
        If NombreClientes.Text = Nothing Then
            MsgBox("Debe Ingresar el Nombre del Cliente...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        Me.Validate()
        Me.ClientesBindingSource.EndEdit()
        ' The same order as for products: validate and commit, then update, then reload.
        Me.ClientesTableAdapter.Update(Me.BDDataSet.Clientes)
        Me.ClientesTableAdapter.Fill(Me.BDDataSet.Clientes)
    End Sub

    Private Sub SimpleButton66_Click(sender As Object, e As EventArgs) Handles SimpleButton66.Click
        If Eliminar(ClientesBindingSource, "el Cliente " & NombreClientes.Text) Then
            Me.ClientesTableAdapter.Update(Me.BDDataSet.Clientes)
        End If
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        ' The client's purchases: sale lines stored under the client's name.
        Me.SalidasVentasTableAdapter.Fill(Me.BDDataSet.SalidasVentas)
        ' Single quotes in the name are doubled, so a name with an apostrophe still gives a valid
        ' filter.
        SalidasVentasBindingSource.Filter = "Cliente = '" & NombreClientes.Text.Replace("'", "''") & "'"
    End Sub

    '---- TIPOS DE DESCUENTO --------------------------------------------------------------------

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        Me.TiposDescuentosBindingSource.AddNew()
        ' The new discount type becomes current, so the bound fields edit it.
        Me.TiposDescuentosBindingSource.MoveLast()
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        Me.Validate()
        Me.TiposDescuentosBindingSource.EndEdit()
        ' Only changed rows of TiposDescuentos are sent, then the table is reloaded.
        Me.TiposDescuentosTableAdapter.Update(Me.BDDataSet.TiposDescuentos)
        Me.TiposDescuentosTableAdapter.Fill(Me.BDDataSet.TiposDescuentos)
    End Sub

    Private Sub SimpleButton57_Click(sender As Object, e As EventArgs) Handles SimpleButton57.Click
        ' The message names no particular discount type, only the kind of row.
        If Eliminar(TiposDescuentosBindingSource, "el Tipo de Descuento") Then
            Me.TiposDescuentosTableAdapter.Update(Me.BDDataSet.TiposDescuentos)
        End If
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        Me.Validate()
        ' UpdateAll writes the pending changes of every table the manager holds an adapter for, in
        ' one call.
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
    End Sub

    '---- PROVEEDORES ---------------------------------------------------------------------------

    Private Sub BarButtonItem69_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem69.ItemClick
        Me.ProveedoresBindingSource.AddNew()
        ' MoveLast moves the editors to the new provider before the name box gets focus.
        Me.ProveedoresBindingSource.MoveLast()
        NombreProveedor.Focus()
    End Sub

    Private Sub BarButtonItem70_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem70.ItemClick
        ' The provider's name is required before saving.
        If NombreProveedor.Text = Nothing Then
            MsgBox("Debe Ingresar el Nombre del Proveedor...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        Me.Validate()
        Me.ProveedoresBindingSource.EndEdit()
        Me.ProveedoresTableAdapter.Update(Me.BDDataSet.Proveedores)
        Me.ProveedoresTableAdapter.Fill(Me.BDDataSet.Proveedores)
    End Sub

    Private Sub BarButtonItem71_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem71.ItemClick
        ' The row is written as deleted only after Eliminar confirms.
        If Eliminar(ProveedoresBindingSource, "el Proveedor " & NombreProveedor.Text) Then
            Me.ProveedoresTableAdapter.Update(Me.BDDataSet.Proveedores)
        End If
    End Sub

    '---- CREDITOS ------------------------------------------------------------------------------

    Private Sub BarButtonItem72_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem72.ItemClick
        Me.CreditosBindingSource.AddNew()
        Me.CreditosBindingSource.MoveLast()
        ' A new credit starts dated today, pending, and with nothing paid. Later payments add onto
        ' ValorPagado.
        Me.CreditosBindingSource.Current("FechaCredito") = Date.Now.Date
        Me.CreditosBindingSource.Current("Estado") = "Pendiente"
        Me.CreditosBindingSource.Current("ValorPagado") = 0
        NumeroCredito.Focus()
    End Sub

    Private Sub BarButtonItem73_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem73.ItemClick
        ' The credit's client is kept in the Proveedor column: BarButtonItem98 also stores the
        ' order's client there.
        If NumeroCredito.Text = Nothing OrElse ProveedorCredito.Text = Nothing Then
            MsgBox("Debe Ingresar el Numero y el Cliente del Credito...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        Me.Validate()
        Me.CreditosBindingSource.EndEdit()
        ' A credit with no payment yet owes its whole value.
        If IsDBNull(Me.CreditosBindingSource.Current("TotalDeuda")) Then Me.CreditosBindingSource.Current("TotalDeuda") = Me.CreditosBindingSource.Current("Valor")
        Me.CreditosTableAdapter.Update(Me.BDDataSet.Creditos)
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
    End Sub

    Private Sub BarButtonItem74_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem74.ItemClick
        ' A credit with payments has receipts in the cash register, so it stays.
        If Me.CreditosBindingSource.Current IsNot Nothing AndAlso Val(Me.CreditosBindingSource.Current("ValorPagado").ToString) > 0 Then
            ' Val reads an empty ValorPagado as 0, so a credit with no recorded payment passes on
            ' to Eliminar.
            MsgBox("Este Credito ya tiene Pagos Registrados NO SE PUEDE ELIMINAR...", MsgBoxStyle.Exclamation, "Alerta")
        ElseIf Eliminar(CreditosBindingSource, "el Credito " & NumeroCredito.Text) Then
            Me.CreditosTableAdapter.Update(Me.BDDataSet.Creditos)
        End If
    End Sub

    Private Sub GridCreditos_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridCreditos.FocusedRowChanged
        ' The payment group starts from the focused credit's balance, with nothing paid yet.
        TextEdit2.EditValue = GridCreditos.GetFocusedRowCellValue(colNumero)
        ' TotalDeuda holds the balance still owed, not the credit's original Valor. The payment
        ' checks and the subtraction below both start from it.
        TotalDeuda.EditValue = GridCreditos.GetFocusedRowCellValue(colTotalDeuda)
        ' Setting the amount to "0" raises ValorPagado_EditValueChanged, which already uses the
        ' new TotalDeuda. The next line sets the same value outright.
        ValorPagado.Text = "0"
        TotalDebe.EditValue = TotalDeuda.EditValue
        NumeroPago.Text = ""
        FechaPago.Value = Date.Now
    End Sub

    Private Sub ValorPagado_EditValueChanged(sender As Object, e As EventArgs) Handles ValorPagado.EditValueChanged
        ' If either field is not numeric, TotalDebe keeps its previous value.
        If IsNumeric(TotalDeuda.Text) AndAlso IsNumeric(ValorPagado.Text) Then
            ' E.g. a balance of 500 and a payment of 120 show 380 still owed.
            TotalDebe.Text = CDbl(TotalDeuda.Text) - CDbl(ValorPagado.Text)
        End If
    End Sub

    ''' <summary>
    ''' Records a payment of the focused credit: it takes the next receipt number, enters the
    ''' amount in the cash register as a Cotizacion row (code "05") under that receipt and in no
    ''' order, adds the payment to what the credit has been paid, keeps the balance left on the
    ''' credit ("Cancelado" once nothing is owed) and shows the receipt as the payment's voucher.
    ''' </summary>
    Private Sub SimpleButton36_Click(sender As Object, e As EventArgs) Handles SimpleButton36.Click
        ' TextEdit2 holds the number of the focused credit. It is empty when no credit has been
        ' selected yet.
        If TextEdit2.Text = Nothing Then
            MsgBox("Seleccione un Credito para realizar el Pago...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        ' A blank, non-numeric, zero or negative amount is refused before anything is written.
        If Not IsNumeric(ValorPagado.Text) OrElse CDbl(ValorPagado.Text) <= 0 Then
            MsgBox("Debe Ingresar un Valor...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        ' Paying more than the balance is refused. Paying exactly the balance is allowed and
        ' leaves a Saldo of 0.
        If CDbl(ValorPagado.Text) > Val(TotalDeuda.EditValue) Then
            MsgBox("Esta haciendo un Pago Mayor a la Deuda del Credito esto no es permitido...", MsgBoxStyle.Exclamation, "Alerta")
            Exit Sub
        End If
        If MsgBox("Esta seguro de registrar el Pago al Credito " & TextEdit2.Text & "...", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "PAGO DE CREDITO") = MsgBoxResult.Yes Then
            Dim Pagado As Double = CDbl(ValorPagado.Text)
            ' E.g. a balance of 300 and a payment of 300 give a Saldo of 0, and the credit is
            ' closed further down.
            Dim Saldo As Double = Val(TotalDeuda.EditValue) - Pagado

            ' The receipt counter lives in the status-bar caption. A caption of 41 becomes 42, and
            ' 42 is this payment's receipt number.
            UltimoReciboTextEdit.Caption = Val(UltimoReciboTextEdit.Caption) + 1
            ' The company's counters are written back with the new receipt number. The invoice and
            ' quote counters go through unchanged, and IdSpinEdit picks the company row.
            Me.DatosEmpresaTableAdapter.UpdateNumeracion(Val(UltimaFacturaTextEdit.Caption), UltimaCotizaTextEdit.Caption, UltimoReciboTextEdit.Caption, IdSpinEdit.Caption)
            NumeroPago.Text = UltimoReciboTextEdit.Caption

            ' The cash row takes the client from the credit's Proveedor column and the user from
            ' UsuarioSis, which the login screen fills. The amount goes in as both price and
            ' total, with quantity 1. The row is stored as "Terminada", the state of the finished
            ' sales the reports select on.
            Me.CotizacionTableAdapter.InsertPagoCredito(NumeroPago.Text, Nothing, "05", "Pago de Credito No. " & TextEdit2.Text, 1, Pagado, FechaPago.Value.Date, GridCreditos.GetFocusedRowCellValue(colProveedor1).ToString, TipoPagoCredito.Text, UsuarioSis.Caption, "Pago Credito", "Terminada", Pagado, Nothing)

            GridCreditos.SetFocusedRowCellValue(colNumeroPago, NumeroPago.Text)
            ' Writing through the grid changes the bound row. E.g. 200 already paid plus this 300
            ' leaves 500 in ValorPagado.
            GridCreditos.SetFocusedRowCellValue(colValorPagado, Val(GridCreditos.GetFocusedRowCellValue(colValorPagado).ToString) + Pagado)
            GridCreditos.SetFocusedRowCellValue(colTotalDeuda, Saldo)
            GridCreditos.SetFocusedRowCellValue(colFechaPago, FechaPago.Value.Date)
            ' Only a fully paid balance marks the credit Cancelado. A partial payment leaves
            ' Estado as it was.
            If Saldo <= 0 Then GridCreditos.SetFocusedRowCellValue(colEstado, "Cancelado")
            Me.Validate()
            Me.CreditosBindingSource.EndEdit()
            ' The grid edits are committed and saved together: receipt number, amount paid,
            ' balance, date and state.
            Me.CreditosTableAdapter.Update(Me.BDDataSet.Creditos)
            ' The group stays on the credit, now owing what is left.
            TotalDeuda.EditValue = Saldo
            ' Clearing the amount raises EditValueChanged, which sets TotalDebe to the new
            ' balance.
            ValorPagado.Text = "0"

            ' colNumeroPago already holds the new receipt, so the voucher shown is this payment's.
            VerComprobante_Click(sender, e)
        End If
    End Sub

    Private Sub SimpleButton37_Click(sender As Object, e As EventArgs) Handles SimpleButton37.Click
        ' This undoes a typed amount: the change event runs, and TotalDebe goes back to the full
        ' balance.
        ValorPagado.Text = "0"
        TotalDebe.EditValue = TotalDeuda.EditValue
    End Sub

    Private Sub SimpleButton38_Click(sender As Object, e As EventArgs) Handles SimpleButton38.Click
        ' The voucher picture is kept as a file path and saved with the credit.
        OpenFileDialog2.Title = "Foto del Comprobante"
        ' The filter has the form text|patterns, with several patterns joined by semicolons.
        OpenFileDialog2.Filter = "Imagenes |*.jpg;*.jpeg;*.png;*.bmp"
        If OpenFileDialog2.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            FotoCredito.Text = OpenFileDialog2.FileName
        End If
    End Sub

    Private Sub SimpleButton39_Click(sender As Object, e As EventArgs) Handles SimpleButton39.Click
        ' The trimmed path is handed to VerFoto through the DatoFoto caption, which is how that
        ' window learns which picture to show.
        DatoFoto.Caption = FotoCredito.Text.Trim
        VerFoto.Show()
    End Sub

    ''' <summary>
    ''' Shows in DocumentViewer2 the receipt of the focused credit's last payment.
    ''' </summary>
    Private Sub VerComprobante_Click(sender As Object, e As EventArgs) Handles VerComprobante.Click
        ' Convert.ToString gives "" both for Nothing and for a database null, so one test covers a
        ' credit never paid.
        Dim NoPago As String = Convert.ToString(GridCreditos.GetFocusedRowCellValue(colNumeroPago))
        If NoPago = "" Then
            MsgBox("Este Credito no tiene Pagos Registrados...", MsgBoxStyle.Information, "Alerta")
            Exit Sub
        End If
        Dim Report As New Recibo
        ' The viewer gets the report first. CreateDocument at the end then builds the pages it
        ' shows.
        DocumentViewer2.DocumentSource = Report
        Report.Parameters("BPorRecibo").Value = NoPago
        Try
            ' If there is no current company row, or its value can't be read, the parameter falls
            ' back to "0" instead of stopping the preview.
            Report.Parameters("Imp1").Value = Me.DatosEmpresaBindingSource.Current("Legal3")
        Catch ex As Exception
            Report.Parameters("Imp1").Value = "0"
        End Try
        Try
            Report.Parameters("Imp2").Value = Me.DatosEmpresaBindingSource.Current("Legal4")
        Catch ex As Exception
            Report.Parameters("Imp2").Value = "0"
        End Try
        ' The report keeps only the rows whose NRecibo equals the receipt number passed in.
        Report.FilterString = "[NRecibo] = ?BPorRecibo"
        Report.CreateDocument()
    End Sub

    Private Sub BarButtonItem97_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem97.ItemClick
        ' The credits of the order's client.
        Me.CreditosTableAdapter.BuscarCreditosCliente(BDDataSet.Creditos, ClienteCotiza.Text)
        ' The credit grid is grouped; expanding every group shows each credit of the client
        ' without further clicks.
        GridCreditos.ExpandAllGroups()
        MenuVentanas.SelectedTabPage = OpcionesCredito
        CintadeOpciones.SelectedPage = OpCreditos
    End Sub

    ''' <summary>
    ''' Puts the current order on credit to its client: a pending credit numbered as the order,
    ''' owing the order's total. EsPagoAlCredito and IdCredito then mark the order as paid on
    ''' that credit.
    ''' </summary>
    Private Sub BarButtonItem98_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem98.ItemClick
        ' The credit is numbered after the order, so the order must already be saved and have its
        ' number.
        If NCotizaCotiza.Text = "" Then
            MsgBox("Cotiza no guardado...", MsgBoxStyle.Critical, "Alerta")
            Exit Sub
        End If
        ' Under Option Compare Text, "consumidor final" in any casing is refused too. Both tests
        ' run because Or does not short-circuit.
        If ClienteCotiza.Text = "" Or ClienteCotiza.Text = "Consumidor Final" Then
            MsgBox("Debe Seleccionar un Cliente para dar Credito...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        Me.CreditosBindingSource.AddNew()
        Me.CreditosBindingSource.MoveLast()
        Me.CreditosBindingSource.Current("Numero") = NCotizaCotiza.Text
        Me.CreditosBindingSource.Current("Proveedor") = ClienteCotiza.Text
        Me.CreditosBindingSource.Current("Descripcion") = "Credito por Orden No. " & NCotizaCotiza.Text
        Me.CreditosBindingSource.Current("Valor") = CDbl(TotalCotizacion.Text)
        ' The balance starts at the full order total, and nothing has been paid yet.
        Me.CreditosBindingSource.Current("TotalDeuda") = CDbl(TotalCotizacion.Text)
        Me.CreditosBindingSource.Current("ValorPagado") = 0
        Me.CreditosBindingSource.Current("FechaCredito") = Date.Now.Date
        Me.CreditosBindingSource.Current("Estado") = "Pendiente"
        ' EndEdit commits the new row so that Update inserts it.
        Me.CreditosBindingSource.EndEdit()
        Me.CreditosTableAdapter.Update(Me.BDDataSet.Creditos)
        ' The saved row is read back to learn the Id the database gave it.
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        ' Find returns the first credit whose Numero equals the order number, and the binding
        ' moves onto it.
        Me.CreditosBindingSource.Position = Me.CreditosBindingSource.Find("Numero", NCotizaCotiza.Text)
        ' The Id read back ties the order to this credit.
        IdCredito.Text = Me.CreditosBindingSource.Current("Id").ToString
        EsPagoAlCredito.Checked = True
    End Sub

    '---- CLIENTE DEL PAGO (panel Terminar Venta) -----------------------------------------------

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' The client box and its button are usable only while the box is checked; unchecking
            ' locks both again.
            ClienteSeleccionado.Enabled = True
            SimpleButton34.Enabled = True
        Else
            ClienteSeleccionado.Enabled = False
            SimpleButton34.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton34_Click(sender As Object, e As EventArgs) Handles SimpleButton34.Click
        ' The client typed at payment becomes the order's client; CargarTransacciones then offers
        ' the payment types (credits included) that client has.
        If ClienteSeleccionado.Text = Nothing Then
            MsgBox("Debe Ingresar un Cliente...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        ' ClienteCotiza is set first, because CargarTransacciones and UpdateCliente both work from
        ' it.
        ClienteCotiza.Text = ClienteSeleccionado.Text
        CargarTransacciones()
        Me.CotizacionTableAdapter.UpdateCliente(ClienteCotiza.Text, RTNTextEdit1Cliente.Text, NCotizaCotiza.Text)
        ' Unchecking locks the client box and its button again through CheckedChanged.
        CheckBox1.Checked = False
    End Sub

    '---- EMPRESA -------------------------------------------------------------------------------

    Private Sub BtnLogo_Click(sender As Object, e As EventArgs) Handles BtnLogo.Click
        OpenFileDialog1.Title = "Logo de la Empresa"
        OpenFileDialog1.Filter = "Imagenes |*.jpg;*.jpeg;*.png;*.bmp"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Only the file path is saved with the company data. The image loaded here is just the
            ' preview.
            LogoEmpresaTexto.Text = OpenFileDialog1.FileName
            Logo.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        Me.Validate()
        Me.DatosEmpresaBindingSource.EndEdit()
        Me.DatosEmpresaTableAdapter.Update(Me.BDDataSet.DatosEmpresa)
        ' After the reload, the bound boxes hold the saved values, and those are copied to the
        ' captions.
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
        ' The status bar shows the saved name and counters.
        NomEmpresa.Caption = NombreEmpresa.Text
        UltimaFacturaTextEdit.Caption = UltimaFacturaEmpresa.Text
        UltimaCotizaTextEdit.Caption = UltimaCotizaEmpresa.Text
        ' The credit payment reads and raises the receipt counter from this caption.
        UltimoReciboTextEdit.Caption = UltimoReciboEmpresa.Text
    End Sub

    Private Sub BarButtonItem95_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem95.ItemClick
        MenuVentanas.SelectedTabPage = VentanaEmpresa
        CintadeOpciones.SelectedPage = OpOpciones
        ' The window, the ribbon page and the inner tab are all set, so the company data opens
        ' directly.
        XtraTabControl1.SelectedTabPage = VentanaDatosEmpresa
    End Sub

    Private Sub BarButtonItem96_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem96.ItemClick
        MenuVentanas.SelectedTabPage = VentanaEmpresa
        CintadeOpciones.SelectedPage = OpOpciones
        ' The same path as above, ending on the invoice data tab instead.
        XtraTabControl1.SelectedTabPage = VentanaDatosFacturas
    End Sub

    Private Sub BtbActivarInfo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtbActivarInfo.ItemClick
        ' The information page stays hidden until asked for, and SimpleButton19 hides it again.
        Informacion.PageVisible = True
        MenuVentanas.SelectedTabPage = Informacion
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        Informacion.PageVisible = False
    End Sub

    '---- CONSULTAS -----------------------------------------------------------------------------

    Private Sub SimpleButton31_Click(sender As Object, e As EventArgs) Handles SimpleButton31.Click
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        ' The quotes are reloaded from the database and every group is expanded, so each order
        ' shows.
        GridView8.ExpandAllGroups()
    End Sub

    Private Sub SimpleButton67_Click(sender As Object, e As EventArgs) Handles SimpleButton67.Click
        ' Opens the order in focus in the sale screen.
        If NCotizaTextEdit.Text = Nothing Then
            MsgBox("No hay Ninguna Seleccionada...")
            Exit Sub
        End If
        ' The number is set before CargarCotiza runs, so that call finds it in the sale screen's
        ' field.
        NCotizaCotiza.Text = NCotizaTextEdit.Text
        CargarCotiza()
        MenuVentanas.SelectedTabPage = SalidaProducto
        CintadeOpciones.SelectedPage = OpVentas
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' In the same way, VerCotiza takes the order number from NoCotizaVP.
        NoCotizaVP.Text = NCotizaTextEdit.Text
        VerCotiza()
    End Sub

    Private Sub SimpleButton68_Click(sender As Object, e As EventArgs) Handles SimpleButton68.Click
        Me.Validate()
        Me.CotizacionBindingSource.EndEdit()
        ' Edits made in the quote grid are saved here without a reload afterwards.
        Me.CotizacionTableAdapter.Update(Me.BDDataSet.Cotizacion)
    End Sub

End Class
