''' <summary>
''' Answers the message boxes the program shows while a test runs, so none blocks it, and keeps
''' their titles and texts for the test to read.
''' </summary>
Public Module Mensajes
    Public Vistos As New List(Of String)
    Public Respuesta As DialogResult = DialogResult.Yes
    Private WithEvents Reloj As Timer

    Public Sub Activar(Optional respuestaDada As DialogResult = DialogResult.Yes)
        Respuesta = respuestaDada
        Vistos.Clear()
        If Reloj Is Nothing Then
            Reloj = New Timer() With {.Interval = 50}
            Reloj.Start()
        End If
    End Sub

    Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim texto = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Vistos.Add(f.Text & ": " & CStr(texto))
                f.DialogResult = Respuesta
            End If
        Next
    End Sub
End Module
