Imports System.Configuration
Imports RaldeVan

' The windows Acceso, VerFoto, RutaServidor, PagoMultipleCredito, ControlGastosTienda and
' VentanaProductos, each driven through its own editors and buttons.
Public Class VentanasTests
    Implements IDisposable

    ''' <summary>
    ''' Returns the project's default MenuPrincipal instance through My.Forms, so each call yields
    ''' the same form until it is disposed, and the assertions read the state that the windows under
    ''' test changed.
    ''' </summary>
    Private Shared Function Principal() As MenuPrincipal
        Return Global.RaldeVan.My.MyProject.Forms.MenuPrincipal
    End Function

    ''' <summary>
    ''' xUnit creates a new instance for each test and disposes it afterwards, so Cerrar runs after
    ''' every test in this class.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar()
    End Sub

    ''' <summary>
    ''' Inserts a user whose Op1 and Op2 are True and whose Op3 and Op17 are False, then opens
    ''' Acceso with the name typed in; the caller sets the password and presses the button.
    ''' </summary>
    Private Shared Function Usuario(nombre As String, clave As String) As Acceso
        BaseDeDatos.Consulta("INSERT INTO Usuarios (Nombre, Clave, Op1, Op2, Op3, Op17) VALUES (?, ?, ?, ?, ?, ?)", nombre, clave, True, True, False, False)
        Mensajes.Activar()
        Dim ventana As New Acceso
        ventana.Show()
        ventana.NombreComboBox.Text = nombre
        Return ventana
    End Function

    <Fact>
    Public Sub Acceso_AplicaUsuarioYPermisos()
        BaseDeDatos.Nueva()
        Dim ventana = Usuario("Ana", "Clave1")
        ventana.ClaveTextBox.Text = "Clave1"
        ventana.SimpleButton1.PerformClick()

        Dim mp = Principal()
        Assert.Equal("Ana", mp.UsuarioSis.Caption)
        ' Five controls are checked against the four flags that Usuario inserted: the first two
        ' are visible and the other three are hidden or disabled.
        Assert.Equal({True, True, False, False, False}, {mp.OpMenuPrincipal.Visible, mp.OpVentas.Visible, mp.OpProductos.Visible, mp.ListaDeProductos.PageVisible, mp.SinVistaPrevia.Enabled})
        ' A successful login closes the login window.
        Assert.True(ventana.IsDisposed)
    End Sub

    <Fact>
    Public Sub Acceso_RechazaClaveIncorrecta()
        BaseDeDatos.Nueva()
        Dim mp = Principal()
        Dim antes = mp.UsuarioSis.Caption
        Dim ventana = Usuario("Ana", "Clave1")
        ' This password differs from the stored "Clave1" only by the case of its first letter, so
        ' the test requires a case-sensitive comparison.
        ventana.ClaveTextBox.Text = "clave1"
        ventana.SimpleButton1.PerformClick()

        Assert.Equal({"ACCESO DENEGADO: Usuario o Clave incorrectos..."}, Mensajes.Vistos)
        ' A rejected login must leave the user caption and the visible menu items as they were
        ' before.
        Assert.Equal(antes, mp.UsuarioSis.Caption)
        Assert.True(mp.OpProductos.Visible)
        Assert.False(ventana.IsDisposed)
        ' The rejection leaves the window open, so the test disposes it.
        ventana.Dispose()
    End Sub

    <Fact>
    Public Sub VerFoto_MuestraLaFotoDeDatoFoto()
        ' Nueva returns the folder of the new database, which is also where the picture is
        ' written.
        Dim carpeta = BaseDeDatos.Nueva()
        Dim ruta = Path.Combine(carpeta, "foto.png")
        Using imagen As New Bitmap(40, 30)
            imagen.Save(ruta, Imaging.ImageFormat.Png)
        End Using
        ' VerFoto takes the picture path from the main form's DatoFoto caption; the 40x30 size
        ' proves it loaded this file.
        Principal().DatoFoto.Caption = ruta
        Using ventana As New VerFoto
            ventana.Show()
            Assert.Equal(New Size(40, 30), ventana.Foto.Image.Size)
        End Using
    End Sub

    ' The new Data Source goes into the program's config file, which the next start reads; the
    ' restart is declined, and the test puts the file back.
    <Fact>
    Public Sub RutaServidor_GuardaOtraBaseDeDatos()
        Dim carpeta = BaseDeDatos.Nueva()
        Dim ventana As New RutaServidor
        ventana.Show()
        ' The editor starts with the current path, which is BD.db inside the folder from Nueva.
        Assert.Equal(Path.Combine(carpeta, "BD.db"), ventana.RutaTextEdit.Text)

        Dim archivo = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
        Dim original = File.ReadAllText(archivo)
        Try
            Mensajes.Activar(DialogResult.No)
            ventana.RutaTextEdit.Text = "/srv/tienda/BD.db"
            ventana.SimpleButton2.PerformClick()
            ' The file is reopened through a mapped configuration rather than the already loaded
            ' one, so the assertions read what the save wrote to disk.
            Dim config = ConfigurationManager.OpenMappedExeConfiguration(New ExeConfigurationFileMap With {.ExeConfigFilename = archivo}, ConfigurationUserLevel.None)
            ' The ACE OLEDB provider prefix is joined to the typed path, and the same string must
            ' appear in both connection strings and in the applicationSettings value.
            Dim esperada = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=/srv/tienda/BD.db"
            Assert.Equal(esperada, config.ConnectionStrings.ConnectionStrings("RaldeVan.Settings.Conexion").ConnectionString)
            Assert.Equal(esperada, config.ConnectionStrings.ConnectionStrings("RaldeVan.My.MySettings.Conexion").ConnectionString)
            Assert.Equal(esperada, CType(config.GetSection("applicationSettings/RaldeVan.My.MySettings"), ClientSettingsSection).Settings.Get("Conexion").Value.ValueXml.InnerText)
            Assert.True(ventana.IsDisposed)
        Finally
            ' The file is restored in Finally so that a failed assertion cannot leave later tests
            ' pointing at the other database.
            File.WriteAllText(archivo, original)
        End Try
    End Sub

    <Fact>
    Public Sub PagoMultipleCredito_PagaLosSeleccionados()
        BaseDeDatos.Nueva()
        BaseDeDatos.Consulta("INSERT INTO Clientes (Nombre) VALUES (?)", "Juan")
        For Each credito In {"C1", "C2", "C3"}
            ' C1 and C2 belong to Juan and C3 to Pedro; each owes 100 and has 50 paid.
            BaseDeDatos.Consulta("INSERT INTO Creditos (Numero, Proveedor, Estado, TotalDeuda, ValorPagado) VALUES (?, ?, ?, ?, 50)", credito, If(credito = "C3", "Pedro", "Juan"), "Pendiente", 100.0)
        Next
        BaseDeDatos.Consulta("INSERT INTO Cotizacion (NCotiza, Producto, Total) VALUES ('C1', 'Cafe', 80)")
        BaseDeDatos.Consulta("INSERT INTO FormasPago (TipoPago, DeCredito) VALUES ('EFECTIVO', 0), ('CREDITO 30 DIAS', 1), ('TARJETA', NULL)")
        Mensajes.Activar()
        Principal().UsuarioSis.Caption = "Ana"
        Using ventana As New PagoMultipleCredito
            ventana.Show()
            Assert.Equal({"EFECTIVO", "TARJETA"}, ventana.TipoPagoCredito.Items.Cast(Of Object).Select(Function(i) ventana.TipoPagoCredito.GetItemText(i)))
            ventana.ClienteCredito.Text = "Juan"
            ventana.SimpleButton1.PerformClick()
            ' Searching by client lists only Juan's two credits.
            Assert.Equal(2, ventana.GridView1.RowCount)
            ventana.GridView1.SetRowCellValue(0, ventana.colSeleccionado, True)
            ventana.SimpleButton2.PerformClick()
            ' Paying removes the selected credit from the grid, leaving C2.
            Assert.Equal(1, ventana.GridView1.RowCount)
        End Using

        Dim creditos = BaseDeDatos.Consulta("SELECT Numero, Estado, NumeroPago, ValorPagado, TotalDeuda FROM Creditos ORDER BY Numero")
        ' C1 is paid in full: ValorPagado becomes 50 + 100 = 150, TotalDeuda drops to 0, and
        ' NumeroPago records receipt "1".
        Assert.Equal(New Object() {"C1", "Cancelado", "1", 150.0, 0.0}, creditos.Rows(0).ItemArray)
        Assert.Equal("Pendiente", creditos.Rows(1)("Estado"))
        Dim pago = BaseDeDatos.Consulta("SELECT NRecibo, NCotiza, CodigoPro, Total, Cliente, Responsable, TipodePago FROM Cotizacion WHERE NRecibo = '1'").Rows
        ' One receipt row with Total 100 is expected, carrying client, user and the payment type's
        ' first item, with no NCotiza.
        Assert.Equal(New Object() {"1", DBNull.Value, "05", 100.0, "Juan", "Ana", "EFECTIVO"}, pago(0).ItemArray)
        Assert.Equal(1, pago.Count)
        Assert.Equal("Cafe", BaseDeDatos.Consulta("SELECT Producto FROM Cotizacion WHERE NCotiza = 'C1'").Rows.Cast(Of DataRow).Single()(0))
        ' The company's receipt counter ends at 1, matching NRecibo '1'.
        Assert.Equal(1L, BaseDeDatos.Consulta("SELECT UltimoRecibo FROM DatosEmpresa").Rows(0)(0))
        ' The main form's in-memory dataset must also reflect the cancellation, not only the
        ' database.
        Assert.Equal("Cancelado", Principal().BDDataSet.Creditos.Select("Numero = 'C1'")(0)("Estado"))
    End Sub

    <Fact>
    Public Sub ControlGastosTienda_AgregaUnGasto()
        BaseDeDatos.Nueva()
        Using ventana As New ControlGastosTienda
            ventana.Show()
            ventana.BindingNavigatorAddNewItem.PerformClick()
            ventana.MotivoTextEdit.EditValue = "Pago de luz"
            ventana.TotalTextEdit.EditValue = 350.5
            ventana.ControlGastosBindingNavigatorSaveItem.PerformClick()
        End Using
        Dim gasto = BaseDeDatos.Consulta("SELECT Fecha, Motivo, Total FROM ControlGastos").Rows
        ' Fecha is never typed, so a new expense must default to today's date.
        Assert.Equal(New Object() {Date.Now.Date, "Pago de luz", 350.5}, gasto(0).ItemArray)
    End Sub

    <Fact>
    Public Sub VentanaProductos_GuardaConSuMedida()
        BaseDeDatos.Nueva()
        For Each medida In {"Caja", "Libra"}
            BaseDeDatos.Consulta("INSERT INTO UnidadesMedidas (UnidadMedida) VALUES (?)", medida)
        Next
        Using ventana As New VentanaProductos
            ventana.Show()
            ' The measure list is filled from the two seeded units.
            Assert.Equal(2, ventana.MedidaComboBox.Items.Count)
            ventana.BindingNavigatorAddNewItem.PerformClick()
            ventana.CodigoBarraTextEdit.EditValue = "750100"
            ventana.NombreTextEdit.EditValue = "Arroz"
            ventana.MedidaComboBox.Select()
            ventana.MedidaComboBox.SelectedIndex = 1
            ventana.BDProductosBindingNavigatorSaveItem.PerformClick()
        End Using
        Dim producto = BaseDeDatos.Consulta("SELECT CodigoBarra, Nombre, Medida FROM BDProductos").Rows
        Assert.Equal(New Object() {"750100", "Arroz", "Libra"}, producto(0).ItemArray)
        ' Saving also leaves exactly one product in the main form's shared dataset.
        Assert.Equal(1, Principal().BDDataSet.BDProductos.Rows.Count)
    End Sub
End Class
