' Ribbon form that loads tables of BDDataSet into grids on demand, exports any grid to an Excel
' file, expands or collapses grouped grids, saves edited products and opens a filtered invoice
' report. Each Fill button loads one DataTable through its own table adapter, and the grids bound
' to that table show its rows. Every export handler reuses the single SaveFileDialog1 and resets
' its title, filter and file name before showing it. The report button reads the current record's
' editors, so the invoice table should be filled first.
Partial Public Class VerTablas
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Validate commits the value in the focused editor, EndEdit pushes the current row into the
    ''' products table, and UpdateAll then writes the pending changes of the dataset's tables to the
    ''' database; skipping the first two steps would leave the row being edited out of the save.
    ''' </summary>
    Private Sub BDProductosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.BDProductosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)

    End Sub

    ''' <summary>
    ''' Does nothing, so no table is loaded when the form opens; grids stay empty until their Fill
    ''' button is clicked.
    ''' </summary>
    Private Sub VerTablas_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Loads the products rows from the database into BDDataSet.BDProductos, which the product
        ' grid and its export read.
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Each of the following load handlers follows the same pattern with a different adapter
        ' and DataTable of the shared BDDataSet.
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        Me.ProveedoresTableAdapter.Fill(Me.BDDataSet.Proveedores)
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Me.ClientesTableAdapter.Fill(Me.BDDataSet.Clientes)
    End Sub

    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        Me.CategoriasProTableAdapter.Fill(Me.BDDataSet.CategoriasPro)
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Me.LugaresAlmacenTableAdapter.Fill(Me.BDDataSet.LugaresAlmacen)
    End Sub

    Private Sub SimpleButton25_Click(sender As Object, e As EventArgs) Handles SimpleButton25.Click
        Me.UnidadesMedidasTableAdapter.Fill(Me.BDDataSet.UnidadesMedidas)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Closes this form; unsaved edits are not written, because only the save handler calls
        ' UpdateAll.
        Me.Close()
    End Sub

    Private Sub SimpleButton31_Click(sender As Object, e As EventArgs) Handles SimpleButton31.Click

        SaveFileDialog1.Title = "Donde Guardar"
        ' One filter entry matches both extensions, but ExportToXlsx writes XLSX content whatever
        ' extension the chosen name carries.
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        ' Setting FileName on every click replaces the name the shared dialog kept from the
        ' previous export with a name for this grid.
        SaveFileDialog1.FileName = "Lista de Productos en Inventario"
        ' Only an OK result exports; cancelling the dialog leaves no file.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Exports the grid's current contents, so rows appear only if the matching table was
            ' filled first.
            GridProductos.ExportToXlsx(SaveFileDialog1.FileName)
        End If

    End Sub

    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click

        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Ventas Salidas Realizadas"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridSalidasVentas.ExportToXlsx(SaveFileDialog1.FileName)
        End If

    End Sub

    Private Sub SimpleButton29_Click(sender As Object, e As EventArgs) Handles SimpleButton29.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Creditos Realizados"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridCreditos.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton28_Click(sender As Object, e As EventArgs) Handles SimpleButton28.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Proveedores"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridProveedores.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton27_Click(sender As Object, e As EventArgs) Handles SimpleButton27.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Clientes"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridClientes.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton24_Click(sender As Object, e As EventArgs) Handles SimpleButton24.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Categorias"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridCategoria.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Lugares Estantes"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridLugarEstante.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton26_Click(sender As Object, e As EventArgs) Handles SimpleButton26.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Unidades Medida"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridUnidadMedida.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Expands every group row of the product grid; it has no visible effect unless the grid is
        ' grouped.
        GridProductos.ExpandAllGroups()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        GridProductos.CollapseAllGroups()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        GridSalidasVentas.ExpandAllGroups()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        GridSalidasVentas.CollapseAllGroups()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        GridCreditos.ExpandAllGroups()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        GridCreditos.CollapseAllGroups()
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        ' Loads the invoice entries that GridFacturas and the report button below work from.
        Me.IngresoFacturasTableAdapter.Fill(Me.BDDataSet.IngresoFacturas)

    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        GridFacturas.ExpandAllGroups()
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        GridFacturas.CollapseAllGroups()
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Lista de Facturas Ingresadas"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridFacturas.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        ' A new report instance is built on each click, so parameters and filters from an earlier
        ' click do not carry over.
        Dim Rep As New ControlFacturasIngreso
        VistasReportes.Show()
        VistasReportes.Select()
        ' The viewer is given the report before its pages exist; CreateDocument at the end
        ' generates them for display.
        VistasReportes.DocumentViewer1.DocumentSource = Rep
        ' Parameters come from the editors bound to the current invoice record, as plain text.
        Rep.Parameters.Item("DocumentoNo").Value = NoDocumentoTextEdit.Text
        Rep.Parameters.Item("Proveed").Value = ProveedorProTextEdit.Text
        Rep.Parameters.Item("FechaSalida1").Value = FechaIngresoDateEdit.Text
        ' Both date parameters receive the same date text from FechaIngresoDateEdit.
        Rep.Parameters.Item("FechaSalida2").Value = FechaIngresoDateEdit.Text
        ' Keeps only rows whose NoDocumento equals the document number and whose ProveedorPro
        ' equals the supplier; for document "123" and supplier "P1", only rows with both values
        ' are printed.
        Rep.FilterString = "[NoDocumento] = ?DocumentoNo And [ProveedorPro] = ?Proveed"
        ' Runs last because document generation reads the parameter values and FilterString set
        ' above.
        Rep.CreateDocument()
    End Sub

End Class
