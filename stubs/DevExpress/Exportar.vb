' Stand-in for the commercial WinForms suite: the grid views' export to xlsx and pdf files.
Namespace DevExpress.XtraGrid.Views.Base
    Friend Module Exportar
        Sub Xlsx(view As ColumnView, ruta As String)
            Throw New NotImplementedException()
        End Sub
        Sub Pdf(view As ColumnView, ruta As String)
            Throw New NotImplementedException()
        End Sub
    End Module
End Namespace
