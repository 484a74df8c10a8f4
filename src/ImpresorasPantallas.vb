Imports System.Drawing.Printing ' Necesario para manejar impresoras
Imports DevExpress.XtraReports.UI

Public Class ImpresorasPantallas

    ''' <summary>
    ''' Both lists are cleared first, so pressing refresh again does not duplicate entries. The
    ''' saved choices are then restored.
    ''' </summary>
    Private Sub CargarImpresorasEnComboBox()
        ' Limpiar los elementos del ComboBox antes de cargar las impresoras
        ImpresoraSeleccionadaCaja.Items.Clear()
        ImpresoraSeleccionadaBodega.Items.Clear()
        Dim contador As Integer = PrinterSettings.InstalledPrinters.Count
        ' Obtener la lista de impresoras instaladas
        For i = 0 To contador - 1
            ' A printer that cannot be read is skipped, and the rest of the list still loads.
            Try
                ImpresoraSeleccionadaCaja.Items.Add(PrinterSettings.InstalledPrinters(i))
                ImpresoraSeleccionadaBodega.Items.Add(PrinterSettings.InstalledPrinters(i))
            Catch ex As Exception

            End Try
        Next
        ' "Ninguna" is added after the installed printers, so it is the last item and stays
        ' available even when no printer is installed.
        ImpresoraSeleccionadaCaja.Items.Add("Ninguna")
        ImpresoraSeleccionadaBodega.Items.Add("Ninguna")

        ' Establecer la impresora seleccionada
        ImpresoraSeleccionadaCaja.Text = My.Settings.ImpresoraCaja
        ImpresoraSeleccionadaBodega.Text = My.Settings.ImpresoraBodega
        CopiasReciboCaja.Value = My.Settings.CopiasRecibo
        CopiasReciboBodega.Value = My.Settings.CopiasBodega
        ChkMostrarPantallaPedidos.Checked = My.Settings.MostrarPantallaPedidos
    End Sub

    ''' <summary>
    ''' HasMorePages is left false, so each test prints one page.
    ''' </summary>
    Private Sub PrintPageHandler(sender As Object, e As PrintPageEventArgs)
        ' Texto a imprimir
        Dim texto As String = "¡Prueba de Impresion Exitosa!"

        ' Definir fuente y formato
        Using font As New Font("Arial", 12)
            Dim coordenadas As New PointF(100, 100)

            ' Dibujar el texto en la página
            e.Graphics.DrawString(texto, font, Brushes.Black, coordenadas)
        End Using
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        CargarImpresorasEnComboBox()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' The combo text is saved as shown, so "Ninguna" is stored as that literal name.
        My.Settings.ImpresoraBodega = ImpresoraSeleccionadaBodega.Text
        My.Settings.ImpresoraCaja = ImpresoraSeleccionadaCaja.Text
        My.Settings.CopiasRecibo = CopiasReciboCaja.Value
        My.Settings.CopiasBodega = CopiasReciboBodega.Value
        My.Settings.MostrarPantallaPedidos = ChkMostrarPantallaPedidos.Checked
        My.Settings.Save()
        MsgBox("EXITO CONFIGURACION GUARDADA...")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Dim printDocument As New PrintDocument()

        ' Establecer el nombre de la impresora que deseas usar
        Dim impresora As String = ImpresoraSeleccionadaCaja.Text

        ' Manejar el evento de impresión
        AddHandler printDocument.PrintPage, AddressOf PrintPageHandler

        ' Iniciar la impresión
        ' If no installed printer has this name, including "Ninguna", setting it (on Mono) or
        ' Print raises, and the user is told.
        Try
            printDocument.PrinterSettings.PrinterName = impresora
            printDocument.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim printDocument As New PrintDocument()

        ' Establecer el nombre de la impresora que deseas usar
        Dim impresora As String = ImpresoraSeleccionadaBodega.Text

        ' Manejar el evento de impresión
        AddHandler printDocument.PrintPage, AddressOf PrintPageHandler

        ' Iniciar la impresión
        Try
            printDocument.PrinterSettings.PrinterName = impresora
            printDocument.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ImpresorasPantallas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarImpresorasEnComboBox()
    End Sub
End Class
