' Stand-in for the reporting suite's preview: the document viewer, its ribbon items and the report designer's bar items.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting
    Public Enum PrintingSystemCommand
        None
        Print
        PrintDirect
        PageSetup
        Find
        Parameters
        Open
        Save
        ExportFile
        SendFile
        Zoom
        ZoomIn
        ZoomOut
        ZoomToPageWidth
        ShowFirstPage
        ShowPrevPage
        ShowNextPage
        ShowLastPage
        ClosePreview
    End Enum
End Namespace

Namespace DevExpress.XtraPrinting.Preview
    ''' <summary>Shows the pages of its DocumentSource, one under the other, and follows the report when its document is created again.</summary>
    Public Class DocumentViewer
        Inherits UserControl
        Private _source As Object
        Private _zoom As Single = 1
        Private ReadOnly Hoja As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown,
                                                           .WrapContents = False, .BackColor = Color.DimGray}
        Public Property IsMetric As Boolean
        Public Property CurrentPageIndex As Integer

        Public Sub New()
            Controls.Add(Hoja)
        End Sub

        Public Property DocumentSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If TypeOf _source Is XtraReport Then RemoveHandler CType(_source, XtraReport).PrintingSystem.DocumentChanged, AddressOf Mostrar
                _source = value
                If TypeOf _source Is XtraReport Then AddHandler CType(_source, XtraReport).PrintingSystem.DocumentChanged, AddressOf Mostrar
                Mostrar(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property PrintingSystem As PrintingSystem
            Get
                Return TryCast(_source, XtraReport)?.PrintingSystem
            End Get
        End Property

        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                _zoom = Math.Max(0.1F, Math.Min(5, value))
                Mostrar(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Mostrar(sender As Object, e As EventArgs)
            For Each c As Control In Hoja.Controls.Cast(Of Control).ToList()
                CType(c, PictureBox).Image?.Dispose()
                c.Dispose()
            Next
            If PrintingSystem Is Nothing Then Return
            For Each p In PrintingSystem.Pages
                Hoja.Controls.Add(New PictureBox With {.Image = p.ToImage(96 * _zoom), .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(12)})
            Next
            SelectPage(0)
        End Sub

        Public Sub SelectPage(index As Integer)
            If Hoja.Controls.Count = 0 Then Return
            CurrentPageIndex = Math.Max(0, Math.Min(Hoja.Controls.Count - 1, index))
            Hoja.ScrollControlIntoView(Hoja.Controls(CurrentPageIndex))
        End Sub

        ''' <summary>Runs a preview command: print, zoom, page moves.</summary>
        Public Sub ExecCommand(command As PrintingSystemCommand)
            Select Case command
                Case PrintingSystemCommand.Print, PrintingSystemCommand.PrintDirect
                    If PrintingSystem IsNot Nothing Then Call New PrintToolBase(PrintingSystem).Print()
                Case PrintingSystemCommand.ZoomIn : Zoom *= 1.25F
                Case PrintingSystemCommand.ZoomOut : Zoom /= 1.25F
                Case PrintingSystemCommand.Zoom, PrintingSystemCommand.ZoomToPageWidth : Zoom = 1
                Case PrintingSystemCommand.ShowFirstPage : SelectPage(0)
                Case PrintingSystemCommand.ShowPrevPage : SelectPage(CurrentPageIndex - 1)
                Case PrintingSystemCommand.ShowNextPage : SelectPage(CurrentPageIndex + 1)
                Case PrintingSystemCommand.ShowLastPage : SelectPage(Hoja.Controls.Count - 1)
            End Select
        End Sub
    End Class

    Public Class PrintPreviewBarItem
        Inherits BarButtonItem
        Public Property Command As PrintingSystemCommand
        Public Property ContextSpecifier As Object
    End Class

    Public Class PrintPreviewStaticItem
        Inherits BarStaticItem
        Public Property Type As String
    End Class

    Public Class ProgressBarEditItem
        Inherits BarEditItem
    End Class

    Public Class ZoomTrackBarEditItem
        Inherits BarEditItem
    End Class

    Public Enum PrintPreviewRibbonPageGroupKind
        Print
        PageSetup
        Navigation
        Zoom
        Background
        Export
        Document
        Close
    End Enum

    Public Class PrintPreviewRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
        Public Property ContextSpecifier As Object
    End Class

    Public Class PrintPreviewRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Public Property Kind As PrintPreviewRibbonPageGroupKind
        Public Property ContextSpecifier As Object
    End Class

    ''' <summary>Joins the ribbon's print-preview items to the viewer: a click runs the item's command on DocumentViewer.</summary>
    Public Class DocumentViewerRibbonController
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly Unidos As New HashSet(Of PrintPreviewBarItem)
        Private _viewer As DocumentViewer
        Public Property RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property DocumentViewer As DocumentViewer
            Get
                Return _viewer
            End Get
            Set(value As DocumentViewer)
                _viewer = value
                EndInit()
            End Set
        End Property
        Public Property RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If RibbonControl Is Nothing Then Return
            For Each item In RibbonControl.Items.OfType(Of PrintPreviewBarItem)()
                If Unidos.Add(item) Then AddHandler item.ItemClick, Sub(s, e) DocumentViewer?.ExecCommand(CType(s, PrintPreviewBarItem).Command)
            Next

        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraReports.UserDesigner
    ''' <summary>The report designer's ribbon; this stand-in has no designer, so its items only show.</summary>
    Public Class XRDesignRibbonController
        Inherits Component
        Implements ISupportInitialize
        Public Property RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Public Property XRDesignDockManager As Object
        Public Property XRDesignPanel As Object
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CommandBarItem
        Inherits BarButtonItem
        Public Property Command As Integer
    End Class

    Public Class ScriptsCommandBarItem
        Inherits CommandBarItem
    End Class

    Public Class XRDesignBarButtonGroup
        Inherits BarItem
    End Class

    Public Class BarDockPanelsListItem
        Inherits BarItem
    End Class

    Public Class RecentlyUsedItemsComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    Public Class DesignRepositoryItemComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
    End Class
End Namespace
