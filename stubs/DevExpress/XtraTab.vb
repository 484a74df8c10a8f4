' Stand-in for the commercial WinForms suite: tab control whose pages can be hidden (PageVisible).
Imports System.ComponentModel

Namespace DevExpress.XtraTab

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Class XtraTabPage
        Inherits Panel
        Private _pageVisible As Boolean = True
        Private _encabezado As String
        Friend TabControl As XtraTabControl
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                If TabControl IsNot Nothing Then TabControl.Encabezados()
            End Set
        End Property
        Public Property PageEnabled As Boolean = True
        Public ReadOnly Property Appearance As New PageAppearance
        Public ReadOnly Property ImageOptions As New DevExpress.XtraEditors.ButtonImageOptions
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If TabControl IsNot Nothing Then TabControl.Encabezados()
        End Sub
    End Class

    ''' <summary>
    ''' The stub's page appearance class is empty, while the suite's class carries appearance
    ''' settings for the page's header and client area.
    ''' </summary>
    Public Class PageAppearance
    End Class

    Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly _dueño As XtraTabControl
        Friend Sub New(dueño As XtraTabControl)
            _dueño = dueño
        End Sub
        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages : Add(p) : Next
        End Sub
        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            _dueño.Agregar(item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            _dueño.Quitar(p)
        End Sub
    End Class

    ''' <summary>A strip of page headers (visible pages only) over the selected page.</summary>
    Public Class XtraTabControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _cabecera As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 26, .WrapContents = False}
        Private _selected As XtraTabPage
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
            Controls.Add(_cabecera)
            Size = New Size(300, 200)
        End Sub

        Public ReadOnly Property TabPages As XtraTabPageCollection
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return _selected
            End Get
            Set(value As XtraTabPage)
                If value Is Nothing Then value = TabPages.FirstOrDefault(Function(p) p.PageVisible)
                If value Is _selected Then Return
                Dim anterior = _selected
                Dim e As New TabPageChangingEventArgs(anterior, value)
                RaiseEvent SelectedPageChanging(Me, e)
                If e.Cancel Then Return
                _selected = value
                If value IsNot Nothing Then value.BringToFront()
                Encabezados()
                RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(anterior, value))
            End Set
        End Property

        Friend Sub Agregar(p As XtraTabPage)
            p.TabControl = Me
            If Not Controls.Contains(p) Then Controls.Add(p)
            If _selected Is Nothing AndAlso p.PageVisible Then _selected = p
            Encabezados()
        End Sub

        Friend Sub Quitar(p As XtraTabPage)
            p.TabControl = Nothing
            Controls.Remove(p)
            If _selected Is p Then _selected = Nothing : SelectedTabPage = Nothing
            Encabezados()
        End Sub

        ''' <summary>One header button a visible page; the selected page's header pressed, its page in front.</summary>
        Friend Sub Encabezados()
            If _selected IsNot Nothing AndAlso Not _selected.PageVisible Then
                Dim otra = TabPages.FirstOrDefault(Function(p) p.PageVisible)
                If otra IsNot _selected Then SelectedTabPage = otra : Return
            End If
            _cabecera.SuspendLayout()
            _cabecera.Controls.Clear()
            For Each p In TabPages
                p.Visible = p.PageVisible AndAlso p Is _selected
                If Not p.PageVisible Then Continue For
                Dim pagina = p
                Dim b As New CheckBox With {.Appearance = System.Windows.Forms.Appearance.Button, .AutoSize = True, .Text = p.Text, .Checked = p Is _selected, .AutoCheck = False, .Enabled = p.PageEnabled}
                AddHandler b.Click, Sub()
                                        SelectedTabPage = pagina
                                        OnClick(EventArgs.Empty)
                                    End Sub
                _cabecera.Controls.Add(b)
            Next
            _cabecera.ResumeLayout()
            If _selected IsNot Nothing Then _selected.BringToFront()
        End Sub

        ''' <summary>
        ''' BeginInit does nothing in this stub, so each page added before EndInit rebuilds the
        ''' header strip at once; the suite's control defers such updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Encabezados()
        End Sub
    End Class

    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

End Namespace
