''' <summary>
''' Raises a control's Click as a user's click does. Under Mono, PerformClick does nothing on a
''' window that was never shown, and the tests don't show the windows behind the licence check.
''' </summary>
Public Module Interfaz
    Public Sub Pulsar(boton As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(boton, {EventArgs.Empty})
    End Sub
End Module
