Imports DevExpress.XtraReports.UI
Imports RaldeVan

''' <summary>
''' The sale through MenuPrincipal's handlers: order, lines, payment, documents, cash windows.
''' Two products: Cafe (111, 100 + 15% tax, cost 60, stock 10) and Azucar (222, 20, no tax,
''' stock 5); one payment type, EFECTIVO. With no cash printer (ImpresoraCaja "Ninguna") the
''' receipt is rendered in the viewer and to an image file, here in the test's folder.
''' </summary>
Public Class VentaTests
    Implements IDisposable

    Private ReadOnly mp As MenuPrincipal
    Private ReadOnly Carpeta As String = Environment.CurrentDirectory

    Public Sub New()
        Environment.CurrentDirectory = BaseDeDatos.Nueva()
        BaseDeDatos.Consulta("INSERT INTO BDProductos (CodigoBarra, Nombre, CostoCompra, CostoVenta, Cantidad, Impuesto) VALUES ('111', 'Cafe', 60, 100, 10, 15), ('222', 'Azucar', 10, 20, 5, 0)")
        BaseDeDatos.Consulta("INSERT INTO FormasPago (TipoPago, DeCredito) VALUES ('EFECTIVO', 0)")
        Mensajes.Activar()
        mp = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
        ' The data and counters that Load shows, through the window's reload item.
        mp.UsuarioSis.Caption = "Ana"
        mp.BarButtonItem86.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar()
        Environment.CurrentDirectory = Carpeta
    End Sub

    Private Shared Function Valor(sql As String) As Object
        Return BaseDeDatos.Consulta(sql).Rows(0)(0)
    End Function

    Private Sub Escanear(codigo As String)
        mp.CodigoBarraSalida.Text = codigo
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(mp.CodigoBarraSalida, {EventArgs.Empty})
    End Sub

    Private Sub Agregar(ParamArray codigos() As String)
        For Each codigo In codigos
            Escanear(codigo)
            Pulsar(mp.BtnAgregarCotiza)
        Next
    End Sub

    <Fact>
    Public Sub Venta_PorRecibo()
        mp.NuevaOrden1.PerformClick()
        Assert.Equal("1", mp.NCotizaCotiza.Text)
        Assert.Equal(1L, Valor("SELECT UltimaCotiza FROM DatosEmpresa"))

        Agregar("111", "111", "222")
        Assert.Equal({2.0, 230.0, 30.0}, {mp.ListadeSalidas.GetRowCellValue(0, mp.colCantidad1), mp.ListadeSalidas.GetRowCellValue(0, mp.colTotal), mp.ListadeSalidas.GetRowCellValue(0, mp.colImpuesto)})
        ' 10% off the Cafe line, then Azucar out
        mp.ListadeSalidas.FocusedRowHandle = 0
        mp.DescuentoProducto.Text = "10"
        Pulsar(mp.SimpleButton69)
        mp.ListadeSalidas.FocusedRowHandle = 1
        Pulsar(mp.BtnQuitarCotiza)
        Assert.Equal(1, mp.ListadeSalidas.RowCount)
        Assert.Equal({"210", "30", "DOSCIENTOS DIEZ CON 00/100"}, {mp.TotalCotizacion.Text, mp.TotImpuesto.Text, mp.ValorLetras.Text})

        Pulsar(mp.DARSALIDA)
        Assert.Equal("210", mp.GranTotal.Text)
        mp.TPagoFinal.SelectedItem = "EFECTIVO"
        mp.EfectivoPaga.Text = "250"
        Assert.Equal("-40", mp.Cambio.Text)
        Pulsar(mp.BntReciboVentas)

        Dim fila = BaseDeDatos.Consulta("SELECT NRecibo, TipoEstado, TipodePago, TotalCotiza, Responsable FROM Cotizacion WHERE NCotiza = '1'").Rows(0)
        Assert.Equal(New Object() {"1", "Terminada", "EFECTIVO", 210.0, "Ana"}, fila.ItemArray)
        Assert.Equal(1L, Valor("SELECT UltimoRecibo FROM DatosEmpresa"))
        Assert.Equal({8.0, 5.0}, BaseDeDatos.Consulta("SELECT Cantidad FROM BDProductos ORDER BY Id").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Contains("Cafe", Textos(CType(mp.DocumentViewer1.DocumentSource, Recibo)))
    End Sub

    ''' <summary>With the PDF printer "Caja" as cash printer, the receipt is printed on it without preview, on POS paper.</summary>
    <Fact>
    Public Sub Venta_ImprimeElReciboEnLaCaja()
        Dim ajustes = Global.RaldeVan.My.MySettings.Default, antes = ajustes.ImpresoraCaja
        ajustes.ImpresoraCaja = "Caja"
        Try
            ' the print document that Load makes
            GetType(MenuPrincipal).GetField("printDocument", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(mp, New Drawing.Printing.PrintDocument())
            mp.SinVistaPrevia.EditValue = True
            mp.PapelPOS.EditValue = True
            mp.NuevaOrden1.PerformClick()
            Agregar("111", "222")
            Pulsar(mp.DARSALIDA)
            mp.TPagoFinal.SelectedItem = "EFECTIVO"
            Dim desde = Date.Now
            Pulsar(mp.BntReciboVentas)
            Assert.Contains("135.00", Impreso(desde, "Cafe"))
        Finally
            ajustes.ImpresoraCaja = antes
        End Try
    End Sub

    <Fact>
    Public Sub Venta_PorFactura()
        mp.NuevaOrden1.PerformClick()
        Agregar("111", "111", "222")
        Pulsar(mp.DARSALIDA)
        mp.TPagoFinal.SelectedItem = "EFECTIVO"
        Pulsar(mp.TerminarVenta)

        Dim fila = BaseDeDatos.Consulta("SELECT NFactura, TipoEstado, TotalCotiza FROM Cotizacion WHERE NCotiza = '1' AND CodigoBarra = '222'").Rows(0)
        Assert.Equal(New Object() {"00000001", "Terminada", 250.0}, fila.ItemArray)
        Assert.Equal(1L, Valor("SELECT UltimaFactura FROM DatosEmpresa"))
        Assert.Equal(8.0, Valor("SELECT Cantidad FROM BDProductos WHERE CodigoBarra = '111'"))
        Assert.Same(mp.Vista, mp.MenuVentanas.SelectedTabPage)
        Assert.Contains("Azucar", Textos(CType(mp.DocumentViewer1.DocumentSource, VerFacturas)))
    End Sub

    <Fact>
    Public Sub Venta_ErroresQueAvisa()
        mp.NuevaOrden1.PerformClick()
        Pulsar(mp.DARSALIDA)
        Escanear("999")
        Assert.Equal({"FALTAN DATOS: La Orden no tiene Productos...", ": No Existe este codigo o Producto en la Base de Datos..."}, Mensajes.Vistos)

        ' no payment type chosen
        Mensajes.Activar()
        Agregar("222")
        Pulsar(mp.DARSALIDA)
        Pulsar(mp.BntReciboVentas)
        Pulsar(mp.TerminarVenta)
        Assert.Equal({"FALTAN DATOS: Debe Seleccionar un Tipo de Pago...", "FALTAN DATOS: Debe Seleccionar un Tipo de Pago..."}, Mensajes.Vistos)
        Assert.Equal(DBNull.Value, Valor("SELECT TipoEstado FROM Cotizacion"))
    End Sub

    ''' <summary>The search popup opens at a quantity of 1 and adds that line of the product focused in it.</summary>
    <Fact>
    Public Sub Buscador_AgregaUnaLineaDeCantidadUno()
        mp.NuevaOrden1.PerformClick()
        Pulsar(mp.CodigoBarraP)
        mp.BuscarProductos.FocusedRowHandle = 1
        Pulsar(mp.SimpleButton8)
        Assert.Equal(New Object() {"Azucar", 1.0, 20.0}, BaseDeDatos.Consulta("SELECT Producto, Cantidad, Total FROM Cotizacion WHERE NCotiza = '1'").Rows(0).ItemArray)
    End Sub

    ''' <summary>On an order with an invoice, neither the search popup nor Quitar Impuesto changes its lines.</summary>
    <Fact>
    Public Sub OrdenFacturada_NoCambiaPorElBuscadorNiQuitarImpuesto()
        mp.NuevaOrden1.PerformClick()
        Agregar("111")
        Pulsar(mp.DARSALIDA)
        mp.TPagoFinal.SelectedItem = "EFECTIVO"
        Pulsar(mp.TerminarVenta)
        Pulsar(mp.CodigoBarraP)
        mp.BuscarProductos.FocusedRowHandle = 1
        Pulsar(mp.SimpleButton8)
        Pulsar(mp.QuitarImpuesto)
        Dim lineas = BaseDeDatos.Consulta("SELECT Producto, Cantidad, Impuesto, Total FROM Cotizacion WHERE NCotiza = '1'").Rows
        Assert.Equal(1, lineas.Count)
        Assert.Equal(New Object() {"Cafe", 1.0, 15.0, 115.0}, lineas(0).ItemArray)
        ' the next order can choose its client and payment again
        mp.NuevaOrden1.PerformClick()
        Assert.True(mp.ClienteCotiza.Enabled And mp.TipoPagoCot.Enabled)
    End Sub

    ''' <summary>
    ''' The sale's date is the day alone, on the order the window opens with (0 here) and on a new
    ''' one, so a sale finished today is in the day's sales and costs reports.
    ''' </summary>
    <Fact>
    Public Sub VentaDeHoy_EnLasVentasYLosCostosDelDia()
        mp.NCotizaCotiza.Text = mp.UltimaCotizaTextEdit.Caption
        Agregar("111")
        mp.NuevaOrden1.PerformClick()
        Agregar("222")
        Pulsar(mp.DARSALIDA)
        mp.TPagoFinal.SelectedItem = "EFECTIVO"
        Pulsar(mp.BntReciboVentas)
        Assert.Equal({Date.Today, Date.Today}, BaseDeDatos.Consulta("SELECT Fecha FROM Cotizacion").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        mp.BarButtonItem34.PerformClick()
        Dim v = Global.RaldeVan.My.MyProject.Forms.VistasReportes
        v.TipodePagoCot.SelectedIndex = 0
        For Each informe In {v.BarButtonItem2, v.BarButtonItem5}
            informe.PerformClick()
            Assert.Contains("Azucar", Textos(CType(v.DocumentViewer1.DocumentSource, XtraReport)))
        Next
    End Sub

    ''' <summary>Every print and preview button, on an order with a receipt (5) and one with an invoice (6).</summary>
    <Fact>
    Public Sub Imprimir_MuestraCadaDocumento()
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, NRecibo, NFactura, CodigoPro, Producto, Cantidad, Valor, Total, TotalCotiza, Fecha, TipoEstado) VALUES ('5', '3', '', '1', 'Cafe', 1, 100, 115, 115, ?, 'Terminada'), ('6', '', '00000007', '2', 'Azucar', 1, 20, 20, 20, ?, 'Terminada')", Date.Today, Date.Today)
        For Each paso In {("5", CObj(mp.ImprimirCot), GetType(VerCotizacion)), ("5", mp.BarButtonItem93, GetType(Proforma)),
                          ("5", mp.ImprimirReci, GetType(Recibo)), ("5", mp.SimpleButton44, GetType(VerCotizacion)), ("5", mp.SimpleButton45, GetType(Recibo)),
                          ("6", mp.ImprimirFac, GetType(VerFacturas)), ("6", mp.SimpleButton46, GetType(VerFacturas))}
            mp.NCotizaCotiza.Text = paso.Item1
            Pulsar(mp.BtnBuscarCotiza)
            mp.DocumentViewer1.DocumentSource = Nothing
            mp.MenuVentanas.SelectedTabPage = mp.SalidaProducto
            If TypeOf paso.Item2 Is Control Then Pulsar(paso.Item2) Else CType(paso.Item2, DevExpress.XtraBars.BarItem).PerformClick()
            Assert.IsType(paso.Item3, mp.DocumentViewer1.DocumentSource)
            Assert.Contains(If(paso.Item1 = "5", "Cafe", "Azucar"), Textos(mp.DocumentViewer1.DocumentSource))
            ' the receipt, with no cash printer, goes to an image instead of the preview
            If paso.Item3 IsNot GetType(Recibo) Then Assert.Same(mp.Vista, mp.MenuVentanas.SelectedTabPage)
        Next

        ' the format chosen in Vista is the one the quote is printed in
        mp.MetodoImprimir.SelectedItem = "Papel POS"
        mp.ImprimirCot.PerformClick()
        Assert.IsType(Of VerCotizacionPOS)(mp.DocumentViewer1.DocumentSource)
        mp.BarButtonItem13.PerformClick()
        Assert.Same(mp.SalidaProducto, mp.MenuVentanas.SelectedTabPage)
        Assert.False(mp.Vista.PageVisible)
        ' without preview, the POS quote goes to the printer
        mp.SinVistaPrevia.EditValue = True
        Dim desde = Date.Now
        mp.ImprimirCot.PerformClick()
        Assert.Contains("Azucar", Impreso(desde, "Azucar"))

        ' the proforma's total is the lines' total, tax included, as in words
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, CodigoPro, Producto, Cantidad, Valor, Impuesto, Total) VALUES ('7', '1', 'Cafe', 1, 100, 15, 115)")
        mp.NCotizaCotiza.Text = "7"
        Pulsar(mp.BtnBuscarCotiza)
        mp.BarButtonItem93.PerformClick()
        Assert.Equal(115.0.ToString("N2"), CType(mp.DocumentViewer1.DocumentSource, Proforma).Pages.SelectMany(Function(p) p.Bricks).Single(Function(b) b.Name = "XrLabel31").Text)
    End Sub

    <Fact>
    Public Sub Caja_AbreSusVentanas()
        mp.NuevaOrden1.PerformClick()
        Agregar("111", "111", "222")
        mp.BarButtonItem90.PerformClick()
        mp.BarButtonItem91.PerformClick()
        mp.BarButtonItem92.PerformClick()
        mp.BarButtonItem17.PerformClick()
        mp.BarButtonItem87.PerformClick()
        Dim abiertas = Application.OpenForms.Cast(Of Form).ToList()
        Assert.Equal("2", abiertas.OfType(Of AperturaCaja).Single().UltimaCotizaTextEdit.Text)
        Assert.Equal("2", abiertas.OfType(Of CierreCaja).Single().UltimaCotizaTextEdit.Text)
        Assert.Equal("2", abiertas.OfType(Of GastosDiarios).Single().UltimaCotizaTextEdit.Text)
        Assert.Equal("250", abiertas.OfType(Of Pagar).Single().GranTotal.Text)
        Assert.Equal(2, abiertas.OfType(Of Exoneradas).Single().BDDataSet.Cotizacion.Rows.Count)

        mp.BarButtonItem94.PerformClick()
        Assert.Equal({"RaldeVan: No hay Ninguna Impresora de Caja Configurada..."}, Mensajes.Vistos)
    End Sub
End Class
