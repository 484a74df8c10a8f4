Imports RaldeVan

' The two report windows as the main window opens them: their lists filled by their Load, a
' report built by a button of the main window, the product grid's export.
Public Class VistasReportesTests
    Implements IDisposable

    ''' <summary>
    ''' The main form's default instance, shared by both tests and by the report windows they open.
    ''' </summary>
    Private ReadOnly M As MenuPrincipal

    ''' <summary>
    ''' Each test gets a new database seeded with two payment types, one user, two pending credits
    ''' and two products.
    ''' </summary>
    Public Sub New()
        BaseDeDatos.Nueva()
        BaseDeDatos.Consulta("INSERT INTO FormasPago (TipoPago) VALUES ('EFECTIVO'), ('TARJETA')")
        BaseDeDatos.Consulta("INSERT INTO Usuarios (Nombre) VALUES ('Ana')")
        BaseDeDatos.Consulta("INSERT INTO Creditos (Numero, Proveedor, Valor, TotalDeuda, Estado) VALUES ('C-1', 'Juan', 100, 100, 'Pendiente'), ('C-2', 'Luis', 50, 50, 'Pendiente')")
        BaseDeDatos.Consulta("INSERT INTO BDProductos (CodigoBarra, Nombre, Cantidad) VALUES ('111', 'Cafe', 4), ('222', 'Te', 9)")
        M = Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar()
    End Sub

    <Fact>
    Public Sub VistasReportes_AbreConSusListasYMuestraElCreditoDelMenu()
        M.BarButtonItem34.PerformClick()
        Dim v = Global.RaldeVan.My.MyProject.Forms.VistasReportes
        ' The report window's Load fills its lists from the seeded FormasPago and Usuarios rows.
        Assert.Equal({"EFECTIVO", "TARJETA"}, v.TipodePagoCot.Items.Cast(Of DataRowView).Select(Function(f) f("TipoPago")))
        Assert.Equal({"Ana"}, v.UsuarioSeleccionado.Items.Cast(Of DataRowView).Select(Function(f) f("Nombre")))

        ' The main form's Creditos table is filled so that the credit number chosen below can be
        ' resolved.
        M.CreditosTableAdapter.Fill(M.BDDataSet.Creditos)
        M.NumeroCredito.EditValue = "C-2"
        ' The report must cover only the chosen credit, and the viewer switches to RibbonPage5.
        Pulsar(M.SimpleButton27)
        Dim r = CType(v.DocumentViewer1.DocumentSource, ReporteCreditos)
        Assert.Contains("C-2", Textos(r))
        Assert.DoesNotContain("C-1", Textos(r))
        Assert.Same(v.RibbonPage5, v.RibbonControl1.SelectedPage)
    End Sub

    <Fact>
    Public Sub Reportes_ListaLosProductosYLosExporta()
        M.BarButtonItem40.PerformClick()
        Dim v = Global.RaldeVan.My.MyProject.Forms.Reportes
        ' The product grid shows the two seeded products.
        Assert.Equal(2, v.GridView1.RowCount)
        Dim ruta = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "Productos.xlsx")
        GuardarComo(v.SaveFileDialog1, ruta)
        Pulsar(v.SimpleButton40)
        ' Pressing export must leave a non-empty file at ruta.
        Assert.True(New FileInfo(ruta).Length > 0)
    End Sub
End Class
