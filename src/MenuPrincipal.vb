' Drives the main sales window. On load it fills the BDDataSet tables, reads the company row for
' the numbering counters and the pictures folder, restores the print options from My.Settings,
' opens the last order and checks the yearly licence. An order is keyed by NCotizaCotiza:
' CargarCotiza reloads its lines, rebuilds the client's payment types through CargarTransacciones,
' recomputes the totals and then locks or unlocks the editing controls through
' RevisarFacturaRecibo. The printing methods each build a report filtered by the number in
' NoCotizaVP or NoReciboVP and place it in DocumentViewer1. They then either print it at once or
' show the Vista tab with its ribbon page. Option Compare Text makes every string = and <> in this
' file case-insensitive, so the "True" flags and the settings values match in any letter case.
Option Compare Text

Imports DevExpress.Utils.Svg.CommonSvgImages
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraReports.UI

Partial Public Class MenuPrincipal
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Pictures folder taken from the company's RutaServer field. It is used to resolve relative
    ''' Foto paths and is passed to the quote report as RutaFoto.
    ''' </summary>
    Private RutaSis As String
    ''' <summary>
    ''' Created once on load. ImprimirRecibo sets its printer name from the ImpresoraCaja setting.
    ''' </summary>
    Private printDocument As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Holds whichever report was built last. The direct-print paths hand its PrintingSystem to
    ''' PrintToolBase, so the report must be assigned here before printing.
    ''' </summary>
    Friend WithEvents DocumentViewer1 As DevExpress.XtraPrinting.Preview.DocumentViewer
    Private WithEvents CintadeOpciones As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents GuardaCotiza As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarActualizarDatos As DevExpress.XtraBars.BarButtonItem

    Private Sub MenuPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Carga los datos que muestra la ventana
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
        ' DatosEmpresa is filled first because the captions below read its current row. FormasPago
        ' and Clientes must be filled before llenarCreditosClientes and CargarCotiza run.
        Me.ProveedoresTableAdapter.Fill(Me.BDDataSet.Proveedores)
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
        Me.ClientesTableAdapter.Fill(Me.BDDataSet.Clientes)
        Me.ClientesPuntosTableAdapter.Fill(Me.BDDataSet.ClientesPuntos)
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Me.CategoriasProTableAdapter.Fill(Me.BDDataSet.CategoriasPro)
        Me.TiposDescuentosTableAdapter.Fill(Me.BDDataSet.TiposDescuentos)
        Me.FormasPagoTableAdapter.Fill(Me.BDDataSet.FormasPago)
        Me.ImpuestosTableAdapter.Fill(Me.BDDataSet.Impuestos)
        Me.UnidadesMedidasTableAdapter.Fill(Me.BDDataSet.UnidadesMedidas)
        Me.LugaresAlmacenTableAdapter.Fill(Me.BDDataSet.LugaresAlmacen)
        Me.UsuariosTableAdapter.Fill(Me.BDDataSet.Usuarios)
        ' Each category name becomes a choice in the category combo. Rows are added, not replaced,
        ' so a second load would show duplicates.
        For Each Categoria As DataRow In Me.BDDataSet.CategoriasPro.Rows
            ComboBoxCategorias.Properties.Items.Add(Categoria("CategoriaProducto").ToString)
        Next

        'Empresa, numeracion y ruta de las fotos
        NomEmpresa.Caption = Me.DatosEmpresaBindingSource.Current("Nombre").ToString
        ' Id is kept in a caption because NumeracionFactura passes it back to UpdateFactura to
        ' pick the company row.
        IdSpinEdit.Caption = Me.DatosEmpresaBindingSource.Current("Id").ToString
        UltimaFacturaTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimaFactura").ToString
        UltimaCotizaTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimaCotiza").ToString
        UltimoReciboTextEdit.Caption = Me.DatosEmpresaBindingSource.Current("UltimoRecibo").ToString
        ' RutaSis must be set before CargarCotiza and the image or report code uses it.
        RutaSis = Me.DatosEmpresaBindingSource.Current("RutaServer").ToString
        printDocument = New System.Drawing.Printing.PrintDocument

        'Opciones de impresion guardadas al cerrar (MenuPrincipal_FormClosing)
        SinVistaPrevia.EditValue = (My.Settings.VistaPreviaDefinida = "True")
        ' The settings store the flags as text, so the checkboxes become True only when the saved
        ' string reads "True", in any case.
        PapelPOS.EditValue = (My.Settings.PapelDefinido = "True")
        MetodoImprimir.Text = My.Settings.FormatoImprimir
        MetodoImprimir22.Caption = My.Settings.FormatoImprimir
        ' The preview tab and its ribbon page stay hidden until a preview is built.
        Vista.PageVisible = False
        OpRibbonImprimir.Visible = False

        llenarCreditosClientes()
        'Abre la ultima orden
        ClienteCotiza.Text = "Consumidor Final"
        ' Opening the order number held in UltimaCotiza shows the last quote at start-up. The
        ' client defaults to "Consumidor Final", which CargarTransacciones does not find in
        ' Clientes, so only cash payment types are offered.
        NCotizaCotiza.Text = UltimaCotizaTextEdit.Caption
        CargarCotiza()

        ' Runs last because the serial is derived from NomEmpresa.Caption, which is set above.
        Licencia()
    End Sub

    ''' <summary>
    ''' Loads the order NCotizaCotiza into ListadeSalidas and the sale's fields: its receipt and
    ''' invoice numbers, and the client, payment type and notes once the order has them; then the
    ''' totals, and the lock of an order that has a receipt or an invoice.
    ''' </summary>
    Public Function CargarCotiza() As Int64
        ' Refills the Cotizacion table with only this order's lines. An unused number leaves it
        ' empty, so the captions cleared below stay blank and the order opens unlocked.
        Me.CotizacionTableAdapter.BuscarCotiza(Me.BDDataSet.Cotizacion, NCotizaCotiza.Text)
        NReciboTextEdit.Caption = ""
        NFacturaTextEdit.Caption = ""
        Dim TipoPago As String = ""
        If Me.CotizacionBindingSource.Count > 0 Then
            ' Header fields are read from the first line only, because every line of an order
            ' carries the same receipt, invoice and client values.
            Dim Linea As DataRowView = Me.CotizacionBindingSource(0)
            NReciboTextEdit.Caption = Linea("NRecibo").ToString
            NFacturaTextEdit.Caption = Linea("NFactura").ToString
            If Not IsDBNull(Linea("Fecha")) Then FechaCotiza.Value = Linea("Fecha")
            ' The lines get client, payment type and notes when the order is finished.
            If Linea("Cliente").ToString <> "" Then
                ClienteCotiza.Text = Linea("Cliente").ToString
                RTNTextEdit1Cliente.Text = Linea("CodigoCliente").ToString
            End If
            If Linea("ObservacionesCotiza").ToString <> "" Then ObservacionesCot.Text = Linea("ObservacionesCotiza").ToString
            TipoPago = Linea("TipodePago").ToString
        End If
        ' Must come before TipoPagoCot.Text is set, because it clears and rebuilds the payment
        ' list for the client just loaded.
        CargarTransacciones()
        If TipoPago <> "" Then TipoPagoCot.Text = TipoPago
        NoCotizaVP.Text = NCotizaCotiza.Text
        NoReciboVP.Text = NReciboTextEdit.Caption
        NoFacturaVP.Text = NFacturaTextEdit.Caption
        Totales()
        RevisarFacturaRecibo()
    End Function

    ''' <summary>
    ''' Fills ComboBox5 with the payment types given on credit (those a client can be enabled
    ''' for) and TipoPagoCredito with the others, with which credits are paid.
    ''' </summary>
    Public Function llenarCreditosClientes() As Int64
        ' Both lists are cleared first, so calling this again after FormasPago changes does not
        ' duplicate entries.
        ComboBox5.Items.Clear()
        TipoPagoCredito.Properties.Items.Clear()
        For Each FormaPago As DataRow In Me.BDDataSet.FormasPago.Rows
            If FormaPago("DeCredito").ToString = "True" Then
                ComboBox5.Items.Add(FormaPago("TipoPago").ToString)
            Else
                TipoPagoCredito.Properties.Items.Add(FormaPago("TipoPago").ToString)
            End If
        Next
    End Function

    ''' <summary>
    ''' Takes the data of the client named in ClienteCotiza (RTN, discount type) and offers as
    ''' payment types the cash ones plus the credits enabled for that client while its credit is
    ''' active. A name that is not in Clientes, such as "Consumidor Final", gets the cash ones.
    ''' </summary>
    Public Function CargarTransacciones() As Int64
        Dim Creditos As String = ""
        DescuentoClienteTextEdit1.Text = ""
        ' Find needs an exact name match. On success the binding source is moved to that client,
        ' so its Current row is used below.
        Dim Fila As Integer = Me.ClientesBindingSource.Find("Nombre", ClienteCotiza.Text)
        If Fila > -1 Then
            Me.ClientesBindingSource.Position = Fila
            RTNTextEdit1Cliente.Text = Me.ClientesBindingSource.Current("RTN").ToString
            DescuentoClienteTextEdit1.Text = Me.ClientesBindingSource.Current("DescuentoCliente").ToString
            ' CreditosHabilitados is read only while the client's Creditos flag is "True".
            ' Otherwise Creditos stays empty and no credit types are added.
            If Me.ClientesBindingSource.Current("Creditos").ToString = "True" Then Creditos = Me.ClientesBindingSource.Current("CreditosHabilitados").ToString
        End If

        TipoPagoCot.Items.Clear()
        TPagoFinal.Items.Clear()
        For Each FormaPago As DataRow In Me.BDDataSet.FormasPago.Rows
            If FormaPago("DeCredito").ToString <> "True" Then
                TipoPagoCot.Items.Add(FormaPago("TipoPago").ToString)
                TPagoFinal.Items.Add(FormaPago("TipoPago").ToString)
            End If
        Next
        ' The field is a comma list. For example "Credito 30, ,Credito 60" gives "Credito 30" and
        ' "Credito 60". Blank pieces, including the single piece of an empty string, are skipped.
        For Each Credito As String In Creditos.Split(",")
            If Credito.Trim <> "" Then
                TipoPagoCot.Items.Add(Credito.Trim)
                TPagoFinal.Items.Add(Credito.Trim)
            End If
        Next
    End Function

    ''' <summary>
    ''' Fills the line editor from the current product: its captions, its price, the tax of the
    ''' quantity in CantidadCotiza (none while QuitarImpuesto is checked), the client's discount
    ''' (the percent of its TiposDescuentos type) and the largest discount allowed, which keeps
    ''' the price at or above the purchase cost.
    ''' </summary>
    Public Function BuscarPrecioDescuento() As Int64
        Dim Producto As DataRowView = Me.BDProductosBindingSource.Current
        ' Nothing is filled when no product is current, so the previous line values stay on
        ' screen.
        If Producto Is Nothing Then Exit Function
        IDProducto.Caption = Producto("Id").ToString
        CodigoBarraPro.Caption = Producto("CodigoBarra").ToString
        CategoriaPro.Caption = Producto("Categoria").ToString
        ProveedorPro.Caption = Producto("Proveedor").ToString
        MarcaPro.Caption = Producto("Marca").ToString

        ' Val reads the leading number of the text, so an empty or non-numeric quantity counts as
        ' 0 and gives zero tax and discounts.
        Dim Cantidad As Double = Val(CantidadCotiza.Text)
        Dim Precio As Double = Val(Producto("CostoVenta").ToString)
        CostoVentaCotiza.Text = Precio
        If QuitarImpuesto.Checked = True Then
            ValorImpuestoCotiza.Text = 0
        Else
            ' Example: 3 units at 100.00 with Impuesto 15 gives 3*100*15/100 = 45.00.
            ValorImpuestoCotiza.Text = Math.Round(Cantidad * Precio * Val(Producto("Impuesto").ToString) / 100, 2)
        End If

        Dim Descuento As Double = 0
        ' DescuentoClienteTextEdit1 holds the discount type name set by CargarTransacciones. An
        ' unknown or empty name leaves the percent at 0.
        Dim Fila As Integer = Me.TiposDescuentosBindingSource.Find("TipoDescuento", DescuentoClienteTextEdit1.Text)
        If Fila > -1 Then Descuento = Val(Me.TiposDescuentosBindingSource(Fila)("ValorDescuento").ToString)
        ' With a sale price of 100 and a purchase cost of 80, 3 units allow 3*(100-80) = 60.00. A
        ' cost above the price is clamped to 0.
        ValorDescuentoMaximo.Caption = Math.Max(0, Math.Round(Cantidad * (Precio - Val(Producto("CostoCompra").ToString)), 2))
        ValorDescuentoCotiza.Text = Math.Round(Cantidad * Precio * Descuento / 100, 2)
    End Function

    ''' <summary>
    ''' Shows the current product's picture: the stored image, else the file of its Foto (as it
    ''' is, or inside the pictures folder RutaSis). No picture leaves the box empty.
    ''' </summary>
    Public Function MostrarImagenProducto() As Int64
        ' The picture is cleared first, so an error or a product without a picture leaves the box
        ' empty.
        ImagenProPictureBox.Image = Nothing
        Try
            Dim Producto As DataRowView = Me.BDProductosBindingSource.Current
            Dim Foto As String = Producto("Foto").ToString
            ' Stored image bytes take priority over the Foto path.
            If Not IsDBNull(Producto("ImagenPro")) Then
                ImagenProPictureBox.Image = Image.FromStream(New IO.MemoryStream(CType(Producto("ImagenPro"), Byte())))
            ElseIf Foto <> "" Then
                ' A Foto that is not an existing full path is retried relative to RutaSis. For
                ' example "pan.jpg" becomes RutaSis combined with "pan.jpg".
                If Not IO.File.Exists(Foto) Then Foto = IO.Path.Combine(RutaSis, Foto)
                If IO.File.Exists(Foto) Then ImagenProPictureBox.Image = Image.FromFile(Foto)
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' The serial that goes with a text: its MD5 hash, 16 hexadecimal digits in groups of four.
    ''' </summary>
    Public Function GenerarSerial(ByVal Texto As String) As String
        ' The text is upper-cased before hashing, so names that differ only in case give the same
        ' serial.
        Dim Hash() As Byte = System.Security.Cryptography.MD5.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(UCase(Texto)))
        Dim Clave As String = ""
        ' Only the first 8 of the 16 MD5 bytes are used. Each byte gives two hex digits, and a
        ' dash follows bytes 1, 3 and 5.
        For i As Integer = 0 To 7
            Clave = Clave & Hash(i).ToString("X2") & If(i Mod 2 = 1 And i < 7, "-", "")
        Next
        Return Clave
    End Function

    ''' <summary>
    ''' Accepts either the serial of the company name followed by the current year, or the literal
    ''' "Licencia Vitalicia". Because the year is part of the hashed text, a stored serial matches
    ''' only during that calendar year.
    ''' </summary>
    Public Function Licencia() As Int64
        Dim SerialFunc As Object
        SerialFunc = GenerarSerial(NomEmpresa.Caption & Year(Date.Now.Date).ToString)
        ' Under Option Compare Text both comparisons ignore case. Any other value shows the
        ' message and exits the application.
        If My.Settings.Serial <> SerialFunc And My.Settings.Serial <> "Licencia Vitalicia" Then
            MsgBox("La licencia ya expiro... CONTACTEN AL ADMINISTRADOR...", vbQuestion, "LICENCIA EXPIRADA")
            Application.Exit()
        End If
    End Function

    ''' <summary>
    ''' Subtracts each line's quantity of the current order from the stock of its product in the
    ''' database.
    ''' </summary>
    Public Function RestarInventario() As Int64
        ' Clears the auto-filter conditions of both product grids before the product table is
        ' refilled.
        Me.ListaProductos.ResetAutoFilterConditions()
        Me.BuscarProductos.ResetAutoFilterConditions()

        Dim IdProdR As Object
        Dim Cant1 As Object
        Dim CantT As Object
        Dim CantD As Object
        Dim Fila As Integer
        For i As Integer = 0 To Me.ListadeSalidas.RowCount - 1
            IdProdR = Me.ListadeSalidas.GetRowCellValue(i, colCodigoPro).ToString
            Cant1 = Me.ListadeSalidas.GetRowCellValue(i, colCantidad1) 'Cantidad del arreglo
            Fila = Me.BDProductosBindingSource.Find("Id", IdProdR) 'captura la fila segun codigo
            If Fila > -1 Then
                Me.BDProductosBindingSource.Position = Fila 'Hace que esa fila sea la actual
                'Captura las variables
                CantT = Me.BDProductosBindingSource.Current("Cantidad") 'Captura el inventario existente
                ' Example: stock 10 and line quantity 3 give 7.
                CantD = Val(Me.BDProductosBindingSource.Current("Cantidad")) - Val(Cant1)
            End If
            Me.BDProductosTableAdapter.UpdateCantidadProducto(Val(CantD), IdProdR)
            ' Refilling after each update makes the next Find read the new stock. A product on two
            ' lines of 3 and 2 therefore goes from 10 to 7 and then to 5.
            Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos) 'Actualiza el dataset
        Next

    End Function

    Public Function NumeracionFactura() As Int64
        ' ---- Carga la numeracion que corresponde al ultimo numero de factura
        UltimaFacturaTextEdit.Caption = Val(UltimaFacturaTextEdit.Caption) + 1

        Dim numNF As Object = Len(UltimaFacturaTextEdit.Caption) 'tamaño de caracteres que utiliza la cadena del numero de factura
        Dim NF As Object = ""

        ' Adds zeros until the number has 8 characters. For example 41+1 = 42 has length 2, so i
        ' runs from 2 to 7 and adds 6 zeros, giving "00000042". Numbers of 8 or more digits get no
        ' zeros.
        For i As Integer = numNF To 7
            NF = NF & "0"
        Next

        UltimaFacturaTextEdit.Caption = NF & UltimaFacturaTextEdit.Caption

        'actualiza en el sistema y muestra en el texto la ultima factura registrada.
        Me.DatosEmpresaTableAdapter.UpdateFactura(Val(UltimaFacturaTextEdit.Caption), Me.IdSpinEdit.Caption)
        NoFacturaVP.Text = UltimaFacturaTextEdit.Caption
    End Function

    Public Function RevisarFacturaRecibo() As Int64
        ' The receipt is checked before the invoice. A receipt-only order keeps ImprimirFac
        ' disabled, while an invoiced order also enables invoice printing.
        If NReciboTextEdit.Caption <> "" Then
            Me.ImprimirCot.Enabled = True
            BtnAgregarCotiza.Enabled = False
            GuardaCotiza.Enabled = False
            BtnQuitarCotiza.Enabled = False
            DARSALIDA.Enabled = False
            TipoPagoCot.Enabled = False
            ImprimirReci.Enabled = True
            ImprimirFac.Enabled = False
            BtnComprobante.Enabled = True
            CantidadCotiza.Enabled = False
            BarActualizarDatos.Enabled = False
            ClienteCotiza.Enabled = False
            PanelSeleccionVentas.Enabled = False
            PanelAgregarQuitar.Enabled = False
            ' Shown each time a closed order is loaded through CargarCotiza.
            MsgBox("Orden CERRADA... Ya tiene un Recibo Asignada NO SE PUEDE MODIFICAR... crear una Nuva Orden...", vbExclamation, "Alerta")
        ElseIf NFacturaTextEdit.Caption <> "" Then
            Me.ImprimirCot.Enabled = True
            BtnAgregarCotiza.Enabled = False
            GuardaCotiza.Enabled = False
            BtnQuitarCotiza.Enabled = False
            DARSALIDA.Enabled = False
            TipoPagoCot.Enabled = False
            ImprimirReci.Enabled = True
            ImprimirFac.Enabled = True
            BtnComprobante.Enabled = True
            CantidadCotiza.Enabled = False
            BarActualizarDatos.Enabled = False
            ClienteCotiza.Enabled = False
            PanelSeleccionVentas.Enabled = False
            PanelAgregarQuitar.Enabled = False
            MsgBox("Orden CERRADA... Ya tiene un Factura/Recibo Asignada NO SE PUEDE MODIFICAR... crear una Nueva Orden...", vbExclamation, "Alerta")
        Else
            ' This branch enables TipoPagoCot and ClienteCotiza again, so an open order can choose
            ' them.
            TipoPagoCot.Enabled = True
            ClienteCotiza.Enabled = True
            PanelAgregarQuitar.Enabled = True
            CantidadCotiza.Enabled = True
            BtnAgregarCotiza.Enabled = True
            GuardaCotiza.Enabled = True
            BtnQuitarCotiza.Enabled = True
            DARSALIDA.Enabled = True
            ImprimirCot.Enabled = True
            ImprimirReci.Enabled = False
            ImprimirFac.Enabled = False
            BtnComprobante.Enabled = False
            BarActualizarDatos.Enabled = True
            PanelSeleccionVentas.Enabled = True
        End If
        Return Nothing
    End Function

    Public Function Totales() As Int64
        ' Re-queries the order so the grid's footer summaries reflect the saved lines before their
        ' text is read.
        Me.CotizacionTableAdapter.BuscarCotiza(Me.BDDataSet.Cotizacion, NCotizaCotiza.Text)

        Try
            ' SummaryText is the formatted footer text of the column. If the column or summary is
            ' missing, the Catch below falls back to 0.
            TotImpuesto.Text = Me.ListadeSalidas.Columns("TotalImpuesto").SummaryText
            TotalCotizacion.Text = Me.ListadeSalidas.Columns("Total").SummaryText
        Catch ex As Exception
            TotImpuesto.Text = 0
            TotalCotizacion.Text = 0
        End Try

        If TotImpuesto.Text = Nothing Then TotImpuesto.Text = 0
        If TotalCotizacion.Text = Nothing Then TotalCotizacion.Text = 0

        ' The total text is passed to aletras.Letras, and the result is upper-cased for the
        ' amount-in-words field.
        ValorLetras.Text = UCase(aletras.Letras(TotalCotizacion.Text))

    End Function

    Public Function ImprimirCotiza() As Int64
        ' Totals are refreshed first so the printed order matches what was saved.
        Me.Totales()
        ' With no preview, only "Papel POS" or "Papel Carta" print. Any other FormatoImprimir
        ' value prints nothing.
        If SinVistaPrevia.EditValue = True Then
            If My.Settings.FormatoImprimir = "Papel POS" Then
                Dim report As New VerCotizacionPOS()
                DocumentViewer1.DocumentSource = report
                report.Parameters("BPorCotizacion").Value = NoCotizaVP.Text
                ' The report shows only the rows whose NCotiza equals the parameter, that is, the
                ' order number in NoCotizaVP.
                report.FilterString = "[NCotiza] = ?BPorCotizacion"
                report.CreateDocument()
                Dim Print As New DevExpress.XtraPrinting.PrintToolBase(DocumentViewer1.DocumentSource.PrintingSystem)
                Print.Print()
            End If
            If My.Settings.FormatoImprimir = "Papel Carta" Then
                Dim report As New VerCotizacion()
                DocumentViewer1.DocumentSource = report
                report.Parameters("BPorCotizacion").Value = NoCotizaVP.Text
                report.FilterString = "[NCotiza] = ?BPorCotizacion"
                report.XrPictureBox2.Visible = MostrarInagenCotiza.EditValue
                ' With pictures on, the detail band grows to 95 to fit the 69.6-high picture box
                ' and receives RutaSis to find files. Without pictures, the box shrinks to 2 and
                ' the band to 27.
                If MostrarInagenCotiza.EditValue = True Then
                    report.RutaFoto.Value = RutaSis
                    report.Detail.Height = 95
                    report.XrPictureBox2.Height = "69.6"
                    report.XrPictureBox2.Width = "98.06"
                Else
                    report.XrPictureBox2.Height = "2"
                    report.XrPictureBox2.Width = "98.06"
                    report.Detail.Height = 27
                End If
                report.CreateDocument()
                DocumentViewer1.DocumentSource = report
                Dim Print As New DevExpress.XtraPrinting.PrintToolBase(DocumentViewer1.DocumentSource.PrintingSystem)
                Print.Print()
            End If
        Else
            Call VerCotiza()
        End If
        Return Nothing

    End Function


    Public Function VerCotiza() As Int64
        ' An empty order number stops here, so no empty report is shown.
        If NoCotizaVP.Text = "" Then MsgBox("Cotiza no guardado para esta cotiza...", vbCritical, "Alerta") : Exit Function

        ' The Vista tab and the printing ribbon page are shown before the report is built into the
        ' viewer.
        Vista.PageVisible = True
        MenuVentanas.SelectedTabPage = Vista
        OpRibbonImprimir.Visible = True
        CintadeOpciones.SelectedPage = OpRibbonImprimir 'Abre la cinta 

        ' As in ImprimirCotiza, only the two known format names build a report. The Carta version
        ' adds the same optional picture layout.
        If (My.Settings.FormatoImprimir = "Papel POS") Then
            Dim report As New VerCotizacionPOS()
            DocumentViewer1.DocumentSource = report
            report.Parameters("BPorCotizacion").Value = NoCotizaVP.Text
            report.FilterString = "[NCotiza] = ?BPorCotizacion"
            report.CreateDocument()
        End If
        If My.Settings.FormatoImprimir = "Papel Carta" Then
            Dim report As New VerCotizacion()
            DocumentViewer1.DocumentSource = report
            report.Parameters("BPorCotizacion").Value = NoCotizaVP.Text
            report.FilterString = "[NCotiza] = ?BPorCotizacion"
            report.XrPictureBox2.Visible = MostrarInagenCotiza.EditValue
            If MostrarInagenCotiza.EditValue = True Then
                report.RutaFoto.Value = RutaSis
                report.Detail.Height = 95
                report.XrPictureBox2.Height = "69.6"
                report.XrPictureBox2.Width = "98.06"
            Else
                ' The pictures folder is cleared when pictures are off.
                report.RutaFoto.Value = Nothing
                report.XrPictureBox2.Height = "2"
                report.XrPictureBox2.Width = "98.06"
                report.Detail.Height = 27
            End If
            report.CreateDocument()
        End If


    End Function

    Public Function ImprimirProforma() As Int64
        ' Shows the proforma of the same order in the preview tab. It uses the PorProforma
        ' parameter, and nothing happens while NoCotizaVP is empty.
        If NoCotizaVP.Text = "" Then MsgBox("Proforma no guardado para esta cotiza...", vbCritical, "Alerta") : Exit Function

        Dim report As New Proforma()
        DocumentViewer1.DocumentSource = report
        report.Parameters("PorProforma").Value = NoCotizaVP.Text
        report.FilterString = "[NCotiza] = ?PorProforma"
        report.CreateDocument()
        Vista.PageVisible = True
        MenuVentanas.SelectedTabPage = Vista
        OpRibbonImprimir.Visible = True
        CintadeOpciones.SelectedPage = OpRibbonImprimir 'Abre la cinta 
    End Function

    Public Function ImprimirRecibo() As Int64


        ' Comparing a String with Nothing in VB treats Nothing as an empty string, so an unset
        ' printer also takes this path.
        If My.Settings.ImpresoraCaja = "Ninguna" Or My.Settings.ImpresoraCaja = Nothing Then
            Dim Nimg As String = "C:\AlbeNor\CYVOTIX\Temp.jpg" 'Ruta con el nombre y extensión del archivo.
            Dim Report As New Recibo
            DocumentViewer1.DocumentSource = Report
            Report.Parameters("BPorRecibo").Value = NoReciboVP.Text
            Try
                ' Legal3 and Legal4 of the company row fill Imp1 and Imp2. If either value cannot
                ' be read, the parameter falls back to "0".
                Report.Parameters("Imp1").Value = Me.DatosEmpresaBindingSource.Current("Legal3")
            Catch ex As Exception
                Report.Parameters("Imp1").Value = "0"
            End Try
            Try
                Report.Parameters("Imp2").Value = Me.DatosEmpresaBindingSource.Current("Legal4")
            Catch ex As Exception
                Report.Parameters("Imp2").Value = "0"
            End Try
            Report.FilterString = "[NRecibo] = ?BPorRecibo"
            Report.CreateDocument()
            ' In this case nothing is printed: the receipt is only rendered and exported as an
            ' image file.
            Report.ExportToImage(Nimg)
        Else
            Dim NPrinterFielName As String = My.Settings.ImpresoraCaja
            Me.printDocument.PrinterSettings.PrinterName = NPrinterFielName
            ' Direct printing picks the POS or letter layout from the PapelPOS checkbox. The
            ' preview path below picks it from the FormatoImprimir setting instead.
            If (SinVistaPrevia.EditValue = True) Then
                If (PapelPOS.EditValue = True) Then
                    'Imprime directamente a la impresora seleccionada sin mostrar el Form impresion
                    Dim report As New ReciboPOS()
                    DocumentViewer1.DocumentSource = report
                    report.Parameters("BPorRecibo").Value = NoReciboVP.Text
                    Try
                        report.Parameters("Imp1").Value = Me.DatosEmpresaBindingSource.Current("Legal3")
                    Catch ex As Exception
                        report.Parameters("Imp1").Value = "0"
                    End Try
                    Try
                        report.Parameters("Imp2").Value = Me.DatosEmpresaBindingSource.Current("Legal4")
                    Catch ex As Exception
                        report.Parameters("Imp2").Value = "0"
                    End Try
                    report.FilterString = "[NRecibo] = ?BPorRecibo"
                    report.PrinterName = NPrinterFielName
                    report.CreateDocument()
                    Dim ContIm As Double = Val(My.Settings.CopiasRecibo)
                    ' The loop runs from 0 to CopiasRecibo inclusive. For example, a setting of
                    ' "2" prints three times, and an empty or non-numeric setting prints once.
                    For i As Double = 0 To ContIm
                        report.Print("")
                    Next
                Else
                    Dim report As New Recibo
                    DocumentViewer1.DocumentSource = report
                    report.Parameters("BPorRecibo").Value = NoReciboVP.Text
                    Try
                        report.Parameters("Imp1").Value = Me.DatosEmpresaBindingSource.Current("Legal3")
                    Catch ex As Exception
                        report.Parameters("Imp1").Value = "0"
                    End Try
                    Try
                        report.Parameters("Imp2").Value = Me.DatosEmpresaBindingSource.Current("Legal4")
                    Catch ex As Exception
                        report.Parameters("Imp2").Value = "0"
                    End Try
                    report.FilterString = "[NRecibo] = ?BPorRecibo"
                    report.PrinterName = NPrinterFielName
                    report.CreateDocument()
                    Dim ContIm As Double = Val(My.Settings.CopiasRecibo)
                    For i As Double = 0 To ContIm
                        report.Print("")
                    Next
                End If
            Else
                ' The preview uses the same report setup as direct printing, but only builds the
                ' document for the Vista tab. Formats other than the two named ones leave the
                ' previous report in the viewer.
                If My.Settings.FormatoImprimir = "Papel POS" Then
                    Dim report As New ReciboPOS()
                    DocumentViewer1.DocumentSource = report
                    report.Parameters("BPorRecibo").Value = NoReciboVP.Text
                    Try
                        report.Parameters("Imp1").Value = Me.DatosEmpresaBindingSource.Current("Legal3")
                    Catch ex As Exception
                        report.Parameters("Imp1").Value = "0"
                    End Try
                    Try
                        report.Parameters("Imp2").Value = Me.DatosEmpresaBindingSource.Current("Legal4")
                    Catch ex As Exception
                        report.Parameters("Imp2").Value = "0"
                    End Try
                    report.FilterString = "[NRecibo] = ?BPorRecibo"
                    report.PrinterName = NPrinterFielName
                    report.CreateDocument()
                End If
                If My.Settings.FormatoImprimir = "Papel Carta" Then
                    Dim report As New Recibo()
                    DocumentViewer1.DocumentSource = report
                    report.Parameters("BPorRecibo").Value = NoReciboVP.Text
                    Try
                        report.Parameters("Imp1").Value = Me.DatosEmpresaBindingSource.Current("Legal3")
                    Catch ex As Exception
                        report.Parameters("Imp1").Value = "0"
                    End Try
                    Try
                        report.Parameters("Imp2").Value = Me.DatosEmpresaBindingSource.Current("Legal4")
                    Catch ex As Exception
                        report.Parameters("Imp2").Value = "0"
                    End Try
                    report.FilterString = "[NRecibo] = ?BPorRecibo"
                    report.PrinterName = NPrinterFielName
                    report.CreateDocument()
                End If
                'Muestre Form de impresiones
                Vista.PageVisible = True
                MenuVentanas.SelectedTabPage = Vista
                OpRibbonImprimir.Visible = True
                CintadeOpciones.SelectedPage = OpRibbonImprimir 'Abre la cinta 
            End If

        End If

    End Function
End Class
