Imports DevExpress.DataAccess.Sql
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Recibo
    Inherits XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim SelectQuery1 As SelectQuery = New SelectQuery()
        Dim Table1 As Table = New Table()
        Dim SelectQuery2 As SelectQuery = New SelectQuery()
        Dim Table2 As Table = New Table()
        Dim XrSummary1 As XRSummary = New XRSummary()
        Dim XrSummary2 As XRSummary = New XRSummary()
        TopMargin = New TopMarginBand()
        BottomMargin = New BottomMarginBand()
        ReportHeader = New ReportHeaderBand()
        XrLabel1 = New XRLabel()
        XrLabel2 = New XRLabel()
        XrLabel3 = New XRLabel()
        XrLabel4 = New XRLabel()
        XrLabel5 = New XRLabel()
        XrLabel6 = New XRLabel()
        Detail = New DetailBand()
        XrLabel7 = New XRLabel()
        XrLabel8 = New XRLabel()
        XrLabel9 = New XRLabel()
        XrLabel10 = New XRLabel()
        ReportFooter = New ReportFooterBand()
        XrLabel11 = New XRLabel()
        XrLabel12 = New XRLabel()
        XrLabel13 = New XRLabel()
        XrLabel14 = New XRLabel()
        XrLabel15 = New XRLabel()
        XrLabel16 = New XRLabel()
        BPorRecibo = New Parameter()
        Imp1 = New Parameter()
        Imp2 = New Parameter()
        SqlDataSource1 = New SqlDataSource(components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        TopMargin.HeightF = 50.0!
        TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        BottomMargin.HeightF = 50.0!
        BottomMargin.Name = "BottomMargin"
        '
        'ReportHeader
        '
        ReportHeader.Controls.AddRange(New XRControl() {XrLabel1, XrLabel2, XrLabel3, XrLabel4, XrLabel5, XrLabel6})
        ReportHeader.HeightF = 145.0!
        ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        XrLabel1.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[DatosEmpresa.Nombre]")})
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 16.0!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel1.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.SizeF = New SizeF(750.0!, 25.0!)
        XrLabel1.TextAlignment = TextAlignment.TopCenter
        '
        'XrLabel2
        '
        XrLabel2.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[DatosEmpresa.Direccion]")})
        XrLabel2.LocationFloat = New PointFloat(0.0!, 25.0!)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.SizeF = New SizeF(750.0!, 20.0!)
        XrLabel2.TextAlignment = TextAlignment.TopCenter
        '
        'XrLabel3
        '
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Arial", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel3.LocationFloat = New PointFloat(0.0!, 50.0!)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.SizeF = New SizeF(750.0!, 25.0!)
        XrLabel3.Text = "RECIBO"
        XrLabel3.TextAlignment = TextAlignment.TopCenter
        '
        'XrLabel4
        '
        XrLabel4.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[NRecibo]")})
        XrLabel4.LocationFloat = New PointFloat(0.0!, 80.0!)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.SizeF = New SizeF(750.0!, 20.0!)
        XrLabel4.TextFormatString = "Recibo No.: {0}"
        '
        'XrLabel5
        '
        XrLabel5.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Cliente]")})
        XrLabel5.LocationFloat = New PointFloat(0.0!, 100.0!)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.SizeF = New SizeF(750.0!, 20.0!)
        XrLabel5.TextFormatString = "Cliente: {0}"
        '
        'XrLabel6
        '
        XrLabel6.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Fecha]")})
        XrLabel6.LocationFloat = New PointFloat(0.0!, 120.0!)
        XrLabel6.Name = "XrLabel6"
        XrLabel6.SizeF = New SizeF(750.0!, 20.0!)
        XrLabel6.TextFormatString = "Fecha: {0:d}"
        '
        'Detail
        '
        Detail.Controls.AddRange(New XRControl() {XrLabel7, XrLabel8, XrLabel9, XrLabel10})
        Detail.HeightF = 20.0!
        Detail.Name = "Detail"
        '
        'XrLabel7
        '
        XrLabel7.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Producto]")})
        XrLabel7.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.SizeF = New SizeF(330.0!, 20.0!)
        '
        'XrLabel8
        '
        XrLabel8.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Cantidad]")})
        XrLabel8.LocationFloat = New PointFloat(330.0!, 0.0!)
        XrLabel8.Name = "XrLabel8"
        XrLabel8.SizeF = New SizeF(90.0!, 20.0!)
        XrLabel8.TextAlignment = TextAlignment.TopRight
        XrLabel8.TextFormatString = "{0:N0}"
        '
        'XrLabel9
        '
        XrLabel9.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Valor]")})
        XrLabel9.LocationFloat = New PointFloat(420.0!, 0.0!)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.SizeF = New SizeF(110.0!, 20.0!)
        XrLabel9.TextAlignment = TextAlignment.TopRight
        XrLabel9.TextFormatString = "{0:N2} c/u"
        '
        'XrLabel10
        '
        XrLabel10.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Total]")})
        XrLabel10.LocationFloat = New PointFloat(530.0!, 0.0!)
        XrLabel10.Name = "XrLabel10"
        XrLabel10.SizeF = New SizeF(120.0!, 20.0!)
        XrLabel10.TextAlignment = TextAlignment.TopRight
        XrLabel10.TextFormatString = "{0:N2}"
        '
        'ReportFooter
        '
        ReportFooter.Controls.AddRange(New XRControl() {XrLabel11, XrLabel12, XrLabel13, XrLabel14, XrLabel15, XrLabel16})
        ReportFooter.HeightF = 110.0!
        ReportFooter.Name = "ReportFooter"
        '
        'XrLabel11
        '
        XrLabel11.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel11.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel11.Name = "XrLabel11"
        XrLabel11.SizeF = New SizeF(200.0!, 20.0!)
        XrLabel11.Text = "TOTAL:"
        '
        'XrLabel12
        '
        XrLabel12.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([Total])")})
        XrLabel12.LocationFloat = New PointFloat(530.0!, 0.0!)
        XrLabel12.Name = "XrLabel12"
        XrLabel12.SizeF = New SizeF(120.0!, 20.0!)
        XrSummary1.Running = SummaryRunning.Report
        XrLabel12.Summary = XrSummary1
        XrLabel12.TextAlignment = TextAlignment.TopRight
        XrLabel12.TextFormatString = "{0:N2}"
        '
        'XrLabel13
        '
        XrLabel13.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([Impuesto])")})
        XrLabel13.LocationFloat = New PointFloat(0.0!, 25.0!)
        XrLabel13.Name = "XrLabel13"
        XrLabel13.SizeF = New SizeF(750.0!, 20.0!)
        XrSummary2.Running = SummaryRunning.Report
        XrLabel13.Summary = XrSummary2
        XrLabel13.TextAlignment = TextAlignment.TopRight
        XrLabel13.TextFormatString = "Impuesto: {0:N2}"
        '
        'XrLabel14
        '
        XrLabel14.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "?Imp1")})
        XrLabel14.LocationFloat = New PointFloat(0.0!, 45.0!)
        XrLabel14.Name = "XrLabel14"
        XrLabel14.SizeF = New SizeF(750.0!, 20.0!)
        XrLabel14.TextAlignment = TextAlignment.TopRight
        '
        'XrLabel15
        '
        XrLabel15.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "?Imp2")})
        XrLabel15.LocationFloat = New PointFloat(0.0!, 65.0!)
        XrLabel15.Name = "XrLabel15"
        XrLabel15.SizeF = New SizeF(750.0!, 20.0!)
        XrLabel15.TextAlignment = TextAlignment.TopRight
        '
        'XrLabel16
        '
        XrLabel16.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[VLetras]")})
        XrLabel16.LocationFloat = New PointFloat(0.0!, 85.0!)
        XrLabel16.Name = "XrLabel16"
        XrLabel16.SizeF = New SizeF(750.0!, 20.0!)
        '
        'BPorRecibo
        '
        BPorRecibo.Name = "BPorRecibo"
        BPorRecibo.Visible = False
        '
        'Imp1
        '
        Imp1.Name = "Imp1"
        Imp1.Visible = False
        '
        'Imp2
        '
        Imp2.Name = "Imp2"
        Imp2.Visible = False
        '
        'SqlDataSource1
        '
        SqlDataSource1.ConnectionName = "RaldeVan.Settings.Conexion"
        SqlDataSource1.Name = "SqlDataSource1"
        Table1.Name = "Cotizacion"
        SelectQuery1.Name = "Cotizacion"
        SelectQuery1.Tables.Add(Table1)
        Table2.Name = "DatosEmpresa"
        SelectQuery2.Name = "DatosEmpresa"
        SelectQuery2.Tables.Add(Table2)
        SqlDataSource1.Queries.AddRange(New SqlQuery() {SelectQuery1, SelectQuery2})
        '
        'Recibo
        '
        Bands.AddRange(New Band() {TopMargin, BottomMargin, ReportHeader, Detail, ReportFooter})
        ComponentStorage.AddRange(New System.ComponentModel.IComponent() {SqlDataSource1})
        DataMember = "Cotizacion"
        DataSource = SqlDataSource1
        Font = New DevExpress.Drawing.DXFont("Arial", 9.75!)
        Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Parameters.AddRange(New Parameter() {BPorRecibo, Imp1, Imp2})
        Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As TopMarginBand
    Friend WithEvents BottomMargin As BottomMarginBand
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents XrLabel1 As XRLabel
    Friend WithEvents XrLabel2 As XRLabel
    Friend WithEvents XrLabel3 As XRLabel
    Friend WithEvents XrLabel4 As XRLabel
    Friend WithEvents XrLabel5 As XRLabel
    Friend WithEvents XrLabel6 As XRLabel
    Friend WithEvents Detail As DetailBand
    Friend WithEvents XrLabel7 As XRLabel
    Friend WithEvents XrLabel8 As XRLabel
    Friend WithEvents XrLabel9 As XRLabel
    Friend WithEvents XrLabel10 As XRLabel
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents XrLabel11 As XRLabel
    Friend WithEvents XrLabel12 As XRLabel
    Friend WithEvents XrLabel13 As XRLabel
    Friend WithEvents XrLabel14 As XRLabel
    Friend WithEvents XrLabel15 As XRLabel
    Friend WithEvents XrLabel16 As XRLabel
    Friend WithEvents BPorRecibo As Parameter
    Friend WithEvents Imp1 As Parameter
    Friend WithEvents Imp2 As Parameter
    Friend WithEvents SqlDataSource1 As SqlDataSource
End Class
