Option Compare Text

''' <summary>
''' Formulario para realizar el cierre de caja y registrar la salida de efectivo
''' </summary>
Public Class CierreCaja


    ''' <summary>
    ''' Maneja el evento de clic en el botón de aceptar para procesar la salida de efectivo
    ''' </summary>
    ''' <param name="sender">Objeto que desencadena el evento</param>
    ''' <param name="e">Argumentos del evento</param>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' OrElse stops at an empty or non-numeric field, so the text is only compared as a number
        ' when it holds one; zero and negative amounts are refused.
        If ValorCierre.Text = vbNullString OrElse Not IsNumeric(ValorCierre.Text) OrElse CDec(ValorCierre.Text) <= 0 Then
            MsgBox("Debe Ingresar un Valor...", MsgBoxStyle.Information, "FALTAN DATOS")
        Else
            Dim Caja As String = "02" 'Numero de la Caja a la que pertece este Pago
            ' A withdrawal is stored negated in two fields and positive in one, so 50 becomes -50,
            ' -50 and 50.
            MenuPrincipal.CotizacionTableAdapter.InsertAperturaCaja(Caja, "Efectivo al Cierre de Caja", 1, CDec(ValorCierre.Text) * -1, CDec(ValorCierre.Text) * -1, CType(FechaCierre.Text, Date), CDec(ValorCierre.Text), UltimaCotizaTextEdit.Text, ComboBoxEdit1.Text, UltimoReciboTextEdit.Text, MenuPrincipal.NombreEmpresa.Text, MenuPrincipal.UsuarioSis.Caption, "Terminada")
            ' Commit pending edits in the bound controls before saving the company data.
            Validate()
            DatosEmpresaBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(BDDataSet)
            MenuPrincipal.TableAdapterManager.UpdateAll(MenuPrincipal.BDDataSet)
            ' Reload so the menu sees the saved quote and receipt numbers.
            MenuPrincipal.DatosEmpresaTableAdapter.Fill(MenuPrincipal.BDDataSet.DatosEmpresa)
            MenuPrincipal.NCotizaCotiza.Text = UltimaCotizaTextEdit.Text
            MenuPrincipal.CargarCotiza()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Carga los datos de la empresa al cargar el formulario
    ''' </summary>
    ''' <param name="sender">Objeto que desencadena el evento</param>
    ''' <param name="e">Argumentos del evento</param>
    Private Sub CierreCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
        ' The date text is parsed back to a Date on accept, so both steps use the current culture.
        Me.FechaCierre.Text = Date.Now.Date
    End Sub
End Class
