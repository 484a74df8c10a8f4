' Records a cash-register opening. On load the form fills company data and today's date; the
' button checks the amount, inserts an opening row with the amount, date, last quote and receipt
' numbers, then saves both this form's and the main menu's data, refreshes the main menu and
' closes.
Option Compare Text

Public Class AperturaCaja

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Empty and non-numeric text are rejected before the numeric comparison converts the
        ' text.
        If Me.ValorApertura.Text = Nothing OrElse Not IsNumeric(Me.ValorApertura.Text) OrElse Me.ValorApertura.Text <= 0 Then
            MsgBox("Debe Ingresar un Valor...", MsgBoxStyle.Information, "FALTAN DATOS")
        Else
            MenuPrincipal.CotizacionTableAdapter.InsertAperturaCaja("01", "Efectivo en Caja al Aperturar", 1, Me.ValorApertura.Text, Me.ValorApertura.Text, Me.FechaAperturaCaja.Text, Me.ValorApertura.Text, Me.UltimaCotizaTextEdit.Text, Me.ComboBoxEdit1.Text, Me.UltimoReciboTextEdit.Text, MenuPrincipal.NombreEmpresa.Text, MenuPrincipal.UsuarioSis.Caption, "Terminada")
            ' Validate and EndEdit commit pending edits from bound controls into DatosEmpresa, so
            ' UpdateAll writes them.
            Me.Validate()
            Me.DatosEmpresaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
            MenuPrincipal.TableAdapterManager.UpdateAll(MenuPrincipal.BDDataSet)
            ' Refilling lets the main menu see company data just saved here.
            MenuPrincipal.DatosEmpresaTableAdapter.Fill(MenuPrincipal.BDDataSet.DatosEmpresa)
            ' The quote number must be set before CargarCotiza runs.
            MenuPrincipal.NCotizaCotiza.Text = UltimaCotizaTextEdit.Text
            MenuPrincipal.CargarCotiza()

            Me.Close()
        End If
    End Sub

    Private Sub AperturaCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DatosEmpresaTableAdapter.Fill(Me.BDDataSet.DatosEmpresa)
        ' Only the date part is used, so the time is midnight.
        FechaAperturaCaja.Text = Date.Now.Date
    End Sub

    Private Sub DatosEmpresaBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.DatosEmpresaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)
    End Sub
End Class
