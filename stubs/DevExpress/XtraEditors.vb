' Stand-in for the commercial WinForms suite: editors wrapping the matching WinForms controls.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        ' Mono leaves Form.Validate unimplemented; this writes the bindings of the active control
        ' chain to their rows, as Validate does.
        Public Shadows Function Validate() As Boolean
            Dim c As Control = ActiveControl
            While c IsNot Nothing
                For Each b As Binding In c.DataBindings
                    b.WriteValue()
                Next
                c = If(TypeOf c Is ContainerControl, DirectCast(c, ContainerControl).ActiveControl, Nothing)
            End While
            Return True
        End Function
    End Class

    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    ''' <summary>
    ''' An editor: one WinForms control inside, and EditValue as the bindable value that the inner
    ''' control shows and sets. EditValueChanged follows every change of EditValue.
    ''' </summary>
    <DefaultBindingProperty("EditValue"), DefaultEvent("EditValueChanged")>
    Public MustInherit Class BaseEdit
        Inherits Control
        Private _valor As Object
        Private _mostrando As Boolean
        Private _tecleado As Boolean
        Private _pendiente As Boolean
        Protected ReadOnly Item As RepositoryItem
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Protected Sub New(item As RepositoryItem, interno As Control)
            Me.Item = item
            item.Editor = Me
            Interior = interno
            interno.Dock = DockStyle.Fill
            Controls.Add(interno)
            AddHandler interno.Click, Sub() OnClick(EventArgs.Empty)
            AddHandler interno.DoubleClick, Sub() OnDoubleClick(EventArgs.Empty)
            AddHandler interno.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler interno.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler interno.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler interno.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler interno.Leave, Sub() If _pendiente Then Escribir()
            Size = New Size(100, 20)
        End Sub

        ''' <summary>The WinForms control that shows the value.</summary>
        Protected ReadOnly Interior As Control

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _valor
            End Get
            Set(value As Object)
                If Igual(_valor, value) Then Return
                Dim e As New ChangingEventArgs(_valor, value)
                RaiseEvent EditValueChanging(Me, e)
                If e.Cancel Then Return
                _valor = Convertir(e.NewValue)
                If Not _mostrando Then
                    _mostrando = True
                    Try
                        Mostrar(_valor)
                    Finally
                        _mostrando = False
                    End Try
                End If
                OnEditValueChanged()
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged()
            If _tecleado Then _pendiente = True Else Escribir()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Writes the editor's value through its bindings to the bound row where it differs from
        ''' the row's value, as a posted edit does: at once when set, on leaving when typed.
        ''' </summary>
        Private Sub Escribir()
            _pendiente = False
            For Each b As Binding In DataBindings
                Dim m = b.BindingManagerBase
                If m Is Nothing OrElse m.Count = 0 OrElse m.Position < 0 OrElse b.DataSourceUpdateMode = DataSourceUpdateMode.Never Then Continue For
                Dim p = m.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                Dim propio = TypeDescriptor.GetProperties(Me)(b.PropertyName)
                If p Is Nothing OrElse p.IsReadOnly OrElse propio Is Nothing Then Continue For
                Dim actual = p.GetValue(m.Current)
                Dim nuevo = propio.GetValue(Me)
                If nuevo Is Nothing OrElse (TypeOf nuevo Is String AndAlso p.PropertyType IsNot GetType(String) AndAlso CStr(nuevo) = "") Then nuevo = DBNull.Value
                If Convert.ToString(actual) = Convert.ToString(nuevo) Then Continue For
                Try
                    Dim tipo = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                    If Not IsDBNull(nuevo) AndAlso tipo IsNot GetType(Object) AndAlso Not tipo.IsInstanceOfType(nuevo) Then nuevo = Convert.ChangeType(nuevo, tipo)
                    p.SetValue(m.Current, nuevo)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is ArgumentException
                End Try
            Next
        End Sub

        ''' <summary>Called by the inner control when the user changes what it shows; typed text is written on leaving.</summary>
        Protected Sub ValorDelInterior(value As Object, Optional tecleado As Boolean = False)
            If _mostrando Then Return
            _mostrando = True
            _tecleado = tecleado
            Try
                EditValue = value
            Finally
                _mostrando = False
                _tecleado = False
            End Try
        End Sub

        ''' <summary>Shows a new EditValue in the inner control.</summary>
        Protected MustOverride Sub Mostrar(value As Object)

        ''' <summary>Turns a value given to EditValue into the editor's own kind of value.</summary>
        Protected Overridable Function Convertir(value As Object) As Object
            Return value
        End Function

        Protected Shared Function Igual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            If a.GetType() IsNot b.GetType() Then Return False
            Return a.Equals(b)
        End Function

        ''' <summary>The value as text, through Properties.DisplayFormat when it has one.</summary>
        Protected Overridable Function Texto(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString()
        End Function

        <Browsable(False)>
        Public Overrides Property Text As String
            Get
                If Item Is Nothing Then Return ""
                Return Texto(_valor)
            End Get
            Set(value As String)
                If Item Is Nothing Then Return
                EditValue = value
            End Set
        End Property

        ''' <summary>
        ''' MenuManager, ToolTip, BorderStyle, StyleController and LookAndFeel are only stored. The
        ''' inner control takes no tooltip, border style or skin from them, as the suite's editors
        ''' would.
        ''' </summary>
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property StyleController As Object
        Public Property [ReadOnly] As Boolean
            Get
                Return Item.ReadOnly
            End Get
            Set(value As Boolean)
                Item.ReadOnly = value
            End Set
        End Property

        ''' <summary>Applies Properties (read-only state) to the inner control.</summary>
        Protected Friend Overridable Sub Aplicar()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Interior.Focus()
        End Sub

        Public Overridable Sub SelectAll()
        End Sub
        Public Sub Reset()
            EditValue = Nothing
        End Sub
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    ''' <summary>A text box: EditValue is the text typed, or the value set.</summary>
    Public Class TextEdit
        Inherits BaseEdit
        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub
        Protected Sub New(item As RepositoryItemTextEdit)
            MyBase.New(item, New TextBox)
            AddHandler Caja.TextChanged, Sub() ValorDelInterior(Leer(Caja.Text), True)
        End Sub
        Protected ReadOnly Property Caja As TextBox
            Get
                Return DirectCast(Interior, TextBox)
            End Get
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(Item, RepositoryItemTextEdit)
            End Get
        End Property
        ''' <summary>The value that the typed text stands for.</summary>
        Protected Overridable Function Leer(texto As String) As Object
            Return texto
        End Function
        Protected Overrides Sub Mostrar(value As Object)
            Caja.Text = Texto(value)
        End Sub
        Protected Overrides Function Texto(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is String Then Return DirectCast(value, String)
            Dim f = Properties.DisplayFormat
            If f IsNot Nothing AndAlso Not String.IsNullOrEmpty(f.FormatString) Then Return f.GetDisplayText(value)
            Return value.ToString()
        End Function
        Protected Friend Overrides Sub Aplicar()
            Caja.ReadOnly = Properties.ReadOnly
            ' A MaxLength of 0 or less becomes 32767, the TextBox default, so longer text cannot
            ' be typed, whereas in the suite 0 means no limit.
            Caja.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            Caja.PasswordChar = Properties.PasswordChar
            Caja.UseSystemPasswordChar = Properties.UseSystemPasswordChar
            Caja.CharacterCasing = Properties.CharacterCasing
        End Sub
        Public Overrides Sub SelectAll()
            Caja.SelectAll()
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            MyBase.New(New RepositoryItemMemoEdit)
            Caja.Multiline = True
            ' ScrollBars and WordWrap of Properties are not applied. The box always has a vertical
            ' scroll bar and wraps as a multiline TextBox does by default, whatever the repository
            ' item holds.
            Caja.ScrollBars = ScrollBars.Vertical
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(Item, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Sub New()
            Me.New(New RepositoryItemButtonEdit)
        End Sub
        Protected Sub New(item As RepositoryItemButtonEdit)
            MyBase.New(item)
            ' One button is shown whatever Properties.Buttons holds, and a click always reports
            ' Buttons(0), or a new EditorButton when the list is empty. The suite shows each
            ' visible button and reports the one pressed; Properties.ButtonClick is not raised
            ' here.
            Dim b As New Button With {.Dock = DockStyle.Right, .Width = 20, .Text = "…", .TabStop = False}
            AddHandler b.Click, Sub()
                                    Dim boton = If(Properties.Buttons.Count > 0, Properties.Buttons(0), New EditorButton)
                                    RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(boton))
                                    AlPulsarBoton()
                                End Sub
            Controls.Add(b)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(Item, RepositoryItemButtonEdit)
            End Get
        End Property
        Protected Overridable Sub AlPulsarBoton()
        End Sub
    End Class

    ''' <summary>A text box whose button shows the control given in Properties.PopupControl.</summary>
    Public Class PopupContainerEdit
        Inherits ButtonEdit
        Private _menu As ToolStripDropDown
        Public Event Closed As EventHandler
        Public Sub New()
            MyBase.New(New RepositoryItemPopupContainerEdit)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(Item, RepositoryItemPopupContainerEdit)
            End Get
        End Property
        Protected Overrides Sub AlPulsarBoton()
            ShowPopup()
        End Sub
        Public Sub ShowPopup()
            Dim c = Properties.PopupControl
            If c Is Nothing Then Return
            If _menu Is Nothing Then
                _menu = New ToolStripDropDown
                _menu.Items.Add(New ToolStripControlHost(c) With {.AutoSize = False, .Size = c.Size})
                AddHandler _menu.Closed, Sub() RaiseEvent Closed(Me, EventArgs.Empty)
            End If
            c.Visible = True
            _menu.Show(Me, New Point(0, Height))
        End Sub
        Public Sub ClosePopup()
            If _menu IsNot Nothing Then _menu.Close()
        End Sub
    End Class

    ''' <summary>Hidden on its form; shown only inside the popup of its PopupContainerEdit.</summary>
    Public Class PopupContainerControl
        Inherits PanelControl
        Public Sub New()
            Visible = False
        End Sub
    End Class

    ''' <summary>A number box: EditValue and Value hold a Decimal.</summary>
    Public Class SpinEdit
        Inherits TextEdit
        Public Sub New()
            ' No spin buttons: the inherited button does nothing here, and the value changes only
            ' by typing or by code, whereas the suite's spin buttons step it up and down.
            MyBase.New(New RepositoryItemSpinEdit)
            EditValue = 0D
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(Item, RepositoryItemSpinEdit)
            End Get
        End Property
        Protected Overrides Function Leer(texto As String) As Object
            Dim d As Decimal
            If Decimal.TryParse(texto, d) Then Return d
            Return If(texto = "", Nothing, CObj(texto))
        End Function
        Protected Overrides Function Convertir(value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) OrElse TypeOf value Is Decimal Then Return value
            Dim d As Decimal
            If Decimal.TryParse(Convert.ToString(value), d) Then Return d
            Return value
        End Function
        Public Property Value As Decimal
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) OrElse Not IsNumeric(v) Then Return 0D
                Return Convert.ToDecimal(v)
            End Get
            Set(value As Decimal)
                Dim p = Properties
                If p.MaxValue > p.MinValue Then value = Math.Min(p.MaxValue, Math.Max(p.MinValue, value))
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>A date box: EditValue and DateTime hold the date; the text shows it.</summary>
    Public Class DateEdit
        Inherits TextEdit
        Public Sub New()
            ' No calendar drops down, since the inherited button does nothing, and
            ' Properties.MinValue and MaxValue are not enforced. The suite's DateEdit opens a
            ' calendar and keeps the date within those bounds.
            MyBase.New(New RepositoryItemDateEdit)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(Item, RepositoryItemDateEdit)
            End Get
        End Property
        Protected Overrides Function Leer(texto As String) As Object
            Dim d As Date
            If Date.TryParse(texto, d) Then Return d
            Return Nothing
        End Function
        Protected Overrides Function Convertir(value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) OrElse TypeOf value Is Date Then Return value
            Dim d As Date
            If Date.TryParse(Convert.ToString(value), d) Then Return d
            Return Nothing
        End Function
        Protected Overrides Function Texto(value As Object) As String
            If TypeOf value Is Date Then
                Dim f = Properties.DisplayFormat.FormatString
                Return DirectCast(value, Date).ToString(If(String.IsNullOrEmpty(f), "d", f))
            End If
            Return MyBase.Texto(value)
        End Function
        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, DirectCast(EditValue, Date), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>A drop-down list of Properties.Items that also takes typed text.</summary>
    Public Class ComboBoxEdit
        Inherits BaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Sub New()
            MyBase.New(New RepositoryItemComboBox, New ComboBox)
            Properties.Items.Cambio = AddressOf Llenar
            AddHandler Lista.TextChanged, Sub() ValorDelInterior(If(Lista.SelectedIndex >= 0, Lista.SelectedItem, If(Lista.Text = "", Nothing, CObj(Lista.Text))), Lista.SelectedIndex < 0)
            AddHandler Lista.SelectedIndexChanged, Sub()
                                                       ValorDelInterior(Lista.SelectedItem)
                                                   End Sub
        End Sub
        Private ReadOnly Property Lista As ComboBox
            Get
                Return DirectCast(Interior, ComboBox)
            End Get
        End Property
        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(Item, RepositoryItemComboBox)
            End Get
        End Property
        Private Sub Llenar()
            Lista.Items.Clear()
            For Each i In Properties.Items
                Lista.Items.Add(i)
            Next
        End Sub
        Protected Overrides Sub Mostrar(value As Object)
            Dim i = Properties.Items.IndexOf(value)
            If i >= 0 AndAlso i < Lista.Items.Count Then
                Lista.SelectedIndex = i
            Else
                Lista.SelectedIndex = -1
                Lista.Text = Texto(value)
            End If
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
        End Sub
        Protected Friend Overrides Sub Aplicar()
            Lista.Enabled = Not Properties.ReadOnly
            Lista.DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        End Sub
        Public Property SelectedItem As Object
            Get
                Return If(Properties.Items.Contains(EditValue), EditValue, Nothing)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property
        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.IndexOf(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property
        Public Sub ShowPopup()
            Lista.DroppedDown = True
        End Sub
        Public Sub ClosePopup()
            Lista.DroppedDown = False
        End Sub
    End Class

    ''' <summary>A check box: Checked and EditValue (ValueChecked/ValueUnchecked) stay in step.</summary>
    Public Class CheckEdit
        Inherits BaseEdit
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Public Sub New()
            MyBase.New(New RepositoryItemCheckEdit, New CheckBox)
            AddHandler Casilla.CheckedChanged, Sub() ValorDelInterior(If(Casilla.Checked, Properties.ValueChecked, Properties.ValueUnchecked))
            EditValue = False
        End Sub
        Private ReadOnly Property Casilla As CheckBox
            Get
                Return DirectCast(Interior, CheckBox)
            End Get
        End Property
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(Item, RepositoryItemCheckEdit)
            End Get
        End Property
        Public Property Checked As Boolean
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return False
                If Igual(v, Properties.ValueChecked) Then Return True
                If Igual(v, Properties.ValueUnchecked) Then Return False
                Try
                    Return Convert.ToBoolean(v)
                Catch
                    Return False
                End Try
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property
        Protected Overrides Sub Mostrar(value As Object)
            Casilla.Checked = Checked
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
        End Sub
        Protected Friend Overrides Sub Aplicar()
            Casilla.Text = Properties.Caption
            Casilla.AutoCheck = Not Properties.ReadOnly
        End Sub
    End Class

    ''' <summary>A picture box: EditValue is an Image or the bytes of one.</summary>
    Public Class PictureEdit
        Inherits BaseEdit
        Public Sub New()
            MyBase.New(New RepositoryItemPictureEdit, New PictureBox)
        End Sub
        Private ReadOnly Property Caja As PictureBox
            Get
                Return DirectCast(Interior, PictureBox)
            End Get
        End Property
        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(Item, RepositoryItemPictureEdit)
            End Get
        End Property
        Public Property Image As Image
            Get
                Return Caja.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub Mostrar(value As Object)
            If TypeOf value Is Image Then
                Caja.Image = DirectCast(value, Image)
            ElseIf TypeOf value Is Byte() AndAlso DirectCast(value, Byte()).Length > 0 Then
                Try
                    Caja.Image = Image.FromStream(New MemoryStream(DirectCast(value, Byte())))
                Catch ex As ArgumentException
                    Caja.Image = Nothing
                End Try
            Else
                Caja.Image = Nothing
            End If
        End Sub
        Protected Friend Overrides Sub Aplicar()
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch : Caja.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : Caja.SizeMode = PictureBoxSizeMode.Zoom
                ' StretchHorizontal and StretchVertical fall to Normal here, as Clip does, so the
                ' image is drawn at its own size, whereas the suite stretches it along one axis.
                Case Else : Caja.SizeMode = PictureBoxSizeMode.Normal
            End Select
        End Sub
        ' Controls placed on the picture (labels over a background) show in front of it.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Caja.SendToBack()
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits BaseEdit
        Public Sub New()
            MyBase.New(New RepositoryItemMarqueeProgressBar, New ProgressBar With {.Style = ProgressBarStyle.Marquee})
        End Sub
        Public ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return DirectCast(Item, RepositoryItemMarqueeProgressBar)
            End Get
        End Property
        Protected Overrides Sub Mostrar(value As Object)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Public Sub New()
            AutoSize = True
        End Sub
        ''' <summary>
        ''' These appearances and ImageOptions are only stored: the label draws with its own Font,
        ''' ForeColor and BackColor and shows no image, whereas the suite's LabelControl paints from
        ''' them.
        ''' </summary>
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceHovered As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject
        Public Shadows Property BorderStyle As BorderStyles
        Public Property ImageAlignToText As ImageAlignToText
        Public ReadOnly Property ImageOptions As New ButtonImageOptions
    End Class

    Public Delegate Sub HyperlinkClickEventHandler(sender As Object, e As HyperlinkClickEventArgs)

    Public Class HyperlinkClickEventArgs
        Inherits EventArgs
        Public Property Link As String
        Public Property Text As String
    End Class

    Public Class HyperlinkLabelControl
        Inherits LabelControl
        Public Event HyperlinkClick As HyperlinkClickEventHandler
        Public Sub New()
            Cursor = Cursors.Hand
            ForeColor = Color.Blue
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' Link and Text are both the whole Text, and the event fires on a click anywhere on
            ' the label, whereas the suite's control raises it for a link marked in the text and
            ' passes that link's target.
            RaiseEvent HyperlinkClick(Me, New HyperlinkClickEventArgs With {.Text = Text, .Link = Text})
        End Sub
    End Class

    Public Class ButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property SvgImageSize As Size
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property Location As ImageLocation
        Public Property ImageIndex As Integer = -1
        Public Property AllowGlyphSkinning As DevExpress.Utils.DefaultBoolean
    End Class

    Public Enum ImageLocation
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceHovered As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As New ButtonImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ButtonStyle As BorderStyles
        Public Property PaintStyle As PaintStyles
        ''' <summary>
        ''' AllowFocus and the appearances are only stored. The button still takes focus, draws as a
        ''' plain WinForms button and does not show ImageOptions.Image, unlike the suite's
        ''' SimpleButton.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
        Public Property StyleController As Object
    End Class

    Public Enum PaintStyles
        [Default]
        Light
    End Enum

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' BorderStyle hides Panel.BorderStyle and is only stored, so the panel draws no border
        ''' from it, whereas the suite draws the border it names.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel with its Text drawn as a caption at the top.</summary>
    Public Class GroupControl
        Inherits PanelControl
        Public Property ShowCaption As Boolean = True
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ShowCaption Then
                ' The caption is drawn over the client area, which keeps its full size, so docked
                ' or placed child controls can cover it, whereas the suite's GroupControl lays out
                ' its children below the caption.
                e.Graphics.DrawString(Text, Font, SystemBrushes.ControlText, 4, 2)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            End If
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits GroupControl
        Public Sub New()
            ShowCaption = False
        End Sub
    End Class

    Public Enum SplitPanelVisibility
        Both
        Panel1
        Panel2
    End Enum

    ''' <summary>Two panels beside (Horizontal) or above one another, with a splitter between.</summary>
    Public Class SplitContainerControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _splitter As New Splitter
        Private _horizontal As Boolean = True
        Private _posicion As Integer = 100
        Private _visibles As SplitPanelVisibility
        Public Event SplitterPositionChanged As EventHandler
        Public Sub New()
            Panel1 = New SplitGroupPanel
            Panel2 = New SplitGroupPanel With {.Dock = DockStyle.Fill}
            Controls.Add(Panel2)
            Controls.Add(_splitter)
            Controls.Add(Panel1)
            Colocar()
            AddHandler _splitter.SplitterMoved, Sub()
                                                    _posicion = If(_horizontal, Panel1.Width, Panel1.Height)
                                                    RaiseEvent SplitterPositionChanged(Me, EventArgs.Empty)
                                                End Sub
        End Sub
        Public ReadOnly Property Panel1 As SplitGroupPanel
        Public ReadOnly Property Panel2 As SplitGroupPanel
        ''' <summary>
        ''' ShowCaption, Appearance and LookAndFeel are only stored, and neither panel draws a
        ''' caption from ShowCaption.
        ''' </summary>
        Public Property ShowCaption As Boolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property Horizontal As Boolean
            Get
                Return _horizontal
            End Get
            Set(value As Boolean)
                _horizontal = value
                Colocar()
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return _posicion
            End Get
            Set(value As Integer)
                _posicion = value
                Colocar()
            End Set
        End Property
        Private Sub Colocar()
            Panel1.Dock = If(_horizontal, DockStyle.Left, DockStyle.Top)
            _splitter.Dock = Panel1.Dock
            If _horizontal Then Panel1.Width = _posicion Else Panel1.Height = _posicion
            Panel1.Visible = _visibles <> SplitPanelVisibility.Panel2
            Panel2.Visible = _visibles <> SplitPanelVisibility.Panel1
            _splitter.Visible = _visibles = SplitPanelVisibility.Both
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Shadows Property BorderStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        Ellipsis
        Combo
        SpinRight
        SpinLeft
        SpinUp
        SpinDown
        OK
        Plus
        Minus
        Undo
        Redo
        Delete
        Search
        Clear
        Separator
        DropDown
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum ExceptionMode
        DisplayError
        ThrowException
        NoAction
        Ignore
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property ToolTip As String
        Public Property Width As Integer = -1
        Public ReadOnly Property ImageOptions As New DevExpress.XtraEditors.ButtonImageOptions
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons : Add(b) : Next
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Friend Cambio As Action
        Public Sub AddRange(items As Object())
            For Each i In items : MyBase.Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If Cambio IsNot Nothing Then Cambio()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Cambio IsNot Nothing Then Cambio()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Cambio IsNot Nothing Then Cambio()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            If Cambio IsNot Nothing Then Cambio()
        End Sub
        ''' <summary>
        ''' BeginUpdate and EndUpdate do nothing, so each Add, Remove or Clear in between refills
        ''' the combo box at once, whereas the suite defers the update until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
        TimeSpan
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As Integer
        Public Property Culture As Globalization.CultureInfo
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>An editor's settings (its Properties). Kept; ReadOnly and a few others reach the editor.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private _readOnly As Boolean
        Friend Editor As DevExpress.XtraEditors.BaseEdit
        ''' <summary>
        ''' Never raised here, whereas the suite raises it when an editor that uses the item changes
        ''' its value.
        ''' </summary>
        Public Event EditValueChanged As EventHandler
        Public Property Name As String
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                Aplicar()
            End Set
        End Property
        Protected Sub Aplicar()
            If Editor IsNot Nothing Then Editor.Aplicar()
        End Sub
        ''' <summary>
        ''' Not applied: editors here start at 100 by 20 and keep whatever height they are given.
        ''' </summary>
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public Property AllowFocused As Boolean = True
        ''' <summary>
        ''' Not applied: editors here raise EditValueChanged on every change, so Buffered does not
        ''' delay it as it does in the suite.
        ''' </summary>
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property Tag As Object
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Aplicar()
        End Sub
    End Class

    Public Class MaskSettings
        Private ReadOnly _valores As New Dictionary(Of String, Object)
        Public Sub [Set](name As String, value As Object)
            _valores(name) = value
        End Sub
        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _valores.TryGetValue(name, v)
            Return v
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer
        Private _password As Char
        Private _systemPassword As Boolean
        Private _casing As CharacterCasing
        ''' <summary>
        ''' Mask, MaskSettings, UseMaskAsDisplayFormat and BeepOnError are only stored. No editor
        ''' here reads them, so nothing limits what is typed or formats the text by a mask, whereas
        ''' the suite applies the mask.
        ''' </summary>
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties
        Public ReadOnly Property MaskSettings As New MaskSettings
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property ValidateOnEnterKey As Boolean
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                Aplicar()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _password
            End Get
            Set(value As Char)
                _password = value
                Aplicar()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _systemPassword
            End Get
            Set(value As Boolean)
                _systemPassword = value
                Aplicar()
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value
                Aplicar()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars
        Public Property WordWrap As Boolean = True
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _estilo As TextEditStyles
        Public Event ButtonClick As ButtonPressedEventHandler
        Public ReadOnly Property Buttons As New EditorButtonCollection
        ''' <summary>
        ''' Only ComboBoxEdit applies TextEditStyle. A ButtonEdit and its other descendants here
        ''' keep their text box editable whatever it holds, whereas in the suite DisableTextEditor
        ''' and HideTextEditor stop typing.
        ''' </summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _estilo
            End Get
            Set(value As TextEditStyles)
                _estilo = value
                Aplicar()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase
        Public Property PopupControl As DevExpress.XtraEditors.PopupContainerControl
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New ComboBoxItemCollection
        ''' <summary>
        ''' Not applied: the combo box here does not complete typed text from Items.
        ''' </summary>
        Public Property AutoComplete As Boolean = True
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property MinValue As Date
        Public Property MaxValue As Date
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "Check"
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Aplicar()
            End Set
        End Property
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        ''' <summary>
        ''' Style is only stored; the check box draws as a plain WinForms one.
        ''' </summary>
        Public Property CheckBoxOptions As New CheckBoxOptions
    End Class

    Public Class CheckBoxOptions
        Public Property Style As Integer
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _modo As PictureSizeMode
        Public Property SizeMode As PictureSizeMode
            Get
                Return _modo
            End Get
            Set(value As PictureSizeMode)
                _modo = value
                Aplicar()
            End Set
        End Property
        ''' <summary>
        ''' ShowMenu and ShowCameraMenuItem are only stored: the picture box here has no context
        ''' menu, whereas the suite's PictureEdit offers one for loading, saving and copying the
        ''' image.
        ''' </summary>
        Public Property ShowMenu As Boolean = True
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property [Step] As Integer = 10
        Public Property ShowTitle As Boolean
        Public Property ProgressViewStyle As Integer
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
        Public Property ShowTitle As Boolean
        Public Property ProgressViewStyle As Integer
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
        Public Property Alignment As Integer
    End Class

    Public Class RepositoryItemHypertextLabel
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items : Add(i) : Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>The start-up window; commands sent to it reach ProcessCommand.</summary>
    Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
        Public Property ShowMode As Integer
    End Class
End Namespace
