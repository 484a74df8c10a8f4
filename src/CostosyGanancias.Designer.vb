Imports DevExpress.DataAccess.Sql
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CostosyGanancias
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
        Dim XrSummary1 As XRSummary = New XRSummary()
        Dim XrSummary2 As XRSummary = New XRSummary()
        Dim XrSummary3 As XRSummary = New XRSummary()
        TopMargin = New TopMarginBand()
        BottomMargin = New BottomMarginBand()
        ReportHeader = New ReportHeaderBand()
        XrLabel1 = New XRLabel()
        Detail = New DetailBand()
        XrLabel2 = New XRLabel()
        XrLabel3 = New XRLabel()
        XrLabel4 = New XRLabel()
        XrLabel5 = New XRLabel()
        ReportFooter = New ReportFooterBand()
        XrLabel6 = New XRLabel()
        XrLabel7 = New XRLabel()
        XrLabel8 = New XRLabel()
        XrLabel9 = New XRLabel()
        FechaSalida1 = New Parameter()
        FechaSalida2 = New Parameter()
        TipoPago = New Parameter()
        Estado = New Parameter()
        BCategoria = New Parameter()
        BProveedor = New Parameter()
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
        ReportHeader.Controls.AddRange(New XRControl() {XrLabel1})
        ReportHeader.HeightF = 35.0!
        ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel1.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.SizeF = New SizeF(750.0!, 25.0!)
        XrLabel1.Text = "COSTOS Y GANANCIAS"
        XrLabel1.TextAlignment = TextAlignment.TopCenter
        '
        'Detail
        '
        Detail.Controls.AddRange(New XRControl() {XrLabel2, XrLabel3, XrLabel4, XrLabel5})
        Detail.HeightF = 20.0!
        Detail.Name = "Detail"
        '
        'XrLabel2
        '
        XrLabel2.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Producto]")})
        XrLabel2.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.SizeF = New SizeF(370.0!, 20.0!)
        '
        'XrLabel3
        '
        XrLabel3.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Cantidad]")})
        XrLabel3.LocationFloat = New PointFloat(370.0!, 0.0!)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.SizeF = New SizeF(80.0!, 20.0!)
        XrLabel3.TextAlignment = TextAlignment.TopRight
        XrLabel3.TextFormatString = "{0:N0}"
        '
        'XrLabel4
        '
        XrLabel4.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[CostoProducto]*[Cantidad]")})
        XrLabel4.LocationFloat = New PointFloat(450.0!, 0.0!)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.SizeF = New SizeF(150.0!, 20.0!)
        XrLabel4.TextAlignment = TextAlignment.TopRight
        XrLabel4.TextFormatString = "Costo {0:N2}"
        '
        'XrLabel5
        '
        XrLabel5.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Total]")})
        XrLabel5.LocationFloat = New PointFloat(600.0!, 0.0!)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.SizeF = New SizeF(150.0!, 20.0!)
        XrLabel5.TextAlignment = TextAlignment.TopRight
        XrLabel5.TextFormatString = "Venta {0:N2}"
        '
        'ReportFooter
        '
        ReportFooter.Controls.AddRange(New XRControl() {XrLabel6, XrLabel7, XrLabel8, XrLabel9})
        ReportFooter.HeightF = 50.0!
        ReportFooter.Name = "ReportFooter"
        '
        'XrLabel6
        '
        XrLabel6.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel6.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel6.Name = "XrLabel6"
        XrLabel6.SizeF = New SizeF(200.0!, 20.0!)
        XrLabel6.Text = "TOTAL:"
        '
        'XrLabel7
        '
        XrLabel7.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([CostoProducto]*[Cantidad])")})
        XrLabel7.LocationFloat = New PointFloat(450.0!, 0.0!)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.SizeF = New SizeF(150.0!, 20.0!)
        XrSummary1.Running = SummaryRunning.Report
        XrLabel7.Summary = XrSummary1
        XrLabel7.TextAlignment = TextAlignment.TopRight
        XrLabel7.TextFormatString = "Costo {0:N2}"
        '
        'XrLabel8
        '
        XrLabel8.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([Total])")})
        XrLabel8.LocationFloat = New PointFloat(600.0!, 0.0!)
        XrLabel8.Name = "XrLabel8"
        XrLabel8.SizeF = New SizeF(150.0!, 20.0!)
        XrSummary2.Running = SummaryRunning.Report
        XrLabel8.Summary = XrSummary2
        XrLabel8.TextAlignment = TextAlignment.TopRight
        XrLabel8.TextFormatString = "Venta {0:N2}"
        '
        'XrLabel9
        '
        XrLabel9.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([Total])-sumSum([CostoProducto]*[Cantidad])")})
        XrLabel9.LocationFloat = New PointFloat(0.0!, 25.0!)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.SizeF = New SizeF(750.0!, 20.0!)
        XrSummary3.Running = SummaryRunning.Report
        XrLabel9.Summary = XrSummary3
        XrLabel9.TextAlignment = TextAlignment.TopRight
        XrLabel9.TextFormatString = "Ganancia: {0:N2}"
        '
        'FechaSalida1
        '
        FechaSalida1.Name = "FechaSalida1"
        FechaSalida1.Type = GetType(Date)
        FechaSalida1.Visible = False
        '
        'FechaSalida2
        '
        FechaSalida2.Name = "FechaSalida2"
        FechaSalida2.Type = GetType(Date)
        FechaSalida2.Visible = False
        '
        'TipoPago
        '
        TipoPago.Name = "TipoPago"
        TipoPago.Visible = False
        '
        'Estado
        '
        Estado.Name = "Estado"
        Estado.Visible = False
        '
        'BCategoria
        '
        BCategoria.Name = "BCategoria"
        BCategoria.Visible = False
        '
        'BProveedor
        '
        BProveedor.Name = "BProveedor"
        BProveedor.Visible = False
        '
        'SqlDataSource1
        '
        SqlDataSource1.ConnectionName = "RaldeVan.Settings.Conexion"
        SqlDataSource1.Name = "SqlDataSource1"
        Table1.Name = "Cotizacion"
        SelectQuery1.Name = "Cotizacion"
        SelectQuery1.Tables.Add(Table1)
        SqlDataSource1.Queries.AddRange(New SqlQuery() {SelectQuery1})
        '
        'CostosyGanancias
        '
        Bands.AddRange(New Band() {TopMargin, BottomMargin, ReportHeader, Detail, ReportFooter})
        ComponentStorage.AddRange(New System.ComponentModel.IComponent() {SqlDataSource1})
        DataMember = "Cotizacion"
        DataSource = SqlDataSource1
        Font = New DevExpress.Drawing.DXFont("Arial", 9.75!)
        Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Parameters.AddRange(New Parameter() {FechaSalida1, FechaSalida2, TipoPago, Estado, BCategoria, BProveedor})
        Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As TopMarginBand
    Friend WithEvents BottomMargin As BottomMarginBand
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents XrLabel1 As XRLabel
    Friend WithEvents Detail As DetailBand
    Friend WithEvents XrLabel2 As XRLabel
    Friend WithEvents XrLabel3 As XRLabel
    Friend WithEvents XrLabel4 As XRLabel
    Friend WithEvents XrLabel5 As XRLabel
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents XrLabel6 As XRLabel
    Friend WithEvents XrLabel7 As XRLabel
    Friend WithEvents XrLabel8 As XRLabel
    Friend WithEvents XrLabel9 As XRLabel
    Friend WithEvents FechaSalida1 As Parameter
    Friend WithEvents FechaSalida2 As Parameter
    Friend WithEvents TipoPago As Parameter
    Friend WithEvents Estado As Parameter
    Friend WithEvents BCategoria As Parameter
    Friend WithEvents BProveedor As Parameter
    Friend WithEvents SqlDataSource1 As SqlDataSource
End Class
