Imports DevExpress.XtraReports.UI
Imports System.Reflection

''' <summary>
''' What a user does with the windows, for the tests: clicks, answers to the save dialog, closing.
''' </summary>
Public Module Interfaz
    ' Raises a control's Click as a user's click does. Under Mono, PerformClick does nothing on a
    ' window that was never shown, and the tests don't show the windows behind the licence check.
    Public Sub Pulsar(boton As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(boton, {EventArgs.Empty})
    End Sub

    ' Answers the next save dialog of this FileDialog with the path, as a user typing it would.
    Public Sub GuardarComo(dialogo As FileDialog, ruta As String)
        Dim reloj As New Timer With {.Interval = 50}
        Dim campo = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogo)
        AddHandler reloj.Tick, Sub()
                                   Dim nombre = CType(campo("fileNameComboBox"), ComboBox)
                                   If nombre Is Nothing OrElse Not nombre.Visible Then Return
                                   reloj.Dispose()
                                   nombre.Text = ruta
                                   CType(campo("openSaveButton"), Button).PerformClick()
                               End Sub
        reloj.Start()
    End Sub

    ' Closes every window and drops the main window's default instance, for the next test.
    Public Sub Cerrar()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Global.RaldeVan.My.MyProject.Forms.MenuPrincipal.Dispose()
        Global.RaldeVan.My.MyProject.Forms.MenuPrincipal = Nothing
        Global.RaldeVan.My.MySettings.Default.FormatoImprimir = "Papel Carta"
    End Sub

    ' The text (pdftotext) of a PDF that the PDF printer wrote in ~/PDF since desde and that holds
    ' buscado, or "" after 30 s. cups-pdf writes it after the job, named after the job's title.
    Public Function Impreso(desde As Date, buscado As String) As String
        Dim carpeta = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        For intento = 1 To 300
            For Each pdf In If(Directory.Exists(carpeta), Directory.GetFiles(carpeta, "*.pdf"), {}).Where(Function(f) File.GetLastWriteTime(f) >= desde)
                Using p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                    Dim texto = p.StandardOutput.ReadToEnd()
                    If texto.Contains(buscado) Then Return texto
                End Using
            Next
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function

    ' The texts laid out on a report's pages.
    Public Function Textos(r As XtraReport) As List(Of String)
        Return r.Pages.SelectMany(Function(p) p.Bricks).Select(Function(b) b.Text).ToList()
    End Function
End Module
