Imports RaldeVan
Imports RaldeVan.BDDataSetTableAdapters
Imports DevExpress.XtraReports.UI

''' <summary>
''' The reports that were missing, built by the windows that create them: the rows that pass the
''' callers' filters and the totals of the documents.
''' </summary>
Public Class ReportesTests
    Implements IDisposable

    Public Sub New()
        ' Each test gets a fresh database, filled through a typed dataset and its table adapters.
        ' Sales in the shared range 1/5–1/6 are orders 7 (Juan, EFECTIVO, 20 + 15), 8 (Luis,
        ' TARJETA, 100 at 6:30 PM), 9 (COTIZACION, no receipt, 50) and 10 (the drawer opening,
        ' code 01, 500); order 11 on 1/9 lies outside.
        BaseDeDatos.Nueva()
        Dim ds As New BDDataSet
        Agregar(ds.Cotizacion, "NRecibo,NFactura,NCotiza,CodigoPro,Producto,Cantidad,Valor,Impuesto,Total,CostoProducto,Fecha,Cliente,TipodePago,TipoEstado,Responsable,CategoriaProCot,ProveedorProCot,VLetras",
            {"R1", "", "7", "11", "Cafe", 2, 10, 1.5, 20, 12, #1/5/2026#, "Juan", "EFECTIVO", "Terminada", "Ana", "Bebidas", "Prov1", "TREINTA Y CINCO"},
            {"R1", "", "7", "12", "Azucar", 1, 15, 0, 15, 9, #1/5/2026#, "Juan", "EFECTIVO", "Terminada", "Ana", "Abarrotes", "Prov2", "TREINTA Y CINCO"},
            {"R2", "", "8", "11", "Cafe", 10, 10, 0, 100, 60, #1/6/2026 6:30:00 PM#, "Maria", "TARJETA", "Terminada", "Luis", "Bebidas", "Prov1", "CIEN"},
            {"", "", "9", "11", "Cafe", 5, 10, 0, 50, 30, #1/6/2026#, "Pedro", "COTIZACION", "Terminada", "Ana", "Bebidas", "Prov1", "CINCUENTA"},
            {"R3", "", "10", "01", "Efectivo en Caja al Aperturar", 1, 500, 0, 500, 0, #1/6/2026#, "Mi Empresa", "EFECTIVO", "Terminada", "Ana", "", "", ""},
            {"R4", "", "11", "12", "Azucar", 3, 15, 0, 45, 27, #1/9/2026#, "Juan", "EFECTIVO", "Terminada", "Ana", "Abarrotes", "Prov2", ""})
        ' The rows are new in the DataTable, so Update inserts all of them.
        Call New CotizacionTableAdapter().Update(ds.Cotizacion)
        ' C3 is opened in February and has no payment date; C2 is opened in December and paid on
        ' 1/6.
        Agregar(ds.Creditos, "Numero,Proveedor,Estado,Valor,ValorPagado,TotalDeuda,FechaCredito,FechaPago",
            {"C1", "Juan", "Pendiente", 300, 100, 200, #1/5/2026#, #1/20/2026#},
            {"C2", "Maria", "Cancelado", 150, 150, 0, #12/1/2025#, #1/6/2026#},
            {"C3", "Juan", "Pendiente", 80, 0, 80, #2/1/2026#, DBNull.Value})
        Call New CreditosTableAdapter().Update(ds.Creditos)
        ' Stock 3, 40 and 8, so a threshold of 8 splits Cafe from Azucar and leaves Te on both
        ' sides.
        Agregar(ds.BDProductos, "CodigoBarra,Nombre,Categoria,Proveedor,Cantidad,CostoVenta,FechaIngreso",
            {"750", "Cafe", "Bebidas", "Prov1", 3, 10, #1/5/2026#},
            {"751", "Azucar", "Abarrotes", "Prov2", 40, 15, #1/20/2026#},
            {"752", "Te", "Bebidas", "Prov1", 8, 12, #1/6/2026#})
        Call New BDProductosTableAdapter().Update(ds.BDProductos)
        ' Expenses of 40 and 25 fall in the range; February's 45 does not.
        Agregar(ds.ControlGastos, "Fecha,Motivo,Total",
            {#1/5/2026#, "Pago de luz", 40}, {#1/6/2026#, "Limpieza", 25}, {#2/1/2026#, "Luz de febrero", 45})
        Call New ControlGastosTableAdapter().Update(ds.ControlGastos)
        ' F-1 (100 + 40) falls in the range; F-2 on 1/9 is outside it but still within January.
        Agregar(ds.IngresoFacturas, "FechaIngreso,NoDocumento,ProveedorPro,CodigoBarraPro,NombrePro,CantidadIngreso,TotalPrecio",
            {#1/5/2026#, "F-1", "Prov1", "750", "Cafe", 10, 100}, {#1/5/2026#, "F-1", "Prov1", "752", "Te", 5, 40},
            {#1/9/2026#, "F-2", "Prov2", "750", "Cafe", 4, 36})
        Call New IngresoFacturasTableAdapter().Update(ds.IngresoFacturas)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.RaldeVan.My.MyProject.Forms.MenuPrincipal.Dispose()
        Global.RaldeVan.My.MyProject.Forms.MenuPrincipal = Nothing
    End Sub

    ''' <summary>
    ''' Splits the column names on commas and assigns each row's values by position, so every value
    ''' array must list its values in the same order as the names.
    ''' </summary>
    Private Shared Sub Agregar(tabla As DataTable, columnas As String, ParamArray filas()() As Object)
        Dim c = columnas.Split(","c)
        For Each v In filas
            Dim f = tabla.NewRow()
            For i = 0 To c.Length - 1
                f(c(i)) = v(i)
            Next
            tabla.Rows.Add(f)
        Next
    End Sub

    ''' <summary>The texts the document shows for the controls bound to the expression, in page order.</summary>
    Private Shared Function Textos(r As Object, expresion As String) As String()
        Dim reporte = CType(r, XtraReport)
        ' Collects the names of the report controls in any band whose expression binding matches
        ' the text exactly.
        Dim nombres = reporte.Bands.SelectMany(Function(b) b.Controls).Where(Function(c) c.ExpressionBindings.Any(Function(e) e.Expression = expresion)).Select(Function(c) c.Name).ToList()
        ' Keeps the bricks of the built pages that carry those names, so a group footer and a
        ' report footer with the same sum both appear, as in N(140, 140).
        Return reporte.Pages.SelectMany(Function(p) p.Bricks).Where(Function(b) nombres.Contains(b.Name)).Select(Function(b) b.Text).ToArray()
    End Function

    Private Shared Function N(ParamArray valores() As Double) As String()
        ' Formats each amount with two decimals and the current culture's separators, for example
        ' 185 as "185.00" under an English culture.
        Return valores.Select(Function(v) v.ToString("N2")).ToArray()
    End Function

    Private Shared Function VistaDelRango(Optional pago As String = "") As VistasReportes
        Dim v As New VistasReportes
        ' The range ends on 1/6, and order 8 at 6:30 PM that day is counted, so the reports reach
        ' the end of Fecha2's day.
        v.Fecha1.Value = #1/5/2026#
        v.Fecha2.Value = #1/6/2026#
        v.TipodePagoCot.Text = pago
        Return v
    End Function

    <Fact>
    Public Sub VentasDelRango_CierreUsuariosCostosDiarioYMovimientos()
        Dim v = VistaDelRango()
        v.BarButtonItem51.PerformClick()
        Dim r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of CierreGeneral)(r)
        ' finished sales of both days but the opening of the drawer ('01'), by payment type
        Assert.Equal({"COTIZACION", "EFECTIVO", "TARJETA"}, Textos(r, "[TipodePago]"))
        Assert.Equal(N(50, 35, 100, 185), Textos(r, "sumSum([Total])"))
        ' F-1's 100 + 40 = 140 in purchases and 40 + 25 = 65 in expenses; F-2 and February's
        ' expense fall outside the range.
        Assert.Equal("140", CType(r, CierreGeneral).XrLabelSumaFacturas.Text)
        Assert.Equal("65", CType(r, CierreGeneral).XrLabelSumaGastos.Text)

        v.UsuarioSeleccionado.Text = "Ana"
        v.BarButtonItem4.PerformClick()
        ' Ana's rows in the range are 20 + 15 + 50 + 500 = 585, and here the drawer opening is
        ' counted.
        Assert.Equal(N(585, 585), Textos(v.DocumentViewer1.DocumentSource, "sumSum([Total])"))

        v.TipodePagoCot.Text = "EFECTIVO"
        v.CategoriaProductoComboBox.Text = "Bebidas"
        v.NombreProveedor.Text = "Prov1"
        v.BarButtonItem29.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of CostosyGanancias)(r)
        Assert.Equal({"Cafe"}, Textos(r, "[Producto]"))
        ' Only order 7's Cafe line passes EFECTIVO, Bebidas and Prov1: 20 − 12 × 2 = −4, so
        ' CostoProducto is a unit cost.
        Assert.Equal({"Ganancia: " & N(-4)(0)}, Textos(r, "sumSum([Total])-sumSum([CostoProducto]*[Cantidad])"))

        v.BarButtonItem55.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of DiarioDeVentas)(r)
        ' 20 + 15 + 100 from orders 7 and 8 make 135. The payment, category and user filters still
        ' set do not narrow it, and the quote and the opening stay out.
        Assert.Equal({"Cafe", "Azucar", "Cafe"}, Textos(r, "[Producto]"))
        Assert.Equal(N(135), Textos(r, "sumSum([Total])"))

        v.BarButtonItem60.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of ProductosMovimiento)(r)
        Assert.Equal({"Azucar", "Cafe", "Efectivo en Caja al Aperturar"}, Textos(r, "[Producto]"))
        ' Grouped by product in name order: Azucar 1, Cafe 2 + 10 + 5 = 17 (the quote included),
        ' opening 1, total 19.
        Assert.Equal({"1", "17", "1", "19"}, Textos(r, "sumSum([Cantidad])"))

        v.BarButtonItem61.PerformClick()
        Assert.IsType(Of MovimientoProductosGeneral)(v.DocumentViewer1.DocumentSource)
        ' Every sale row in the range: 20 + 15 + 100 + 50 + 500 = 685.
        Assert.Equal(N(685), Textos(v.DocumentViewer1.DocumentSource, "sumSum([Total])"))

        v.UsuarioSeleccionado.Text = "Luis"
        v.BarButtonItem66.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of ProductosVentasUsuario)(r)
        Assert.Equal({"Luis"}, Textos(r, "[Responsable]"))
        ' Only order 8 is Luis's, so the group and the report both total 100.
        Assert.Equal(N(100, 100), Textos(r, "sumSum([Total])"))
        v.Dispose()
    End Sub

    <Fact>
    Public Sub Costos_CuentanElCostoPorLaCantidad()
        Dim v = VistaDelRango("EFECTIVO")
        v.BarButtonItem23.PerformClick()
        Dim r = v.DocumentViewer1.DocumentSource
        ' 2 × 12 = 24 and 1 × 9 = 9 cost 33, so the gain is 35 − 33 = 2; the opening line does not
        ' appear.
        Assert.Equal({"Costo " & N(24)(0), "Costo " & N(9)(0)}, Textos(r, "[CostoProducto]*[Cantidad]"))
        Assert.Equal({"Costo " & N(33)(0)}, Textos(r, "sumSum([CostoProducto]*[Cantidad])"))
        Assert.Equal({"Ganancia: " & N(2)(0)}, Textos(r, "sumSum([Total])-sumSum([CostoProducto]*[Cantidad])"))
        v.Dispose()
    End Sub

    <Fact>
    Public Sub DiarioConFiltros_AlAbrirFiltraElRangoYElTipoDePago()
        Dim v = VistaDelRango("EFECTIVO")
        Pulsar(v.SimpleButton1)
        Dim r = v.DocumentViewer1.DocumentSource
        ' EFECTIVO in the range gives order 7 only; the opening line is left out.
        Assert.Equal({"Cafe", "Azucar"}, Textos(r, "[Producto]"))
        Assert.Equal(N(35), Textos(r, "sumSum([Total])"))
        ' with the client, and the category or the user
        v.NombreCliente.Text = "Juan"
        v.CategoriaProductoComboBox.Text = "Bebidas"
        Pulsar(v.SimpleButton1)
        ' Client Juan with category Bebidas leaves only the Cafe line.
        Assert.Equal({"Cafe"}, Textos(v.DocumentViewer1.DocumentSource, "[Producto]"))
        v.CategoriaProductoComboBox.Text = ""
        v.UsuarioSeleccionado.Text = "Ana"
        Pulsar(v.SimpleButton1)
        ' Both of Juan's lines belong to Ana, so adding the user keeps the total at 35.
        Assert.Equal(N(35), Textos(v.DocumentViewer1.DocumentSource, "sumSum([Total])"))
        v.Dispose()
    End Sub

    <Fact>
    Public Sub Creditos_PendientesPagosDelRangoYEstadoDeCuenta()
        Dim v = VistaDelRango()
        v.BarButtonItem46.PerformClick()
        Dim r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of ReporteCreditos)(r)
        ' Pending credits whatever their date: C3 from February is counted, and the debt is 200 +
        ' 80 = 280.
        Assert.Equal({"C1", "C3"}, Textos(r, "[Numero]"))
        Assert.Equal({"Deuda " & N(280)(0)}, Textos(r, "sumSum([TotalDeuda])"))

        ' opened or paid in the range
        v.BarButtonItem49.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of PagosCreditos)(r)
        ' C1 was opened in the range and C2 was paid in it, so 100 + 150 = 250 has been paid.
        Assert.Equal({"C1", "C2"}, Textos(r, "[Numero]"))
        Assert.Equal(N(250), Textos(r, "sumSum([ValorPagado])"))

        v.Fecha2.Value = #2/28/2026#
        v.NombreCliente.Text = "Juan"
        ' The Proveedor column holds the client's name; with the range stretched to February,
        ' Juan's C1 and C3 show 100 + 0 = 100 paid.
        v.BarButtonItem65.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of EstadoDeCuentaCreditos)(r)
        Assert.Equal({"C1", "C3"}, Textos(r, "[Numero]"))
        Assert.Equal({"Pagado " & N(100)(0)}, Textos(r, "sumSum([ValorPagado])"))
        v.Dispose()
    End Sub

    <Fact>
    Public Sub Productos_PorCantidadYPorFechaDeIngreso()
        Dim v As New VistasReportes
        v.SpinEdit1.Value = 8
        v.BarButtonItem32.PerformClick()
        Dim r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of ListaProductos)(r)
        ' A stock of 8 or more keeps Azucar (40) and Te (8), which total 48.
        Assert.Equal({"Azucar", "Te"}, Textos(r, "[Nombre]"))
        Assert.Equal({"48"}, Textos(r, "sumSum([Cantidad])"))
        v.BarButtonItem20.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of ProductosMinMax)(r)
        ' A stock of 8 or less keeps Cafe (3) and Te (8).
        Assert.Equal({"Cafe", "Te"}, Textos(r, "[Nombre]"))
        v.Dispose()

        Dim rep As New Reportes
        rep.Fecha1.Value = #1/1/2026#
        rep.Fecha2.Value = #1/6/2026#
        Pulsar(rep.SimpleButton2)
        ' Goods received from 1/1 to 1/6 are Cafe (1/5) and Te (1/6); Azucar arrives on 1/20.
        Assert.Equal({"Cafe", "Te"}, Textos(rep.DocumentViewer1.DocumentSource, "[Nombre]"))
        rep.Dispose()
    End Sub

    <Fact>
    Public Sub GastosEIngresosDeFacturas()
        Dim v = VistaDelRango()
        ' Contains tells case apart
        v.PalabraB.EditValue = "luz"
        v.BarButtonItem42.PerformClick()
        Dim r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of GastosTienda)(r)
        Assert.Equal({"Pago de luz"}, Textos(r, "[Motivo]"))
        Assert.Equal(N(40), Textos(r, "sumSum([Total])"))

        v.BarButtonItem53.PerformClick()
        r = v.DocumentViewer1.DocumentSource
        Assert.IsType(Of ControlFacturasIngreso)(r)
        Assert.Equal({"F-1"}, Textos(r, "[NoDocumento]"))
        ' Only F-1 falls in the range, and its 100 + 40 = 140 appears in both the group and the
        ' report footer.
        Assert.Equal(N(140, 140), Textos(r, "sumSum([TotalPrecio])"))
        v.Dispose()

        Dim rep As New Reportes
        rep.Fecha1.Value = #1/1/2026#
        rep.Fecha2.Value = #1/31/2026#
        rep.CodigoBarraTextEdit1.EditValue = "750"
        Pulsar(rep.SimpleButton1)
        r = rep.DocumentViewer1.DocumentSource
        Assert.IsType(Of IngresosSegunFactura)(r)
        ' Barcode 750 in January is F-1's 100 plus F-2's 36.
        Assert.Equal(N(136), Textos(r, "sumSum([TotalPrecio])"))
        rep.Dispose()
    End Sub

    <Fact>
    Public Sub CotizacionYComprobante_DelNumeroGuardado()
        Dim M = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
        Dim formato = Global.RaldeVan.My.MySettings.Default.FormatoImprimir
        M.NoCotizaVP.Text = "7"
        M.MostrarInagenCotiza.EditValue = False
        ' The saved format chooses the report class, and it is restored before the asserts so no
        ' later test inherits Papel POS.
        Global.RaldeVan.My.MySettings.Default.FormatoImprimir = "Papel Carta"
        M.VerCotiza()
        Dim r = M.DocumentViewer1.DocumentSource
        Assert.IsType(Of VerCotizacion)(r)
        Assert.Equal({"Mi Empresa"}, Textos(r, "[DatosEmpresa.Nombre]"))
        Assert.Equal({"Cliente: Juan"}, Textos(r, "[Cliente]"))
        Assert.Equal({"Cafe", "Azucar"}, Textos(r, "[Producto]"))
        Assert.Equal(N(35), Textos(r, "sumSum([Total])"))
        Assert.Equal({"TREINTA Y CINCO"}, Textos(r, "[VLetras]"))
        Global.RaldeVan.My.MySettings.Default.FormatoImprimir = "Papel POS"
        M.VerCotiza()
        Global.RaldeVan.My.MySettings.Default.FormatoImprimir = formato
        Assert.IsType(Of VerCotizacionPOS)(M.DocumentViewer1.DocumentSource)
        Assert.Equal(N(35), Textos(M.DocumentViewer1.DocumentSource, "sumSum([Total])"))

        M.NCotizaCotiza.Text = "7"
        M.BtnComprobante.PerformClick()
        r = M.DocumentViewer1.DocumentSource
        Assert.IsType(Of ComprobanteEntregado)(r)
        ' Order 7's quantities add up to 2 + 1 = 3.
        Assert.Equal({"3"}, Textos(r, "sumSum([Cantidad])"))
    End Sub

    <Fact>
    Public Sub Recibo_SinImpresoraDeCajaSeExportaComoImagen()
        Dim M = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
        M.DatosEmpresaTableAdapter.Fill(M.BDDataSet.DatosEmpresa)
        M.NoReciboVP.Text = "R1"
        Dim carpeta = Environment.CurrentDirectory
        ' the receipt is written to the fixed path the program names, relative here
        Environment.CurrentDirectory = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        ' Finally restores the working directory even if printing throws, so later tests don't
        ' resolve paths against the data folder.
        Try
            M.ImprimirRecibo()
        Finally
            Environment.CurrentDirectory = carpeta
        End Try
        Dim r = M.DocumentViewer1.DocumentSource
        Assert.IsType(Of Recibo)(r)
        Assert.Equal({"Cafe", "Azucar"}, Textos(r, "[Producto]"))
        ' Receipt R1's tax is 1.5 + 0; the Imp1 parameter is printed as 0.
        Assert.Equal({"Impuesto: " & N(1.5)(0)}, Textos(r, "sumSum([Impuesto])"))
        Assert.Equal({"0"}, Textos(r, "?Imp1"))

        ' ReciboPOS prints at once on the cash printer; its parameters and filter as ImprimirRecibo sets them
        Dim pos As New ReciboPOS
        pos.Parameters("BPorRecibo").Value = "R1"
        pos.Parameters("Imp1").Value = "0"
        pos.Parameters("Imp2").Value = "0"
        pos.FilterString = "[NRecibo] = ?BPorRecibo"
        pos.CreateDocument()
        ' Receipt R1's lines add up to 20 + 15 = 35.
        Assert.Equal(N(35), Textos(pos, "sumSum([Total])"))
    End Sub

    <Fact>
    Public Sub Factura_DePagarSeleccionaSusLineasPorElNumero()
        Dim M = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
        M.NCotizaCotiza.Text = "7"
        M.IdSpinEdit.Caption = "1"
        ' The last invoice 4 steps up to 5, the same single step NumeracionFactura takes from 41
        ' to 42.
        M.UltimaFacturaTextEdit.Caption = "4"
        M.UltimaCotizaTextEdit.Caption = "7"
        M.UltimoReciboTextEdit.Caption = "1"
        ' the number Pagar writes, as the status bar reads once the order is reloaded
        M.NFacturaTextEdit.Caption = "5"
        M.MetodoImprimir22.Caption = "Papel Carta"
        M.FechaCotiza.Value = #1/5/2026#
        ' Under Mono a DateTimePicker's Text stays empty until its handle exists (the window is never shown).
        M.FechaCotiza.Handle.ToString()
        Dim p As New Pagar
        p.ComboBox1.Text = "EFECTIVO"
        ' Mensajes answers any box that finishing the sale shows, so the click doesn't block.
        Mensajes.Activar()
        Pulsar(p.TerminarVenta)
        Dim r = M.DocumentViewer1.DocumentSource
        Assert.IsType(Of VerFacturas)(r)
        Assert.Equal({"Cafe", "Azucar"}, Textos(r, "[Producto]"))
        ' The invoice shows exactly order 7's two lines, totalling 35.
        Assert.Equal(N(35), Textos(r, "sumSum([Total])"))
    End Sub
End Class
