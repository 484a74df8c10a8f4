Imports RaldeVan

' MenuPrincipal's own jobs, behind the licence check: an order loaded with its totals, the line
' editor filled from a scanned barcode, the stock lowered, the next invoice number, the lock of a
' closed order.
Public Class MenuPrincipalTests
    Implements IDisposable

    ''' <summary>
    ''' The window's default instance, read after the database is recreated; Cerrar in Dispose
    ''' disposes it and sets it to Nothing, so the next test's constructor gets a new instance.
    ''' </summary>
    Private ReadOnly M As MenuPrincipal

    Public Sub New()
        ' xUnit builds a new instance of this class for each test, so every test starts on a
        ' freshly created database.
        BaseDeDatos.Nueva()
        M = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar()
    End Sub

    ''' <summary>
    ''' Inserts one order line, computing Total as cantidad × valor + impuesto − descuento (2 × 500
    ''' + 150 − 0 = 1150). When nRecibo is Nothing it becomes DBNull, so NRecibo is stored as NULL
    ''' and the order stays open.
    ''' </summary>
    Private Shared Sub Linea(nCotiza As String, codigoPro As String, cantidad As Double, valor As Double, impuesto As Double, descuento As Double, Optional nRecibo As Object = Nothing)
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, CodigoPro, Producto, Cantidad, Valor, Impuesto, Descuento, Total, NRecibo) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)",
                             nCotiza, codigoPro, "Producto " & codigoPro, cantidad, valor, impuesto, descuento, cantidad * valor + impuesto - descuento, If(nRecibo, DBNull.Value))
    End Sub

    ' Raises a control's Leave as moving the focus out of it does.
    Private Shared Sub Salir(c As Control)
        ' The windows are never shown, so focus never moves; invoking OnLeave by reflection runs
        ' the Leave handlers directly.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub CargarCotiza_MuestraLineasTotalImpuestoYLetras()
        ' Order 5 totals 1150 + (3 × 30 + 0 − 5.5 = 84.5) = 1234.5, with tax 150 + 0 = 150. Order
        ' 6 also uses product 1 but must stay out of both the grid and the totals.
        Linea("5", "1", 2, 500, 150, 0)
        Linea("5", "2", 3, 30, 0, 5.5)
        Linea("6", "1", 1, 500, 75, 0)
        M.NCotizaCotiza.Text = "5"
        M.CargarCotiza()

        Assert.Equal(2, M.ListadeSalidas.RowCount)
        Assert.Equal({"1234.5", "150"}, {M.TotalCotizacion.Text, M.TotImpuesto.Text})
        Assert.Equal("MIL DOSCIENTOS TREINTA Y CUATRO CON 50/100", M.ValorLetras.Text)
        Assert.True(M.BtnAgregarCotiza.Enabled)
    End Sub

    <Fact>
    Public Sub Letras_EscribeCantidadesEnPalabras()
        ' An empty amount reads as zero, the thousands comma in "21,101.05" is accepted, and the
        ' cents always come out as two digits over 100.
        Assert.Equal("cero con 00/100", aletras.Letras(""))
        Assert.Equal("veintiún mil ciento uno con 05/100", aletras.Letras("21,101.05"))
        Assert.Equal("un millón quinientos mil cien con 00/100", aletras.Letras("1500100"))
    End Sub

    <Fact>
    Public Sub CodigoBarraSalida_LlenaLaLineaYRechazaCodigoDesconocido()
        BaseDeDatos.Consulta("INSERT INTO BDProductos (CodigoBarra, Nombre, Marca, CostoCompra, CostoVenta, Impuesto, Cantidad) VALUES ('750100', 'Cafe', 'Sol', 80, 100, 15, 20)")
        BaseDeDatos.Consulta("INSERT INTO Clientes (Nombre, RTN, DescuentoCliente) VALUES ('Juan Perez', '0801', 'Mayorista')")
        BaseDeDatos.Consulta("INSERT INTO TiposDescuentos (TipoDescuento, ValorDescuento) VALUES ('Mayorista', 10)")
        ' The form's client and discount-type tables are filled from the rows just inserted before
        ' the client's name is entered and left.
        M.ClientesTableAdapter.Fill(M.BDDataSet.Clientes)
        M.TiposDescuentosTableAdapter.Fill(M.BDDataSet.TiposDescuentos)
        M.ClienteCotiza.Text = "Juan Perez"
        Salir(M.ClienteCotiza)

        M.CodigoBarraSalida.Text = "750100"
        Salir(M.CodigoBarraSalida)
        ' The line total is price 100 + tax 15 − the client's Mayorista discount of 10 = 105.
        Assert.Equal({"Cafe", "100", "15", "10", "105"}, {M.NombreProductoSalida.Text, M.CostoVentaCotiza.Text, M.ValorImpuestoCotiza.Text, M.ValorDescuentoCotiza.Text, M.TotalValorProducto.Text})
        Assert.Equal({"1", "750100", "Sol", "20", "0801"}, {M.IDProducto.Caption, M.CodigoBarraPro.Caption, M.MarcaPro.Caption, M.ValorDescuentoMaximo.Caption, M.RTNTextEdit1Cliente.Text})
        ' Once the line editor is filled, the barcode field is emptied for the next scan.
        Assert.Equal("", M.CodigoBarraSalida.Text)

        Mensajes.Activar()
        M.CodigoBarraSalida.Text = "999"
        Salir(M.CodigoBarraSalida)
        ' Mensajes keeps each box as title, colon, text, so the leading ": " means the box had an
        ' empty title.
        Assert.Equal({": No Existe este codigo o Producto en la Base de Datos..."}, Mensajes.Vistos)
    End Sub

    <Fact>
    Public Sub RestarInventario_BajaLaExistenciaPorLasLineas()
        BaseDeDatos.Consulta("INSERT INTO BDProductos (Nombre, Cantidad) VALUES ('Cafe', 20), ('Azucar', 50)")
        Linea("7", "1", 3, 100, 0, 0)
        Linea("7", "2", 5, 25, 0, 0)
        ' The inserts go straight to the database, so the form's product table is filled
        ' afterwards; order 7's lines name products 1 and 2, the Ids given in insertion order in
        ' the fresh table.
        M.BDProductosTableAdapter.Fill(M.BDDataSet.BDProductos)
        M.NCotizaCotiza.Text = "7"
        M.CargarCotiza()

        M.RestarInventario()
        ' 20 − 3 = 17 and 50 − 5 = 45: each line's quantity is taken from the product whose Id
        ' matches its CodigoPro.
        Assert.Equal({17.0, 45.0}, BaseDeDatos.Consulta("SELECT Cantidad FROM BDProductos ORDER BY Id").Rows.Cast(Of DataRow).Select(Function(f) CDbl(f(0))))
    End Sub

    <Fact>
    Public Sub NumeracionFactura_RellenaYGuardaLaSiguiente()
        BaseDeDatos.Consulta("UPDATE DatosEmpresa SET UltimaFactura = 41")
        ' The caption and the stored UltimaFactura both start at 41.
        M.UltimaFacturaTextEdit.Caption = "41"
        M.IdSpinEdit.Caption = "1"

        M.NumeracionFactura()
        ' One more than 41, padded to eight digits, is shown both in the status bar and in the
        ' sale view, and 42 is written back to DatosEmpresa.
        Assert.Equal({"00000042", "00000042"}, {M.UltimaFacturaTextEdit.Caption, M.NoFacturaVP.Text})
        Assert.Equal(42L, CLng(BaseDeDatos.Consulta("SELECT UltimaFactura FROM DatosEmpresa").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub RevisarFacturaRecibo_BloqueaLaOrdenConRecibo()
        ' A line carrying a receipt number makes order 8 closed; Mensajes answers the alert box so
        ' loading doesn't block.
        Linea("8", "1", 1, 100, 0, 0, "00000003")
        Mensajes.Activar()
        M.NCotizaCotiza.Text = "8"
        M.CargarCotiza()

        Assert.Equal("00000003", M.NReciboTextEdit.Caption)
        ' Every way of changing or invoicing the closed order is disabled, while the receipt can
        ' still be printed.
        Assert.Equal({False, False, False, False}, {M.BtnAgregarCotiza.Enabled, M.DARSALIDA.Enabled, M.PanelAgregarQuitar.Enabled, M.ImprimirFac.Enabled})
        Assert.True(M.ImprimirReci.Enabled)
        Assert.Equal({"Alerta: Orden CERRADA... Ya tiene un Recibo Asignada NO SE PUEDE MODIFICAR... crear una Nuva Orden..."}, Mensajes.Vistos)
    End Sub
End Class
