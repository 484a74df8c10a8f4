' Gives a ribbon form that shows reports in DocumentViewer1 and prints them. On load it fills
' eight tables of BDDataSet from their table adapters and puts today's date in Fecha1. Imprimir
' sends whatever document the viewer currently holds to the printer through a print tool built on
' that document's printing system, and reports any failure in a message box. The click handler
' hides the form instead of closing it, so the form object and its loaded data stay in memory.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Presentation

Partial Public Class VistasReportes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Binding source and table adapter for the Creditos table; the adapter fills
    ''' BDDataSet.Creditos when the form loads.
    ''' </summary>
    Friend WithEvents CreditosBindingSource As BindingSource
    Friend WithEvents CreditosTableAdapter As BDDataSetTableAdapters.CreditosTableAdapter
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NCredito As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Same pairing for IngresoFacturas, which is the first table filled in the load sequence.
    ''' </summary>
    Friend WithEvents IngresoFacturasBindingSource As BindingSource
    Friend WithEvents IngresoFacturasTableAdapter As BDDataSetTableAdapters.IngresoFacturasTableAdapter
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem61 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem62 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem63 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem64 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem65 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents BarButtonItem66 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem67 As DevExpress.XtraBars.BarButtonItem

    Private Sub PrintPreviewBarItem27_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Hiding keeps the form instance alive, so showing it again reuses the already filled
        ' dataset without running Load a second time.
        Me.Hide()
    End Sub

    Function Imprimir() As Long
        Try
            ' The print tool wraps the printing system of the viewer's current document; if the
            ' viewer has no document source, reading PrintingSystem throws and control goes to the
            ' Catch.
            Dim printTool As New PrintToolBase(DocumentViewer1.DocumentSource.PrintingSystem)
            printTool.Print()
        Catch ex As Exception
            ' Every exception, whether from a missing document or from the print itself, ends in
            ' this same "no report to print" message, and nothing is rethrown.
            MsgBox("No hay Reporte Para Imprimir", MsgBoxStyle.Information, "Sin Imprimir")
        End Try

    End Function

	Private Sub VistasReportes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' Each Fill loads one BDDataSet table with its adapter's query result. The fills run one
		' after another before the form is first shown, so an exception from any query stops the
		' rest of Load.
		Me.IngresoFacturasTableAdapter.Fill(Me.BDDataSet.IngresoFacturas)
		Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
		Me.FormasPagoTableAdapter.Fill(Me.BDDataSet.FormasPago)
		Me.ClientesTableAdapter.Fill(Me.BDDataSet.Clientes)
		Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
		Me.ProveedoresTableAdapter.Fill(Me.BDDataSet.Proveedores)
		Me.CategoriasProTableAdapter.Fill(Me.BDDataSet.CategoriasPro)
		Me.UsuariosTableAdapter.Fill(Me.BDDataSet.Usuarios)
		' Now.Date has a midnight time part, and Visual Basic's conversion of a Date to text
		' leaves out a midnight time, so the field shows only the date in the current culture's
		' short format.
		Fecha1.Text = Now.Date

	End Sub

End Class
