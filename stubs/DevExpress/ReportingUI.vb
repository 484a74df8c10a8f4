' Stand-in for the reporting suite's report model: reports, bands, controls, parameters and styles, as the report designers set them.
Imports System.ComponentModel
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp
        VisualBasic
    End Enum
End Namespace

Namespace DevExpress.XtraReports.Parameters
    Public Enum Orientation
        Horizontal
        Vertical
    End Enum

    Public Class Parameter
        Inherits Component
        Private _value As Object
        Private _hasValue As Boolean
        Public Property Name As String
        Public Property Description As String
        Public Property Visible As Boolean = True
        Public Property Type As Type = GetType(String)
        Public Property ValueInfo As String

        ''' <summary>The value given, else ValueInfo read as Type.</summary>
        Public Property Value As Object
            Get
                If _hasValue Then Return _value
                If String.IsNullOrEmpty(ValueInfo) Then Return Nothing
                Return Convert.ChangeType(ValueInfo, Type, Globalization.CultureInfo.InvariantCulture)
            End Get
            Set(v As Object)
                _value = v : _hasValue = True
            End Set
        End Property
    End Class

    Public Class ParameterCollection
        Inherits List(Of Parameter)
        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property
    End Class

    Public Class ParameterPanelLayoutItem
    End Class

    Public Class ParameterLayoutItem
        Inherits ParameterPanelLayoutItem
        Public ReadOnly Property Parameter As Parameter
        Public ReadOnly Property Orientation As Orientation
        Public Sub New(parameter As Parameter, orientation As Orientation)
            Me.Parameter = parameter : Me.Orientation = orientation
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum SummaryFunc
        Sum
        Count
        RecordNumber
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum GroupUnion
        None
        WholePage
        WithFirstDetail
    End Enum

    Public Enum FieldType
        None
        [Double]
    End Enum


    ''' <summary>Appearance values that a control or a style sets; those left unset (Nothing) come from the style or the parent.</summary>
    Public Class XRAppearanceObject
        Inherits Component
        Public Property Name As String
        Public Font As DXFont
        Public ForeColor, BackColor, BorderColor As Color?
        Public Borders As BorderSide?
        Public BorderWidth As Single?
        Public Padding As PaddingInfo?
        Public TextAlignment As TextAlignment?

        Friend Function Look() As Dictionary(Of String, Object)
            Return GetType(XRAppearanceObject).GetFields().Where(Function(f) f.GetValue(Me) IsNot Nothing).ToDictionary(Function(f) f.Name, Function(f) f.GetValue(Me))
        End Function
    End Class

    Public Class XRControlStyle
        Inherits XRAppearanceObject
    End Class

    ''' <summary>Which of the style's values win over the control's own: all of them, but those set False.</summary>
    Public Class StylePriority
        Public UseFont, UseForeColor, UseBackColor, UseBorderColor, UseBorders, UseBorderWidth, UsePadding, UseTextAlignment As Boolean
        Public Sub New()
            For Each f In GetType(StylePriority).GetFields()
                f.SetValue(Me, True)
            Next
        End Sub
        Friend Function Uses(key As String) As Boolean
            Return CBool(GetType(StylePriority).GetField("Use" & key).GetValue(Me))
        End Function
    End Class

    ''' <summary>Binds a property (Text, Visible, ImageUrl, ImageSource...) to an expression.</summary>
    Public Class ExpressionBinding
        Public Property EventName As String
        Public Property PropertyName As String
        Public Property Expression As String
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName : Me.PropertyName = propertyName : Me.Expression = expression
        End Sub
    End Class

    Public Class XRSummary
        Public Property Running As SummaryRunning
        Public Property Func As SummaryFunc
        Public Property IgnoreNullValues As Boolean
    End Class

    ''' <summary>A control placed at LocationFloat with SizeF, in hundredths of an inch from its band.</summary>
    Public Class XRControl
        Inherits XRAppearanceObject
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property Text As String = ""
        Public Property TextFormatString As String
        Public Property Visible As Boolean = True
        Public Property StyleName As String
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
        ''' <summary>
        ''' This is a plain list here, so adding a control does not make this control its parent.
        ''' The suite's control collection sets the parent on add.
        ''' </summary>
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(v As Single)
                SizeF = New SizeF(SizeF.Width, v)
            End Set
        End Property
        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(v As Single)
                SizeF = New SizeF(v, SizeF.Height)
            End Set
        End Property
        ''' <summary>
        ''' Height and Width are Single here and only repeat HeightF and WidthF. In the suite's
        ''' XRControl they are Integer values.
        ''' </summary>
        Public Property Height As Single
            Get
                Return HeightF
            End Get
            Set(v As Single)
                HeightF = v
            End Set
        End Property
        Public Property Width As Single
            Get
                Return WidthF
            End Get
            Set(v As Single)
                WidthF = v
            End Set
        End Property
        Friend Function Binding(propertyName As String) As String
            Return ExpressionBindings.Where(Function(b) b.PropertyName = propertyName).Select(Function(b) b.Expression).FirstOrDefault()
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Summary As XRSummary
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double = 1
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New List(Of XRTableRow)
        Public Property OddStyleName As String
        ''' <summary>
        ''' Both methods do nothing in this stub. The suite's table uses them to hold off layout
        ''' work until its rows and cells are set.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineStyle As DXDashStyle
    End Class

    Public Class XRShape
        Inherits XRControl
        Public Property Shape As DevExpress.XtraPrinting.Shape.ShapeBase = New DevExpress.XtraPrinting.Shape.ShapeRectangle()
        Public Property FillColor As Color = Color.Transparent
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Property Symbology As DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Public Property AutoModule As Boolean
        Public Property ShowText As Boolean = True
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
    End Class

    Public Class XRWatermark
        Public Property Id As String
    End Class

    Public Class GroupField
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder
        Public Sub New(fieldName As String, Optional sortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending)
            Me.FieldName = fieldName : Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class CalculatedField
        Inherits Component
        Public Property Name As String
        Public Property DataMember As String
        Public Property Expression As String
        Public Property FieldType As FieldType
    End Class

    Public Class Band
        Inherits XRControl
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property SortFields As New List(Of GroupField)
    End Class

    Public Class GroupBand
        Inherits Band
        Public Property Level As Integer
    End Class

    Public Class GroupHeaderBand
        Inherits GroupBand
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property GroupUnion As GroupUnion
    End Class

    Public Class GroupFooterBand
        Inherits GroupBand
    End Class

    ''' <summary>
    ''' A report: its bands, parameters and data source. CreateDocument computes the pages from the rows
    ''' that pass FilterString; Print, ExportToImage and the viewer use those pages.
    ''' </summary>
    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize
        ''' <summary>
        ''' This is a plain list here, so adding a band does not tie it to this report, as the
        ''' suite's band collection does.
        ''' </summary>
        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Parameters As New DevExpress.XtraReports.Parameters.ParameterCollection
        Public ReadOnly Property ParameterPanelLayoutItems As New List(Of DevExpress.XtraReports.Parameters.ParameterPanelLayoutItem)
        Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property Watermarks As New List(Of XRWatermark)
        Public ReadOnly Property PrintingSystem As New PrintingSystem(Me)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DataAdapter As Object
        Public Property FilterString As String
        Public Property Font As DXFont = New DXFont("Arial", 9.75F)
        Public Property Margins As New DXMargins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PrinterName As String
        Public Property Version As String
        Public Property ScriptLanguage As ScriptLanguage
        Public Property PaperKind As DevExpress.Drawing.Printing.DXPaperKind = DevExpress.Drawing.Printing.DXPaperKind.Letter


        Public ReadOnly Property Pages As List(Of Page)
            Get
                Return PrintingSystem.Pages
            End Get
        End Property

        Public Sub CreateDocument()
            PrintingSystem.SetPages(New ReportLayout(Me).Build())
        End Sub

        ''' <summary>Prints the pages on printerName, else on PrinterName, else on the default printer.</summary>
        Public Sub Print(Optional printerName As String = "")
            If PrintingSystem.Pages.Count = 0 Then CreateDocument()
            PrintingSystem.Print(If(String.IsNullOrEmpty(printerName), PrinterName, printerName))
        End Sub

        ''' <summary>Writes the pages, one under the other, to an image file of the type its extension names.</summary>
        Public Sub ExportToImage(path As String)
            If PrintingSystem.Pages.Count = 0 Then CreateDocument()
            PrintingSystem.ExportToImage(path)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
