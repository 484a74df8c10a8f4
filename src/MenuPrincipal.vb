Option Compare Text

Imports DevExpress.Utils.Svg.CommonSvgImages
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraReports.UI

Partial Public Class MenuPrincipal
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private RutaSis As String
    Private printDocument As System.Drawing.Printing.PrintDocument

    Friend WithEvents DocumentViewer1 As DevExpress.XtraPrinting.Preview.DocumentViewer
    Private WithEvents CintadeOpciones As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents GuardaCotiza As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarActualizarDatos As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Ends the program unless the stored serial matches one generated from the company name plus
    ''' the current year, so a serial is only valid for one calendar year. Option Compare Text makes
    ''' both comparisons case-insensitive, so any casing of "Licencia Vitalicia" also passes.
    ''' </summary>
    Public Function Licencia() As Int64
        Dim SerialFunc As Object
        SerialFunc = GenerarSerial(NomEmpresa.Caption & Year(Date.Now.Date).ToString)
        If My.Settings.Serial <> SerialFunc And My.Settings.Serial <> "Licencia Vitalicia" Then
            MsgBox("La licencia ya expiro... CONTACTEN AL ADMINISTRADOR...", vbQuestion, "LICENCIA EXPIRADA")
            Application.Exit()
        End If
    End Function

    ''' <summary>
    ''' Deducts each quantity in ListadeSalidas from the stock of the product with the same Id and
    ''' writes the result to the database.
    ''' </summary>
    Public Function RestarInventario() As Int64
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
            ' Find returns -1 when no product has that Id.
            Fila = Me.BDProductosBindingSource.Find("Id", IdProdR) 'captura la fila segun codigo
            If Fila > -1 Then
                ' Current reads from the row at Position, so it must be moved before the quantity
                ' is read.
                Me.BDProductosBindingSource.Position = Fila 'Hace que esa fila sea la actual
                'Captura las variables
                CantT = Me.BDProductosBindingSource.Current("Cantidad") 'Captura el inventario existente
                ' Val turns empty or non-numeric text into 0. For example, stock 10 and quantity 3
                ' give 7.
                CantD = Val(Me.BDProductosBindingSource.Current("Cantidad")) - Val(Cant1)
            End If
            Me.BDProductosTableAdapter.UpdateCantidadProducto(Val(CantD), IdProdR)
            ' The table is reloaded after every update, so a product listed twice has its second
            ' quantity taken from the already reduced stock.
            Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos) 'Actualiza el dataset
        Next

    End Function

    ''' <summary>
    ''' Adds one to the last invoice number and left-pads it with zeros to eight digits. For
    ''' example, "41" becomes 42, which has length 2, so the loop adds six zeros to give "00000042".
    ''' A number of eight or more digits gets no padding.
    ''' </summary>
    Public Function NumeracionFactura() As Int64
        ' ---- Carga la numeracion que corresponde al ultimo numero de factura
        UltimaFacturaTextEdit.Caption = Val(UltimaFacturaTextEdit.Caption) + 1

        Dim numNF As Object = Len(UltimaFacturaTextEdit.Caption) 'tamaño de caracteres que utiliza la cadena del numero de factura
        Dim NF As Object = ""

        For i As Integer = numNF To 7
            NF = NF & "0"
        Next

        UltimaFacturaTextEdit.Caption = NF & UltimaFacturaTextEdit.Caption

        'actualiza en el sistema y muestra en el texto la ultima factura registrada.
        Me.DatosEmpresaTableAdapter.UpdateFactura(Val(UltimaFacturaTextEdit.Caption), Me.IdSpinEdit.Caption)
        NoFacturaVP.Text = UltimaFacturaTextEdit.Caption
    End Function

    ''' <summary>
    ''' Locks the order once it has a receipt or an invoice. The receipt is checked first, so an
    ''' order with both takes the receipt branch, where invoice printing stays disabled.
    ''' </summary>
    Public Function RevisarFacturaRecibo() As Int64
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
            ' This branch does not touch TipoPagoCot or ClienteCotiza, so they keep whatever state
            ' they had.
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
        ' Reloads the quote lines for the current number before reading the grid footers, so the
        ' summaries match that quote.
        Me.CotizacionTableAdapter.BuscarCotiza(Me.BDDataSet.Cotizacion, NCotizaCotiza.Text)

        Try
            TotImpuesto.Text = Me.ListadeSalidas.Columns("TotalImpuesto").SummaryText
            TotalCotizacion.Text = Me.ListadeSalidas.Columns("Total").SummaryText
        Catch ex As Exception
            TotImpuesto.Text = 0
            TotalCotizacion.Text = 0
        End Try

        If TotImpuesto.Text = Nothing Then TotImpuesto.Text = 0
        If TotalCotizacion.Text = Nothing Then TotalCotizacion.Text = 0

        ' Converts the total to words and shows them in upper case. An empty total has already
        ' been replaced by 0 above.
        ValorLetras.Text = UCase(aletras.Letras(TotalCotizacion.Text))

    End Function

    ''' <summary>
    ''' When SinVistaPrevia is checked, the quote is printed without opening the preview tab.
    ''' Otherwise it goes to VerCotiza. A FormatoImprimir value other than the two paper names does
    ''' nothing in the direct branch.
    ''' </summary>
    Public Function ImprimirCotiza() As Int64
        Me.Totales()
        If SinVistaPrevia.EditValue = True Then
            If My.Settings.FormatoImprimir = "Papel POS" Then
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
                    ' With the picture shown, the detail band is 95 high to fit the 69.6-high
                    ' picture. Without it, the picture shrinks to 2 and the band to 27.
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


    ''' <summary>
    ''' Shows the saved quote in the preview tab and opens the print ribbon page. It needs
    ''' NoCotizaVP, so an unsaved quote is refused.
    ''' </summary>
    Public Function VerCotiza() As Int64
        If NoCotizaVP.Text = "" Then MsgBox("Cotiza no guardado para esta cotiza...", vbCritical, "Alerta") : Exit Function

        Vista.PageVisible = True
        MenuVentanas.SelectedTabPage = Vista
        OpRibbonImprimir.Visible = True
        CintadeOpciones.SelectedPage = OpRibbonImprimir 'Abre la cinta 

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
                ' The picture path is passed only when pictures are shown.
                report.RutaFoto.Value = RutaSis
                report.Detail.Height = 95
                report.XrPictureBox2.Height = "69.6"
                report.XrPictureBox2.Width = "98.06"
            Else
                report.RutaFoto.Value = Nothing
                report.XrPictureBox2.Height = "2"
                report.XrPictureBox2.Width = "98.06"
                report.Detail.Height = 27
            End If
            report.CreateDocument()
        End If


    End Function

    ''' <summary>
    ''' Shows the pro-forma for the saved quote number in the preview tab. It is refused when no
    ''' quote number has been saved.
    ''' </summary>
    Public Function ImprimirProforma() As Int64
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


        ' With no cash-register printer configured, the receipt is not shown or printed. It is
        ' rendered straight to a JPEG file at a fixed path.
        If My.Settings.ImpresoraCaja = "Ninguna" Or My.Settings.ImpresoraCaja = Nothing Then
            Dim Nimg As String = "C:\AlbeNor\CYVOTIX\Temp.jpg" 'Ruta con el nombre y extensión del archivo.
            Dim Report As New Recibo
            DocumentViewer1.DocumentSource = Report
            Report.Parameters("BPorRecibo").Value = NoReciboVP.Text
            Try
                ' Legal3 and Legal4 fill the Imp1 and Imp2 parameters. When there is no current
                ' company row or the column is missing, each falls back to "0".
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
            Report.ExportToImage(Nimg)
        Else
            Dim NPrinterFielName As String = My.Settings.ImpresoraCaja
            Me.printDocument.PrinterSettings.PrinterName = NPrinterFielName
            If (SinVistaPrevia.EditValue = True) Then
                ' In direct printing, PapelPOS chooses between the POS and letter layouts. In
                ' preview mode, the FormatoImprimir setting decides instead.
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
                    ' The loop starts at 0, so it runs CopiasRecibo + 1 times. For example, a
                    ' setting of 2 prints three times, and an empty or non-numeric setting prints
                    ' once.
                    Dim ContIm As Double = Val(My.Settings.CopiasRecibo)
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
                ' Only "Papel POS" and "Papel Carta" build a report. With any other value, the
                ' preview tab opens with whatever document was there before.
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
