Imports RaldeVan
Imports RaldeVan.BDDataSetTableAdapters

''' <summary>
''' Calls the generated table adapters of BDDataSet directly against a fresh SQLite database in each
''' test, and checks each query and update by reading the database back.
''' </summary>
Public Class DatosTests

    ''' <summary>
    ''' Takes column names and values in pairs, so ("Nombre", "p", "Cantidad", 10) sets two columns
    ''' of one new row. An odd count makes the last value index run past the array and throws.
    ''' </summary>
    Private Shared Sub Agregar(tabla As DataTable, ParamArray columnasYValores() As Object)
        Dim fila = tabla.NewRow()
        For i = 0 To columnasYValores.Length - 1 Step 2
            fila(CStr(columnasYValores(i))) = columnasYValores(i + 1)
        Next
        tabla.Rows.Add(fila)
    End Sub

    ' The cash opening as AperturaCaja inserts it (texts for numbers and date), then the quote's
    ' searches, the payment-type change and the deletion, all through the given SQL.
    <Fact>
    Public Sub CotizacionTableAdapter_ComandosDados()
        BaseDeDatos.Nueva()
        Dim ds As New BDDataSet
        Dim cot As New CotizacionTableAdapter
        cot.InsertAperturaCaja("01", "Efectivo en Caja al Aperturar", 1, "150.5", "150.5", New Date(2024, 5, 12).ToString(), "150.5", "7", "EFECTIVO", "3", "Mi Empresa", "admin", "Terminada")

        cot.BuscarCotiza(ds.Cotizacion, "7")
        Dim fila = ds.Cotizacion.Rows(0)
        Assert.Equal(1, ds.Cotizacion.Rows.Count)
        ' Values passed as text come back typed: Total reads as the Double 150.5 and Fecha as a
        ' Date, while CodigoPro and NRecibo stay text.
        Assert.Equal(New Object() {"01", "3", "EFECTIVO", "Terminada", 150.5}, {fila("CodigoPro"), fila("NRecibo"), fila("TipodePago"), fila("TipoEstado"), fila("Total")})
        Assert.Equal(New Date(2024, 5, 12), fila("Fecha"))
        Dim id = CInt(fila("Id"))
        ' The range 12 to 13 May includes the row dated the 12th, and 13 to 20 May excludes it.
        ' Each search refills the table with only its own rows.
        cot.MostrarSegunRangoFecha(ds.Cotizacion, New Date(2024, 5, 12), New Date(2024, 5, 13))
        Assert.Equal(id, ds.Cotizacion.Rows(0)("Id"))
        cot.MostrarSegunRangoFecha(ds.Cotizacion, New Date(2024, 5, 13), New Date(2024, 5, 20))
        Assert.Equal(0, ds.Cotizacion.Rows.Count)

        ' The payment type changes by NCotiza 7, and the line is then deleted by its Id.
        cot.UpdateTipoPago("TARJETA", "7")
        cot.Fill(ds.Cotizacion)
        Assert.Equal("TARJETA", ds.Cotizacion.Rows(0)("TipodePago"))
        cot.DeleteProductoCotiza(id)
        Assert.Equal(0, BaseDeDatos.Consulta("SELECT Id FROM Cotizacion").Rows.Count)
    End Sub

    ' The grid's edit of one line goes back through the generated optimistic UPDATE, whose
    ' (? = 1 AND X IS NULL) OR (X = ?) tests must match the empty columns; a line changed by someone
    ' else in between is refused.
    <Fact>
    Public Sub CotizacionTableAdapter_UpdateDeFila()
        BaseDeDatos.Nueva()
        Dim ds As New BDDataSet
        Dim cot As New CotizacionTableAdapter
        cot.InsertProductoCotiza("2", "Lapiz", 2, 10, 0, 20, 0, 8, "Utiles", "Prov", "9", "Marca", "cb1", New Date(2024, 6, 1), "15%")
        cot.BuscarCotiza(ds.Cotizacion, "9")
        Dim fila = ds.Cotizacion.FindById(CInt(ds.Cotizacion.Rows(0)("Id")))
        fila("Cantidad") = 3
        fila("Total") = 30
        ' Update reports the one row it changed, and the database total becomes 30.0.
        Assert.Equal(1, cot.Update(fila))
        Assert.Equal(30.0, BaseDeDatos.Consulta("SELECT Total FROM Cotizacion").Rows(0)(0))

        fila("Cantidad") = 4
        ' UpdateCliente rewrites the line in the database, so the row's original values no longer
        ' match. The update then changes no row, which DbDataAdapter reports as
        ' DBConcurrencyException.
        cot.UpdateCliente("Ana", "0801", "9")
        Assert.Throws(Of DBConcurrencyException)(Sub() cot.Update(fila))
    End Sub

    ' A window's new row saved by its save button (UpdateAll) and read back by its Fill.
    <Fact>
    Public Sub Ventana_GuardaConUpdateAll()
        BaseDeDatos.Nueva()
        Using ventana As New ImpuestosUsados
            ventana.ImpuestosTableAdapter.Fill(ventana.BDDataSet.Impuestos)
            ventana.BindingNavigatorAddNewItem.PerformClick()
            ventana.ValorImpuestoTextEdit.EditValue = "15"
            ventana.DescripcionTextEdit.EditValue = "ISV"
            ventana.ImpuestosBindingNavigatorSaveItem.PerformClick()

            Dim fila = ventana.BDDataSet.Impuestos.Rows(0)
            Assert.Equal(New Object() {15.0, "ISV"}, {fila("ValorImpuesto"), fila("Descripcion")})
            ' The Id that SQLite gave the new tax row is expected in the DataSet row too, so the
            ' key is read back after the insert.
            Assert.Equal(fila("Id"), CInt(BaseDeDatos.Consulta("SELECT Id FROM Impuestos WHERE Descripcion = 'ISV'").Rows(0)(0)))
        End Using
    End Sub

    ' The product and credit searches keep only their category or client; the stock change
    ' touches only its product.
    <Fact>
    Public Sub ConsultasDeProductosYCreditos()
        BaseDeDatos.Nueva()
        Dim ds As New BDDataSet
        Dim productos As New BDProductosTableAdapter
        Dim creditos As New CreditosTableAdapter
        Dim guardar As New TableAdapterManager With {.BDProductosTableAdapter = productos, .CreditosTableAdapter = creditos}
        ' Three products and three credits under Bebidas, Comida and Bebidas. Each credit's
        ' Proveedor takes the same word, so the client search has exactly one match for Comida.
        For Each categoria In {"Bebidas", "Comida", "Bebidas"}
            Agregar(ds.BDProductos, "Nombre", "p", "Categoria", categoria, "Cantidad", 10)
            Agregar(ds.Creditos, "Numero", "c1", "Valor", 100, "Proveedor", categoria)
        Next
        guardar.UpdateAll(ds)

        productos.BuscarServicio(ds.BDProductos, "Bebidas")
        ' BuscarServicio keeps the two Bebidas products.
        Assert.Equal({"Bebidas", "Bebidas"}, ds.BDProductos.Select().Select(Function(r) CStr(r("Categoria"))))
        productos.Categorias(ds.BDProductos, "Comida")
        Dim comida = ds.BDProductos.Rows(0)
        Assert.Equal(1, ds.BDProductos.Rows.Count)
        ' Val("7") passes the Double 7. Only the Comida product, second by Id, drops from 10 to 7.
        productos.UpdateCantidadProducto(Val("7"), comida("Id").ToString())
        Assert.Equal({10.0, 7.0, 10.0}, BaseDeDatos.Consulta("SELECT Cantidad FROM BDProductos ORDER BY Id").Select().Select(Function(r) CDbl(r(0))))

        creditos.BuscarCreditosCliente(ds.Creditos, "Comida")
        Assert.Equal(1, ds.Creditos.Rows.Count)
    End Sub

    ' Invoicing a quote: its lines take the receipt, invoice number, payment and date
    ' (RecibosFacturasCotizas over Cotizacion), and the company's counters move on.
    <Fact>
    Public Sub FacturaYNumeracion()
        BaseDeDatos.Nueva()
        Dim cot As New CotizacionTableAdapter
        ' Two lines belong to quote 9 and one to quote 10, so the invoice must reach only quote
        ' 9's lines.
        cot.InsertProductoCotiza("2", "Lapiz", 2, 10, 0, 20, 0, 8, "Utiles", "Prov", "9", "Marca", "cb1", New Date(2024, 6, 1), "15%")
        cot.InsertProductoCotiza("3", "Goma", 1, 5, 0, 5, 0, 2, "Utiles", "Prov", "9", "Marca", "cb2", New Date(2024, 6, 1), "15%")
        cot.InsertProductoCotiza("3", "Goma", 1, 5, 0, 5, 0, 2, "Utiles", "Prov", "10", "Marca", "cb2", New Date(2024, 6, 1), "15%")
        Dim recibos As New RecibosFacturasCotizasTableAdapter
        ' VB's + between a String and a number adds, so "41" + 1 passes 42 as the invoice number.
        ' Receipt 4 goes to quote 9.
        recibos.Update("4", "41" + 1, "9", "TARJETA", New Date(2024, 6, 2).ToString(), "admin", "9")
        Dim ds As New BDDataSet
        cot.BuscarFactura(ds.Cotizacion, "42")
        ' Only quote 9's two lines carry invoice 42, while quote 10 stays out; receipt 4 finds the
        ' same two lines.
        Assert.Equal(2, ds.Cotizacion.Rows.Count)
        Assert.All(ds.Cotizacion.Select(), Sub(r) Assert.Equal(New Object() {"4", "9", "TARJETA", "admin"}, {r("NRecibo"), r("NCotiza"), r("TipodePago"), r("Responsable")}))
        Assert.Equal(New Date(2024, 6, 2), ds.Cotizacion.Rows(0)("Fecha"))
        cot.BuscarRecibo(ds.Cotizacion, "4")
        Assert.Equal(2, ds.Cotizacion.Rows.Count)

        Dim empresa As New DatosEmpresaTableAdapter
        empresa.Fill(ds.DatosEmpresa)
        Dim id = ds.DatosEmpresa.Rows(0)("Id").ToString()
        ' Sets UltimaFactura 42, UltimaCotiza 9 and UltimoRecibo 4 on the company row chosen by
        ' its Id. The DataSet reads them back as Integer.
        empresa.UpdateNumeracion("41" + 1, "9", "4", id)
        empresa.Fill(ds.DatosEmpresa)
        Dim datos = ds.DatosEmpresa.Rows(0)
        Assert.Equal(New Object() {42, 9, 4}, {datos("UltimaFactura"), datos("UltimaCotiza"), datos("UltimoRecibo")})
        ' Val("00043") gives 43, which the direct query reads back as the Int64 43.
        empresa.UpdateFactura(Val("00043"), id)
        Assert.Equal(43L, BaseDeDatos.Consulta("SELECT UltimaFactura FROM DatosEmpresa").Rows(0)(0))
    End Sub

    ' The purchases and expenses totals of the period add only the rows of its dates; a period
    ' without rows gives Nothing.
    <Fact>
    Public Sub SumasPorRangoDeFechas()
        BaseDeDatos.Nueva()
        Dim ds As New BDDataSet
        Dim facturas As New IngresoFacturasTableAdapter
        Dim gastos As New ControlGastosTableAdapter
        For dia = 1 To 4
            ' Days 1 to 4 give dates 7, 14, 21 and 28 June, with purchase totals 100 to 400 and
            ' expenses 10 to 40.
            Agregar(ds.IngresoFacturas, "FechaIngreso", New Date(2024, 6, dia * 7), "TotalPrecio", dia * 100)
            Agregar(ds.ControlGastos, "Fecha", New Date(2024, 6, dia * 7), "Motivo", "gasto", "Total", dia * 10)
        Next
        Dim guardar As New TableAdapterManager With {.IngresoFacturasTableAdapter = facturas, .ControlGastosTableAdapter = gastos}
        guardar.UpdateAll(ds)

        ' The range 14 to 21 June includes both ends: 200 + 300 = 500 and 20 + 30 = 50.
        Assert.Equal(500.0, facturas.SumFacturasRangoFechas(New Date(2024, 6, 14), New Date(2024, 6, 21)))
        Assert.Equal(50.0, gastos.SumTotalRangoFechas(New Date(2024, 6, 14), New Date(2024, 6, 21)))
        ' A January 2025 range has no rows, so SQL SUM gives NULL and the method returns Nothing.
        Assert.Null(gastos.SumTotalRangoFechas(New Date(2025, 1, 1), New Date(2025, 1, 31)))
    End Sub
End Class
