<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GeneralVentas
    Inherits DevExpress.XtraReports.UI.XtraReport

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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim MasterDetailInfo1 As DevExpress.DataAccess.Sql.MasterDetailInfo = New DevExpress.DataAccess.Sql.MasterDetailInfo()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim MasterDetailInfo2 As DevExpress.DataAccess.Sql.MasterDetailInfo = New DevExpress.DataAccess.Sql.MasterDetailInfo()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(GeneralVentas))
        Dim Watermark1 As DevExpress.XtraReports.UI.XRWatermark = New DevExpress.XtraReports.UI.XRWatermark()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        FechaSalida1 = New DevExpress.XtraReports.Parameters.Parameter()
        FechaSalida2 = New DevExpress.XtraReports.Parameters.Parameter()
        Estado = New DevExpress.XtraReports.Parameters.Parameter()
        GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        ClientesTableAdapter = New BDDataSetTableAdapters.ClientesTableAdapter()
        SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel9, XrLine2, XrLabel3, XrLabel24, XrLabel22, XrLabel21, XrLabel23, XrLabel25})
        TopMargin.HeightF = 159.8334F
        TopMargin.Name = "TopMargin"
        '
        'XrLabel9
        '
        XrLabel9.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(23.54168F, 130.6667F)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel9.SizeF = New Drawing.SizeF(323.1835F, 23.0F)
        XrLabel9.StylePriority.UseFont = False
        XrLabel9.Text = "Transacciones Ventas/Salidas:"
        '
        'XrLine2
        '
        XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0F, 153.6667F)
        XrLine2.Name = "XrLine2"
        XrLine2.SizeF = New Drawing.SizeF(756.0F, 6.166626F)
        '
        'XrLabel3
        '
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 24.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(92.15205F, 76.83333F)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel3.SizeF = New Drawing.SizeF(610.9313F, 43.83334F)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.StylePriority.UseTextAlignment = False
        XrLabel3.Text = "GENERAL"
        XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel24
        '
        XrLabel24.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(455.733F, 53.83332F)
        XrLabel24.Name = "XrLabel24"
        XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel24.SizeF = New Drawing.SizeF(33.55872F, 23.0F)
        XrLabel24.StylePriority.UseFont = False
        XrLabel24.Text = "al"
        '
        'XrLabel22
        '
        XrLabel22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "?FechaSalida2")})
        XrLabel22.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(489.2918F, 53.83332F)
        XrLabel22.Name = "XrLabel22"
        XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel22.SizeF = New Drawing.SizeF(135.8703F, 23.0F)
        XrLabel22.StylePriority.UseFont = False
        XrLabel22.StylePriority.UseTextAlignment = False
        XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        XrLabel22.TextFormatString = "{0:d/M/yyyy}"
        '
        'XrLabel21
        '
        XrLabel21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "?FechaSalida1")})
        XrLabel21.Font = New DevExpress.Drawing.DXFont("Times New Roman", 16.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(323.3898F, 53.83336F)
        XrLabel21.Name = "XrLabel21"
        XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel21.SizeF = New Drawing.SizeF(117.8922F, 23.0F)
        XrLabel21.StylePriority.UseFont = False
        XrLabel21.StylePriority.UseTextAlignment = False
        XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel21.TextFormatString = "{0:d/M/yyyy}"
        '
        'XrLabel23
        '
        XrLabel23.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(207.4581F, 53.83336F)
        XrLabel23.Name = "XrLabel23"
        XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel23.SizeF = New Drawing.SizeF(115.9314F, 23.0F)
        XrLabel23.StylePriority.UseFont = False
        XrLabel23.Text = "Fecha desde:"
        '
        'XrLabel25
        '
        XrLabel25.Font = New DevExpress.Drawing.DXFont("Times New Roman", 24.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(92.15208F, 10.00001F)
        XrLabel25.Name = "XrLabel25"
        XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel25.SizeF = New Drawing.SizeF(610.9313F, 43.83334F)
        XrLabel25.StylePriority.UseFont = False
        XrLabel25.StylePriority.UseTextAlignment = False
        XrLabel25.Text = "Reporte de Salida/Ventas de Productos:"
        XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'BottomMargin
        '
        BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPageInfo1, XrLabel28})
        BottomMargin.Name = "BottomMargin"
        '
        'XrPageInfo1
        '
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(47.88309F, 0F)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.UserName
        XrPageInfo1.SizeF = New Drawing.SizeF(201.0417F, 23.08331F)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        XrLabel28.Font = New DevExpress.Drawing.DXFont("Times New Roman", 8.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(9.999998F, 0F)
        XrLabel28.Name = "XrLabel28"
        XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel28.SizeF = New Drawing.SizeF(37.8831F, 23.08331F)
        XrLabel28.StylePriority.UseFont = False
        XrLabel28.StylePriority.UseTextAlignment = False
        XrLabel28.Text = "PC"
        XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Detail
        '
        Detail.HeightF = 0F
        Detail.Name = "Detail"
        '
        'FechaSalida1
        '
        FechaSalida1.Description = "Parameter1"
        FechaSalida1.Name = "FechaSalida1"
        FechaSalida1.Type = GetType(Date)
        FechaSalida1.ValueInfo = "2023-11-21"
        FechaSalida1.Visible = False
        '
        'FechaSalida2
        '
        FechaSalida2.Description = "Parameter1"
        FechaSalida2.Name = "FechaSalida2"
        FechaSalida2.Type = GetType(Date)
        FechaSalida2.ValueInfo = "2023-11-21"
        FechaSalida2.Visible = False
        '
        'Estado
        '
        Estado.Description = "Parameter1"
        Estado.Name = "Estado"
        Estado.Visible = False
        '
        'GroupHeaderBand1
        '
        GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLine3, XrLabel2, XrLabel1})
        GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("TipodePago", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        GroupHeaderBand1.HeightF = 25.0F
        GroupHeaderBand1.Name = "GroupHeaderBand1"
        '
        'XrLine3
        '
        XrLine3.LineStyle = DevExpress.Drawing.DXDashStyle.DashDot
        XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.00002384186F, 23.0F)
        XrLine3.Name = "XrLine3"
        XrLine3.SizeF = New Drawing.SizeF(756.0F, 2.0F)
        '
        'XrLabel2
        '
        XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TipodePago]")})
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(23.54168F, 0F)
        XrLabel2.Multiline = True
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel2.SizeF = New Drawing.SizeF(339.5833F, 23.0F)
        XrLabel2.StylePriority.UseTextAlignment = False
        XrLabel2.Text = "XrLabel2"
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([TotalCotiza])")})
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(620.5831F, 0F)
        XrLabel1.Multiline = True
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel1.SizeF = New Drawing.SizeF(135.4168F, 23.0F)
        XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel1.Summary = XrSummary1
        XrLabel1.Text = "XrLabel1"
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrLabel1.TextFormatString = "{0:N2}"
        '
        'XrLabel41
        '
        XrLabel41.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0F)
        XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(399.7499F, 0F)
        XrLabel41.Name = "XrLabel41"
        XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel41.SizeF = New Drawing.SizeF(220.8333F, 23.0F)
        XrLabel41.StylePriority.UseFont = False
        XrLabel41.StylePriority.UseTextAlignment = False
        XrLabel41.Text = "Total Transacciones:"
        XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLine1, XrLine5, XrLine4, XrLabel5, XrLabel6, XrLabel7, XrLabel8, XrLabel4, XrLabel41})
        ReportFooter.HeightF = 95.00005F
        ReportFooter.Name = "ReportFooter"
        '
        'XrLine1
        '
        XrLine1.LineStyle = DevExpress.Drawing.DXDashStyle.DashDot
        XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(399.7499F, 72.99998F)
        XrLine1.Name = "XrLine1"
        XrLine1.SizeF = New Drawing.SizeF(356.2501F, 2.0F)
        '
        'XrLine5
        '
        XrLine5.LineStyle = DevExpress.Drawing.DXDashStyle.DashDot
        XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(399.7499F, 22.99999F)
        XrLine5.Name = "XrLine5"
        XrLine5.SizeF = New Drawing.SizeF(356.2501F, 2.0F)
        '
        'XrLine4
        '
        XrLine4.LineStyle = DevExpress.Drawing.DXDashStyle.DashDot
        XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(399.7499F, 47.99998F)
        XrLine4.Name = "XrLine4"
        XrLine4.SizeF = New Drawing.SizeF(356.2501F, 2.0F)
        '
        'XrLabel5
        '
        XrLabel5.Font = New DevExpress.Drawing.DXFont("Arial", 12.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(620.5829F, 49.99998F)
        XrLabel5.Multiline = True
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel5.SizeF = New Drawing.SizeF(135.4169F, 23.0F)
        XrLabel5.StylePriority.UseFont = False
        XrSummary2.IgnoreNullValues = True
        XrLabel5.Summary = XrSummary2
        XrLabel5.Text = "XrLabel5"
        XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel5.TextFormatString = "{0:N2}"
        '
        'XrLabel6
        '
        XrLabel6.Font = New DevExpress.Drawing.DXFont("Arial", 12.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(620.5831F, 24.99998F)
        XrLabel6.Multiline = True
        XrLabel6.Name = "XrLabel6"
        XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel6.SizeF = New Drawing.SizeF(135.4169F, 23.0F)
        XrLabel6.StylePriority.UseFont = False
        XrSummary3.IgnoreNullValues = True
        XrLabel6.Summary = XrSummary3
        XrLabel6.Text = "XrLabel6"
        XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrLabel6.TextFormatString = "{0:N2}"
        '
        'XrLabel7
        '
        XrLabel7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0F)
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(399.7499F, 49.99997F)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel7.SizeF = New Drawing.SizeF(220.8333F, 23.0F)
        XrLabel7.StylePriority.UseFont = False
        XrLabel7.StylePriority.UseTextAlignment = False
        XrLabel7.Text = "Total Gastos:"
        XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        XrLabel8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0F)
        XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(399.7499F, 25.0F)
        XrLabel8.Name = "XrLabel8"
        XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel8.SizeF = New Drawing.SizeF(220.8333F, 23.0F)
        XrLabel8.StylePriority.UseFont = False
        XrLabel8.StylePriority.UseTextAlignment = False
        XrLabel8.Text = "Total Facturas Ingresadas:"
        XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([TotalCotiza])")})
        XrLabel4.Font = New DevExpress.Drawing.DXFont("Arial", 12.0F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(620.5831F, 0F)
        XrLabel4.Multiline = True
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel4.SizeF = New Drawing.SizeF(135.4167F, 23.0F)
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        XrLabel4.Summary = XrSummary4
        XrLabel4.Text = "XrLabel4"
        XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrLabel4.TextFormatString = "{0:N2}"
        '
        'ClientesTableAdapter
        '
        ClientesTableAdapter.ClearBeforeFill = True
        '
        'SqlDataSource1
        '
        SqlDataSource1.ConnectionName = "RaldeVan.Settings.Conexion"
        SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "Id"
        Table1.MetaSerializable = "<Meta X=""30"" Y=""30"" Width=""125"" Height=""684"" />"
        Table1.Name = "Cotizacion"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "NRecibo"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "NFactura"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "NCotiza"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "CodigoPro"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Producto"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "Cantidad"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Valor"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Impuesto"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "Descuento"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "Total"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Fecha"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "TotalCotiza"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "TotalImpuesto"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "VLetras"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "CodigoCliente"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "Cliente"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "TipodePago"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "NOCExon"
        ColumnExpression19.Table = Table1
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "ConstRegExon"
        ColumnExpression20.Table = Table1
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "RegistroSAG"
        ColumnExpression21.Table = Table1
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "ObservacionesCotiza"
        ColumnExpression22.Table = Table1
        Column22.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "Responsable"
        ColumnExpression23.Table = Table1
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "CostoProducto"
        ColumnExpression24.Table = Table1
        Column24.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "CategoriaProCot"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "ProveedorProCot"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "MarcaProCot"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "CodigoBarra"
        ColumnExpression28.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "ComprobantePago"
        ColumnExpression29.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "ImpuestoDelProducto"
        ColumnExpression30.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "TipoEstado"
        ColumnExpression31.Table = Table1
        Column31.Expression = ColumnExpression31
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.Columns.Add(Column17)
        SelectQuery1.Columns.Add(Column18)
        SelectQuery1.Columns.Add(Column19)
        SelectQuery1.Columns.Add(Column20)
        SelectQuery1.Columns.Add(Column21)
        SelectQuery1.Columns.Add(Column22)
        SelectQuery1.Columns.Add(Column23)
        SelectQuery1.Columns.Add(Column24)
        SelectQuery1.Columns.Add(Column25)
        SelectQuery1.Columns.Add(Column26)
        SelectQuery1.Columns.Add(Column27)
        SelectQuery1.Columns.Add(Column28)
        SelectQuery1.Columns.Add(Column29)
        SelectQuery1.Columns.Add(Column30)
        SelectQuery1.Columns.Add(Column31)
        SelectQuery1.MetaSerializable = "<Meta X=""20"" Y=""20"" Width=""147"" Height=""661"" />"
        SelectQuery1.Name = "Cotizacion"
        SelectQuery1.Tables.Add(Table1)
        Table2.Name = "IngresoFacturas"
        SelectQuery2.Name = "IngresoFacturas"
        SelectQuery2.Tables.Add(Table2)
        Table3.Name = "ControlGastos"
        SelectQuery3.Name = "ControlGastos"
        SelectQuery3.Tables.Add(Table3)
        SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1, SelectQuery2, SelectQuery3})
        MasterDetailInfo1.DetailQueryName = "IngresoFacturas"
        RelationColumnInfo1.NestedKeyColumn = "FechaIngreso"
        RelationColumnInfo1.ParentKeyColumn = "Fecha"
        MasterDetailInfo1.KeyColumns.Add(RelationColumnInfo1)
        MasterDetailInfo1.MasterQueryName = "Cotizacion"
        MasterDetailInfo2.DetailQueryName = "ControlGastos"
        RelationColumnInfo2.NestedKeyColumn = "Fecha"
        RelationColumnInfo2.ParentKeyColumn = "Fecha"
        MasterDetailInfo2.KeyColumns.Add(RelationColumnInfo2)
        MasterDetailInfo2.MasterQueryName = "Cotizacion"
        SqlDataSource1.Relations.AddRange(New DevExpress.DataAccess.Sql.MasterDetailInfo() {MasterDetailInfo1, MasterDetailInfo2})
        SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GeneralVentas
        '
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {TopMargin, BottomMargin, Detail, GroupHeaderBand1, ReportFooter})
        ComponentStorage.AddRange(New ComponentModel.IComponent() {SqlDataSource1})
        DataAdapter = ClientesTableAdapter
        DataMember = "Cotizacion"
        DataSource = SqlDataSource1
        Font = New DevExpress.Drawing.DXFont("Arial", 9.75F)
        Margins = New DevExpress.Drawing.DXMargins(40.0F, 44.0F, 159.8334F, 100.0F)
        Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {FechaSalida1, FechaSalida2, Estado})
        Version = "23.2"
        Watermark1.Id = "Watermark1"
        Watermarks.Add(Watermark1)
        CType(Me, ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents FechaSalida1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents FechaSalida2 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents Estado As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupHeaderBand1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ClientesTableAdapter As RaldeVan.BDDataSetTableAdapters.ClientesTableAdapter
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
End Class
