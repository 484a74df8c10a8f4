Imports RaldeVan

' The windows that came whole (cash, expenses, refunds, exempt sales, payment, catalogues,
' printers, table views, splash), each opened from the main window's item and driven through its
' own editors and buttons.
Public Class VentanasExistentesTests
    Implements IDisposable

    ''' <summary>
    ''' The main window is the project's default instance, so every test reaches the other windows
    ''' through this same object and its ribbon items.
    ''' </summary>
    Private ReadOnly M As MenuPrincipal

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a freshly made
    ''' database. The window is fetched only after that, and each test seeds just the rows it needs.
    ''' </summary>
    Public Sub New()
        BaseDeDatos.Nueva()
        M = F.MenuPrincipal
        ' Under Mono a date picker gives its Text only once it has a handle, as on the shown window.
        Dim fecha = M.FechaCotiza.Handle
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar()
    End Sub

    ''' <summary>
    ''' My.Forms hands back each form's default instance and makes a new one when the old one was
    ''' disposed. That is why a window closed by one step can be fetched again by name.
    ''' </summary>
    Private Shared ReadOnly Property F As Global.RaldeVan.My.MyProject.MyForms
        Get
            Return Global.RaldeVan.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Only the first row's values are returned. A query that finds no rows throws at Rows(0), so a
    ''' missing record fails the test with an exception rather than a failed comparison.
    ''' </summary>
    Private Shared Function Fila(sql As String, ParamArray valores() As Object) As Object()
        Return BaseDeDatos.Consulta(sql, valores).Rows(0).ItemArray
    End Function

    <Fact>
    Public Sub AperturaCaja_AgregaElEfectivoInicialALaOrden()
        ' In a fresh database the opening gets order and receipt number 1. The three presses are
        ' an empty value, then zero, then 500; only the last one writes a row.
        M.BarButtonItem90.PerformClick()
        Dim v = F.AperturaCaja
        Mensajes.Activar()
        Pulsar(v.SimpleButton1)
        v.ValorApertura.Text = "0"
        Pulsar(v.SimpleButton1)
        v.ValorApertura.Text = "500"
        Pulsar(v.SimpleButton1)
        ' Only the first two messages are compared, so any notice shown after the valid press is
        ' not checked.
        Assert.Equal({"FALTAN DATOS: Debe Ingresar un Valor...", "FALTAN DATOS: Debe Ingresar un Valor..."}, Mensajes.Vistos.Take(2))
        ' CodigoPro "01" marks the opening line. Its 500 goes into both the line total and the
        ' order total.
        Assert.Equal(New Object() {"01", "Efectivo en Caja al Aperturar", 500.0, 500.0, "1", "1", "Terminada"}, Fila("SELECT CodigoPro, Producto, Total, TotalCotiza, NCotiza, NRecibo, TipoEstado FROM Cotizacion"))
        ' its own order and receipt, after the last ones, in the counters and the status bar
        Assert.Equal(New Object() {1L, 1L}, Fila("SELECT UltimaCotiza, UltimoRecibo FROM DatosEmpresa"))
        ' Beyond the database, the main window's status captions and its sale grid are refreshed
        ' to the new order.
        Assert.Equal({"1", "1"}, {M.UltimaCotizaTextEdit.Caption, M.UltimoReciboTextEdit.Caption})
        Assert.Equal(1, M.ListadeSalidas.RowCount)
        Assert.True(v.IsDisposed)
    End Sub

    ''' <summary>
    ''' Counters at 5 and 3 stand for earlier sales. The closing must take the next numbers, so 6
    ''' and 4 are expected below.
    ''' </summary>
    <Fact>
    Public Sub CierreCaja_RetiraElEfectivo()
        ' after a finished sale: order 5, receipt 3
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, NRecibo, Producto, Total, TipoEstado) VALUES ('5', '3', 'Cafe', 100, 'Terminada')")
        BaseDeDatos.Consulta("UPDATE DatosEmpresa SET UltimaCotiza = 5, UltimoRecibo = 3")
        ' The reload item makes the main window read the updated counters before the cash window
        ' opens from it.
        M.BarButtonItem86.PerformClick()
        M.BarButtonItem91.PerformClick()
        Dim v = F.CierreCaja
        Mensajes.Activar()
        v.ValorCierre.Text = "0"
        Pulsar(v.SimpleButton1)
        ' Text that is not a number is rejected with the same message as zero.
        v.ValorCierre.Text = "abc"
        Pulsar(v.SimpleButton1)
        v.ValorCierre.Text = "200"
        Pulsar(v.SimpleButton1)
        Assert.Equal({"FALTAN DATOS: Debe Ingresar un Valor...", "FALTAN DATOS: Debe Ingresar un Valor..."}, Mensajes.Vistos.Take(2))
        ' The withdrawn 200 is stored negative in Valor and Total but positive in TotalCotiza. It
        ' is dated today, with the numbers following the seeded counters.
        Assert.Equal(New Object() {"02", -200.0, -200.0, 200.0, Date.Today, "6", "4"}, Fila("SELECT CodigoPro, Valor, Total, TotalCotiza, Fecha, NCotiza, NRecibo FROM Cotizacion WHERE CodigoPro = '02'"))
        ' The seeded sale stays the only row with order 5 or receipt 3, so the closing neither
        ' reuses nor changes them.
        Assert.Equal(1L, Fila("SELECT COUNT(*) FROM Cotizacion WHERE NCotiza = '5' OR NRecibo = '3'")(0))
        Assert.True(v.IsDisposed)
    End Sub

    <Fact>
    Public Sub GastosDiarios_RegistraElGasto()
        M.BarButtonItem86.PerformClick()
        M.BarButtonItem92.PerformClick()
        Dim v = F.GastosDiarios
        Mensajes.Activar()
        ' The first press has a value but no description, and the second a description but an
        ' empty value. Both give the motive message.
        v.ValorGastos.Text = "30"
        Pulsar(v.SimpleButton1)
        v.DescripcionGastos.Text = "Agua"
        v.ValorGastos.Text = ""
        Pulsar(v.SimpleButton1)
        v.ValorGastos.Text = "30"
        Pulsar(v.SimpleButton1)
        Assert.Equal({"FALTAN DATOS: Debe Ingresar un Motivo de Gasto...", "FALTAN DATOS: Debe Ingresar un Motivo de Gasto..."}, Mensajes.Vistos.Take(2))
        ' An expense is code "03", and its 30 is stored negative in both totals.
        Assert.Equal(New Object() {"03", "Agua", -30.0, -30.0, "1", "1"}, Fila("SELECT CodigoPro, Producto, Total, TotalCotiza, NCotiza, NRecibo FROM Cotizacion"))
        Assert.True(v.IsDisposed)
        ' the next order follows the expense's and stays empty
        M.NuevaOrden1.PerformClick()
        Assert.Equal("2", M.NCotizaCotiza.Text)
        Assert.Equal(0, M.ListadeSalidas.RowCount)
    End Sub

    <Fact>
    Public Sub Devoluciones_DevuelveContraUnRecibo()
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NRecibo, NCotiza, Producto, Total, TotalCotiza, Cliente, CodigoCliente, TipodePago, Fecha, Responsable) VALUES ('5', '2', 'Cafe', 100, 100, 'Ana', 'C1', 'EFECTIVO', '2026-01-05 00:00:00', 'Luis')")
        M.BarButtonItem100.PerformClick()
        Dim v = F.Devoluciones
        Mensajes.Activar()
        ' A receipt number that is not found keeps the save button disabled, and finding receipt 5
        ' enables it.
        v.NRecibo.Text = "9"
        Pulsar(v.SimpleButton2)
        Assert.False(v.SimpleButton1.Enabled)
        v.NRecibo.Text = "5"
        Pulsar(v.SimpleButton2)
        Assert.True(v.SimpleButton1.Enabled)
        ' Zero is refused, and so is 150 because it exceeds the receipt's sale of 100. The value
        ' 40 is then kept for the remaining presses.
        v.ValorGastos.Text = "0"
        Pulsar(v.SimpleButton1)
        v.ValorGastos.Text = "150"
        Pulsar(v.SimpleButton1)
        v.ValorGastos.Text = "40"
        ' another receipt typed without searching it
        v.NRecibo.Text = "9"
        Pulsar(v.SimpleButton1)
        v.NRecibo.Text = "5"
        Pulsar(v.SimpleButton1)
        ' The four messages come in the order of the rejected presses: not found, no value, over
        ' the sale, not searched.
        Assert.Equal({"RaldeVan: No Se encontro RECIBO con este Numero...", "RaldeVan: Escribe un valor de devolucion...", "RaldeVan: Esta haciendo una devolucion Mayor a la Venta del RECIBO esto no es permitido...", "RaldeVan: Busca el RECIBO antes de guardar la devolucion..."}, Mensajes.Vistos)
        ' on the day of the refund, not of the sale
        Dim d = Fila("SELECT CodigoPro, Producto, Total, NRecibo, Cliente, CodigoBarra, TipoEstado, Fecha FROM Cotizacion WHERE CodigoPro = '04'")
        ' The refund line takes the client from the receipt's row and is stored as -40 under code
        ' "04". It is marked "Devolucion" in CodigoBarra and dated today, not on the sale's date.
        Assert.Equal(New Object() {"04", "DEVOLUCION a Ana Por Usuario:  SEGUN RECIBO 5 En la Fecha: " & v.FechaGasto.Text, -40.0, "5", "Ana", "Devolucion", "Terminada", Date.Today}, d)
        Assert.True(v.IsDisposed)
    End Sub

    <Fact>
    Public Sub Exoneradas_GuardaLosDatosDeLaVentaExenta()
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Cantidad, Valor, Total, Fecha) VALUES ('3', 'Cafe', 1, 100, 100, '2026-01-05 00:00:00')")
        M.NCotizaCotiza.Text = "3"
        ' The order is loaded and the client typed on the main window before the exempt window
        ' opens. The saved row below carries that client together with the order line's total of
        ' 100.
        M.CargarCotiza()
        M.ClienteCotiza.Text = "Ana"
        M.BarButtonItem87.PerformClick()
        Dim v = F.Exoneradas
        v.NOCExonTextEdit.EditValue = "OC-1"
        v.ConstRegExonTextEdit.EditValue = "CR-2"
        v.RegistroSAGTextEdit.EditValue = "SAG-3"
        Pulsar(v.SimpleButton1)
        Assert.Equal(New Object() {"OC-1", "CR-2", "SAG-3", "Ana", 100.0, "Terminada"}, Fila("SELECT NOCExon, ConstRegExon, RegistroSAG, Cliente, TotalCotiza, TipoEstado FROM Cotizacion"))
        Assert.True(v.IsDisposed)
    End Sub

    <Fact>
    Public Sub Pagar_FacturaLaOrdenYLaMuestra()
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Cantidad, Valor, Total, Impuesto, Descuento) VALUES ('2', 'Cafe', 2, 50, 100, 0, 0)")
        ' The caption is set before the payment window opens; the test then checks that the
        ' invoice ends up in the Vista tab.
        M.MetodoImprimir22.Caption = "Papel Carta"
        M.NCotizaCotiza.Text = "2"
        M.BarButtonItem86.PerformClick()
        M.BarButtonItem17.PerformClick()
        Dim v = F.Pagar
        ' The payment window takes the order's total of 100 from its one line. Change is the total
        ' minus the cash, so 150 given shows -50.
        Assert.Equal("100", v.GranTotal.Text)
        v.ComboBox1.SelectedIndex = 0
        v.Efectivo.Text = "150"
        Assert.Equal("-50", v.Cambio.Text)
        ' With the dialog answer set to No, finishing leaves NFactura null. After a plain Activar,
        ' the same button numbers the invoice.
        Mensajes.Activar(DialogResult.No)
        Pulsar(v.TerminarVenta)
        Assert.Equal(DBNull.Value, Fila("SELECT NFactura FROM Cotizacion")(0))
        Mensajes.Activar()
        Pulsar(v.TerminarVenta)
        Assert.Equal(New Object() {"1", "EFECTIVO"}, Fila("SELECT NFactura, TipodePago FROM Cotizacion"))
        ' Both the stored counter and the main window's caption move to the first invoice.
        Assert.Equal({1L, "1"}, {Fila("SELECT UltimaFactura FROM DatosEmpresa")(0), M.UltimaFacturaTextEdit.Caption})
        Assert.Contains("Cafe", Textos(CType(M.DocumentViewer1.DocumentSource, VerFacturas)))
        Assert.True(M.Vista.PageVisible)
        Assert.True(v.IsDisposed)
    End Sub

    <Fact>
    Public Sub Catalogos_EstantesImpuestosUnidadesYFormasDePagoSeGuardan()
        ' Each catalogue window is driven the same way: add a new record, fill its editors, save.
        ' The row is then checked in the database and, for most of them, in the main window's
        ' dataset.
        M.BarButtonItem26.PerformClick()
        Dim e = F.EstantePosicionProductos
        e.BindingNavigatorAddNewItem.PerformClick()
        Assert.True(e.LugarPosicionTextEdit.Enabled)
        e.LugarPosicionTextEdit.EditValue = "A1"
        e.DescripcionTextEdit.EditValue = "Pasillo 1"
        e.LugaresAlmacenBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(New Object() {"A1", "Pasillo 1"}, Fila("SELECT LugarPosicion, Descripcion FROM LugaresAlmacen"))
        Assert.Equal(1, M.BDDataSet.LugaresAlmacen.Rows.Count)

        M.BarButtonItem82.PerformClick()
        Dim i = F.ImpuestosUsados
        i.BindingNavigatorAddNewItem.PerformClick()
        i.ValorImpuestoTextEdit.EditValue = 15
        i.DescripcionTextEdit.EditValue = "ISV"
        i.ImpuestosBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(New Object() {15.0, "ISV"}, Fila("SELECT ValorImpuesto, Descripcion FROM Impuestos"))
        ' The tax editor is disabled again once the record is saved, while the shelf editor is
        ' enabled right after the add.
        Assert.False(i.ValorImpuestoTextEdit.Enabled)

        M.BarButtonItem89.PerformClick()
        Dim u = F.UnidadesMedidas
        u.BindingNavigatorAddNewItem.PerformClick()
        u.UnidadMedidaTextEdit.EditValue = "Caja"
        u.UnidadesMedidasBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Caja", Fila("SELECT UnidadMedida FROM UnidadesMedidas")(0))
        Assert.Equal(1, M.BDDataSet.UnidadesMedidas.Rows.Count)

        M.BarButtonItem83.PerformClick()
        Dim p = F.FormasDePago
        p.BindingNavigatorAddNewItem.PerformClick()
        p.TipoPagoTextEdit.EditValue = "TARJETA"
        p.FormasPagoBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("TARJETA", Fila("SELECT TipoPago FROM FormasPago")(0))
        ' The new payment type also fills the main window's credit payment combo.
        Assert.Equal({"TARJETA"}, M.TipoPagoCredito.Properties.Items.Cast(Of Object))
    End Sub

    <Fact>
    Public Sub FormasDePago_AgregarNuevoNoTocaLasDemas()
        ' A type already stored must stay untouched and first in Id order when another one is
        ' added.
        BaseDeDatos.Consulta("INSERT INTO FormasPago (TipoPago) VALUES ('EFECTIVO')")
        M.BarButtonItem83.PerformClick()
        Dim p = F.FormasDePago
        p.BindingNavigatorAddNewItem.PerformClick()
        p.TipoPagoTextEdit.EditValue = "TARJETA"
        p.FormasPagoBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"EFECTIVO", "TARJETA"}, BaseDeDatos.Consulta("SELECT TipoPago FROM FormasPago ORDER BY Id").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub PermisosUsu_GuardaLosPermisosYVuelveAlAcceso()
        BaseDeDatos.Consulta("INSERT INTO Usuarios (Nombre, Clave, Op1, Op2) VALUES ('Ana', 'x', 0, 0), ('Luis', 'y', 0, 0)")
        M.BarButtonItem76.PerformClick()
        Dim v = F.PermisosUsu
        ' Index 1 selects the second user inserted, Luis. The query below finds only rows with Op2
        ' set, so Ana must have kept hers off.
        v.NombreComboBox.SelectedIndex = 1
        v.Op2CheckEdit.Checked = True
        Pulsar(v.SimpleButton1)
        Assert.Equal(New Object() {"Luis", True}, Fila("SELECT Nombre, Op2 FROM Usuarios WHERE Op2"))
        Assert.True(CBool(M.BDDataSet.Usuarios.Rows(1)("Op2")))
        Assert.True(v.IsDisposed)
        ' Saving closes the permissions window and shows the login window again.
        Assert.True(F.Acceso.Visible)
    End Sub

    <Fact>
    Public Sub FacturasControlIngreso_ListaYExportaLasFacturas()
        BaseDeDatos.Consulta("INSERT INTO IngresoFacturas (NoDocumento, ProveedorPro, NombrePro, TotalPrecio) VALUES ('F-1', 'Acme', 'Cafe', 80), ('F-2', 'Sol', 'Azucar', 20)")
        M.BarButtonItem79.PerformClick()
        Dim v = F.FacturasControlIngreso
        Assert.Equal(2, v.GridView1.RowCount)
        ' The export is written under the test's data folder, and only a non-empty file is
        ' checked.
        Dim ruta = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "Facturas.xlsx")
        GuardarComo(v.SaveFileDialog1, ruta)
        Pulsar(v.SimpleButton4)
        Assert.True(New FileInfo(ruta).Length > 0)
    End Sub

    <Fact>
    Public Sub FotoOriginalvb_MuestraLaFotoDelProducto()
        Dim foto As New MemoryStream
        ' A 4 by 3 PNG is stored for the second product only. The first product's NULL image
        ' leaves the picture empty when the window opens on it.
        Using b As New Bitmap(4, 3)
            b.Save(foto, Imaging.ImageFormat.Png)
        End Using
        BaseDeDatos.Consulta("INSERT INTO BDProductos (CodigoBarra, Nombre, ImagenPro) VALUES ('111', 'Cafe', NULL), ('222', 'Azucar', ?)", foto.ToArray())
        M.BarButtonItem78.PerformClick()
        Dim v = F.FotoOriginalvb
        Assert.Null(v.ImagenProPictureEdit.Image)
        v.ComboBox1.SelectedIndex = 1
        Assert.Equal(New Size(4, 3), v.ImagenProPictureEdit.Image.Size)
    End Sub

    <Fact>
    Public Sub ImpresorasPantallas_GuardaLaConfiguracion()
        M.BarButtonItem102.PerformClick()
        Dim v = F.ImpresorasPantallas
        Assert.Equal("Ninguna", v.ImpresoraSeleccionadaCaja.Items.Cast(Of Object).Last())
        Mensajes.Activar()
        v.CopiasReciboCaja.Value = 2
        v.CopiasReciboBodega.Value = 1
        v.ChkMostrarPantallaPedidos.Checked = True
        ' The copies and the orders-screen choice are saved by this button, which shows the
        ' success message.
        Pulsar(v.SimpleButton2)
        ' The print options are saved as the main window closes.
        M.SinVistaPrevia.EditValue = True
        M.PapelPOS.EditValue = True
        ' Calling OnFormClosing raises the window's FormClosing handlers without closing it, so M
        ' stays open for the remaining steps.
        GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(M, {New FormClosingEventArgs(CloseReason.UserClosing, False)})
        ' A second start reads the user settings afresh.
        Dim leidas As New Global.RaldeVan.My.MySettings
        Dim guardadas = New Object() {leidas.CopiasRecibo, leidas.CopiasBodega, leidas.MostrarPantallaPedidos, leidas.VistaPreviaDefinida, leidas.PapelDefinido}
        ' The default settings are reset before the assertions, so a failed comparison still
        ' leaves defaults for the tests that follow.
        Global.RaldeVan.My.MySettings.Default.Reset()
        Assert.Equal(New Object() {2, 1, True, "True", "True"}, guardadas)
        Assert.Equal({"RaldeVan: EXITO CONFIGURACION GUARDADA..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub ImpresorasPantallas_ImprimeLaPruebaEnLaCaja()
        M.BarButtonItem102.PerformClick()
        Dim v = F.ImpresorasPantallas
        v.ImpresoraSeleccionadaCaja.SelectedItem = "Caja"
        Dim desde = Date.Now
        ' The test page goes to the "Caja" PDF printer, and the output written since desde must
        ' contain the success text.
        Pulsar(v.SimpleButton3)
        Assert.Contains("Prueba de Impresion Exitosa", Impreso(desde, "Prueba"))
        ' no printer of that name: the user is told
        Mensajes.Activar()
        ' "Ninguna" names no installed printer, and the window gives exactly one message.
        v.ImpresoraSeleccionadaCaja.SelectedItem = "Ninguna"
        Pulsar(v.SimpleButton3)
        Assert.Single(Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub VentasUsuarios_MuestraLasVentasYLosProductos()
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Total) VALUES ('1', 'Cafe', 10), ('2', 'Azucar', 5)")
        BaseDeDatos.Consulta("INSERT INTO BDProductos (CodigoBarra, Nombre) VALUES ('111', 'Cafe')")
        M.BarButtonItem113.PerformClick()
        Dim v = F.VentasUsuarios
        ' Both order lines are listed, and the product editor shows the only product, Cafe.
        Assert.Equal(2, v.ListadeSalidas.RowCount)
        Assert.Equal("Cafe", v.NombreProductoSalida.Text)
    End Sub

    <Fact>
    Public Sub VerTablas_MuestraExportaYAgrupaLasTablas()
        BaseDeDatos.Consulta("INSERT INTO BDProductos (Nombre, Proveedor) VALUES ('Cafe', 'Acme'), ('Te', 'Sol')")
        BaseDeDatos.Consulta("INSERT INTO IngresoFacturas (NoDocumento, ProveedorPro, NombrePro, TotalPrecio, FechaIngreso) VALUES ('F-1', 'Acme', 'Cafe', 80, '2026-01-05 00:00:00'), ('F-2', 'Acme', 'Te', 20, '2026-01-05 00:00:00')")
        M.BarButtonItem111.PerformClick()
        Dim v = F.VerTablas
        ' The first button loads the products. The next two collapse and then expand the grid's
        ' groups, as GroupsExpanded shows.
        Pulsar(v.SimpleButton1)
        Assert.Equal(2, v.GridProductos.RowCount)
        Pulsar(v.SimpleButton2)
        Assert.False(v.GridProductos.GroupsExpanded())
        Pulsar(v.SimpleButton3)
        Assert.True(v.GridProductos.GroupsExpanded())
        Dim ruta = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "Productos.xlsx")
        GuardarComo(v.SaveFileDialog1, ruta)
        Pulsar(v.SimpleButton31)
        Assert.True(New FileInfo(ruta).Length > 0)

        Pulsar(v.SimpleButton13)
        ' Position 1 selects the second invoice, F-2 for Te. The printed control report must hold
        ' only that invoice, so Cafe from F-1 is absent.
        v.IngresoFacturasBindingSource.Position = 1
        Pulsar(v.SimpleButton14)
        Dim hojas = Textos(CType(F.VistasReportes.DocumentViewer1.DocumentSource, ControlFacturasIngreso))
        Assert.Equal({True, False}, {hojas.Contains("Te"), hojas.Contains("Cafe")})
    End Sub

    <Fact>
    Public Sub Intro_MuestraLaEmpresa()
        ' The splash shows the company name with nothing inserted beforehand.
        Using v As New Intro
            v.Show()
            Assert.Equal("Mi Empresa", v.NombreLabel1.Text)
        End Using
    End Sub
End Class
