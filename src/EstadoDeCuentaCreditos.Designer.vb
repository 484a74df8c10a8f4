Imports DevExpress.DataAccess.Sql
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EstadoDeCuentaCreditos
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
        XrLabel2 = New XRLabel()
        Detail = New DetailBand()
        XrLabel3 = New XRLabel()
        XrLabel4 = New XRLabel()
        XrLabel5 = New XRLabel()
        XrLabel6 = New XRLabel()
        XrLabel7 = New XRLabel()
        ReportFooter = New ReportFooterBand()
        XrLabel8 = New XRLabel()
        XrLabel9 = New XRLabel()
        XrLabel10 = New XRLabel()
        XrLabel11 = New XRLabel()
        FechaSalida1 = New Parameter()
        FechaSalida2 = New Parameter()
        ClienteProveedor = New Parameter()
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
        ReportHeader.Controls.AddRange(New XRControl() {XrLabel1, XrLabel2})
        ReportHeader.HeightF = 55.0!
        ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel1.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.SizeF = New SizeF(750.0!, 25.0!)
        XrLabel1.Text = "ESTADO DE CUENTA"
        XrLabel1.TextAlignment = TextAlignment.TopCenter
        '
        'XrLabel2
        '
        XrLabel2.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "?ClienteProveedor")})
        XrLabel2.LocationFloat = New PointFloat(0.0!, 30.0!)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.SizeF = New SizeF(750.0!, 20.0!)
        XrLabel2.TextFormatString = "Cliente: {0}"
        '
        'Detail
        '
        Detail.Controls.AddRange(New XRControl() {XrLabel3, XrLabel4, XrLabel5, XrLabel6, XrLabel7})
        Detail.HeightF = 20.0!
        Detail.Name = "Detail"
        '
        'XrLabel3
        '
        XrLabel3.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Numero]")})
        XrLabel3.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.SizeF = New SizeF(120.0!, 20.0!)
        '
        'XrLabel4
        '
        XrLabel4.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[FechaCredito]")})
        XrLabel4.LocationFloat = New PointFloat(120.0!, 0.0!)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.SizeF = New SizeF(120.0!, 20.0!)
        XrLabel4.TextFormatString = "{0:d}"
        '
        'XrLabel5
        '
        XrLabel5.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Valor]")})
        XrLabel5.LocationFloat = New PointFloat(240.0!, 0.0!)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.SizeF = New SizeF(170.0!, 20.0!)
        XrLabel5.TextAlignment = TextAlignment.TopRight
        XrLabel5.TextFormatString = "Valor {0:N2}"
        '
        'XrLabel6
        '
        XrLabel6.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[ValorPagado]")})
        XrLabel6.LocationFloat = New PointFloat(410.0!, 0.0!)
        XrLabel6.Name = "XrLabel6"
        XrLabel6.SizeF = New SizeF(170.0!, 20.0!)
        XrLabel6.TextAlignment = TextAlignment.TopRight
        XrLabel6.TextFormatString = "Pagado {0:N2}"
        '
        'XrLabel7
        '
        XrLabel7.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[TotalDeuda]")})
        XrLabel7.LocationFloat = New PointFloat(580.0!, 0.0!)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.SizeF = New SizeF(170.0!, 20.0!)
        XrLabel7.TextAlignment = TextAlignment.TopRight
        XrLabel7.TextFormatString = "Deuda {0:N2}"
        '
        'ReportFooter
        '
        ReportFooter.Controls.AddRange(New XRControl() {XrLabel8, XrLabel9, XrLabel10, XrLabel11})
        ReportFooter.HeightF = 30.0!
        ReportFooter.Name = "ReportFooter"
        '
        'XrLabel8
        '
        XrLabel8.Font = New DevExpress.Drawing.DXFont("Arial", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel8.LocationFloat = New PointFloat(0.0!, 0.0!)
        XrLabel8.Name = "XrLabel8"
        XrLabel8.SizeF = New SizeF(200.0!, 20.0!)
        XrLabel8.Text = "TOTAL:"
        '
        'XrLabel9
        '
        XrLabel9.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([Valor])")})
        XrLabel9.LocationFloat = New PointFloat(240.0!, 0.0!)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.SizeF = New SizeF(170.0!, 20.0!)
        XrSummary1.Running = SummaryRunning.Report
        XrLabel9.Summary = XrSummary1
        XrLabel9.TextAlignment = TextAlignment.TopRight
        XrLabel9.TextFormatString = "Valor {0:N2}"
        '
        'XrLabel10
        '
        XrLabel10.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([ValorPagado])")})
        XrLabel10.LocationFloat = New PointFloat(410.0!, 0.0!)
        XrLabel10.Name = "XrLabel10"
        XrLabel10.SizeF = New SizeF(170.0!, 20.0!)
        XrSummary2.Running = SummaryRunning.Report
        XrLabel10.Summary = XrSummary2
        XrLabel10.TextAlignment = TextAlignment.TopRight
        XrLabel10.TextFormatString = "Pagado {0:N2}"
        '
        'XrLabel11
        '
        XrLabel11.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "sumSum([TotalDeuda])")})
        XrLabel11.LocationFloat = New PointFloat(580.0!, 0.0!)
        XrLabel11.Name = "XrLabel11"
        XrLabel11.SizeF = New SizeF(170.0!, 20.0!)
        XrSummary3.Running = SummaryRunning.Report
        XrLabel11.Summary = XrSummary3
        XrLabel11.TextAlignment = TextAlignment.TopRight
        XrLabel11.TextFormatString = "Deuda {0:N2}"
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
        'ClienteProveedor
        '
        ClienteProveedor.Name = "ClienteProveedor"
        ClienteProveedor.Visible = False
        '
        'SqlDataSource1
        '
        SqlDataSource1.ConnectionName = "RaldeVan.Settings.Conexion"
        SqlDataSource1.Name = "SqlDataSource1"
        Table1.Name = "Creditos"
        SelectQuery1.Name = "Creditos"
        SelectQuery1.Tables.Add(Table1)
        SqlDataSource1.Queries.AddRange(New SqlQuery() {SelectQuery1})
        '
        'EstadoDeCuentaCreditos
        '
        Bands.AddRange(New Band() {TopMargin, BottomMargin, ReportHeader, Detail, ReportFooter})
        ComponentStorage.AddRange(New System.ComponentModel.IComponent() {SqlDataSource1})
        DataMember = "Creditos"
        DataSource = SqlDataSource1
        Font = New DevExpress.Drawing.DXFont("Arial", 9.75!)
        Margins = New DevExpress.Drawing.DXMargins(50.0!, 50.0!, 50.0!, 50.0!)
        Parameters.AddRange(New Parameter() {FechaSalida1, FechaSalida2, ClienteProveedor})
        Version = "23.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As TopMarginBand
    Friend WithEvents BottomMargin As BottomMarginBand
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents XrLabel1 As XRLabel
    Friend WithEvents XrLabel2 As XRLabel
    Friend WithEvents Detail As DetailBand
    Friend WithEvents XrLabel3 As XRLabel
    Friend WithEvents XrLabel4 As XRLabel
    Friend WithEvents XrLabel5 As XRLabel
    Friend WithEvents XrLabel6 As XRLabel
    Friend WithEvents XrLabel7 As XRLabel
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents XrLabel8 As XRLabel
    Friend WithEvents XrLabel9 As XRLabel
    Friend WithEvents XrLabel10 As XRLabel
    Friend WithEvents XrLabel11 As XRLabel
    Friend WithEvents FechaSalida1 As Parameter
    Friend WithEvents FechaSalida2 As Parameter
    Friend WithEvents ClienteProveedor As Parameter
    Friend WithEvents SqlDataSource1 As SqlDataSource
End Class
