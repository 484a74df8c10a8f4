Namespace My
    Partial Friend Class MyApplication

        ' Under Mono, Application.Exit in the main window's Load (the licence check) disposes the
        ' window before the framework has shown it; the program has ended then, as it means to.
        Protected Overrides Sub OnRun()
            Try
                MyBase.OnRun()
            Catch ex As ObjectDisposedException When ex.ObjectName = GetType(MenuPrincipal).FullName
            End Try
        End Sub
    End Class
End Namespace
