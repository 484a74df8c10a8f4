' Stand-in for the commercial WinForms suite: the grid views' export to xlsx (Open XML SDK) and pdf (PDFsharp) files.
Imports System.Globalization
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>Writes a view's visible columns (caption row, then one row a view row) to a file.</summary>
    Friend Module Exportar

        Private Function Texto(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) OrElse TypeOf v Is Byte() Then Return ""
            ' Dates become short-date text in the current culture, so the xlsx gets a text cell
            ' where the suite's data-aware export writes a real date value.
            If TypeOf v Is Date Then Return DirectCast(v, Date).ToString("d")
            Return Convert.ToString(v)
        End Function

        Sub Xlsx(view As ColumnView, ruta As String)
            Dim c = view.Contenido()
            Using doc = SpreadsheetDocument.Create(ruta, DocumentFormat.OpenXml.SpreadsheetDocumentType.Workbook)
                Dim libro = doc.AddWorkbookPart()
                libro.Workbook = New Workbook()
                Dim hoja = libro.AddNewPart(Of WorksheetPart)()
                Dim datos As New SheetData()
                hoja.Worksheet = New Worksheet(datos)
                libro.Workbook.AppendChild(New Sheets()).Append(New Sheet With {.Id = libro.GetIdOfPart(hoja), .SheetId = 1UI, .Name = If(view.ViewCaption, "Hoja1")})
                datos.Append(Fila(c.Columnas.Select(Function(col) CObj(col.GetCaption()))))
                For Each f In c.Filas
                    datos.Append(Fila(f))
                Next
                libro.Workbook.Save()
            End Using
        End Sub

        Private Function Fila(valores As IEnumerable(Of Object)) As Row
            Dim r As New Row()
            For Each v In valores
                If v IsNot Nothing AndAlso (TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte) Then
                    r.Append(New Cell With {.DataType = CellValues.Number, .CellValue = New CellValue(Convert.ToString(v, CultureInfo.InvariantCulture))})
                Else
                    r.Append(New Cell With {.DataType = CellValues.InlineString, .InlineString = New InlineString(New Text(Texto(v)))})
                End If
            Next
            Return r
        End Function

        Sub Pdf(view As ColumnView, ruta As String)
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New PdfSharp.Snippets.Font.SegoeWpFontResolver()
            Dim c = view.Contenido()
            Dim fuente As New XFont("Segoe WP", 9)
            Dim negrita As New XFont("Segoe WP", 9, XFontStyleEx.Bold)
            Using doc As New PdfDocument()
                Dim gfx As XGraphics = Nothing
                Dim y As Double = 0
                Dim ancho As Double = 0
                Dim linea = Sub(valores As IEnumerable(Of String), f As XFont)
                                If gfx Is Nothing OrElse y > gfx.PageSize.Height - 40 Then
                                    If gfx IsNot Nothing Then gfx.Dispose()
                                    Dim pagina = doc.AddPage()
                                    gfx = XGraphics.FromPdfPage(pagina)
                                    y = 40
                                    ' Every column gets the same width of the page less the
                                    ' 40-point margins, whereas the suite's pdf export sizes
                                    ' columns from the grid.
                                    ancho = (pagina.Width.Point - 80) / Math.Max(1, c.Columnas.Count)
                                End If
                                Dim x As Double = 40
                                For Each t In valores
                                    gfx.DrawString(t, f, XBrushes.Black, New XRect(x, y, ancho - 4, 14), XStringFormats.TopLeft)
                                    x += ancho
                                Next
                                y += 14
                            End Sub
                Dim titulos = c.Columnas.Select(Function(col) col.GetCaption()).ToList()
                linea(titulos, negrita)
                For Each f In c.Filas
                    linea(f.Select(AddressOf Texto), fuente)
                Next
                If gfx IsNot Nothing Then gfx.Dispose()
                doc.Save(ruta)
            End Using
        End Sub

    End Module

End Namespace
