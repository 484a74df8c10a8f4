Option Compare Text

Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Data.Helpers
Imports DevExpress.Data.Svg
Imports DevExpress.Drawing.Printing
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils.Taskbar
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraBars.Internal
Imports DevExpress.XtraBars.Localization
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class MenuPrincipal


    ''' <summary>
    ''' The check box acts as an unlock switch: the payment-type editor and its apply button are
    ''' enabled only while it is checked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            EditarTipoPago.Enabled = True
            CambiarTipoPago.Enabled = True
        Else
            EditarTipoPago.Enabled = False
            CambiarTipoPago.Enabled = False
        End If
    End Sub

    Private Sub CambiarTipoPago_Click(sender As Object, e As EventArgs) Handles CambiarTipoPago.Click
        ' For a String, VB's = treats Nothing and the empty string as equal, so this branch runs
        ' when the quotation number box is blank.
        If NCotizaTextEdit1.Text = Nothing Then
            MsgBox("No hay Ninguna Seleccionada para realizar algun cambio")
        Else

            ' MsgBox returns a MsgBoxResult, which is stored as an Integer here and compared with
            ' MsgBoxResult.Yes below.
            Dim result As Integer = MsgBox("Esta seguro de realizar el cambio de tipo de Pago...", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "CAMBIO DE PAGO")
            If result = MsgBoxResult.Yes Then
                ' The update is keyed by the quotation number and then the table is refilled, so
                ' the grid shows the stored value rather than the edited text.
                CotizacionTableAdapter.UpdateTipoPago(EditarTipoPago.Text, NCotizaTextEdit1.Text)
                CotizacionTableAdapter.Fill(BDDataSet.Cotizacion)
                EditarTipoPago.Enabled = False
                CambiarTipoPago.Enabled = False
                ' Unchecking also raises CheckBox3_CheckedChanged, which disables the same two
                ' controls again, so the switch and the controls stay in step.
                CheckBox3.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports GridView14 as it is currently shown, with any grid filtering and sorting applied, to
    ''' the path chosen in the save dialog. Cancel writes nothing.
    ''' </summary>
    Private Sub SimpleButton40_Click(sender As Object, e As EventArgs) Handles SimpleButton40.Click

        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Datos de Produstos"

        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            GridView14.ExportToXlsx(SaveFileDialog1.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Same unlock pattern as the payment-type switch, here for the client name editor and its
    ''' apply button.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            EditarCliente.Enabled = True
            CambiarCliente.Enabled = True
        Else
            EditarCliente.Enabled = False
            CambiarCliente.Enabled = False
        End If
    End Sub

    Private Sub CambiarCliente_Click(sender As Object, e As EventArgs) Handles CambiarCliente.Click
        If NCotizaTextEdit1.Text = Nothing Then
            MsgBox("No hay Ninguna Seleccionada para realizar algun cambio")
        Else

            Dim result As Integer = MsgBox("Esta seguro de realizar el cambio de Nombre de Cliente...", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "CAMBIO DE CLIENTE")
            If result = MsgBoxResult.Yes Then
                ' Passes the edited name, the client code and the quotation number to the adapter,
                ' then refills the table so the change is visible.
                CotizacionTableAdapter.UpdateCliente(EditarCliente.Text, CodigoClienteTextEdit.Text, NCotizaTextEdit1.Text)
                CotizacionTableAdapter.Fill(BDDataSet.Cotizacion)
                EditarCliente.Enabled = False
                CambiarCliente.Enabled = False
                CheckBox4.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The next three handlers take the same search text and run different adapter queries: by
    ''' quotation, by receipt and by invoice number. Each one replaces the rows in
    ''' BDDataSet.Cotizacion with its results.
    ''' </summary>
    Private Sub SimpleButton49_Click(sender As Object, e As EventArgs) Handles SimpleButton49.Click
        CotizacionTableAdapter.BuscarCotiza(BDDataSet.Cotizacion, NumeroBuscar.Text)
    End Sub

    Private Sub SimpleButton50_Click(sender As Object, e As EventArgs) Handles SimpleButton50.Click
        CotizacionTableAdapter.BuscarRecibo(BDDataSet.Cotizacion, NumeroBuscar.Text)
    End Sub

    Private Sub SimpleButton51_Click(sender As Object, e As EventArgs) Handles SimpleButton51.Click
        CotizacionTableAdapter.BuscarFactura(BDDataSet.Cotizacion, NumeroBuscar.Text)
    End Sub

    Private Sub BarButtonItem26_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        EstantePosicionProductos.Show()
    End Sub

    Private Sub BarButtonItem99_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem99.ItemClick
        ControlGastosTienda.Show()
    End Sub

    ''' <summary>
    ''' The report viewer form is shown first. The report then gets its parameter and a filter that
    ''' refers to that parameter by name, so only the credit matching NumeroCredito is printed. The
    ''' document is created after the report is assigned to the viewer, and the viewer's print
    ''' ribbon page is selected.
    ''' </summary>
    Private Sub SimpleButton27_Click(sender As Object, e As EventArgs) Handles SimpleButton27.Click

        VistasReportes.Show()
        Dim myReport As New ReporteCreditos
        myReport.Parameters.Item("NoCredito").Value = NumeroCredito.Text
        myReport.FilterString = "[Numero] = ?NoCredito"
        VistasReportes.DocumentViewer1.DocumentSource = myReport
        myReport.CreateDocument()
        VistasReportes.RibbonControl1.SelectedPage = VistasReportes.RibbonPage5

    End Sub

    Private Sub BtnComprobante_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnComprobante.ItemClick
        ' Requires a saved quotation number before building the delivery receipt. The report is
        ' filtered on NCotiza through the BPorCotizacion parameter.
        If NCotizaCotiza.Text = "" Then
            MsgBox("Cotiza no guardado...", MsgBoxStyle.Critical, "Alerta")
        Else
            Dim myReport As New ComprobanteEntregado
            Me.DocumentViewer1.DocumentSource = myReport
            myReport.Parameters.Item("BPorCotizacion").Value = NCotizaCotiza.Text
            myReport.FilterString = "[NCotiza] = ?BPorCotizacion"
            myReport.CreateDocument()
            ' Makes the preview tab and the print ribbon page visible and selects both, so the
            ' user lands on the rendered receipt.
            Vista.PageVisible = True
            MenuVentanas.SelectedTabPage = Vista
            OpRibbonImprimir.Visible = True
            CintadeOpciones.SelectedPage = OpRibbonImprimir
        End If

    End Sub

    Private Sub BarButtonItem100_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem100.ItemClick

        Devoluciones.Show()
        Devoluciones.Select()

    End Sub

    Private Sub BarButtonItem101_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem101.ItemClick

        ' Refreshes quotations first so the closing report reads current data.
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)

        Dim myReport4 As New CierreGeneral
        Me.DocumentViewer1.DocumentSource = myReport4
        ' Both date parameters are today, so InDateRange covers only today. Rows are also limited
        ' to state "Terminada" and to the user name shown in UsuarioSis.
        myReport4.Parameters.Item("FechaSalida1").Value = Date.Now.Date
        myReport4.Parameters.Item("FechaSalida2").Value = Date.Now.Date
        myReport4.Parameters.Item("Usuario").Value = UsuarioSis.Caption
        myReport4.Parameters.Item("Estado").Value = "Terminada"
        myReport4.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [Responsable] = ?Usuario"
        myReport4.CreateDocument()
        ' Prints through the printing system of the viewer's document source, which is the report
        ' assigned above, so it goes straight to the printer without a preview step.
        Dim printTool4 As New PrintToolBase(DocumentViewer1.DocumentSource.PrintingSystem)
        printTool4.Print()

    End Sub

    Private Sub SimpleButton56_Click_1(sender As Object, e As EventArgs) Handles SimpleButton56.Click
        If ComboBoxCategorias.Text = "Ver Todos" Then
            Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
            CostoVentaTextEdit1.ReadOnly = True
        Else
            Me.BDProductosTableAdapter.BuscarServicio(Me.BDDataSet.BDProductos, ComboBoxCategorias.Text)
        End If

        ' This check runs after either branch, so whether the sale price can be edited depends
        ' only on EditableEnVentaCheckEdit, not on the category chosen.
        If EditableEnVentaCheckEdit.Checked = True Then
            CostoVentaTextEdit1.ReadOnly = False
        Else
            CostoVentaTextEdit1.ReadOnly = True
        End If

    End Sub

    Private Sub SimpleButton76_Click(sender As Object, e As EventArgs) Handles SimpleButton76.Click

        ' Reloads every product, locks the sale price and clears the auto-filter conditions on the
        ' search grid.
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
        CostoVentaTextEdit1.ReadOnly = True
        BuscarProductos.ResetAutoFilterConditions()

    End Sub

    Private Sub SimpleButton63_Click(sender As Object, e As EventArgs) Handles SimpleButton65.Click

        ' Validate and EndEdit must run first so the category edit in progress reaches the
        ' dataset. UpdateAll then writes every changed table of BDDataSet, and the refill reloads
        ' the stored categories.
        Me.Validate()
        Me.CategoriasProBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
        Me.CategoriasProTableAdapter.Fill(Me.BDDataSet.CategoriasPro)

    End Sub

    Private Sub SimpleButton54_Click(sender As Object, e As EventArgs) Handles SimpleButton54.Click

        ' Replaces the product rows with the Categorias query result for the text in ComboBox4.
        ' SimpleButton55 below restores the full list.
        Me.BDProductosTableAdapter.Categorias(Me.BDDataSet.BDProductos, ComboBox4.Text)

    End Sub

    Private Sub SimpleButton55_Click(sender As Object, e As EventArgs) Handles SimpleButton55.Click

        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)

    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles ImagenProPictureBox.Click

        ' Copies the trimmed photo field into the DatoFoto caption before VerFoto opens, so the
        ' viewer form can read it from there.
        DatoFoto.Caption = FotoTextEdit4.Text.Trim
        VerFoto.Show()

    End Sub

    Private Sub SimpleButton59_Click(sender As Object, e As EventArgs) Handles SimpleButton59.Click

        ' Loads the credits for the name in ProveedorCredito and expands every group, so all rows
        ' are visible at once.
        CreditosTableAdapter.BuscarCreditosCliente(BDDataSet.Creditos, ProveedorCredito.Text)
        GridCreditos.ExpandAllGroups()

    End Sub

    Private Sub BarButtonItem103_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem103.ItemClick
        Me.CreditosTableAdapter.BuscarCreditosCliente(BDDataSet.Creditos, ProveedorCredito.Text)
        GridCreditos.ExpandAllGroups()
        ' Runs the same search as SimpleButton59 and then moves the grid focus one row forward.
        GridCreditos.MoveNext()
    End Sub

    Private Sub BarButtonItem104_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem104.ItemClick

        PagoMultipleCredito.Show()
        PagoMultipleCredito.Select()

    End Sub

    Private Sub BarButtonItem34_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem34.ItemClick

        VistasReportes.Show()
        VistasReportes.Select()

    End Sub

    Private Sub ListadeSalidas_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles ListadeSalidas.FocusedRowChanged
        ' Find returns -1 when no product has the focused row's barcode. Only a match moves the
        ' product binding source, and only after the move is MostrarImagenProducto called, so the
        ' image follows the selected product.
        Dim fila As Integer = BDProductosBindingSource.Find("CodigoBarra", ListadeSalidas.GetFocusedRowCellValue(colCodigoBarra5))
        If fila > -1 Then
            BDProductosBindingSource.Position = fila
            MostrarImagenProducto()
        End If

        ' Any exception from reading the category cell, for example when no row is focused, is
        ' ignored and the category label is left unchanged.
        Try
            CategoriaProSelecc.Text = ListadeSalidas.GetFocusedRowCellValue(colCategoriaProCot)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem109_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem109.ItemClick

        ' An unset or empty installer path shows a message and does nothing else.
        If My.Settings.InstaladorEnRed = Nothing Then
            MsgBox("No hay Ninguna Actualizacion o Ninguna Ruta de Instalador en Red Configurada...")
        Else
            Dim result As Integer = MsgBox("Esta seguro de realizar Esta Operacion Cerrara el Sistema...", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Instalar Actualizacion")
            If result = MsgBoxResult.Yes Then
                ' Application.Exit runs only after Start succeeds. If starting the installer
                ' throws, the application keeps running and the same message is shown.
                Try
                    Dim prc As Process = New Process()
                    prc.StartInfo.FileName = My.Settings.InstaladorEnRed
                    prc.StartInfo.Arguments = ""
                    prc.Start()
                    Application.Exit()
                Catch ex As Exception
                    MsgBox("No hay Ninguna Actualizacion o Ninguna Ruta de Instalador en Red Configurada...")
                End Try
            End If
        End If
    End Sub

    Private Sub BarButtonItem110_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem110.ItemClick
        RutaServidor.Show()
        RutaServidor.Select()
    End Sub

    Private Sub SimpleButton47_Click_1(sender As Object, e As EventArgs) Handles SimpleButton47.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Pdf |*.Pdf"
        SaveFileDialog1.FileName = "Etiqueta Lista de Productos en Inventario"

        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Exports the tile view to PDF at the chosen path. Cancel writes nothing.
            TileView1.ExportToPdf(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton48_Click(sender As Object, e As EventArgs) Handles SimpleButton48.Click
        ' Enables the category entry panel and puts the cursor in its first field.
        PanelControl2.Enabled = True
        CategoriaProductoTextEdit.Focus()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        GridView8.ExpandAllGroups()
    End Sub

    Private Sub SimpleButton17_Click_1(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        GridView8.CollapseAllGroups()
    End Sub

    Private Sub BarButtonItem111_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem111.ItemClick
        VerTablas.Show()
        VerTablas.Select()
    End Sub

    Private Sub MenuPrincipal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The preview choice and the paper size are stored as text, and Save writes them to the
        ' user settings file so they last until the next run.
        My.Settings.VistaPreviaDefinida = SinVistaPrevia.EditValue.ToString
        My.Settings.PapelDefinido = PapelPOS.EditValue.ToString
        My.Settings.Save()
    End Sub

    Private Sub NombreClientes_EditValueChanged(sender As Object, e As EventArgs) Handles NombreClientes.EditValueChanged
        ' The default client "Consumidor Final" locks the name editor. Any other value unlocks it
        ' again.
        If NombreClientes.Text = "Consumidor Final" Then
            NombreClientes.ReadOnly = True
        Else
            NombreClientes.ReadOnly = False
        End If
    End Sub

    Private Sub SimpleButton60_Click(sender As Object, e As EventArgs) Handles SimpleButton60.Click
        ' Loads the quotations whose dates fall between the two pickers. The query decides whether
        ' the ends of the range are included.
        CotizacionTableAdapter.MostrarSegunRangoFecha(BDDataSet.Cotizacion, Fecha1.Value, Fecha2.Value)
    End Sub

    Private Sub SimpleButton63_Click_1(sender As Object, e As EventArgs) Handles SimpleButton63.Click

        ' Builds a comma-separated list. For example, an empty field followed by "A" and then "B"
        ' gives "A,B". The existing text is trimmed before each new entry is added.
        If CreditosHabilitadosTextEdit.Text = Nothing Then
            CreditosHabilitadosTextEdit.Text = ComboBox5.Text
        Else
            CreditosHabilitadosTextEdit.Text = CreditosHabilitadosTextEdit.Text.Trim() + "," + ComboBox5.Text
        End If

    End Sub

    Private Sub ClienteCotiza_Leave(sender As Object, e As EventArgs) Handles ClienteCotiza.Leave

        ' Reloads the transactions each time focus leaves the client field.
        CargarTransacciones()

    End Sub

    Private Sub CreditosCheckEdit_CheckedChanged(sender As Object, e As EventArgs) Handles CreditosCheckEdit.CheckedChanged

        ' A payment-due date applies only to credit sales, so its picker is enabled only while the
        ' credit box is checked.
        If CreditosCheckEdit.Checked = True Then
            FechaPagoCreditoDateEdit.Enabled = True
        Else
            FechaPagoCreditoDateEdit.Enabled = False
        End If

    End Sub

    Private Sub CodigoBarraComboBox_Leave(sender As Object, e As EventArgs) Handles CodigoBarraComboBox.Leave

        CantidadCotiza.Value = 1
        ' Quantity is forced to 1 first, so the total is cost plus tax minus discount. For example
        ' 1 * 10 + 1.5 - 0.5 gives 11. If any of the four fields does not hold numeric text, CDbl
        ' raises, the total is cleared and the user is told.
        Try
            TotalValorProducto.Text = CStr(CDbl(CantidadCotiza.Text) * CDbl(CostoVentaCotiza.Text) + CDbl(ValorImpuestoCotiza.Text) - CDbl(ValorDescuentoCotiza.Text))
            BtnAgregarCotiza.Focus()
        Catch ex As Exception
            TotalValorProducto.Text = Nothing
            MsgBox("Los valores de precio, impuesto o descuento no son validos...", MsgBoxStyle.Critical, "Alerta")
        End Try

    End Sub

    Private Sub CodigoBarraSalida_Leave(sender As Object, e As EventArgs) Handles CodigoBarraSalida.Leave

        ' An empty scan clears the product grid's auto-filter and does nothing more.
        If CodigoBarraSalida.Text = Nothing Then
            ListaProductos.ResetAutoFilterConditions()
        Else
            ' The product table is reloaded before the search so that products added since the
            ' last load can be found.
            Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
            Dim fila As Integer = BDProductosBindingSource.Find("CodigoBarra", CodigoBarraSalida.Text)
            If fila > -1 Then
                BDProductosBindingSource.Position = fila
                ' Copies the scanned code into the quotation barcode field, sets quantity to 1 and
                ' looks up price and discount before the total is worked out.
                CodigoBarraComboBox.Text = CodigoBarraSalida.Text
                CantidadCotiza.Value = 1
                BuscarPrecioDescuento()

                Try
                    ' A failure in the total or focus clears the total and the user is told.
                    TotalValorProducto.Text = CStr(CDbl(CantidadCotiza.Text) * CDbl(CostoVentaCotiza.Text) + CDbl(ValorImpuestoCotiza.Text) - CDbl(ValorDescuentoCotiza.Text))
                    BtnAgregarCotiza.Focus()
                Catch ex As Exception
                    TotalValorProducto.Text = Nothing
                    MsgBox("Los valores de precio, impuesto o descuento no son validos...", MsgBoxStyle.Critical, "Alerta")
                End Try

            Else

                ' An unknown code clears the list filter, tells the user and returns focus to the
                ' scanner field.
                ListaProductos.ResetAutoFilterConditions()

                MessageBox.Show("No Existe este codigo o Producto en la Base de Datos...")

                CodigoBarraSalida.Focus()

            End If
            ' The scanner field is cleared on both the found and not-found paths, ready for the
            ' next scan.
            CodigoBarraSalida.Text = Nothing
        End If
    End Sub

    Private Sub TipoPagoCot_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipoPagoCot.SelectedIndexChanged

        ' The payment-form binding source is moved only while the add/remove panel is enabled, and
        ' only when a payment form with that name exists.
        If PanelAgregarQuitar.Enabled = True Then
            Dim fila As Integer = FormasPagoBindingSource.Find("TipoPago", TipoPagoCot.Text)
            If fila > -1 Then
                FormasPagoBindingSource.Position = fila
            End If
        End If

    End Sub

    Private Sub CantidadSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles CantidadSpinEdit.EditValueChanged
        ' Quantities below 1 disable SimpleButton8. For example, 0 disables it and 1 enables it
        ' again.
        If CantidadSpinEdit.Value < 1 Then
            SimpleButton8.Enabled = False
        Else
            SimpleButton8.Enabled = True
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        MostrarImagenProducto()

    End Sub

    Private Sub ListaProductos_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles ListaProductos.FocusedRowChanged

        MostrarImagenProducto()

    End Sub

    Private Sub BarToggleSwitchItem2_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarToggleSwitchItem2.CheckedChanged
        ' The toggle turns cell merging in the product list on or off.
        ListaProductos.OptionsView.AllowCellMerge = BarToggleSwitchItem2.Checked
    End Sub

    Private Sub ListadeSalidas_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles ListadeSalidas.ValidateRow
        Try
            ' Val reads the leading number in each cell and gives 0 when there is none. For
            ' example, a price of 12.5, a quantity of 2 and a discount of 5 give a total of 20.
            ListadeSalidas.SetFocusedRowCellValue(colTotal, Val(ListadeSalidas.GetFocusedRowCellValue(colValor1)) * Val(ListadeSalidas.GetFocusedRowCellValue(colCantidad1)) - Val(ListadeSalidas.GetFocusedRowCellValue(colDescuento)))
            ' Finds the Cotizacion row whose Id matches the edited grid row, so that only this row
            ' is sent to the database by Update.
            Dim masterRow As BDDataSet.CotizacionRow = BDDataSet.Cotizacion.FindById(CInt(ListadeSalidas.GetFocusedRowCellValue(colId13)))

            ' Validate and EndEdit commit pending grid edits to the row before Update sends it.
            ' Totales runs only after the save succeeds, and any exception skips the rest and
            ' is shown to the user.
            Validate()

            CotizacionBindingSource.EndEdit()
            CotizacionTableAdapter.Update(masterRow)
            Totales()
        Catch ex As Exception
            MsgBox("No se pudo guardar el cambio: " & ex.Message, MsgBoxStyle.Critical, "Alerta")
        End Try
    End Sub

    Private Sub BarButtonItem113_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem113.ItemClick

        VentasUsuarios.Show()
        VentasUsuarios.Select()
        VentasUsuarios.Focus()

    End Sub

    ''' <summary>
    ''' These four menu items all open the same Acceso form.
    ''' </summary>
    Private Sub BarButtonItem112_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem112.ItemClick
        Acceso.Show()
    End Sub

    Private Sub BarButtonItem114_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem114.ItemClick
        Acceso.Show()
    End Sub

    Private Sub BarButtonItem115_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem115.ItemClick
        Acceso.Show()
    End Sub

    Private Sub BarButtonItem116_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem116.ItemClick
        Acceso.Show()
    End Sub

    Private Sub CodigoBarraP_Click(sender As Object, e As EventArgs) Handles CodigoBarraP.Click
        BDProductosTableAdapter.Fill(BDDataSet.BDProductos)

        ComboBoxCategorias.SelectedItem = "Ver Todos"
        CostoVentaTextEdit1.ReadOnly = True
        ' Moves focus to the grid row with this fixed handle and opens its in-place editor, so the
        ' user can type into it straight away.
        BuscarProductos.FocusedRowHandle = -2147483646
        BuscarProductos.ShowEditor()
    End Sub

    Private Sub BarButtonItem102_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem102.ItemClick

        ImpresorasPantallas.Show()
        ImpresorasPantallas.Select()

    End Sub

End Class
