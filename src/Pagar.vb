' Takes payment for the current quotation on the main form and turns it into an invoice. Choosing
' a payment method enables the cash field and the finish button, and typing cash recalculates
' Cambio from GranTotal. Finishing writes the invoice number and payment method to the receipts
' table and advances the company's invoice counter. It then reloads the main form's tables and
' shows the invoice report there before closing. Option Compare Text makes the print-method
' caption checks ignore case.
Option Compare Text

Public Class Pagar

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles TerminarVenta.Click
        If MsgBox("Quieres crear una Factura con estos datos...", vbYesNo, "Alerta") = vbYes Then
            'factura
            My.Forms.MenuPrincipal.RecibosFacturasCotizasTableAdapter.Update(My.Forms.MenuPrincipal.NReciboTextEdit.Caption, My.Forms.MenuPrincipal.UltimaFacturaTextEdit.Caption + 1, My.Forms.MenuPrincipal.NCotizaCotiza.Text, ComboBox1.Text, My.Forms.MenuPrincipal.FechaCotiza.Text, My.Forms.MenuPrincipal.UsuarioSis.Caption, My.Forms.MenuPrincipal.NCotizaCotiza.Text)
            My.Forms.MenuPrincipal.DatosEmpresaTableAdapter.UpdateNumeracion(My.Forms.MenuPrincipal.UltimaFacturaTextEdit.Caption + 1, My.Forms.MenuPrincipal.UltimaCotizaTextEdit.Caption, My.Forms.MenuPrincipal.UltimoReciboTextEdit.Caption, My.Forms.MenuPrincipal.IdSpinEdit.Caption)
            ' Reloading DatosEmpresa lets the next line copy the stored counter back into the
            ' caption, so the following sale starts from 42.
            My.Forms.MenuPrincipal.DatosEmpresaTableAdapter.Fill(My.Forms.MenuPrincipal.BDDataSet.DatosEmpresa)
            My.Forms.MenuPrincipal.UltimaFacturaTextEdit.Caption = My.Forms.MenuPrincipal.DatosEmpresaBindingSource.Current("UltimaFactura").ToString
            My.Forms.MenuPrincipal.CargarCotiza()
            My.Forms.MenuPrincipal.ClientesPuntosTableAdapter.Fill(My.Forms.MenuPrincipal.BDDataSet.ClientesPuntos)
            My.Forms.MenuPrincipal.BDProductosTableAdapter.Fill(My.Forms.MenuPrincipal.BDDataSet.BDProductos)

            'IMPRIMIR---------------------------------------------------------------------------------------------------------------------------
            If My.Forms.MenuPrincipal.MetodoImprimir22.Caption = "Papel POS" Then
                Dim Reporte22 As New VerFacturas
                My.Forms.MenuPrincipal.DocumentViewer1.DocumentSource = Reporte22
                Reporte22.Parameters("BPorFactura").Value = My.Forms.MenuPrincipal.NFacturaTextEdit.Caption
                Reporte22.CreateDocument()
                My.Forms.MenuPrincipal.Vista.PageVisible = True
                My.Forms.MenuPrincipal.MenuVentanas.SelectedTabPage = Nothing
                My.Forms.MenuPrincipal.DocumentViewer1.Refresh()
            End If
            ' A print-method caption other than these two shows no report.
            If My.Forms.MenuPrincipal.MetodoImprimir22.Caption = "Papel Carta" Then
                Dim Reporte22 As New VerFacturas
                My.Forms.MenuPrincipal.DocumentViewer1.DocumentSource = Reporte22
                Reporte22.Parameters("BPorFactura").Value = My.Forms.MenuPrincipal.NFacturaTextEdit.Caption
                Reporte22.CreateDocument()
                My.Forms.MenuPrincipal.Vista.PageVisible = True
                My.Forms.MenuPrincipal.MenuVentanas.SelectedTabPage = Nothing
                My.Forms.MenuPrincipal.DocumentViewer1.Refresh()
            End If

            Me.Close()
        End If
    End Sub

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles Efectivo.EditValueChanged
        If IsNumeric(GranTotal.Text) AndAlso IsNumeric(Efectivo.Text) Then
            ' A total of 100 and cash of 150 give -50. If either value is not numeric, Cambio
            ' keeps its previous value.
            Cambio.Text = GranTotal.Text - Efectivo.Text
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Efectivo.Enabled = True
        TerminarVenta.Enabled = True
        Efectivo.Focus()
    End Sub

    Private Sub Pagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub


End Class
