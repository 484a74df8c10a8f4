' Builds DevExpress reports on demand, shows them in one document viewer, and exports two grids to
' Excel. Each report handler creates a new report instance and attaches it to the viewer. It then
' copies values from the date editors, spin editors or barcode text box into the report's named
' parameters, sets a FilterString that refers to those parameters, and calls CreateDocument. Most
' handlers then switch to the first tab page and the second ribbon page. The products table is
' filled when the form loads, but the invoice entries table is filled only on request.
Imports System.Data.SqlClient
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraTab
Partial Public Class Reportes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents colId1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaIngreso1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoOrden As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProveedorPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequeridoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBarraPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarcaPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoriaPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFoto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentajeGana1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMedida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadCaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLugarPro1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImagenPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImpuesto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlerta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUsuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinimo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton40 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Both export handlers share this dialog, so each one sets title, filter and default name
    ''' again before showing it; otherwise the path chosen in the previous export would be offered.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    ''' <summary>
    ''' Every report handler replaces this viewer's DocumentSource, so only the most recently
    ''' generated report is on screen.
    ''' </summary>
    Friend WithEvents DocumentViewer1 As DevExpress.XtraPrinting.Preview.DocumentViewer

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.Close()
    End Sub
    ''' <summary>
    ''' No Handles clause wires this up. Validate commits the focused editor, and EndEdit commits
    ''' the current bound row. Only after both does UpdateAll see the edits and write the dataset's
    ''' changes back; reversing the order would leave the current row's edits unsaved.
    ''' </summary>
    Private Sub BDProductosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)

        Me.Validate()
        Me.BDProductosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BDDataSet)

    End Sub

    ''' <summary>
    ''' Loads the products table into the dataset when the form opens, so product data is present
    ''' before any button is pressed.
    ''' </summary>
    Private Sub Reportes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BDProductosTableAdapter.Fill(Me.BDDataSet.BDProductos)

    End Sub

    ''' <summary>
    ''' Filters by entry date between Fecha1 and Fecha2. The filter names the parameters as
    ''' ?RangoFecha1 and ?RangoFecha2, so their values must be set before CreateDocument evaluates
    ''' it.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        Dim entrada As XtraTabPage = XtraTabPage1
        Dim XtraReport1 As New ProductosMinMax()
        DocumentViewer1.DocumentSource = XtraReport1
        XtraReport1.Parameters("RangoFecha1").Value = Fecha1.Value
        XtraReport1.Parameters("RangoFecha2").Value = Fecha2.Value
        XtraReport1.FilterString = "InDateRange([FechaIngreso], ?RangoFecha1, ?RangoFecha2)"
        XtraReport1.CreateDocument()

        ' Brings the tab page and the ribbon page for the report into view once the document is
        ' built.
        XtraTabControl1.SelectedTabPage = entrada
        XtraTabPage1.Visible = True
        RibbonControl.SelectedPage = RibbonPage2
    End Sub

    ''' <summary>
    ''' Low-stock report that keeps rows whose Cantidad is at most the SpinEdit2 value; with 5
    ''' entered, quantities 3 and 5 pass and 6 is dropped.
    ''' </summary>
    Private Sub SimpleButton52_Click(sender As Object, e As EventArgs) Handles SimpleButton52.Click
        Dim entrada As XtraTabPage = XtraTabPage1
        Dim XtraReport1 As ProductosMinMax = New ProductosMinMax()
        Me.DocumentViewer1.DocumentSource = XtraReport1
        XtraReport1.Parameters("CantidadMinima").Value = Me.SpinEdit2.Value
        XtraReport1.FilterString = "[Cantidad] <= ?CantidadMinima"
        XtraReport1.CreateDocument()
        XtraTabControl1.SelectedTabPage = entrada
        XtraTabPage1.Visible = True
        RibbonControl.SelectedPage = RibbonPage2
    End Sub

    ''' <summary>
    ''' Before reading the range, this moves the upper bound to one month after the current moment,
    ''' including the time of day. Because the value is written into Fecha2, the editor shows it and
    ''' later date reports reuse it. The lower bound stays as the user left it.
    ''' </summary>
    Private Sub SimpleButton53_Click(sender As Object, e As EventArgs) Handles SimpleButton53.Click
        Dim entrada As XtraTabPage = XtraTabPage1
        Dim XtraReport1 As ProductosMinMax = New ProductosMinMax()
        Me.DocumentViewer1.DocumentSource = XtraReport1
        Me.Fecha2.Value = DateTime.Now.AddMonths(1)
        XtraReport1.Parameters("RangoFecha1").Value = Me.Fecha1.Value
        XtraReport1.Parameters("RangoFecha2").Value = Me.Fecha2.Value
        XtraReport1.FilterString = "InDateRange([FechaIngreso], ?RangoFecha1, ?RangoFecha2)"
        XtraReport1.CreateDocument()
        XtraTabControl1.SelectedTabPage = entrada
        XtraTabPage1.Visible = True
        RibbonControl.SelectedPage = RibbonPage2
    End Sub

    ''' <summary>
    ''' High-stock report that keeps rows whose Cantidad is at least the SpinEdit3 value. Unlike the
    ''' other report handlers, it only selects the tab page and leaves its visibility and the ribbon
    ''' page unchanged.
    ''' </summary>
    Private Sub SimpleButton54_Click(sender As Object, e As EventArgs) Handles SimpleButton54.Click
        Dim entrada As XtraTabPage = XtraTabPage1
        Dim XtraReport1 As ProductosMinMax = New ProductosMinMax()
        Me.DocumentViewer1.DocumentSource = XtraReport1
        XtraReport1.Parameters("CantidadMaxima").Value = Me.SpinEdit3.Value
        XtraReport1.FilterString = "[Cantidad] >= ?CantidadMaxima"
        XtraReport1.CreateDocument()
        XtraTabControl1.SelectedTabPage = entrada
    End Sub

    ''' <summary>
    ''' Builds the same report with the same date filter as SimpleButton2_Click.
    ''' </summary>
    Private Sub SimpleButton55_Click(sender As Object, e As EventArgs) Handles SimpleButton55.Click
        Dim entrada As XtraTabPage = XtraTabPage1
        Dim XtraReport1 As ProductosMinMax = New ProductosMinMax()
        Me.DocumentViewer1.DocumentSource = XtraReport1
        XtraReport1.Parameters("RangoFecha1").Value = Me.Fecha1.Value
        XtraReport1.Parameters("RangoFecha2").Value = Me.Fecha2.Value
        XtraReport1.FilterString = "InDateRange([FechaIngreso], ?RangoFecha1, ?RangoFecha2)"
        XtraReport1.CreateDocument()
        XtraTabControl1.SelectedTabPage = entrada
        XtraTabPage1.Visible = True
        RibbonControl.SelectedPage = RibbonPage2
    End Sub


    ''' <summary>
    ''' The parameters are named for exit dates, but the filter compares them against the
    ''' FechaIngreso field of the SalidasProducto report's data.
    ''' </summary>
    Private Sub SimpleButton56_Click(sender As Object, e As EventArgs) Handles SimpleButton56.Click
        Dim entrada As XtraTabPage = XtraTabPage1
        Dim XtraReport1 As SalidasProducto = New SalidasProducto()
        Me.DocumentViewer1.DocumentSource = XtraReport1
        XtraReport1.Parameters("FechaSalida1").Value = Me.Fecha1.Value
        XtraReport1.Parameters("FechaSalida2").Value = Me.Fecha2.Value
        XtraReport1.FilterString = "InDateRange([FechaIngreso], ?FechaSalida1, ?FechaSalida2)"
        XtraReport1.CreateDocument()

        XtraTabControl1.SelectedTabPage = entrada
        XtraTabPage1.Visible = True
        RibbonControl.SelectedPage = RibbonPage2
    End Sub

    ''' <summary>
    ''' Barcode report filtered by exact equality with the text box contents, so a partial code
    ''' matches nothing. It does not switch tab or ribbon page.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim XtraReport1 As CodigoBarraProducto = New CodigoBarraProducto()
        Me.DocumentViewer1.DocumentSource = XtraReport1
        XtraReport1.Parameters("BCodigo").Value = Me.CodigoBarraTextEdit1.Text
        XtraReport1.FilterString = "[CodigoBarra] = ?BCodigo"
        XtraReport1.CreateDocument()

    End Sub

    ''' <summary>
    ''' A row must meet both conditions: its entry date lies in the Fecha1–Fecha2 range and its
    ''' CodigoBarraPro equals the typed barcode.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim entrada As XtraTabPage = XtraTabPage1
        Dim XtraReport1 As IngresosSegunFactura = New IngresosSegunFactura()
        Me.DocumentViewer1.DocumentSource = XtraReport1
        XtraReport1.Parameters("Fecha1").Value = Me.Fecha1.Value
        XtraReport1.Parameters("Fecha2").Value = Me.Fecha2.Value
        XtraReport1.Parameters("CodProducto").Value = Me.CodigoBarraTextEdit1.Text
        XtraReport1.FilterString = "InDateRange([FechaIngreso], ?Fecha1, ?Fecha2) And [CodigoBarraPro] = ?CodProducto"
        XtraReport1.CreateDocument()
        XtraTabControl1.SelectedTabPage = entrada
        XtraTabPage1.Visible = True
        RibbonControl.SelectedPage = RibbonPage2
    End Sub

    ''' <summary>
    ''' Lets the invoice grid merge adjacent cells with equal values while the box is checked.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        GridView2.OptionsView.AllowCellMerge = CheckEdit1.Checked
    End Sub
    ''' <summary>
    ''' ExportToXlsx always writes the xlsx format, even if the user picks a name ending in .xls
    ''' from the combined filter.
    ''' </summary>
    Private Sub SimpleButton40_Click(sender As Object, e As EventArgs) Handles SimpleButton40.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Datos de Produstos"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            GridView1.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Same export flow as SimpleButton40_Click, applied to the invoice grid instead.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        SaveFileDialog1.Title = "Donde Guardar"
        SaveFileDialog1.Filter = "Excel |*.xlsx;*.xls"
        SaveFileDialog1.FileName = "Datos de Produstos Ingresados Segun Factura"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            GridView2.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Expanding group level 0 must come after Fill, because the top-level groups exist only once
    ''' the rows are loaded.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        IngresoFacturasTableAdapter.Fill(BDDataSet.IngresoFacturas)
        GridView2.ExpandGroupLevel(0)
    End Sub

    ''' <summary>
    ''' Gives the products grid the same cell-merge switch that CheckEdit1 gives the invoice grid.
    ''' </summary>
    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        GridView1.OptionsView.AllowCellMerge = CheckEdit2.Checked
    End Sub
End Class
