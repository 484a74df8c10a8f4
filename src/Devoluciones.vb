' Records a refund against an existing receipt. On load the form fills the Cotizacion table and
' defaults the date to today. The search button locates the receipt, moves the binding source to
' it, unlocks the inputs and builds a description. The save button then checks the receipt and
' amount and inserts a negative entry through MenuPrincipal's adapter, so searching must come
' before saving.
Option Compare Text
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Public Class Devoluciones

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If NRecibo.Text = Nothing Then
            MsgBox("Escribe un numero de Recibo para la debolucion...")
            Exit Sub
        ElseIf CotizacionBindingSource.Find("NRecibo", NRecibo.Text) <> CotizacionBindingSource.Position Then
            MsgBox("Busca el RECIBO antes de guardar la devolucion...")
            Exit Sub
        ElseIf Val(ValorGastos.Text) <= 0 Then
            MsgBox("Escribe un valor de devolucion...")
            Exit Sub
        ElseIf Val(ValorGastos.Text) > Val(TotalCotizaTextEdit.Text) Then
            MsgBox("Esta haciendo una devolucion Mayor a la Venta del RECIBO esto no es permitido...")
            Exit Sub
        End If


        ' The amount is negated for each of its three amount arguments, so a refund of 50 is
        ' stored as -50.
        MenuPrincipal.CotizacionTableAdapter.InsertDebolucion("04", DescripcionGastos.Text, 1, Val(ValorGastos.Text) * -1, Val(ValorGastos.Text) * -1, FechaGasto.Text, Val(ValorGastos.Text) * -1, NCotizaTextEdit.Text, TipodePagoTextEdit.Text, NRecibo.Text, ClienteTextEdit.Text, CodigoClienteTextEdit.Text, "Devolucion", ResponsableTextEdit.Text, "Terminada")

        Me.Close()
    End Sub

    Private Sub Deboluciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        ' Only the date part of the current time is kept.
        FechaGasto.Text = Date.Now.Date

    End Sub

    Private Sub CotizacionBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.CotizacionBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Find returns -1 when no row has this receipt number.
        Dim position As Integer = CotizacionBindingSource.Find("NRecibo", NRecibo.Text)

        If position > -1 Then
            CotizacionBindingSource.Position = position

            DescripcionGastos.Text = Nothing
            ValorGastos.Enabled = True
            DescripcionGastos.Enabled = True
            SimpleButton1.Enabled = True
            ' This is built after the position moves, so ClienteTextEdit already shows the found
            ' receipt's customer.
            DescripcionGastos.Text = "DEVOLUCION a " & ClienteTextEdit.Text & " Por Usuario: " & MenuPrincipal.UsuarioSis.Caption & " SEGUN RECIBO " & NRecibo.Text & " En la Fecha: " & FechaGasto.Text

        Else
            MsgBox("No Se encontro RECIBO con este Numero...")
            ValorGastos.Enabled = False
            DescripcionGastos.Enabled = False
            SimpleButton1.Enabled = False
        End If


    End Sub
End Class
