Public Class Acceso
    Private Sub Acceso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UsuariosTableAdapter.Fill(Me.BDDataSet.Usuarios)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If NombreComboBox.Text = Nothing Or ClaveTextBox.Text = Nothing Then
            MsgBox("Debe ingresar el Usuario y la Clave...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        ' The name is found whatever its casing; the password must match exactly.
        Dim fila As Integer = UsuariosBindingSource.Find("Nombre", NombreComboBox.Text)
        If fila = -1 OrElse UsuariosBindingSource(fila)("Clave").ToString <> ClaveTextBox.Text Then
            MsgBox("Usuario o Clave incorrectos...", MsgBoxStyle.Critical, "ACCESO DENEGADO")
            ClaveTextBox.Text = Nothing
        Else
            AplicarPermisos(UsuariosBindingSource(fila))
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Puts the user in the main window (UsuarioSis is recorded as Responsable) and shows or
    ''' enables the parts of it that each permission of PermisosUsu names.
    ''' </summary>
    Private Sub AplicarPermisos(usuario As DataRowView)
        Dim Op(20) As Boolean
        For i As Integer = 1 To 20
            ' A permission never set counts as not granted.
            Op(i) = Not IsDBNull(usuario("Op" & i)) AndAlso CBool(usuario("Op" & i))
        Next
        With My.Forms.MenuPrincipal
            .UsuarioSis.Caption = usuario("Nombre").ToString
            .OpMenuPrincipal.Visible = Op(1)                 ' Menu Principales
            ' Each area's menu: its ribbon page and its window in MenuVentanas.
            .OpVentas.Visible = Op(2)                        ' Menu Ventas/Salidas
            .SalidaProducto.PageVisible = Op(2)
            .OpProductos.Visible = Op(3)                     ' Menu Productos
            .OpcionesProductos.PageVisible = Op(3)
            .OpClientes.Visible = Op(4)                      ' Menu Clientes
            .OpcionesClientes.PageVisible = Op(4)
            .OpProveedor.Visible = Op(5)                     ' Menu Proveedores
            .OpcionesProveedores.PageVisible = Op(5)
            .OpCreditos.Visible = Op(6)                      ' Menu Creditos
            .OpcionesCredito.PageVisible = Op(6)
            ' Menu Imprimir: the print page is shown with each preview, so its groups carry the permission.
            For Each grupo As DevExpress.XtraBars.Ribbon.RibbonPageGroup In .OpRibbonImprimir.Groups
                grupo.Visible = Op(7)
            Next
            .MenuOpcionesLateral.Visible = Op(8)             ' Menu Opciones Lateral
            .BarButtonItem34.Enabled = Op(9)                 ' Reportes Generales
            .ConsultasMovimientos.PageVisible = Op(10)       ' Consulta Movimientos
            .OpcionesCreacion.Visible = Op(11)               ' Opciones de Creacion
            .OpcionesImprimir.Visible = Op(12)               ' Opciones Imprimir
            .OpcionesEfectivo.Visible = Op(13)               ' Opciones Caja Efectivo
            .ConsultasProducto.PageVisible = Op(14)          ' Consultas de Productos
            .VentanaDatosEmpresa.PageVisible = Op(15)        ' Datos de la Empresa
            .VentanaDatosFacturas.PageVisible = Op(16)       ' Datos de Facturas
            .ListaDeProductos.PageVisible = Op(17)           ' Lista de Productos
            .VentanaModoMenu.PageVisible = Op(18)            ' Ver Modo Tableta
            .SinVistaPrevia.Enabled = Op(19)                 ' Imprimir Sin Vista Previa
            .PapelPOS.Enabled = Op(20)                       ' Definir Papel POS
        End With
    End Sub
End Class
