Imports RaldeVan
Imports DevExpress.XtraReports.UI

' MenuPrincipal's catalogues (products, categories, clients, discount types, suppliers, credits),
' company data and order queries, driven through the main window's editors and buttons.
Public Class CatalogosTests
    Implements IDisposable

    ''' <summary>
    ''' The default MenuPrincipal form from My.Forms. The tests drive its editors and buttons
    ''' directly, then read the database through BaseDeDatos to check what was saved.
    ''' </summary>
    Private ReadOnly M As MenuPrincipal

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so each test gets its own database. Nueva runs
    ''' first, so DataDirectory already names that database when the window is fetched.
    ''' </summary>
    Public Sub New()
        BaseDeDatos.Nueva()
        M = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
    End Sub

    ''' <summary>
    ''' xUnit disposes each test-class instance after its Fact, so Cerrar runs once per test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar()
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when the query gives no rows. SQLite
    ''' returns COUNT(*) as Int64, which is why counts are compared with 0L.
    ''' </summary>
    Private Shared Function Valor(sql As String, ParamArray valores() As Object) As Object
        Dim filas = BaseDeDatos.Consulta(sql, valores).Rows
        Return If(filas.Count = 0, Nothing, filas(0)(0))
    End Function

    <Fact>
    Public Sub Producto_SeAgregaModificaYElimina()
        M.BDProductosTableAdapter.Fill(M.BDDataSet.BDProductos)
        M.BarButtonItem16.PerformClick()
        Dim ventana = Global.RaldeVan.My.MyProject.Forms.VentanaProductos
        ' VentanaProductos saves the new product itself, and the query by bar code 750100 confirms
        ' the row reached the database.
        ventana.CodigoBarraTextEdit.EditValue = "750100"
        ventana.NombreTextEdit.EditValue = "Cuaderno"
        ventana.BDProductosBindingNavigatorSaveItem.PerformClick()
        ventana.Close()
        Assert.Equal("Cuaderno", Valor("SELECT Nombre FROM BDProductos WHERE CodigoBarra = ?", "750100"))

        ' Messages are recorded from here on, so at the end Vistos holds only the missing-name
        ' refusal and the delete confirmation, in that order.
        Mensajes.Activar()
        M.BtnModificar.PerformClick()
        Assert.Same(M.OpcionesProductos, M.MenuVentanas.SelectedTabPage)
        M.NombreProductos.EditValue = ""
        ' Saving with an empty name is expected to be refused with the FALTAN DATOS message,
        ' writing nothing.
        Pulsar(M.SimpleButton15)
        M.NombreProductos.EditValue = "Cuaderno Grande"
        ' The assertion below expects cost 80 with a 25 percent margin to be stored as CostoVenta
        ' 100.0, that is 80 × 1.25.
        M.CostoCompraProductos.EditValue = 80
        M.PorcentajeGanaTextEdit.EditValue = 25
        Pulsar(M.SimpleButton29)
        Pulsar(M.SimpleButton15)
        Assert.Equal(New Object() {"Cuaderno Grande", 100.0}, BaseDeDatos.Consulta("SELECT Nombre, CostoVenta FROM BDProductos").Rows(0).ItemArray)

        ' A single delete leaves the table empty, so the modification above changed the existing
        ' product rather than adding a second one.
        M.BarButtonItem23.PerformClick()
        Assert.Equal(0L, Valor("SELECT COUNT(*) FROM BDProductos"))
        Assert.Equal({"FALTAN DATOS: Debe Ingresar el Nombre del Producto...", "ELIMINAR: Esta seguro de Eliminar el Producto Cuaderno Grande..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub Productos_FiltrosYExistenciaMinima()
        ' Three products: Lapiz (Utiles, Acme, 3), Borrador (Utiles, Sol, 40) and Silla (Muebles,
        ' Acme, 2). Each array supplies the four ? values in column order.
        For Each p In {({"Lapiz", "Utiles", "Acme", 3}), ({"Borrador", "Utiles", "Sol", 40}), ({"Silla", "Muebles", "Acme", 2})}
            BaseDeDatos.Consulta("INSERT INTO BDProductos (Nombre, Categoria, Proveedor, Cantidad) VALUES (?, ?, ?, ?)", p)
        Next
        BaseDeDatos.Consulta("INSERT INTO CategoriasPro (CategoriaProducto) VALUES ('Utiles'), ('Muebles')")
        BaseDeDatos.Consulta("INSERT INTO Proveedores (Nombre) VALUES ('Acme'), ('Sol')")
        ' The rows went straight into SQLite, so the window's DataSet must be filled again before
        ' its filters can see them.
        M.BDProductosTableAdapter.Fill(M.BDDataSet.BDProductos)
        M.CategoriasProTableAdapter.Fill(M.BDDataSet.CategoriasPro)
        M.ProveedoresTableAdapter.Fill(M.BDDataSet.Proveedores)

        ' Category Utiles with supplier Acme leaves only Lapiz. Clearing the supplier then keeps
        ' both Utiles products, Lapiz and Borrador.
        M.CategoriaComboBox.Text = "Utiles"
        M.ProveedorComboBox.Text = "Acme"
        Pulsar(M.SimpleButton58)
        Assert.Equal({"Lapiz"}, Enumerable.Range(0, M.GridView1.RowCount).Select(Function(i) M.GridView1.GetRowCellValue(i, "Nombre")))
        M.ProveedorComboBox.Text = ""
        Pulsar(M.SimpleButton58)
        Assert.Equal(2, M.GridView1.RowCount)
        ' Checking CheckBox2 is expected to switch the grid's main view to the card view.
        M.CheckBox2.Checked = True
        Assert.Same(M.CardView1, M.BDProductosGridControl1.MainView)

        ' With a minimum of 3, Lapiz at 3 and Silla at 2 are listed while Borrador at 40 is not,
        ' so a stock equal to the minimum counts as low.
        M.MinimoSpinEdit.Value = 3
        Pulsar(M.SimpleButton5)
        Assert.Equal({"Lapiz - Existencia: 3", "Silla - Existencia: 2"}, M.ListBoxControl1.Items.Cast(Of Object).Select(Function(o) o.ToString))
    End Sub

    <Fact>
    Public Sub Categoria_SeAgregaModificaCancelaYElimina()
        M.CategoriasProTableAdapter.Fill(M.BDDataSet.CategoriasPro)
        Mensajes.Activar()
        ' Pressing delete on an empty category table is expected to give only the nothing-selected
        ' message.
        Pulsar(M.SimpleButton62)
        ' SimpleButton61 enables the edit panel. The first SimpleButton65 save adds Utiles, and
        ' the second, after the text changes, renames that row, since one row Utiles Escolares
        ' remains.
        Pulsar(M.SimpleButton61)
        Assert.True(M.PanelControl2.Enabled)
        M.CategoriaProductoTextEdit.EditValue = "Utiles"
        Pulsar(M.SimpleButton65)
        M.CategoriaProductoTextEdit.EditValue = "Utiles Escolares"
        Pulsar(M.SimpleButton65)
        Assert.Equal("Utiles Escolares", Valor("SELECT CategoriaProducto FROM CategoriasPro"))

        ' Opening the panel and cancelling with SimpleButton64 disables it again and leaves the
        ' DataSet with its one category, so cancel adds no row.
        Pulsar(M.SimpleButton61)
        Pulsar(M.SimpleButton64)
        Assert.False(M.PanelControl2.Enabled)
        Assert.Equal(1, M.BDDataSet.CategoriasPro.Rows.Count)
        Pulsar(M.SimpleButton62)
        Assert.Equal(0L, Valor("SELECT COUNT(*) FROM CategoriasPro"))
        Assert.Equal({"ELIMINAR: No hay Ninguno Seleccionado para Eliminar...", "ELIMINAR: Esta seguro de Eliminar la Categoria Utiles Escolares..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub Cliente_SeAgregaModificaMuestraComprasYElimina()
        ' Two quote lines for different clients, so the test can check that the purchases shown
        ' for Ana leave out Luis's Silla.
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Total, Cliente) VALUES ('1', 'Lapiz', 10, 'Ana'), ('2', 'Silla', 90, 'Luis')")
        M.ClientesTableAdapter.Fill(M.BDDataSet.Clientes)
        Mensajes.Activar()
        M.BarButtonItem66.PerformClick()
        ' A save before any name is typed is refused with FALTAN DATOS. The next save adds Ana,
        ' and the third writes her phone to that same row.
        M.BarButtonItem67.PerformClick()
        M.NombreClientes.EditValue = "Ana"
        M.RTNClientes.EditValue = "0801"
        M.BarButtonItem67.PerformClick()
        M.TelefonoClientes.EditValue = "2233"
        M.BarButtonItem67.PerformClick()
        Dim cliente = BaseDeDatos.Consulta("SELECT Nombre, RTN, Telefono, FechaIngreso FROM Clientes").Rows(0)
        ' FechaIngreso is expected to be today, filled by the save itself, since the test never
        ' types it.
        Assert.Equal(New Object() {"Ana", "0801", "2233", Date.Today}, cliente.ItemArray)

        ' SimpleButton20 is expected to list only Ana's quote line, Lapiz.
        Pulsar(M.SimpleButton20)
        Assert.Equal(1, M.GridView7.RowCount)
        Assert.Equal("Lapiz", M.GridView7.GetRowCellValue(0, "Producto"))

        Pulsar(M.SimpleButton66)
        Assert.Equal(0L, Valor("SELECT COUNT(*) FROM Clientes"))
        Assert.Equal({"FALTAN DATOS: Debe Ingresar el Nombre del Cliente...", "ELIMINAR: Esta seguro de Eliminar el Cliente Ana..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub NuevoCliente_SeAgregaSinTocarElClienteEnFoco()
        ' This existing client's empty FechaIngreso shows whether the new-client save touched the
        ' row in focus.
        BaseDeDatos.Consulta("INSERT INTO Clientes (Nombre) VALUES ('Maria Lopez')")
        M.ClientesTableAdapter.Fill(M.BDDataSet.Clientes)
        M.BarButtonItem66.PerformClick()
        M.NombreClientes.EditValue = "Pedro Gomez"
        M.BarButtonItem67.PerformClick()
        Dim clientes = BaseDeDatos.Consulta("SELECT Nombre, FechaIngreso FROM Clientes ORDER BY Id").Rows.Cast(Of DataRow)
        ' Maria Lopez keeps DBNull in FechaIngreso while Pedro Gomez gets today, so only the new
        ' row was written.
        Assert.Equal({New Object() {"Maria Lopez", DBNull.Value}, New Object() {"Pedro Gomez", Date.Today}}, clientes.Select(Function(r) r.ItemArray))
    End Sub

    <Fact>
    Public Sub TipoDescuento_SeAgregaModificaYElimina()
        M.TiposDescuentosTableAdapter.Fill(M.BDDataSet.TiposDescuentos)
        Mensajes.Activar()
        Pulsar(M.SimpleButton18)
        ' The discount type is edited in the focused grid row through GridView12. The second save
        ' turns 10 into 15 on that same row.
        M.GridView12.SetFocusedRowCellValue(M.colTipoDescuento, "Mayorista")
        M.GridView12.SetFocusedRowCellValue(M.colValorDescuento, 10)
        Pulsar(M.SimpleButton14)
        M.GridView12.SetFocusedRowCellValue(M.colValorDescuento, 15)
        Pulsar(M.SimpleButton14)
        Assert.Equal(New Object() {"Mayorista", 15.0}, BaseDeDatos.Consulta("SELECT TipoDescuento, ValorDescuento FROM TiposDescuentos").Rows(0).ItemArray)
        Pulsar(M.SimpleButton57)
        Assert.Equal(0L, Valor("SELECT COUNT(*) FROM TiposDescuentos"))
    End Sub

    <Fact>
    Public Sub Proveedor_SeAgregaModificaYElimina()
        M.ProveedoresTableAdapter.Fill(M.BDDataSet.Proveedores)
        Mensajes.Activar()
        ' Same pattern as clients: new, a save refused for lack of a name, a save that adds Acme,
        ' and one that writes its phone.
        M.BarButtonItem69.PerformClick()
        M.BarButtonItem70.PerformClick()
        M.NombreProveedor.EditValue = "Acme"
        M.BarButtonItem70.PerformClick()
        M.TelefonoProveedor.EditValue = "2233"
        M.BarButtonItem70.PerformClick()
        Assert.Equal(New Object() {"Acme", "2233"}, BaseDeDatos.Consulta("SELECT Nombre, Telefono FROM Proveedores").Rows(0).ItemArray)
        M.BarButtonItem71.PerformClick()
        Assert.Equal(0L, Valor("SELECT COUNT(*) FROM Proveedores"))
        Assert.Equal({"FALTAN DATOS: Debe Ingresar el Nombre del Proveedor...", "ELIMINAR: Esta seguro de Eliminar el Proveedor Acme..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub Credito_SeAgregaModificaYElimina()
        M.CreditosTableAdapter.Fill(M.BDDataSet.Creditos)
        Mensajes.Activar()
        M.BarButtonItem72.PerformClick()
        ' This first save comes before the number and client are filled, so it is refused. The
        ' later saves add C-1 and then its description.
        M.BarButtonItem73.PerformClick()
        M.NumeroCredito.EditValue = "C-1"
        ' A WinForms combo binds once it has a handle, as on screen, and writes when it is left.
        Assert.NotEqual(IntPtr.Zero, M.ProveedorCredito.Handle)
        M.ProveedorCredito.Text = "Ana"
        M.ProveedorCredito.DataBindings(0).WriteValue()
        M.ValorCredito.EditValue = 500
        M.BarButtonItem73.PerformClick()
        M.DescripcionCredito.EditValue = "Mercaderia"
        M.BarButtonItem73.PerformClick()
        Dim credito = BaseDeDatos.Consulta("SELECT Numero, Proveedor, Valor, TotalDeuda, Estado, Descripcion, FechaCredito FROM Creditos").Rows(0)
        ' TotalDeuda starts equal to Valor at 500, Estado as Pendiente and FechaCredito as today;
        ' the test types none of them.
        Assert.Equal(New Object() {"C-1", "Ana", 500.0, 500.0, "Pendiente", "Mercaderia", Date.Today}, credito.ItemArray)
        M.BarButtonItem74.PerformClick()
        Assert.Equal(0L, Valor("SELECT COUNT(*) FROM Creditos"))
        Assert.Equal({"FALTAN DATOS: Debe Ingresar el Numero y el Cliente del Credito...", "ELIMINAR: Esta seguro de Eliminar el Credito C-1..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub PagoCredito_GuardaSaldoEstadoYReciboYMuestraComprobante()
        ' Credit C-7 owes 500 with nothing paid. A quote line numbered C-7 is added so the test
        ' can check that payments add no lines under that number.
        BaseDeDatos.Consulta("INSERT INTO Creditos (Numero, Proveedor, Valor, TotalDeuda, ValorPagado, Estado) VALUES ('C-7', 'Ana', 500, 500, 0, 'Pendiente')")
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Total) VALUES ('C-7', 'Cafe', 80)")
        BaseDeDatos.Consulta("UPDATE DatosEmpresa SET UltimoRecibo = 41")
        M.DatosEmpresaTableAdapter.Fill(M.BDDataSet.DatosEmpresa)
        ' The company captions are set from the loaded row with UltimoRecibo 41, so the first
        ' payment's receipt is expected to be 42 and the second 43.
        M.IdSpinEdit.Caption = M.BDDataSet.DatosEmpresa.Rows(0)("Id").ToString
        M.UltimaFacturaTextEdit.Caption = "0"
        M.UltimaCotizaTextEdit.Caption = "0"
        M.UltimoReciboTextEdit.Caption = "41"
        M.CreditosTableAdapter.Fill(M.BDDataSet.Creditos)
        ' After the fill, the bound editors show C-7 and its debt of 500, which the payment acts
        ' on.
        Assert.Equal("C-7", M.TextEdit2.Text)
        Assert.Equal(500.0, CDbl(M.TotalDeuda.EditValue))

        Mensajes.Activar()
        ' A payment of 600 exceeds the 500 owed and is refused with the Alerta message. A payment
        ' of 200 leaves TotalDebe at 500 − 200 = 300 before it is saved.
        M.ValorPagado.Text = "600"
        Pulsar(M.SimpleButton36)
        M.ValorPagado.Text = "200"
        Assert.Equal(300.0, CDbl(M.TotalDebe.Text))
        Pulsar(M.SimpleButton36)
        ' After paying 200, the credit shows debt 300, paid 200, receipt 42 and still Pendiente.
        ' The receipt is a new Cotizacion line with NRecibo 42, CodigoPro 05, total 200, client
        ' Ana and no NCotiza, and UltimoRecibo rises to 42.
        Assert.Equal(New Object() {300.0, 200.0, "42", "Pendiente"}, BaseDeDatos.Consulta("SELECT TotalDeuda, ValorPagado, NumeroPago, Estado FROM Creditos").Rows(0).ItemArray)
        Assert.Equal(New Object() {DBNull.Value, "05", 200.0, "Ana", "Terminada"}, BaseDeDatos.Consulta("SELECT NCotiza, CodigoPro, Total, Cliente, TipoEstado FROM Cotizacion WHERE NRecibo = '42'").Rows(0).ItemArray)
        Assert.Equal(42L, Valor("SELECT UltimoRecibo FROM DatosEmpresa"))
        ' The receipt report shown in DocumentViewer2 is checked through its rendered bricks,
        ' where the label XrLabel7 carries the credit number.
        Dim comprobante = DirectCast(M.DocumentViewer2.DocumentSource, XtraReport)
        Assert.Equal({"Pago de Credito No. C-7"}, comprobante.Pages.SelectMany(Function(p) p.Bricks).Where(Function(b) b.Name = "XrLabel7").Select(Function(b) b.Text))

        ' Paying the remaining 300 brings the debt to 0, the paid total to 500 and Estado to
        ' Cancelado, with receipt 43.
        M.ValorPagado.Text = "300"
        Pulsar(M.SimpleButton36)
        Assert.Equal(New Object() {0.0, 500.0, "43", "Cancelado"}, BaseDeDatos.Consulta("SELECT TotalDeuda, ValorPagado, NumeroPago, Estado FROM Creditos").Rows(0).ItemArray)
        ' Only the original Cafe line carries NCotiza C-7, so receipts are not filed under the
        ' credit's number.
        Assert.Equal("Cafe", BaseDeDatos.Consulta("SELECT Producto FROM Cotizacion WHERE NCotiza = 'C-7'").Rows.Cast(Of DataRow).Single()(0))
        ' Deleting a credit that has payments is refused, so one credit remains.
        M.BarButtonItem74.PerformClick()
        Assert.Equal(1L, Valor("SELECT COUNT(*) FROM Creditos"))
        Assert.Equal({"Alerta: Esta haciendo un Pago Mayor a la Deuda del Credito esto no es permitido...",
                      "PAGO DE CREDITO: Esta seguro de registrar el Pago al Credito C-7...",
                      "PAGO DE CREDITO: Esta seguro de registrar el Pago al Credito C-7...",
                      "Alerta: Este Credito ya tiene Pagos Registrados NO SE PUEDE ELIMINAR..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub Creditos_DelClienteDeLaOrden()
        ' Credits of Ana and Luis. The order's client Ana is expected to bring up C-1 and C-3 only
        ' and to open the credits tab.
        BaseDeDatos.Consulta("INSERT INTO Creditos (Numero, Proveedor, Valor) VALUES ('C-1', 'Ana', 100), ('C-2', 'Luis', 200), ('C-3', 'Ana', 300)")
        M.ClienteCotiza.Text = "Ana"
        M.BarButtonItem97.PerformClick()
        Assert.Equal({"C-1", "C-3"}, Enumerable.Range(0, M.GridCreditos.RowCount).Select(Function(i) M.GridCreditos.GetRowCellValue(i, "Numero")))
        Assert.Same(M.OpcionesCredito, M.MenuVentanas.SelectedTabPage)
    End Sub

    <Fact>
    Public Sub Empresa_GuardaDatosYLogo()
        ' The logo file goes in the test's own temp database folder, so each run writes a new 40 ×
        ' 30 PNG.
        Dim logo = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "logo.png")
        Using imagen As New Bitmap(40, 30)
            imagen.Save(logo, Imaging.ImageFormat.Png)
        End Using
        M.DatosEmpresaTableAdapter.Fill(M.BDDataSet.DatosEmpresa)
        M.BarButtonItem96.PerformClick()
        Assert.Same(M.VentanaDatosFacturas, M.XtraTabControl1.SelectedTabPage)
        M.NombreEmpresa.EditValue = "Papeleria Sol"
        M.LogoEmpresaTexto.EditValue = logo
        M.UltimoReciboEmpresa.EditValue = 5
        Pulsar(M.SimpleButton23)
        ' UltimoRecibo comes back as 5L because SQLite returns integers as Int64. The captions
        ' NomEmpresa and UltimoReciboTextEdit show the saved values.
        Assert.Equal(New Object() {"Papeleria Sol", logo, 5L}, BaseDeDatos.Consulta("SELECT Nombre, Logo, UltimoRecibo FROM DatosEmpresa").Rows(0).ItemArray)
        Assert.Equal({"Papeleria Sol", "5"}, {M.NomEmpresa.Caption, M.UltimoReciboTextEdit.Caption})

        ' A second window loads the company data as a start does and shows the saved logo on both
        ' pages; the Informacion page binds once it has a handle, as on screen.
        Using otra As New MenuPrincipal
            otra.DatosEmpresaTableAdapter.Fill(otra.BDDataSet.DatosEmpresa)
            otra.BtbActivarInfo.PerformClick()
            Assert.NotEqual(IntPtr.Zero, otra.LogoInformacion.Handle)
            ' Both images are expected at 40 × 30, the saved file's size. The ?. operator yields
            ' Nothing for a missing image, which fails the comparison.
            Assert.Equal({New Size(40, 30), New Size(40, 30)}, {otra.Logo.Image?.Size, otra.LogoInformacion.Image?.Size})
        End Using
    End Sub

    <Fact>
    Public Sub Consultas_BuscanOrdenesYCambianPagoClienteYObservaciones()
        ' Order 5 dated 1 March 2024 for Ana and order 6 dated 9 March for Luis, both paid
        ' EFECTIVO; the two ? marks take the dates.
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Fecha, Cliente, TipodePago) VALUES ('5', 'Lapiz', ?, 'Ana', 'EFECTIVO'), ('6', 'Silla', ?, 'Luis', 'EFECTIVO')", New Date(2024, 3, 1), New Date(2024, 3, 9))
        BaseDeDatos.Consulta("INSERT INTO FormasPago (TipoPago) VALUES ('EFECTIVO'), ('TARJETA')")
        M.FormasPagoTableAdapter.Fill(M.BDDataSet.FormasPago)
        ' Reads the NCotiza of every row the window's Cotizacion table holds at the time of the
        ' call, so each call sees the latest search.
        Dim Ordenes = Function() Enumerable.Range(0, M.BDDataSet.Cotizacion.Rows.Count).Select(Function(i) M.BDDataSet.Cotizacion.Rows(i)("NCotiza").ToString)

        Mensajes.Activar()
        ' Changing the payment type before any search is refused with the nothing-selected
        ' message, the only one recorded.
        M.CheckBox3.Checked = True
        Pulsar(M.CambiarTipoPago)
        Assert.EndsWith(": No hay Ninguna Seleccionada para realizar algun cambio", Mensajes.Vistos.Single)
        Pulsar(M.SimpleButton31)
        Assert.Equal({"5", "6"}, Ordenes())
        ' Searching number 5 keeps order 5. The range 5 to 10 March then keeps only order 6, dated
        ' the 9th.
        M.NumeroBuscar.Text = "5"
        Pulsar(M.SimpleButton49)
        Assert.Equal({"5"}, Ordenes())
        M.Fecha1.Value = New Date(2024, 3, 5)
        M.Fecha2.Value = New Date(2024, 3, 10)
        Pulsar(M.SimpleButton60)
        Assert.Equal({"6"}, Ordenes())

        ' Each change applies to the order in focus after the range search, which is order 6. The
        ' search is rerun after each change so the next edit sees the saved row.
        M.CheckBox3.Checked = True
        M.EditarTipoPago.Text = "TARJETA"
        Pulsar(M.CambiarTipoPago)
        Pulsar(M.SimpleButton60)
        M.CheckBox4.Checked = True
        M.EditarCliente.Text = "Marta"
        Pulsar(M.CambiarCliente)
        Pulsar(M.SimpleButton60)
        M.ObservacionesCotizaTextEdit.EditValue = "Entregar"
        Pulsar(M.SimpleButton68)
        Assert.Equal(New Object() {"TARJETA", "Marta", "Entregar"}, BaseDeDatos.Consulta("SELECT TipodePago, Cliente, ObservacionesCotiza FROM Cotizacion WHERE NCotiza = '6'").Rows(0).ItemArray)
        ' Order 5 keeps EFECTIVO and Ana, so the changes touched only order 6.
        Assert.Equal(New Object() {"EFECTIVO", "Ana"}, BaseDeDatos.Consulta("SELECT TipodePago, Cliente FROM Cotizacion WHERE NCotiza = '5'").Rows(0).ItemArray)
    End Sub
End Class
