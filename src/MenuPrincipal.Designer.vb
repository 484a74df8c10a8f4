Partial Class MenuPrincipal
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            Try
                components.Dispose()
            Catch ex As Exception

            End Try

        End If
        MyBase.Dispose(disposing)
    End Sub


End Class
