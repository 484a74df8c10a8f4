Imports DevExpress.XtraBars.Ribbon
Imports RaldeVan

''' <summary>MenuPrincipal's areas, the windows its menu opens, the day's reports and the reload.</summary>
Public Class NavegacionTests
    Implements IDisposable

    ''' <summary>
    ''' The window's default instance; Cerrar disposes it and clears it after each test.
    ''' </summary>
    Private ReadOnly mp As MenuPrincipal

    Public Sub New()
        BaseDeDatos.Nueva()
        mp = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar()
    End Sub

    ''' <summary>The ribbon page selected in the window's ribbon (CintadeOpciones).</summary>
    Private Function Pagina() As RibbonPage
        ' Single throws unless exactly one RibbonControl sits among the window's direct controls.
        Return mp.Controls.OfType(Of RibbonControl)().Single().SelectedPage
    End Function

    <Fact>
    Public Sub Navegacion_CadaItemMuestraSuArea()
        ' Each tuple is what is clicked, the MenuVentanas tab expected and the ribbon page
        ' expected. CObj types the first element as Object so ribbon bar items and WinForms
        ' buttons fit in one array.
        For Each paso In {(CObj(mp.BarButtonItem4), mp.SalidaProducto, mp.OpVentas), (mp.SimpleButton43, mp.SalidaProducto, mp.OpVentas),
                          (mp.BarButtonItem5, mp.OpcionesProductos, mp.OpProductos), (mp.SimpleButton25, mp.OpcionesProductos, mp.OpProductos),
                          (mp.BarButtonItem6, mp.OpcionesClientes, mp.OpClientes), (mp.SimpleButton24, mp.OpcionesClientes, mp.OpClientes),
                          (mp.HyperlinkLabelControl1, mp.OpcionesClientes, mp.OpClientes),
                          (mp.BarButtonItem7, mp.OpcionesProveedores, mp.OpProveedor), (mp.SimpleButton22, mp.OpcionesProveedores, mp.OpProveedor),
                          (mp.BarButtonItem8, mp.OpcionesCredito, mp.OpCreditos), (mp.SimpleButton21, mp.OpcionesCredito, mp.OpCreditos),
                          (mp.BarButtonItem9, mp.VentanaEmpresa, mp.OpOpciones), (mp.BarButtonItem11, mp.ListaDeProductos, mp.OpProductos),
                          (mp.BarButtonItem12, mp.ConsultasProducto, mp.OpProductos), (mp.BarButtonItem10, mp.ConsultasMovimientos, mp.OpProductos)}
            ' Controls go through Pulsar because the window is never shown; bar items raise their
            ' own click.
            If TypeOf paso.Item1 Is Control Then Pulsar(paso.Item1) Else CType(paso.Item1, DevExpress.XtraBars.BarItem).PerformClick()
            Assert.Same(paso.Item2, mp.MenuVentanas.SelectedTabPage)
            Assert.Same(paso.Item3, Pagina())
        Next

        ' After the walk through the areas, the clients binding source holds exactly one row.
        Assert.Equal(1, mp.ClientesBindingSource.Count)
        ' a tab chosen on the tab control brings its ribbon page
        mp.MenuVentanas.SelectedTabPage = mp.OpcionesClientes
        ' Clicking the tab control after its page is set runs the window's click handling, which
        ' must bring the matching ribbon page.
        Pulsar(mp.MenuVentanas)
        Assert.Same(mp.OpClientes, Pagina())
    End Sub

    <Fact>
    Public Sub Catalogos_AbrenSusVentanasConSusDatos()
        ' One row goes into each catalogue table; the four bar items then open one window per
        ' catalogue.
        BaseDeDatos.Consulta("INSERT INTO Usuarios (Nombre) VALUES ('Ana')")
        BaseDeDatos.Consulta("INSERT INTO Impuestos (ValorImpuesto, Descripcion) VALUES (15, 'ISV')")
        BaseDeDatos.Consulta("INSERT INTO FormasPago (TipoPago) VALUES ('EFECTIVO')")
        BaseDeDatos.Consulta("INSERT INTO UnidadesMedidas (UnidadMedida) VALUES ('Libra')")
        mp.BarButtonItem76.PerformClick()
        mp.BarButtonItem82.PerformClick()
        mp.BarButtonItem83.PerformClick()
        mp.BarButtonItem89.PerformClick()
        ' Single on each window type requires exactly one open window of that type, and its
        ' Rows(0) shows that the window filled its own dataset from the database.
        Dim abiertas = Application.OpenForms.Cast(Of Form).ToList()
        Assert.Equal("Ana", abiertas.OfType(Of PermisosUsu).Single().BDDataSet.Usuarios.Rows(0)("Nombre"))
        Assert.Equal("ISV", abiertas.OfType(Of ImpuestosUsados).Single().BDDataSet.Impuestos.Rows(0)("Descripcion"))
        Assert.Equal("EFECTIVO", abiertas.OfType(Of FormasDePago).Single().BDDataSet.FormasPago.Rows(0)("TipoPago"))
        Assert.Equal("Libra", abiertas.OfType(Of UnidadesMedidas).Single().BDDataSet.UnidadesMedidas.Rows(0)("UnidadMedida"))
    End Sub

    ''' <summary>Today's sales and purchase invoices in Vista; yesterday's stay out.</summary>
    <Fact>
    Public Sub ReportesDelDia_EnVista()
        For Each dia In {Date.Today, Date.Today.AddDays(-1)}
            ' Each day's sale is told apart by its payment type and each day's purchase by its
            ' supplier, so the report's text shows which days got in.
            BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, CodigoPro, Producto, TotalCotiza, Fecha, TipodePago, TipoEstado) VALUES ('1', '1', 'Cafe', 10, ?, ?, 'Terminada')", dia, If(dia = Date.Today, "EFECTIVO", "TARJETA"))
            BaseDeDatos.Consulta("INSERT INTO IngresoFacturas (FechaIngreso, ProveedorPro, TotalPrecio) VALUES (?, ?, 40)", dia, If(dia = Date.Today, "Molino", "Granja"))
        Next
        mp.BarButtonItem80.PerformClick()
        Dim ventas = Textos(CType(mp.DocumentViewer1.DocumentSource, GeneralVentas))
        Assert.Contains("EFECTIVO", ventas)
        Assert.DoesNotContain("TARJETA", ventas)
        ' Both days' purchases total 40, so this only shows that a purchase total is printed.
        Assert.Contains("40", ventas)
        ' its data source joins each day's sales to that day's purchase invoices
        Dim datos = CType(mp.DocumentViewer1.DocumentSource, GeneralVentas).SqlDataSource1.Fill()
        ' Single fails unless exactly one sale row is today's EFECTIVO one.
        Dim hoy = datos.Tables("Cotizacion").Select("TipodePago = 'EFECTIVO'").Single()
        ' The first parent relation of IngresoFacturas ties purchases to sales; only today's
        ' supplier, Molino, hangs under today's sale, and yesterday's Granja does not.
        Assert.Equal({"Molino"}, hoy.GetChildRows(datos.Tables("IngresoFacturas").ParentRelations(0)).Select(Function(r) r("ProveedorPro")))
        Assert.Same(mp.Vista, mp.MenuVentanas.SelectedTabPage)

        mp.BarButtonItem81.PerformClick()
        Dim facturas = Textos(CType(mp.DocumentViewer1.DocumentSource, GeneralFacturasIngresos))
        Assert.Contains("Molino", facturas)
        Assert.DoesNotContain("Granja", facturas)
        ' After the second report, the ribbon shows the print page.
        Assert.Same(mp.OpRibbonImprimir, Pagina())
    End Sub

    <Fact>
    Public Sub Actualizar_RecargaDatosYNumeracion()
        ' The first reload runs on the fresh database; the second, after the inserts, must bring
        ' in the new product and the new last order and receipt numbers.
        mp.BarButtonItem86.PerformClick()
        BaseDeDatos.Consulta("INSERT INTO BDProductos (CodigoBarra, Nombre) VALUES ('111', 'Cafe')")
        BaseDeDatos.Consulta("UPDATE DatosEmpresa SET UltimaCotiza = 7, UltimoRecibo = 3")
        mp.BarButtonItem86.PerformClick()
        Assert.Equal("Cafe", mp.BDDataSet.BDProductos.Rows(0)("Nombre"))
        Assert.Equal({"7", "3"}, {mp.UltimaCotizaTextEdit.Caption, mp.UltimoReciboTextEdit.Caption})
    End Sub
End Class
