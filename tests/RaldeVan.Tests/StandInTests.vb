Imports RaldeVan

' Jobs that rest on the stand-in for the WinForms suite: the ribbon's buttons reaching their
' handlers, and the sale grid writing an edited line back to its row, the database and the totals.
Public Class StandInTests

    Private Shared Function Botones(c As Control) As IEnumerable(Of Button)
        Return c.Controls.Cast(Of Control).SelectMany(Function(h) If(TypeOf h Is Button, {DirectCast(h, Button)}, Botones(h)))
    End Function

    <Fact>
    Public Sub VerTablas_SuBotonDeLaCintaLaCierra()
        BaseDeDatos.Nueva()
        Dim ventana As New VerTablas
        ventana.Show()
        Botones(ventana.RibbonControl1).Single(Function(b) b.Text = "SALIR/CERRAR").PerformClick()
        Assert.True(ventana.IsDisposed)
    End Sub

    ' Leaving a sale line whose quantity was changed in the grid recomputes its total, saves it
    ' and refreshes the footer totals (Totales reads the grid's column summaries).
    <Fact>
    Public Sub LineaDeVenta_EditadaEnLaRejilla_SeGuardaYSuma()
        BaseDeDatos.Nueva()
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Cantidad, Valor, Descuento, Total, Impuesto) VALUES ('7', 'A', 1, 10, 0, 10, 1.5)")
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Cantidad, Valor, Descuento, Total, Impuesto) VALUES ('7', 'B', 2, 5, 1, 9, 1)")
        Using ventana As New MenuPrincipal
            ventana.NCotizaCotiza.Text = "7"
            ventana.Totales()
            Assert.Equal({"19", "2.5"}, {ventana.TotalCotizacion.Text, ventana.TotImpuesto.Text})

            Dim lineas = ventana.ListadeSalidas
            lineas.FocusedRowHandle = 0
            lineas.SetFocusedRowCellValue(ventana.colCantidad1, 3)
            lineas.MoveNext()

            Assert.Equal(New Object() {3.0, 30.0}, BaseDeDatos.Consulta("SELECT Cantidad, Total FROM Cotizacion WHERE Producto = 'A'").Rows(0).ItemArray)
            Assert.Equal("39", ventana.TotalCotizacion.Text)
            Assert.Equal(1, lineas.FocusedRowHandle)
        End Using
    End Sub

End Class
