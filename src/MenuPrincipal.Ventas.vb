Option Compare Text

Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI

Partial Public Class MenuPrincipal

    '---- ORDEN -------------------------------------------------------------------------------

    Private Sub BtnCrearCotizacion_Click(sender As Object, e As EventArgs) Handles BtnCrearCotizacion.Click, NuevaOrden1.ItemClick
        ' The new order takes the next number after the last one stored in DatosEmpresa.
        UltimaCotizaTextEdit.Caption = Val(UltimaCotizaTextEdit.Caption) + 1
        ' The counters are saved in this order: last invoice, last quote, last receipt, and the
        ' company Id that picks the DatosEmpresa row. Only the quote counter changes here; the
        ' other two go back as they stand. Val turns an empty caption into 0, so with no stored
        ' quotes the first order is numbered 1. For example, a caption of 41 becomes 42 and is
        ' saved as the last quote.
        Me.DatosEmpresaTableAdapter.UpdateNumeracion(Val(UltimaFacturaTextEdit.Caption), UltimaCotizaTextEdit.Caption, Val(UltimoReciboTextEdit.Caption), Me.IdSpinEdit.Caption)
        ' The table is reloaded only after the update, so DatosEmpresaBindingSource.Current
        ' matches the stored counters. NumerarCaja's close handler and BarButtonItem86_ItemClick
        ' both read these counters from Current.
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)

        ' From here on the open order is identified by NCotizaCotiza.Text. Line inserts, line
        ' updates, receipts and invoices all pass it as the order key.
        NCotizaCotiza.Text = UltimaCotizaTextEdit.Caption
        FechaCotiza.Value = Date.Now.Date
        ' Each new order starts with the default client and an empty RTN, so data from the
        ' previous order's client does not carry over.
        ClienteCotiza.Text = "Consumidor Final"
        RTNTextEdit1Cliente.Text = ""
        ObservacionesCot.Text = ""
        ' The payment panel is hidden so a payment begun on the previous order cannot be finished
        ' under the new number.
        VTerminarVenta.Visible = False
        ' CargarCotiza runs only after the number, date, client and notes above are set, so it
        ' sees the new order's values.
        CargarCotiza()
        ' The scan field gets focus so the next barcode read goes through CodigoBarraSalida_Leave.
        CodigoBarraSalida.Focus()
    End Sub

    Private Sub BtnBuscarCotiza_Click(sender As Object, e As EventArgs) Handles BtnBuscarCotiza.Click
        ' Unlike BtnCrearCotizacion_Click, this changes neither the counters nor the number, date
        ' or client fields before calling CargarCotiza.
        CargarCotiza()
    End Sub

    Private Sub SalidaProducto_Click(sender As Object, e As EventArgs) Handles SalidaProducto.Click
        ' The quote table is shared with the query grid, so the lines of this order are loaded
        ' again.
        Totales()
        CodigoBarraSalida.Focus()
    End Sub

    '---- PRODUCTO DE LA LINEA ----------------------------------------------------------------

    Private Sub BuscarProductos_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles BuscarProductos.FocusedRowChanged
        ' Same image refresh as the GridView1 and ListaProductos focus handlers, here for the
        ' product search popup.
        MostrarImagenProducto()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Takes the product focused in the search popup with the quantity chosen there, as AGREGAR
        ' does, so not into an order that RevisarFacturaRecibo closed.
        If BtnAgregarCotiza.Enabled = False Then Exit Sub
        ' The quantity chosen in the popup replaces the one in the line editor before the line is
        ' added.
        CantidadCotiza.Value = CantidadSpinEdit.Value
        ' The handler is called directly so price and total are recomputed even when the new
        ' quantity equals the old one and no change event fires.
        CantidadCotiza_EditValueChanged(sender, e)
        ' The popup closes before the add, so the add runs with the line editor as its source.
        CodigoBarraP.ClosePopup()
        ' Reusing the AGREGAR handler keeps one rule for popup and scan: the quantity is added to
        ' an existing line with the same barcode, or else a new line is inserted.
        BtnAgregarCotiza_Click(sender, e)
    End Sub

    Private Sub CantidadCotiza_EditValueChanged(sender As Object, e As EventArgs) Handles CantidadCotiza.EditValueChanged
        ' BuscarPrecioDescuento runs first because the total below reads the price, tax and
        ' discount fields it sets.
        BuscarPrecioDescuento()
        Try
            ' For example, quantity 3, price 10, tax 4.5 and discount 1.5 give 3 * 10 + 4.5 - 1.5
            ' = 33. Any text that CDbl cannot parse is ignored here, and the total keeps its
            ' previous text.
            TotalValorProducto.Text = CStr(CDbl(CantidadCotiza.Text) * CDbl(CostoVentaCotiza.Text) + CDbl(ValorImpuestoCotiza.Text) - CDbl(ValorDescuentoCotiza.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DescuentoProducto_EditValueChanged(sender As Object, e As EventArgs) Handles DescuentoProducto.EditValueChanged
        ' The discount percent turns into the amount taken from the line.
        If IsNumeric(DescuentoProducto.Text) AndAlso IsNumeric(CostoVentaCotiza.Text) Then
            ' For example, 2 units at 50 with a 10 percent discount give 2 * 50 * 10 / 100 = 10.
            ' Writing the amount fires ValorDescuentoCotiza_EditValueChanged, which applies the
            ' maximum and recomputes the total.
            ValorDescuentoCotiza.Text = CStr(CDbl(CantidadCotiza.Text) * CDbl(CostoVentaCotiza.Text) * CDbl(DescuentoProducto.Text) / 100)
        End If
    End Sub

    Private Sub ValorDescuentoCotiza_EditValueChanged(sender As Object, e As EventArgs) Handles ValorDescuentoCotiza.EditValueChanged
        ' The cap is checked only when both values are numeric. Otherwise the code goes straight
        ' to the total.
        If IsNumeric(ValorDescuentoCotiza.Text) AndAlso IsNumeric(ValorDescuentoMaximo.Caption) Then
            If CDbl(ValorDescuentoCotiza.Text) > CDbl(ValorDescuentoMaximo.Caption) Then
                MsgBox("El descuento supera el maximo permitido para este producto...", MsgBoxStyle.Information, "DESCUENTO")
                ' For example, a maximum of 5 and an entered 8 put 5 back in the field. That
                ' assignment fires this handler again, the check now passes and the total is
                ' computed then, which is why this pass can exit.
                ValorDescuentoCotiza.Text = ValorDescuentoMaximo.Caption
                Exit Sub
            End If
        End If
        Try
            ' The discount is an amount, not a percent, and is subtracted once from the whole
            ' line. Parse failures leave the total unchanged.
            TotalValorProducto.Text = CStr(CDbl(CantidadCotiza.Text) * CDbl(CostoVentaCotiza.Text) + CDbl(ValorImpuestoCotiza.Text) - CDbl(ValorDescuentoCotiza.Text))
        Catch ex As Exception

        End Try
    End Sub

    '---- LINEAS DE LA ORDEN ------------------------------------------------------------------

    Private Sub BtnAgregarCotiza_Click(sender As Object, e As EventArgs) Handles BtnAgregarCotiza.Click
        ' The product is the one in the line editor (BuscarPrecioDescuento); the lines are those
        ' of the order, as Totales left them.
        Dim fila As Integer = CotizacionBindingSource.Find("CodigoBarra", CodigoBarraPro.Caption)
        ' Find looks only at the lines now in CotizacionBindingSource, matching on barcode. A
        ' result of -1 means the product is not yet in the order.
        If fila > -1 Then
            ' The product is already in the order, so its line grows by the quantity added.
            Dim Linea As DataRowView = CotizacionBindingSource(fila)
            ' The stored quantity, tax, discount and total each grow by the new amounts, while the
            ' price is replaced by the current one. For example, a line of 2 units with total 22
            ' plus 1 unit with total 11 becomes 3 units with total 33. The row is chosen by order
            ' number and product Id.
            Me.CotizacionTableAdapter.UpdateQuery(Val(Linea("Cantidad")) + CantidadCotiza.Value, CostoVentaCotiza.Text, Val(Linea("Impuesto")) + CDbl(ValorImpuestoCotiza.Text), Val(Linea("Descuento")) + CDbl(ValorDescuentoCotiza.Text), Val(Linea("Total")) + CDbl(TotalValorProducto.Text), NCotizaCotiza.Text, IDProducto.Caption)
        Else
            ' The new line stores a snapshot of the product as it is now: Id, name, quantity,
            ' price, tax, total, discount, purchase cost, category, supplier, order number, brand,
            ' barcode, date and tax rate. The arguments must stay in the order the query declares.
            Me.CotizacionTableAdapter.InsertProductoCotiza(IDProducto.Caption, NombreProductoSalida.Text, CantidadCotiza.Value, CostoVentaCotiza.Text, ValorImpuestoCotiza.Text, TotalValorProducto.Text, ValorDescuentoCotiza.Text, CostoCompraTextEdit.Text, CategoriaPro.Caption, ProveedorPro.Caption, NCotizaCotiza.Text, MarcaPro.Caption, CodigoBarraPro.Caption, FechaCotiza.Value, ImpuestoProducto.Text)
        End If
        ' The lines are reloaded after the write, so a second scan of the same code finds this
        ' line and merges into it instead of inserting again.
        Totales()
        CodigoBarraSalida.Focus()
    End Sub

    Private Sub BtnQuitarCotiza_Click(sender As Object, e As EventArgs) Handles BtnQuitarCotiza.Click
        ' With no rows there is no focused line to name or delete.
        If ListadeSalidas.RowCount = 0 Then Exit Sub
        If MsgBox("Esta seguro de quitar " & ListadeSalidas.GetFocusedRowCellValue(colProducto) & " de la Orden...", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "QUITAR PRODUCTO") = MsgBoxResult.Yes Then
            ' The delete is keyed by the line's own Id, so only the focused row is removed, even
            ' if other rows share its product.
            Me.CotizacionTableAdapter.DeleteProductoCotiza(ListadeSalidas.GetFocusedRowCellValue(colId3))
            ' Totals are recomputed from the stored lines once the row is gone.
            Totales()
        End If
    End Sub

    Private Sub SimpleButton69_Click(sender As Object, e As EventArgs) Handles SimpleButton69.Click
        ' Applies the discount percent to the focused line: the price of its quantity, less the
        ' discount, plus its tax.
        If ListadeSalidas.RowCount = 0 Or Not IsNumeric(DescuentoProducto.Text) Then Exit Sub
        ' Val turns an empty or non-numeric cell into 0, so a line with no quantity ends with a
        ' total of its tax alone.
        Dim Cant As Double = Val(ListadeSalidas.GetFocusedRowCellValue(colCantidad1))
        Dim Precio As Double = Val(ListadeSalidas.GetFocusedRowCellValue(colValor1))
        Dim Imp As Double = Val(ListadeSalidas.GetFocusedRowCellValue(colImpuesto))
        ' The new discount replaces the line's previous discount instead of adding to it.
        Dim Desc As Double = Cant * Precio * CDbl(DescuentoProducto.Text) / 100
        ' For example, 4 units at 25 with tax 6 and 10 percent give a discount of 10 and a total
        ' of 100 + 6 - 10 = 96. The row is chosen by order number and product code.
        Me.CotizacionTableAdapter.UpdateQuery(Cant, Precio, Imp, Desc, Cant * Precio + Imp - Desc, NCotizaCotiza.Text, ListadeSalidas.GetFocusedRowCellValue(colCodigoPro))
        Totales()
    End Sub

    Private Sub QuitarImpuesto_Click(sender As Object, e As EventArgs) Handles QuitarImpuesto.Click
        ' Takes the tax out of every line already in the order, while the order is open; new lines
        ' get no tax while it stays checked.
        If QuitarImpuesto.Checked = True And PanelAgregarQuitar.Enabled = True Then
            ' Every row is read before any reload, so each total loses exactly the tax shown in
            ' the grid at the time of the click.
            For i As Integer = 0 To ListadeSalidas.RowCount - 1
                ' For example, a total of 115 with tax 15 is stored as 100 with tax 0. A later
                ' pass, once the grid shows the zeroed taxes, leaves totals as they are.
                ' Unchecking the box runs nothing, so taxes are not put back.
                Me.CotizacionTableAdapter.UpdateSinImpuesto(Val(ListadeSalidas.GetRowCellValue(i, colTotal)) - Val(ListadeSalidas.GetRowCellValue(i, colImpuesto)), 0, NCotizaCotiza.Text, ListadeSalidas.GetRowCellValue(i, colCodigoPro))
            Next
            Totales()
        End If
    End Sub

    '---- CLIENTE -----------------------------------------------------------------------------

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl1.Click
        ' The clients area and its ribbon page are selected before the button is clicked, so its
        ' action runs with the client screen shown.
        MenuVentanas.SelectedTabPage = OpcionesClientes
        CintadeOpciones.SelectedPage = OpClientes
        BarButtonItem66.PerformClick()
    End Sub

    Private Sub HyperlinkLabelControl2_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl2.Click
        ' Goes back to the default client, clears the RTN and reloads the client's transactions,
        ' as leaving ClienteCotiza does.
        ClienteCotiza.Text = "Consumidor Final"
        RTNTextEdit1Cliente.Text = ""
        CargarTransacciones()
    End Sub

    Private Sub SimpleButton26_Click(sender As Object, e As EventArgs) Handles SimpleButton26.Click
        ' Only the name is taken from the focused client row; the RTN field is left as it is.
        ClienteCotiza.Text = GridView9.GetFocusedRowCellValue(colNombre3)
        CargarTransacciones()
    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        ' Same save order as for categories: pending edits are committed to the dataset, written
        ' with UpdateAll, then reloaded.
        Me.Validate()
        Me.ClientesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        Me.ClientesTableAdapter.Fill(Me.BDDataSet.Clientes)
    End Sub

    '---- PAGO --------------------------------------------------------------------------------

    Private Sub DARSALIDA_Click(sender As Object, e As EventArgs) Handles DARSALIDA.Click
        ' Totals are recomputed first so the row count and TotalCotizacion reflect the stored
        ' lines before the empty check.
        Totales()
        If ListadeSalidas.RowCount = 0 Then
            MsgBox("La Orden no tiene Productos...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        ' The amount due is copied once. Changing lines after this needs the payment panel opened
        ' again to refresh it.
        GranTotal.Text = TotalCotizacion.Text
        EfectivoPaga.Text = Nothing
        Cambio.Text = Nothing
        ' The order's payment type is proposed as the final one and can still be changed in the
        ' panel.
        TPagoFinal.Text = TipoPagoCot.Text
        VTerminarVenta.Visible = True
        TPagoFinal.Focus()
    End Sub

    Private Sub TPagoFinal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TPagoFinal.SelectedIndexChanged
        ' Cash entry, invoice and receipt become available only once a payment type is chosen.
        EfectivoPaga.Enabled = True
        TerminarVenta.Enabled = True
        BntReciboVentas.Enabled = True
        EfectivoPaga.Focus()
    End Sub

    Private Sub EfectivoPaga_EditValueChanged(sender As Object, e As EventArgs) Handles EfectivoPaga.EditValueChanged
        ' A negative value is change owed, a positive one balance still due.
        If IsNumeric(GranTotal.Text) AndAlso IsNumeric(EfectivoPaga.Text) Then
            ' Both texts are numeric here and are subtracted as numbers. For example, a total of
            ' 96 and a payment of 100 give -4, meaning 4 in change.
            Cambio.Text = GranTotal.Text - EfectivoPaga.Text
        End If
    End Sub

    Private Sub BntCancelarVentas_Click(sender As Object, e As EventArgs) Handles BntCancelarVentas.Click
        ' Closing the panel clears the cash and change fields; the order and its lines are
        ' untouched.
        VTerminarVenta.Visible = False
        EfectivoPaga.Text = Nothing
        Cambio.Text = Nothing
    End Sub

    Private Sub TerminarVenta_Click(sender As Object, e As EventArgs) Handles TerminarVenta.Click
        ' In VB a string equals Nothing when it is empty, so a blank payment type also stops here.
        If TPagoFinal.Text = Nothing Then
            MsgBox("Debe Seleccionar un Tipo de Pago...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        If MsgBox("Quieres crear una Factura con estos datos...", vbYesNo, "Alerta") = vbYes Then
            'factura
            NumeracionFactura()
            ' The order number is passed twice, in third and last position.
            Me.RecibosFacturasCotizasTableAdapter.Update(NReciboTextEdit.Caption, UltimaFacturaTextEdit.Caption, NCotizaCotiza.Text, TPagoFinal.Text, FechaCotiza.Value, UsuarioSis.Caption, NCotizaCotiza.Text)
            ' The order header is stored with the client, total, amount in words, payment type,
            ' tax, notes and user, and marked "Terminada". Both daily close reports filter on that
            ' state.
            Me.CotizacionTableAdapter.UpdateSalidas(ClienteCotiza.Text, RTNTextEdit1Cliente.Text, FechaCotiza.Value, TotalCotizacion.Text, ValorLetras.Text, TPagoFinal.Text, TotImpuesto.Text, ObservacionesCot.Text, UsuarioSis.Caption, "Terminada", NCotizaCotiza.Text)
            ' Stock is reduced only after the order is stored as finished.
            RestarInventario()
            ' Counters and client points are reloaded so the window shows what the sale just
            ' saved.
            Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
            Me.ClientesPuntosTableAdapter.Fill(Me.BDDataSet.ClientesPuntos)

            VTerminarVenta.Visible = False
            CargarCotiza()
            ' The invoice shown is the one whose number is in NoFacturaVP when this runs.
            ' SimpleButton46_Click stops with an alert if that field is empty.
            SimpleButton46_Click(sender, e)
        End If
    End Sub

    Private Sub BntReciboVentas_Click(sender As Object, e As EventArgs) Handles BntReciboVentas.Click
        ' Unlike TerminarVenta_Click, this path asks for no confirmation once a payment type is
        ' set.
        If TPagoFinal.Text = Nothing Then
            MsgBox("Debe Seleccionar un Tipo de Pago...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        'recibo
        UltimoReciboTextEdit.Caption = Val(UltimoReciboTextEdit.Caption) + 1
        ' The receipt takes the counter plus one; for example, 120 becomes 121 and is attached to
        ' the open order.
        Me.CotizacionTableAdapter.CrearRecibo(UltimoReciboTextEdit.Caption, NCotizaCotiza.Text)
        Me.CotizacionTableAdapter.UpdateSalidas(ClienteCotiza.Text, RTNTextEdit1Cliente.Text, FechaCotiza.Value, TotalCotizacion.Text, ValorLetras.Text, TPagoFinal.Text, TotImpuesto.Text, ObservacionesCot.Text, UsuarioSis.Caption, "Terminada", NCotizaCotiza.Text)
        ' The new receipt counter is saved with the invoice and quote counters unchanged, so the
        ' next receipt starts from 121.
        Me.DatosEmpresaTableAdapter.UpdateNumeracion(Val(UltimaFacturaTextEdit.Caption), UltimaCotizaTextEdit.Caption, UltimoReciboTextEdit.Caption, Me.IdSpinEdit.Caption)
        RestarInventario()
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
        Me.ClientesPuntosTableAdapter.Fill(Me.BDDataSet.ClientesPuntos)

        VTerminarVenta.Visible = False
        CargarCotiza()
        ' The receipt number is set before ImprimirRecibo, which runs last, once the sale is
        ' stored.
        NoReciboVP.Text = UltimoReciboTextEdit.Caption
        ImprimirRecibo()
    End Sub

    '---- IMPRIMIR ----------------------------------------------------------------------------

    Private Sub ImprimirCot_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ImprimirCot.ItemClick
        ' The print number is set to the open order first. SimpleButton44_Click calls
        ' ImprimirCotiza without setting it and uses whatever number is already there.
        NoCotizaVP.Text = NCotizaCotiza.Text
        ImprimirCotiza()
    End Sub

    Private Sub BarButtonItem93_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem93.ItemClick
        NoCotizaVP.Text = NCotizaCotiza.Text
        ImprimirProforma()
    End Sub

    Private Sub ImprimirReci_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ImprimirReci.ItemClick
        ' The stored receipt of the loaded order is used, not the counter.
        NoReciboVP.Text = NReciboTextEdit.Caption
        ImprimirRecibo()
    End Sub

    Private Sub ImprimirFac_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ImprimirFac.ItemClick
        ' The invoice of the loaded order is copied into NoFacturaVP, which SimpleButton46_Click
        ' checks and filters by.
        NoFacturaVP.Text = NFacturaTextEdit.Caption
        SimpleButton46_Click(sender, e)
    End Sub

    Private Sub SimpleButton44_Click(sender As Object, e As EventArgs) Handles SimpleButton44.Click
        ImprimirCotiza()
    End Sub

    Private Sub SimpleButton45_Click(sender As Object, e As EventArgs) Handles SimpleButton45.Click
        ImprimirRecibo()
    End Sub

    Private Sub SimpleButton46_Click(sender As Object, e As EventArgs) Handles SimpleButton46.Click
        ' An empty number ends the method after the alert, with no report built.
        If NoFacturaVP.Text = "" Then MsgBox("Factura no guardada para esta cotiza...", vbCritical, "Alerta") : Exit Sub

        Dim Reporte As New VerFacturas
        DocumentViewer1.DocumentSource = Reporte
        ' The parameter is set before CreateDocument, so the pages are built for this invoice.
        Reporte.Parameters("BPorFactura").Value = NoFacturaVP.Text
        Reporte.CreateDocument()
        ' The preview tab and the print ribbon page are shown and selected, as for the other
        ' reports.
        Vista.PageVisible = True
        MenuVentanas.SelectedTabPage = Vista
        OpRibbonImprimir.Visible = True
        CintadeOpciones.SelectedPage = OpRibbonImprimir
    End Sub

    Private Sub MetodoImprimir_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetodoImprimir.SelectedIndexChanged
        ' MenuPrincipal_FormClosing saves the settings.
        My.Settings.FormatoImprimir = MetodoImprimir.Text
        ' The ribbon caption mirrors the chosen format so the current choice stays visible.
        MetodoImprimir22.Caption = MetodoImprimir.Text
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ' Closes the preview and goes back to the sale.
        Vista.PageVisible = False
        ' Hiding the print page and selecting the sales tab and ribbon page undoes what the report
        ' buttons showed.
        OpRibbonImprimir.Visible = False
        MenuVentanas.SelectedTabPage = SalidaProducto
        CintadeOpciones.SelectedPage = OpVentas
    End Sub

    '---- CAJA --------------------------------------------------------------------------------

    Private Sub BarButtonItem90_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem90.ItemClick
        AperturaCaja.Show()
        ' NumerarCaja runs after Show, so the numbers it proposes are written into the open
        ' window.
        NumerarCaja(AperturaCaja, AperturaCaja.UltimaCotizaTextEdit, AperturaCaja.UltimoReciboTextEdit)
        AperturaCaja.Select()
    End Sub

    Private Sub BarButtonItem91_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem91.ItemClick
        CierreCaja.Show()
        NumerarCaja(CierreCaja, CierreCaja.UltimaCotizaTextEdit, CierreCaja.UltimoReciboTextEdit)
        CierreCaja.Select()
    End Sub

    Private Sub BarButtonItem92_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem92.ItemClick
        GastosDiarios.Show()
        NumerarCaja(GastosDiarios, GastosDiarios.UltimaCotizaTextEdit, GastosDiarios.UltimoReciboTextEdit)
        GastosDiarios.Select()
    End Sub

    ''' <summary>
    ''' A cash entry is an order with a receipt of its own: its window books it under the numbers
    ''' after the last ones and saves them as the company's counters; once it closes, the counters
    ''' that Nueva Orden and the receipt read take the saved numbers.
    ''' </summary>
    Private Sub NumerarCaja(Ventana As Form, Cotiza As DevExpress.XtraEditors.TextEdit, Recibo As DevExpress.XtraEditors.TextEdit)
        ' For example, a last quote of 41 and a last receipt of 120 propose 42 and 121. Val turns
        ' an empty caption into 0.
        Cotiza.EditValue = Val(UltimaCotizaTextEdit.Caption) + 1
        Recibo.EditValue = Val(UltimoReciboTextEdit.Caption) + 1
        ' A handler is added on each call. Every attached handler runs the same reload and copy
        ' when the window closes, so the captions end up the same.
        AddHandler Ventana.FormClosed, Sub()
                                           Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
                                           ' Current is the DatosEmpresa row at the binding
                                           ' position after Fill. Its values are copied as text,
                                           ' which later readers parse with Val.
                                           UltimaCotizaTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimaCotiza").ToString
                                           UltimoReciboTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimoRecibo").ToString
                                       End Sub
    End Sub

    Private Sub BarButtonItem94_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem94.ItemClick
        ' The slip sent to the cash printer opens the drawer.
        If My.Settings.ImpresoraCaja = "Ninguna" Or My.Settings.ImpresoraCaja = Nothing Then
            MsgBox("No hay Ninguna Impresora de Caja Configurada...")
        Else
            Dim report As New AbrirCaja
            ' The printer is set before the document is built and printed.
            report.PrinterName = My.Settings.ImpresoraCaja
            report.CreateDocument()
            report.Print("")
        End If
    End Sub

    Private Sub BarButtonItem87_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem87.ItemClick
        Exoneradas.Show()
        Exoneradas.Select()
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        ' Totals are recomputed before the grand total is handed to Pagar, and the value is set
        ' before the window shows.
        Totales()
        Pagar.GranTotal.Text = TotalCotizacion.Text
        Pagar.Show()
        Pagar.Select()
    End Sub

    '---- NAVEGACION --------------------------------------------------------------------------

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As EventArgs) Handles BarButtonItem4.ItemClick, SimpleButton43.Click
        ' Entering the sales area also reloads the open order through CargarCotiza.
        MenuVentanas.SelectedTabPage = SalidaProducto
        CintadeOpciones.SelectedPage = OpVentas
        CargarCotiza()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As EventArgs) Handles BarButtonItem5.ItemClick, SimpleButton25.Click
        MenuVentanas.SelectedTabPage = OpcionesProductos
        CintadeOpciones.SelectedPage = OpProductos
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As EventArgs) Handles BarButtonItem6.ItemClick, SimpleButton24.Click
        MenuVentanas.SelectedTabPage = OpcionesClientes
        CintadeOpciones.SelectedPage = OpClientes
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As EventArgs) Handles BarButtonItem7.ItemClick, SimpleButton22.Click
        MenuVentanas.SelectedTabPage = OpcionesProveedores
        CintadeOpciones.SelectedPage = OpProveedor
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As EventArgs) Handles BarButtonItem8.ItemClick, SimpleButton21.Click
        ' Credits are reloaded each time the credit area is entered, so the grid shows stored
        ' balances.
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        MenuVentanas.SelectedTabPage = OpcionesCredito
        CintadeOpciones.SelectedPage = OpCreditos
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        MenuVentanas.SelectedTabPage = VentanaEmpresa
        CintadeOpciones.SelectedPage = OpOpciones
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        ' Only the tab changes here; the ribbon page stays as it was.
        MenuVentanas.SelectedTabPage = ConsultasMovimientos
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        MenuVentanas.SelectedTabPage = ListaDeProductos
        CintadeOpciones.SelectedPage = OpProductos
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        MenuVentanas.SelectedTabPage = ConsultasProducto
        CintadeOpciones.SelectedPage = OpProductos
    End Sub

    Private Sub MenuVentanas_Click(sender As Object, e As EventArgs) Handles MenuVentanas.Click
        ' Each area shows the ribbon page of its options.
        Select Case True
            Case MenuVentanas.SelectedTabPage Is SalidaProducto
                CintadeOpciones.SelectedPage = OpVentas
            Case MenuVentanas.SelectedTabPage Is OpcionesProductos, MenuVentanas.SelectedTabPage Is ListaDeProductos, MenuVentanas.SelectedTabPage Is ConsultasProducto
                CintadeOpciones.SelectedPage = OpProductos
            Case MenuVentanas.SelectedTabPage Is OpcionesClientes
                CintadeOpciones.SelectedPage = OpClientes
            Case MenuVentanas.SelectedTabPage Is OpcionesProveedores
                CintadeOpciones.SelectedPage = OpProveedor
            Case MenuVentanas.SelectedTabPage Is OpcionesCredito
                CintadeOpciones.SelectedPage = OpCreditos
            Case MenuVentanas.SelectedTabPage Is VentanaEmpresa
                CintadeOpciones.SelectedPage = OpOpciones
            Case MenuVentanas.SelectedTabPage Is Vista
                CintadeOpciones.SelectedPage = OpRibbonImprimir
        End Select
    End Sub

    Private Sub BarButtonItem86_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem86.ItemClick
        ' Reloads everything the window shows.
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
        Me.ProveedoresTableAdapter.Fill(Me.BDDataSet.Proveedores)
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
        Me.ClientesTableAdapter.Fill(Me.BDDataSet.Clientes)
        Me.ClientesPuntosTableAdapter.Fill(Me.BDDataSet.ClientesPuntos)
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Me.CategoriasProTableAdapter.Fill(Me.BDDataSet.CategoriasPro)
        Me.FormasPagoTableAdapter.Fill(Me.BDDataSet.FormasPago)
        Me.ImpuestosTableAdapter.Fill(Me.BDDataSet.Impuestos)
        Me.UnidadesMedidasTableAdapter.Fill(Me.BDDataSet.UnidadesMedidas)
        Me.LugaresAlmacenTableAdapter.Fill(Me.BDDataSet.LugaresAlmacen)
        Me.TiposDescuentosTableAdapter.Fill(Me.BDDataSet.TiposDescuentos)
        Me.UsuariosTableAdapter.Fill(Me.BDDataSet.Usuarios)
        ' These captions feed later steps: the counters are read with Val by new orders, receipts
        ' and cash windows, and the Id picks the row UpdateNumeracion writes.
        NomEmpresa.Caption = Me.DatosEmpresaBindingSource.Current("Nombre").ToString
        IdSpinEdit.Caption = Me.DatosEmpresaBindingSource.Current("Id").ToString
        UltimaFacturaTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimaFactura").ToString
        UltimaCotizaTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimaCotiza").ToString
        UltimoReciboTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimoRecibo").ToString
        ' Client credits and the open order are loaded last, once every table is refreshed.
        llenarCreditosClientes()
        CargarCotiza()
    End Sub

    '---- VENTANAS ----------------------------------------------------------------------------

    Private Sub BarButtonItem76_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem76.ItemClick
        PermisosUsu.Show()
        PermisosUsu.Select()
    End Sub

    Private Sub BarButtonItem82_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem82.ItemClick
        ImpuestosUsados.Show()
        ImpuestosUsados.Select()
    End Sub

    Private Sub BarButtonItem83_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem83.ItemClick
        FormasDePago.Show()
        FormasDePago.Select()
    End Sub

    Private Sub BarButtonItem89_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem89.ItemClick
        UnidadesMedidas.Show()
        UnidadesMedidas.Select()
    End Sub

    Private Sub BarButtonItem80_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem80.ItemClick
        'VENTAS DEL DIA
        Dim Reporte As New GeneralVentas
        DocumentViewer1.DocumentSource = Reporte
        ' Both dates are today, so the report covers only today's sales.
        Reporte.Parameters("FechaSalida1").Value = Date.Now.Date
        Reporte.Parameters("FechaSalida2").Value = Date.Now.Date
        Reporte.Parameters("Estado").Value = "Terminada"
        Dim Ingresos As New BDDataSetTableAdapters.IngresoFacturasTableAdapter
        Dim Gastos As New BDDataSetTableAdapters.ControlGastosTableAdapter
        ' The sums run from midnight to the current moment. For example, 1234567.5 shows as
        ' "1,234,567.5".
        Reporte.XrLabel6.Text = Format(Ingresos.SumFacturasRangoFechas(Date.Now.Date, Date.Now), "###,###,###.##")
        Reporte.XrLabel5.Text = Format(Gastos.SumTotalRangoFechas(Date.Now.Date, Date.Now), "###,###,###.##")
        ' Besides today's finished sales, the filter leaves out lines whose product code is '01'
        ' and those whose payment type is 'COTIZACION'.
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01'  And [TipodePago] <> 'COTIZACION'"
        Reporte.CreateDocument()
        Vista.PageVisible = True
        MenuVentanas.SelectedTabPage = Vista
        OpRibbonImprimir.Visible = True
        CintadeOpciones.SelectedPage = OpRibbonImprimir
    End Sub

    Private Sub BarButtonItem81_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem81.ItemClick
        'FACTURAS DE INGRESO DEL DIA
        Dim Reporte As New GeneralFacturasIngresos
        DocumentViewer1.DocumentSource = Reporte
        ' Both dates are today, and the filter matches on the entry date of each invoice.
        Reporte.Parameters("FechaSalida1").Value = Date.Now.Date
        Reporte.Parameters("FechaSalida2").Value = Date.Now.Date
        Reporte.FilterString = "InDateRange([FechaIngreso], ?FechaSalida1, ?FechaSalida2)"
        Reporte.CreateDocument()
        Vista.PageVisible = True
        MenuVentanas.SelectedTabPage = Vista
        OpRibbonImprimir.Visible = True
        CintadeOpciones.SelectedPage = OpRibbonImprimir
    End Sub

End Class
