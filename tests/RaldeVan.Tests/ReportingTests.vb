Imports DevExpress.XtraReports.UI

''' <summary>The reports' documents, computed from the database rows that pass the filter the windows set.</summary>
Public Class ReportingTests

    Public Sub New()
        BaseDeDatos.Nueva()
        For Each v In {
            New Object() {"R1", "7", "11", "Cafe", 2.0, 20.0, 1.0, "2026-01-05 10:00:00", "EFECTIVO", "Terminada"},
            New Object() {"R1", "7", "12", "Azucar", 1.0, 15.0, 0.0, "2026-01-05 10:00:00", "EFECTIVO", "Terminada"},
            New Object() {"R2", "8", "11", "Cafe", 10.0, 100.0, 0.0, "2026-01-06 18:30:00", "TARJETA", "Terminada"},
            New Object() {"R3", "9", "11", "Cafe", 3.0, 30.0, 0.0, "2026-01-07 08:00:00", "EFECTIVO", "Terminada"},
            New Object() {"", "10", "11", "Cafe", 5.0, 50.0, 0.0, "2026-01-05 11:00:00", "COTIZACION", "Terminada"},
            New Object() {"R4", "11", "12", "Azucar", 2.0, 30.0, 0.0, "2026-01-06 12:00:00", "", "Pendiente"}}
            BaseDeDatos.Consulta("INSERT INTO Cotizacion (NRecibo, NCotiza, CodigoPro, Producto, Cantidad, Total, Descuento, Fecha, TipodePago, TipoEstado, Responsable) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 'Ana')", v)
        Next
    End Sub

    Private Shared Function Textos(r As XtraReport, control As String) As List(Of String)
        Return r.Pages.SelectMany(Function(p) p.Bricks).Where(Function(b) b.Name = control).Select(Function(b) b.Text).ToList()
    End Function

    <Fact>
    Public Sub VentasPorFechasSinCotizaciones_ListaLasVentasTerminadasDeLosDiasDelRangoYSuTotal()
        Dim v As New VistasReportes
        ' The pickers' times fall inside the days: the range still covers both whole days.
        v.Fecha1.Value = New Date(2026, 1, 5, 15, 0, 0)
        v.Fecha2.Value = New Date(2026, 1, 6, 9, 0, 0)
        v.BarButtonItem3.PerformClick()

        Dim r = CType(v.DocumentViewer1.DocumentSource, SalidasProducto)
        Assert.Equal({"Cafe", "Azucar", "Cafe"}, Textos(r, "XrLabel6"))
        Assert.Equal({"R1", "R2"}, Textos(r, "XrLabel2"))
        Assert.Equal({String.Format("{0:n}", 135.0)}, Textos(r, "XrLabel32"))
        Assert.Equal({String.Format("{0:n}", 1.0)}, Textos(r, "XrLabel31").Take(1))
        ' over several pages, the report's footer sums every page
        For i = 1 To 40
            BaseDeDatos.Consulta("INSERT INTO Cotizacion (NRecibo, NCotiza, CodigoPro, Producto, Cantidad, Total, Descuento, Fecha, TipodePago, TipoEstado) VALUES (?, ?, '11', 'Cafe', 1, 10, 1, '2026-01-05 10:00:00', 'EFECTIVO', 'Terminada')", "S" & i, CStr(100 + i))
        Next
        v.BarButtonItem3.PerformClick()
        r = CType(v.DocumentViewer1.DocumentSource, SalidasProducto)
        Assert.True(r.Pages.Count > 1)
        Assert.Equal({String.Format("{0:n}", 535.0), "41"}, Textos(r, "XrLabel32").Concat(Textos(r, "XrLabel35")))
        v.Dispose()
    End Sub

    ''' <summary>The rules of the filters the windows write, on the same rows.</summary>
    <Fact>
    Public Sub Filtros_ReglasDelLenguajeDeCriterios()
        Dim cotizas = Function(filtro As String, tipo As String, estado As String, cant As String)
                          Dim r As New SalidasProducto
                          r.Parameters("TipoPago").Value = tipo
                          r.Parameters("Estado").Value = estado
                          r.Parameters("Filtro").Value = cant
                          r.Parameters("FechaSalida1").Value = New Date(2026, 1, 7, 23, 0, 0)
                          r.Parameters("FechaSalida2").Value = New Date(2026, 1, 7)
                          r.FilterString = filtro
                          r.CreateDocument()
                          Return String.Join(",", Textos(r, "XrLabel3"))
                      End Function
        ' an empty combo is no wildcard: it matches the empty value only
        Assert.Equal("11", cotizas("[TipodePago] = ?TipoPago", "", "", ""))
        ' text compares with its case
        Assert.Equal("", cotizas("[TipoEstado] = ?Estado", "", "terminada", ""))
        ' And binds tighter than Or
        Assert.Equal("11", cotizas("[TipoEstado] <> ?Estado Or [TipodePago] = 'TARJETA' And [NCotiza] = '99'", "", "Terminada", ""))
        Assert.Equal("8", cotizas("([TipoEstado] <> ?Estado Or [TipodePago] = 'TARJETA') And [NCotiza] = '8'", "", "Terminada", ""))
        ' a number against a typed number compares as a number, not as text
        Assert.Equal("8,9", cotizas("[Cantidad] >= ?Filtro And Not ([TipodePago] = 'COTIZACION')", "", "", "3"))
        ' the dates on both ends count whole days
        Assert.Equal("9", cotizas("InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2)", "", "", ""))

    End Sub

    <Fact>
    Public Sub Imprimir_SinImpresora_AvisaQueNoHayReporte()
        Mensajes.Activar()
        Dim v As New VistasReportes
        v.Fecha1.Value = New Date(2026, 1, 5)
        v.Fecha2.Value = New Date(2026, 1, 6)
        v.BarButtonItem3.PerformClick()
        ' a printer that is not installed, as the PDF printer stands in for the default one
        CType(v.DocumentViewer1.DocumentSource, XtraReport).PrinterName = "Ninguna"
        v.Imprimir()
        Assert.Equal({"Sin Imprimir: No hay Reporte Para Imprimir"}, Mensajes.Vistos)
        v.Dispose()
    End Sub
End Class
