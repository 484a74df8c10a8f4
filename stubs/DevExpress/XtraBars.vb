' Stand-in for the commercial WinForms suite: ribbon, bars and bar items built on plain WinForms controls.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionGlyph
        CaptionInMenu
    End Enum

    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property SvgImageSize As Size
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property AllowGlyphSkinning As DevExpress.Utils.DefaultBoolean
    End Class

    ''' <summary>One place a bar item is shown (a ribbon group or a status bar).</summary>
    Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        ''' <summary>
        ''' BeginGroup is only stored: neither the ribbon nor the status bar here puts a separator
        ''' before such a link, as the suite's bars do.
        ''' </summary>
        Public Property BeginGroup As Boolean
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Friend Cambio As Action
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function
        Public Sub AddRange(items As BarItem())
            For Each i In items : Add(i) : Next
        End Sub
        ''' <summary>
        ''' Only insertion calls Cambio, and the page and group collections below work the same way.
        ''' Removing or clearing leaves the shown controls as they were until something else
        ''' rebuilds, whereas the suite drops a removed link or page at once.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            If Cambio IsNot Nothing Then Cambio()
        End Sub
    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items
                If Not Contains(i) Then Add(i)
            Next
        End Sub
    End Class

    <DefaultEvent("ItemClick")>
    Public Class BarItem
        Inherits Component
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        ''' <summary>Controls that show this item; kept in step with Caption, Enabled and Visibility.</summary>
        Friend ReadOnly Vistas As New List(Of Control)

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Actualizar()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Actualizar()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                Actualizar()
            End Set
        End Property
        Public Property Id As Integer
        Public Property Name As String
        Public Property Description As String
        Public Property Tag As Object
        Public Property ImageOptions As New BarItemImageOptions
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property Glyph As Image
        Public Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property RibbonStyle As RibbonItemStyles
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Width As Integer
        Public Property Size As Size
        Public Property Manager As BarManager

        ''' <summary>Raises ItemClick as a click on the item does.</summary>
        Public Sub PerformClick()
            If Not _enabled Then Return
            ' Every click made here passes Nothing as the link, so handlers see e.Link as Nothing,
            ' whereas the suite passes the link that was clicked.
            RaiseEvent ItemPress(Me, New ItemClickEventArgs(Me, Nothing))
            OnClick(New ItemClickEventArgs(Me, Nothing))
        End Sub
        Protected Overridable Sub OnClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        ''' <summary>Text that the item's controls show.</summary>
        Protected Friend Overridable Function Texto() As String
            Return _caption
        End Function
        Protected Friend Sub Actualizar()
            For Each c In Vistas
                c.Text = Texto()
                c.Enabled = _enabled
                c.Visible = _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            Next
        End Sub
        ''' <summary>A control that shows the item: a button by default.</summary>
        Protected Friend Overridable Function CrearVista() As Control
            Dim b As New Button With {.AutoSize = True, .FlatStyle = FlatStyle.Flat}
            AddHandler b.Click, Sub() PerformClick()
            Return b
        End Function
        Friend Function Vista() As Control
            Dim c = CrearVista()
            c.Tag = Me
            Vistas.Add(c)
            AddHandler c.Disposed, Sub() Vistas.Remove(c)
            c.Text = Texto()
            c.Enabled = _enabled
            c.Visible = _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            Return c
        End Function
    End Class

    Public Enum ButtonStyles
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Class BarButtonItem
        Inherits BarItem
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.Manager = manager
            Me.Caption = caption
        End Sub
        Public Property ButtonStyle As ButtonStyles
        Public Property Down As Boolean
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property AutoSize As BarStaticItemSize
        Public Property TextAlignment As StringAlignment
        Protected Friend Overrides Function CrearVista() As Control
            Return New Label With {.AutoSize = True, .Padding = New Padding(3)}
        End Function
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Private _valor As Object
        Public Event EditValueChanged As EventHandler
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, edit As RepositoryItem)
            Me.Manager = manager
            Me.Edit = edit
        End Sub
        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer
        Public Property EditValue As Object
            Get
                Return _valor
            End Get
            Set(value As Object)
                If Equals(_valor, value) Then Return
                _valor = value
                Actualizar()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Friend Overrides Function Texto() As String
            Return If(String.IsNullOrEmpty(Caption), "", Caption & " ") & If(_valor Is Nothing, "", _valor.ToString())
        End Function
        ''' <summary>
        ''' The Edit repository item is never used. The item shows as a label of its caption and
        ''' value, with no editor the user can type in, unlike the suite, which places the editor in
        ''' the bar.
        ''' </summary>
        Protected Friend Overrides Function CrearVista() As Control
            Return New Label With {.AutoSize = True, .Padding = New Padding(3)}
        End Function
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Event CheckedChanged As ItemClickEventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                For Each c In Vistas
                    If TypeOf c Is CheckBox Then DirectCast(c, CheckBox).Checked = value
                Next
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property
        Protected Overrides Sub OnClick(e As ItemClickEventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
        Protected Friend Overrides Function CrearVista() As Control
            Dim c As New CheckBox With {.AutoSize = True, .Appearance = System.Windows.Forms.Appearance.Button, .Checked = _checked}
            AddHandler c.Click, Sub() PerformClick()
            Return c
        End Function
    End Class

    Public Class BarToggleSwitchItem
        Inherits BarCheckItem
    End Class

    ''' <summary>
    ''' The skin items add nothing to BarItem, so each shows as a plain button that raises ItemClick
    ''' and neither lists nor applies skins, unlike the suite's versions.
    ''' </summary>
    Public Class SkinRibbonGalleryBarItem
        Inherits BarItem
    End Class

    Public Class SkinDropDownButtonItem
        Inherits BarItem
    End Class

    Public Class SkinPaletteDropDownButtonItem
        Inherits BarItem
    End Class

    ''' <summary>Holds the bar items of a form that has no ribbon.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Items As New BarItems
        ''' <summary>
        ''' Bars, their ItemLinks, StatusBar and Form are only stored. Nothing here turns a Bar into
        ''' controls, so items placed on a BarManager's bars do not appear on the form, whereas the
        ''' suite docks and draws each bar.
        ''' </summary>
        Public ReadOnly Property Bars As New List(Of Bar)
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property StatusBar As Bar
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Class Bar
        Public Sub New()
            ItemLinks = New BarItemLinkCollection
        End Sub
        Public Sub New(manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Manager As BarManager
        Public Property Text As String
        Public Property DockStyle As BarDockStyle
        Public Property Visible As Boolean = True
    End Class

    Public Class BarDockControl
        Inherits Control
        Public Sub New()
            Size = New Size(0, 0)
        End Sub
        Public Property Manager As BarManager
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        MacOffice
        Office2019
        OfficeUniversal
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Friend Cambio As Action
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages : Add(p) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            MyBase.InsertItem(index, item)
            If Cambio IsNot Nothing Then Cambio()
        End Sub
        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Text = text)
            End Get
        End Property
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Friend Cambio As Action
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups : Add(g) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            If Cambio IsNot Nothing Then Cambio()
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Private _visible As Boolean = True
        Friend Ribbon As RibbonControl
        Public Sub New()
            Groups = New RibbonPageGroupCollection With {.Cambio = Sub() Cambiar()}
        End Sub
        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property Text As String
        Public Property Name As String
        Public Property Tag As Object
        Public Property ImageOptions As New DevExpress.XtraBars.BarItemImageOptions
        Public Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                Cambiar()
            End Set
        End Property
        Friend Sub Cambiar()
            If Ribbon IsNot Nothing Then Ribbon.Construir()
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Friend Page As RibbonPage
        Public Sub New()
            ItemLinks = New BarItemLinkCollection With {.Cambio = Sub() If Page IsNot Nothing Then Page.Cambiar()}
        End Sub
        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Text As String
        Public Property Name As String
        Private _visible As Boolean = True
        ' Hiding or showing a group lays its page out again.
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If Page IsNot Nothing Then Page.Cambiar()
            End Set
        End Property
        Public Property State As Integer
        Public Property ImageOptions As New DevExpress.XtraBars.BarItemImageOptions
        Public Property Alignment As Integer
    End Class

    ''' <summary>A tab strip of pages, each showing its groups' items as buttons.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private _selected As RibbonPage
        Private _iniciando As Boolean
        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            Pages = New RibbonPageCollection With {.Cambio = Sub() Construir()}
            ExpandCollapseItem = New BarButtonItem With {.Name = ""}
            Dock = DockStyle.Top
            Height = 120
            Controls.Add(_tabs)
            AddHandler _tabs.SelectedIndexChanged, AddressOf TabCambiada
        End Sub

        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property Images As Object
        Public Property LargeImages As Object

        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                If _selected Is value Then Return
                _selected = value
                For Each t As TabPage In _tabs.TabPages
                    If t.Tag Is value Then _tabs.SelectedTab = t
                Next
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub TabCambiada(sender As Object, e As EventArgs)
            If _tabs.SelectedTab IsNot Nothing Then SelectedPage = DirectCast(_tabs.SelectedTab.Tag, RibbonPage)
        End Sub

        ''' <summary>Lays out one tab per visible page, one box per group, one control per item.</summary>
        Friend Sub Construir()
            If _iniciando Then Return
            _tabs.SuspendLayout()
            For Each t As TabPage In _tabs.TabPages.Cast(Of TabPage).ToList()
                t.Dispose()
            Next
            _tabs.TabPages.Clear()
            For Each p In Pages
                p.Ribbon = Me
                If _selected Is Nothing Then _selected = p
                For Each g In p.Groups : g.Page = p : Next
                If Not p.Visible Then Continue For
                Dim tab As New TabPage(p.Text) With {.Tag = p}
                Dim fila As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each g In p.Groups
                    If Not g.Visible Then Continue For
                    ' Items go down in columns of up to three, the box as wide as its columns.
                    Dim caja As New GroupBox With {.Text = g.Text}
                    Dim x = 6, y = 18, ancho = 0
                    For Each l In g.ItemLinks
                        ' Each item shows only as the control from Vista, with its caption as
                        ' text. ImageOptions, Glyph, RibbonStyle and the ribbon's Images are not
                        ' used, whereas the suite's ribbon draws item images in large or small
                        ' styles.
                        Dim c = l.Item.Vista()
                        Dim medida = c.GetPreferredSize(Size.Empty)
                        If y > 18 AndAlso y + medida.Height > 100 Then x += ancho + 6 : y = 18 : ancho = 0
                        c.Bounds = New Rectangle(x, y, medida.Width, medida.Height)
                        y += medida.Height + 3
                        ancho = Math.Max(ancho, medida.Width)
                        caja.Controls.Add(c)
                    Next
                    caja.Size = New Size(Math.Max(x + ancho + 6, TextRenderer.MeasureText(If(g.Text, ""), caja.Font).Width + 12), 104)
                    fila.Controls.Add(caja)
                Next
                tab.Controls.Add(fila)
                _tabs.TabPages.Add(tab)
                If p Is _selected Then _tabs.SelectedTab = tab
            Next
            _tabs.ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _iniciando = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _iniciando = False
            Construir()
        End Sub
    End Class

    ''' <summary>A strip at the foot of the form showing its items.</summary>
    Public Class RibbonStatusBar
        Inherits FlowLayoutPanel
        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 24
            WrapContents = False
            ItemLinks = New BarItemLinkCollection With {.Cambio = Sub() Construir()}
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Ribbon As RibbonControl
        Private Sub Construir()
            Controls.Clear()
            For Each l In ItemLinks
                Controls.Add(l.Item.Vista())
            Next
        End Sub
    End Class

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        ''' <summary>
        ''' Ribbon and StatusBar are only stored: the form neither adds them to its controls nor
        ''' merges the ribbon into its title bar as the suite's RibbonForm does, so they appear only
        ''' once added to Controls.
        ''' </summary>
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property RibbonVisibility As RibbonVisibility
    End Class

    Public Enum RibbonVisibility
        Auto
        Visible
        Hidden
    End Enum

End Namespace

Namespace DevExpress.XtraBars.Ribbon.Internal
    Public Class RepositoryItemRibbonSearchEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation

    Public Class NavigationPageBase
        Inherits Panel
        Public Property Caption As String
        Public Property ImageOptions As New DevExpress.XtraBars.BarItemImageOptions
        Public Property Properties As New NavigationPageProperties
    End Class

    Public Class NavigationPageProperties
        Public Property ShowMode As Integer
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    ''' <summary>A list of page captions on the left; the selected page fills the rest.</summary>
    Public Class NavigationPane
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _lista As New ListBox With {.Dock = DockStyle.Left, .Width = 160}
        Private _selected As NavigationPageBase
        Public Event SelectedPageChanged As EventHandler
        Public Sub New()
            Pages = New List(Of NavigationPageBase)
            Controls.Add(_lista)
            AddHandler _lista.SelectedIndexChanged, Sub()
                                                        If _lista.SelectedIndex >= 0 Then SelectedPage = Pages(_lista.SelectedIndex)
                                                    End Sub
        End Sub
        Public ReadOnly Property Pages As List(Of NavigationPageBase)
        Public Property RegularSize As Size
        Public Property State As Integer
        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                _selected = value
                For Each p In Pages
                    p.Visible = p Is value
                Next
                Dim i = Pages.IndexOf(value)
                If i >= 0 AndAlso _lista.SelectedIndex <> i AndAlso _lista.Items.Count > i Then _lista.SelectedIndex = i
                If value IsNot Nothing Then value.BringToFront()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The caption list is filled only here, so a page added to Pages after EndInit gets no
            ' entry, unlike the suite's pane, which lists pages as they are added.
            _lista.Items.Clear()
            For Each p In Pages
                _lista.Items.Add(If(p.Caption, p.Name))
            Next
            If _selected Is Nothing AndAlso Pages.Count > 0 Then _selected = Pages(0)
            SelectedPage = _selected
        End Sub
    End Class

End Namespace
