' Stand-in for the reporting suite's preview: the document viewer, its ribbon items and the report designer's bar items.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting.Preview
    ''' <summary>Shows the pages of its DocumentSource, one under the other, and follows the report when its document is created again.</summary>
    Public Class DocumentViewer
        Inherits UserControl
        Private _source As Object
        Private ReadOnly Hoja As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown,
                                                           .WrapContents = False, .BackColor = Color.DimGray}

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

        Private ReadOnly Property PrintingSystem As PrintingSystem
            Get
                Return TryCast(_source, XtraReport)?.PrintingSystem
            End Get
        End Property

        ''' <summary>
        ''' The suite's DocumentViewer offers zoom and page navigation. This stub has neither: it
        ''' only stacks each page as a fixed image made by ToImage, and it rebuilds that stack
        ''' whenever the report's document changes.
        ''' </summary>
        Private Sub Mostrar(sender As Object, e As EventArgs)
            For Each c As Control In Hoja.Controls.Cast(Of Control).ToList()
                CType(c, PictureBox).Image?.Dispose()
                c.Dispose()
            Next
            If PrintingSystem Is Nothing Then Return
            For Each p In PrintingSystem.Pages
                Hoja.Controls.Add(New PictureBox With {.Image = p.ToImage(), .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(12)})
            Next
        End Sub
    End Class


    Public Class PrintPreviewBarItem
        Inherits BarButtonItem
    End Class

    Public Class PrintPreviewStaticItem
        Inherits BarStaticItem
    End Class

    Public Class ProgressBarEditItem
        Inherits BarEditItem
    End Class

    Public Class ZoomTrackBarEditItem
        Inherits BarEditItem
    End Class

    Public Class PrintPreviewRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Class PrintPreviewRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    ''' <summary>
    ''' The body is empty here, so it builds no ribbon. The suite's controller fills a ribbon with
    ''' preview commands for its DocumentViewer.
    ''' </summary>
    Public Class DocumentViewerRibbonController
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraReports.UserDesigner
    ''' <summary>The report designer's ribbon and items: declared by the main window, which creates none.</summary>
    Public Class XRDesignRibbonController
        Inherits Component
    End Class

    Public Class CommandBarItem
        Inherits BarButtonItem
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
