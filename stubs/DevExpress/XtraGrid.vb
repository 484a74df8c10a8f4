' Stand-in for the commercial WinForms suite: data grid, its views, columns and summaries over a CurrencyManager.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Shows its MainView over DataSource/DataMember. The rows are those of the list that the
    ''' form's BindingContext gives for them, so the grid and the form's editors share one position.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const AutoFilterRowHandle As Integer = -2147483646

        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _gestor As CurrencyManager
        Private _contextoPropio As BindingContext
        Private _lista As IBindingList
        Private _iniciando As Boolean
        Friend ReadOnly Tabla As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .MultiSelect = False}
        Friend ReadOnly Filtros As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 26, .WrapContents = False, .Visible = False}
        Friend ReadOnly Pie As New Label With {.Dock = DockStyle.Bottom, .Height = 20, .Visible = False}
        Private _tablaConectada As Boolean

        Public Sub New()
            ViewCollection = New ViewRepositoryCollection(Me)
            Controls.Add(Tabla)
            Controls.Add(Filtros)
            Controls.Add(Pie)
            Size = New Size(400, 200)
            AddHandler Tabla.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Tabla.CellValueChanged, Sub(s, e)
                                                   Dim v = TryCast(_mainView, ColumnView)
                                                   If v IsNot Nothing AndAlso e.RowIndex >= 0 Then v.CeldaEditada(v.HandleDeIndice(e.RowIndex), TryCast(Tabla.Columns(e.ColumnIndex).Tag, GridColumn))
                                               End Sub
            AddHandler Tabla.CellClick, Sub() If _mainView IsNot Nothing Then _mainView.Pulsado()
            AddHandler Tabla.CellDoubleClick, Sub() If _mainView IsNot Nothing Then _mainView.DoblePulsado()
        End Sub

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property MenuManager As Object

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Conectar()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Conectar()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then
                    value.GridControl = Me
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                End If
                Conectar()
            End Set
        End Property

        ''' <summary>The CurrencyManager of DataSource/DataMember in this control's BindingContext.</summary>
        Friend Function Gestor() As CurrencyManager
            If _dataSource Is Nothing Then
                Desenganchar()
                Return Nothing
            End If
            Dim contexto = BindingContext
            If contexto Is Nothing Then
                If _contextoPropio Is Nothing Then _contextoPropio = New BindingContext
                contexto = _contextoPropio
            End If
            Dim cm = DirectCast(contexto(_dataSource, _dataMember), CurrencyManager)
            If cm IsNot _gestor Then
                Desenganchar()
                _gestor = cm
                AddHandler cm.PositionChanged, AddressOf PosicionCambiada
                _lista = TryCast(cm.List, IBindingList)
                If _lista IsNot Nothing Then AddHandler _lista.ListChanged, AddressOf ListaCambiada
                If _mainView IsNot Nothing Then _mainView.DatosCambiados(True)
            End If
            Return cm
        End Function

        Private Sub Desenganchar()
            If _gestor IsNot Nothing Then RemoveHandler _gestor.PositionChanged, AddressOf PosicionCambiada
            If _lista IsNot Nothing Then RemoveHandler _lista.ListChanged, AddressOf ListaCambiada
            _gestor = Nothing
            _lista = Nothing
        End Sub

        Private Sub PosicionCambiada(sender As Object, e As EventArgs)
            If _mainView IsNot Nothing Then _mainView.DatosCambiados(False)
        End Sub

        Private Sub ListaCambiada(sender As Object, e As ListChangedEventArgs)
            If _mainView IsNot Nothing Then _mainView.DatosCambiados(e.ListChangedType = ListChangedType.Reset OrElse
                e.ListChangedType = ListChangedType.ItemAdded OrElse e.ListChangedType = ListChangedType.ItemDeleted)
        End Sub

        Private Sub Conectar()
            If _iniciando Then Return
            If Gestor() IsNot Nothing AndAlso _mainView IsNot Nothing Then _mainView.DatosCambiados(True)
            Mostrar()
        End Sub

        ''' <summary>Binds the visible table to the same rows, once the control has a window.</summary>
        Friend Sub Mostrar()
            If _iniciando OrElse Not IsHandleCreated Then Return
            Dim v = TryCast(_mainView, ColumnView)
            Tabla.DataSource = Nothing
            Tabla.Columns.Clear()
            Filtros.Controls.Clear()
            If v Is Nothing OrElse _dataSource Is Nothing Then Return
            Dim cm = Gestor()
            Dim props = If(cm IsNot Nothing, cm.GetItemProperties(), Nothing)
            For Each c In v.Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
                Dim p = If(props IsNot Nothing AndAlso c.FieldName IsNot Nothing, props.Find(c.FieldName, True), Nothing)
                ' Fields holding images or byte arrays get no column in the shown table here,
                ' whereas DevExpress shows them with an image editor.
                If p IsNot Nothing AndAlso (p.PropertyType Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(p.PropertyType)) Then Continue For
                Dim col As DataGridViewColumn
                If p IsNot Nothing AndAlso p.PropertyType Is GetType(Boolean) Then col = New DataGridViewCheckBoxColumn Else col = New DataGridViewTextBoxColumn
                col.DataPropertyName = c.FieldName
                col.HeaderText = c.GetCaption()
                col.Name = If(c.Name, c.FieldName)
                col.Width = If(c.Width > 0, c.Width, 75)
                col.ReadOnly = c.OptionsColumn.ReadOnly OrElse Not c.OptionsColumn.AllowEdit OrElse v.EsSoloLectura()
                ' Composite formats that contain braces, such as {0:n2}, are left off the shown
                ' cells here, though DevExpress accepts them in DisplayFormat.FormatString.
                If Not String.IsNullOrEmpty(c.DisplayFormat.FormatString) AndAlso Not c.DisplayFormat.FormatString.Contains("{") Then col.DefaultCellStyle.Format = c.DisplayFormat.FormatString
                col.Tag = c
                Tabla.Columns.Add(col)
                Dim caja As New TextBox With {.Width = col.Width, .Tag = c, .Text = c.FiltroAutomatico}
                AddHandler caja.TextChanged, Sub() c.FiltroAutomatico = caja.Text
                Filtros.Controls.Add(caja)
            Next
            Tabla.DataMember = _dataMember
            Tabla.DataSource = _dataSource
            _tablaConectada = True
            v.Presentar()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Not _tablaConectada Then Mostrar()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If Not _iniciando Then Gestor()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Not _iniciando Then Gestor()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _iniciando = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _iniciando = False
            Conectar()
        End Sub

        ''' <summary>
        ''' Empty in this stub, whereas in DevExpress BeginUpdate holds back the grid's repainting
        ''' until the matching EndUpdate call.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            DirectCast(_mainView, ColumnView).ExportToXlsx(filePath)
        End Sub

        Public Sub ExportToPdf(filePath As String)
            DirectCast(_mainView, ColumnView).ExportToPdf(filePath)
        End Sub
    End Class

    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Private ReadOnly _grid As GridControl
        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            item.GridControl = _grid
        End Sub
    End Class

    Public Class GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
        Public Property Tag As Object
        Friend Columna As GridColumn

        ''' <summary>The summary computed over the rows of the view.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                If Columna Is Nothing OrElse Columna.View Is Nothing Then Return Nothing
                Return Columna.View.Resumir(SummaryType, If(String.IsNullOrEmpty(FieldName), Columna.FieldName, FieldName))
            End Get
        End Property

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing Then Return ""
            If String.IsNullOrEmpty(DisplayFormat) Then Return value.ToString()
            If DisplayFormat.Contains("{") Then Return String.Format(DisplayFormat, value)
            If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(DisplayFormat, Nothing)
            Return value.ToString()
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property [ReadOnly] As Boolean
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean
        Public Property AllowGroup As DevExpress.Utils.DefaultBoolean
        Public Property ShowCaption As Boolean = True
        Public Property TabStop As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraGrid.GridSummaryItem)
        Private ReadOnly _columna As GridColumn
        Friend Sub New(columna As GridColumn)
            _columna = columna
        End Sub
        Public Sub AddRange(items As DevExpress.XtraGrid.GridSummaryItem())
            For Each i In items : Add(i) : Next
        End Sub
        Public Overloads Function Add(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String) As DevExpress.XtraGrid.GridColumnSummaryItem
            Dim i As New DevExpress.XtraGrid.GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            Add(i)
            Return i
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As DevExpress.XtraGrid.GridSummaryItem)
            MyBase.InsertItem(index, item)
            item.Columna = _columna
        End Sub
    End Class

    Public Class GridColumn
        Inherits Component
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _filtro As String = ""
        Friend View As ColumnView

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        Public Property FieldName As String = ""
        Public Property Caption As String
        Public Property Name As String
        Public Property Width As Integer = 75
        Public Property Tag As Object
        Public Property ToolTip As String
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Property ImageOptions As New DevExpress.XtraEditors.ButtonImageOptions
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property GroupFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = If(View Is Nothing, 0, View.Columns.Where(Function(c) c.Visible).Count() - 1)
                If Not value Then _visibleIndex = -1
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                _visible = value >= 0
            End Set
        End Property

        ''' <summary>The column's first summary computed over the view's rows, with its DisplayFormat.</summary>
        Public ReadOnly Property SummaryText As String
            Get
                If Summary.Count = 0 OrElse Summary(0).SummaryType = DevExpress.Data.SummaryItemType.None Then Return ""
                Return Summary(0).GetDisplayText(Summary(0).SummaryValue)
            End Get
        End Property

        ''' <summary>Text typed into the column's cell of the auto-filter row.</summary>
        Friend Property FiltroAutomatico As String
            Get
                Return _filtro
            End Get
            Set(value As String)
                If _filtro = If(value, "") Then Return
                _filtro = If(value, "")
                If View IsNot Nothing Then View.FiltroCambiado()
            End Set
        End Property

        Public Function GetCaption() As String
            Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
        End Function

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class TileViewColumn
        Inherits GridColumn
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As ColumnView
        Friend Sub New(view As ColumnView)
            _view = view
        End Sub
        Public Sub AddRange(columns As GridColumn())
            For Each c In columns : Add(c) : Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)
        Public Sub AddRange(items As GridColumnSortInfo())
            For Each i In items
                Add(i)
                i.Column.SortOrder = i.SortOrder
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Delegate Sub ValidateRowEventHandler(sender As Object, e As ValidateRowEventArgs)

    Public Class ValidateRowEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub InvalidRowExceptionEventHandler(sender As Object, e As InvalidRowExceptionEventArgs)

    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs
        Public Sub New(errorText As String, row As Object, rowHandle As Integer)
            Me.ErrorText = errorText
            Me.Row = row
            Me.RowHandle = rowHandle
        End Sub
        Public Property ErrorText As String
        Public Property ExceptionMode As DevExpress.XtraEditors.Controls.ExceptionMode
        Public ReadOnly Property Row As Object
        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Class ViewAppearances
        Public ReadOnly Property Row As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Empty As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ViewCaption As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Card As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class ViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AutoExpandAllGroups As Boolean
    End Class

    Public Class ViewOptionsMisc
        Public Property AllowFilter As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AutoExpandAllGroups As Boolean
        Public Property ShowDetailButtons As Boolean = True
    End Class

    ''' <summary>A view of the grid's rows; the row handles are the view's row numbers.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private _grid As GridControl
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property
        Public Property Name As String
        Public Property ViewCaption As String
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New ViewAppearances

        Friend Overridable Sub DatosCambiados(reinicio As Boolean)
        End Sub
        Friend Overridable Sub Presentar()
        End Sub
        Friend Sub Pulsado()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
        Friend Sub DoblePulsado()
            RaiseEvent DoubleClick(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' Empty in this stub, unlike DevExpress, where BeginUpdate on a view holds back its
        ''' repainting until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
    End Class

    ''' <summary>
    ''' Rows and columns over the grid's CurrencyManager: row handle r is the r-th row of the bound
    ''' list that passes the auto-filter; the focused row is the manager's position.
    ''' </summary>
    Public MustInherit Class ColumnView
        Inherits BaseView
        Private _foco As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Private _enFiltro As Boolean
        Private _editada As Boolean
        Private _validando As Boolean
        Private _filas As List(Of Integer)
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event InvalidRowException As InvalidRowExceptionEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event ColumnFilterChanged As EventHandler
        Public Event RowCountChanged As EventHandler

        Protected Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        ''' <summary>
        ''' Sort orders are only stored here. The view's rows keep the bound list's order, whereas
        ''' DevExpress reorders the rows by the sorted columns.
        ''' </summary>
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        Public ReadOnly Property OptionsBehavior As New ViewOptionsBehavior
        Public ReadOnly Property OptionsFilter As New ViewOptionsMisc
        Public Property FocusedColumn As GridColumn
        Public Property ActiveFilterEnabled As Boolean = True
        Private _filtro As String = ""

        ''' <summary>A criteria text ([Field] = 'x' And ...) that the view's rows must pass.</summary>
        Public Property ActiveFilterString As String
            Get
                Return _filtro
            End Get
            Set(value As String)
                _filtro = If(value, "")
                FiltroCambiado()
            End Set
        End Property

        ''' <summary>Reads a row's fields for the criteria of ActiveFilterString.</summary>
        Private Class Contexto
            Implements DevExpress.XtraReports.UI.ICriteriaContext
            Public Props As PropertyDescriptorCollection
            Public Item As Object
            Public Function Field(name As String) As Object Implements DevExpress.XtraReports.UI.ICriteriaContext.Field
                Dim p = If(Props.Find(name, True), Props.Find(name.Substring(name.LastIndexOf("."c) + 1), True))
                Return If(p Is Nothing, Nothing, p.GetValue(Item))
            End Function
            Public Function Parameter(name As String) As Object Implements DevExpress.XtraReports.UI.ICriteriaContext.Parameter
                Return Nothing
            End Function
            Public Function Aggregate(func As String, arg As DevExpress.XtraReports.UI.CriteriaNode) As Object Implements DevExpress.XtraReports.UI.ICriteriaContext.Aggregate
                Return Nothing
            End Function
        End Class

        Friend Function EsSoloLectura() As Boolean
            Return OptionsBehavior.ReadOnly OrElse Not OptionsBehavior.Editable
        End Function

        Private Function Gestor() As CurrencyManager
            Return If(GridControl Is Nothing, Nothing, GridControl.Gestor())
        End Function

        ''' <summary>List indexes of the view's rows: those passing the auto-filter.</summary>
        Private Function Filas() As List(Of Integer)
            Dim cm = Gestor()
            If cm Is Nothing Then Return New List(Of Integer)
            If _filas IsNot Nothing Then Return _filas
            Dim filtros = Columns.Where(Function(c) c.FiltroAutomatico <> "").ToList()
            Dim props = cm.GetItemProperties()
            Dim criterio = If(ActiveFilterEnabled, DevExpress.XtraReports.UI.CriteriaNode.Parse(_filtro), Nothing)
            Dim ctx As New Contexto With {.Props = props}
            Dim r As New List(Of Integer)
            For i = 0 To cm.Count - 1
                Dim item = cm.List(i)
                ctx.Item = item
                If filtros.All(Function(c) Pasa(props, item, c)) AndAlso
                    (criterio Is Nothing OrElse DevExpress.XtraReports.UI.CriteriaNode.IsTrue(criterio.Evaluate(ctx))) Then r.Add(i)
            Next
            _filas = r
            Return r
        End Function

        Private Shared Function Pasa(props As PropertyDescriptorCollection, item As Object, c As GridColumn) As Boolean
            Dim p = props.Find(c.FieldName, True)
            If p Is Nothing Then Return True
            Dim v = p.GetValue(item)
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            Dim texto = c.FiltroAutomatico
            If TypeOf v Is String Then Return DirectCast(v, String).IndexOf(texto, StringComparison.CurrentCultureIgnoreCase) >= 0
            If TypeOf v Is Date Then Return DirectCast(v, Date).ToString("d").StartsWith(texto, StringComparison.CurrentCultureIgnoreCase)
            Return String.Equals(Convert.ToString(v), texto, StringComparison.CurrentCultureIgnoreCase)
        End Function

        Friend Sub FiltroCambiado()
            _filas = Nothing
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
            Sincronizar()
            Presentar()
        End Sub

        Friend Overrides Sub DatosCambiados(reinicio As Boolean)
            If reinicio Then
                _filas = Nothing
                _editada = False
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End If
            Sincronizar()
        End Sub

        Friend Function HandleDeIndice(indice As Integer) As Integer
            If indice < 0 Then Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
            Dim h = Filas().IndexOf(indice)
            Return If(h < 0, DevExpress.XtraGrid.GridControl.InvalidRowHandle, h)
        End Function

        ''' <summary>Follows the manager's position: validates an edited row being left, then raises FocusedRowChanged.</summary>
        Private Sub Sincronizar()
            Dim cm = Gestor()
            Dim nuevo = If(cm Is Nothing OrElse cm.Count = 0, DevExpress.XtraGrid.GridControl.InvalidRowHandle, HandleDeIndice(cm.Position))
            If _enFiltro OrElse nuevo = _foco Then Return
            Validar()
            Dim anterior = _foco
            _foco = nuevo
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(anterior, nuevo))
        End Sub

        ''' <summary>Raises ValidateRow for the focused row when it was edited through the view.</summary>
        Private Function Validar() As Boolean
            If Not _editada OrElse _validando Then Return True
            _validando = True
            Try
                Dim e As New ValidateRowEventArgs(_foco, GetRow(_foco))
                RaiseEvent ValidateRow(Me, e)
                If Not e.Valid Then
                    ' Handlers may set ExceptionMode, but nothing here reads it, so no error
                    ' message appears. In DevExpress the default mode displays one and keeps focus
                    ' on the invalid row.
                    RaiseEvent InvalidRowException(Me, New InvalidRowExceptionEventArgs(e.ErrorText, e.Row, e.RowHandle))
                    Return False
                End If
                _editada = False
                Return True
            Finally
                _validando = False
            End Try
        End Function

        Public Property FocusedRowHandle As Integer
            Get
                If _enFiltro Then Return DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
                Return _foco
            End Get
            Set(value As Integer)
                If value = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                    _enFiltro = True
                    Return
                End If
                _enFiltro = False
                Dim cm = Gestor()
                If cm Is Nothing OrElse value < 0 OrElse value >= RowCount Then Return
                If value <> _foco AndAlso Not Validar() Then Return
                cm.Position = Filas()(value)
                Sincronizar()
            End Set
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return Filas().Count
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return Gestor().List(Filas()(rowHandle))
        End Function

        Private Function Propiedad(fieldName As String) As PropertyDescriptor
            Dim cm = Gestor()
            If cm Is Nothing OrElse fieldName Is Nothing Then Return Nothing
            Return cm.GetItemProperties().Find(fieldName, True)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            If rowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Return column.FiltroAutomatico
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim item = GetRow(rowHandle)
            Dim p = Propiedad(fieldName)
            If item Is Nothing OrElse p Is Nothing Then Return Nothing
            Return p.GetValue(item)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        ''' <summary>Writes the value into the bound row; an edit of the focused row is validated when the row is left.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            If rowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                column.FiltroAutomatico = If(value Is Nothing, "", value.ToString())
                Return
            End If
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim item = GetRow(rowHandle)
            Dim p = Propiedad(fieldName)
            If item Is Nothing OrElse p Is Nothing Then Return
            If value Is Nothing Then value = DBNull.Value
            If value IsNot DBNull.Value AndAlso p.PropertyType IsNot GetType(Object) AndAlso Not p.PropertyType.IsInstanceOfType(value) Then
                value = Convert.ChangeType(value, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            End If
            p.SetValue(item, value)
            CeldaEditada(rowHandle, Columns.ColumnByFieldName(fieldName))
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Friend Sub CeldaEditada(rowHandle As Integer, column As GridColumn)
            If rowHandle = _foco AndAlso Not _validando Then _editada = True
            _filas = Nothing
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, GetRowCellValue(rowHandle, column)))
            Presentar()
        End Sub

        ''' <summary>Opens the editor of the focused cell, or of the focused column in the auto-filter row.</summary>
        Public Sub ShowEditor()
            If GridControl Is Nothing Then Return
            Dim columna = If(FocusedColumn, Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).FirstOrDefault())
            If _enFiltro Then
                For Each caja As Control In GridControl.Filtros.Controls
                    If caja.Tag Is columna Then caja.Focus()
                Next
            ElseIf GridControl.Tabla.CurrentCell IsNot Nothing Then
                GridControl.Tabla.BeginEdit(True)
            End If
        End Sub

        Public Sub MoveNext()
            If FocusedRowHandle + 1 < RowCount Then FocusedRowHandle = _foco + 1
        End Sub

        ''' <summary>Empties every column's auto-filter cell, so all rows are shown again.</summary>
        Public Sub ResetAutoFilterConditions()
            For Each c In Columns
                c.FiltroAutomatico = ""
            Next
            If GridControl IsNot Nothing Then
                For Each caja As Control In GridControl.Filtros.Controls
                    caja.Text = ""
                Next
            End If
        End Sub

        ''' <summary>A summary of one field over the view's rows.</summary>
        Friend Function Resumir(tipo As DevExpress.Data.SummaryItemType, fieldName As String) As Object
            Dim valores As New List(Of Object)
            For r = 0 To RowCount - 1
                Dim v = GetRowCellValue(r, fieldName)
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then valores.Add(v)
            Next
            Select Case tipo
                Case DevExpress.Data.SummaryItemType.Count
                    Return RowCount
                Case DevExpress.Data.SummaryItemType.Sum
                    Return valores.Sum(Function(v) Convert.ToDecimal(v))
                Case DevExpress.Data.SummaryItemType.Average
                    If valores.Count = 0 Then Return Nothing
                    Return valores.Average(Function(v) Convert.ToDecimal(v))
                Case DevExpress.Data.SummaryItemType.Min
                    If valores.Count = 0 Then Return Nothing
                    Return valores.OrderBy(Function(v) v).First()
                Case DevExpress.Data.SummaryItemType.Max
                    If valores.Count = 0 Then Return Nothing
                    Return valores.OrderByDescending(Function(v) v).First()
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>Updates the shown table: auto-filter strip, footer summaries, hidden rows.</summary>
        Friend Overrides Sub Presentar()
            Dim g = GridControl
            If g Is Nothing OrElse Not g.IsHandleCreated OrElse g.MainView IsNot Me Then Return
            g.Filtros.Visible = MostrarFiltro()
            Dim pie = Columns.Where(Function(c) c.Summary.Count > 0).Select(Function(c) c.GetCaption() & ": " & c.SummaryText)
            g.Pie.Text = String.Join("    ", pie)
            g.Pie.Visible = MostrarPie()
            Dim visibles = New HashSet(Of Integer)(Filas())
            Dim cm = Gestor()
            For i = 0 To g.Tabla.Rows.Count - 1
                Dim ver = visibles.Contains(i) AndAlso FilaVisible(i)
                If g.Tabla.Rows(i).Visible <> ver AndAlso (cm Is Nothing OrElse cm.Position <> i) Then
                    Try
                        g.Tabla.Rows(i).Visible = ver
                    Catch ex As InvalidOperationException
                    End Try
                End If
            Next
        End Sub

        Protected Overridable Function MostrarFiltro() As Boolean
            Return False
        End Function

        Protected Overridable Function MostrarPie() As Boolean
            Return False
        End Function

        Protected Overridable Function FilaVisible(indice As Integer) As Boolean
            Return True
        End Function

        Public Sub ExportToXlsx(filePath As String)
            Exportar.Xlsx(Me, filePath)
        End Sub

        ''' <summary>
        ''' The options argument is ignored here, whereas DevExpress uses export options to shape
        ''' the written file.
        ''' </summary>
        Public Sub ExportToXlsx(filePath As String, options As Object)
            Exportar.Xlsx(Me, filePath)
        End Sub

        Public Sub ExportToPdf(filePath As String)
            Exportar.Pdf(Me, filePath)
        End Sub

        ''' <summary>Captions and rows of the visible columns, as the export writes them.</summary>
        Friend Function Contenido() As (Columnas As List(Of GridColumn), Filas As List(Of Object()))
            Dim cols = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            If cols.Count = 0 Then cols = Columns.ToList()
            Dim filas As New List(Of Object())
            For r = 0 To RowCount - 1
                Dim h = r
                filas.Add(cols.Select(Function(c) GetRowCellValue(h, c)).ToArray())
            Next
            Return (cols, filas)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Class GridOptionsView
        Public Property AllowCellMerge As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        ''' <summary>
        ''' Stored only. The shown table never offers a new-item row because AllowUserToAddRows is
        ''' off, whereas DevExpress shows one at the top or bottom.
        ''' </summary>
        Public Property NewItemRowPosition As NewItemRowPosition
    End Class

    ''' <summary>Rows and columns as a table; grouped by the first GroupCount sort columns.</summary>
    Public Class GridView
        Inherits ColumnView
        Private _expandidos As Integer = -1
        Public Sub New()
        End Sub
        Public Sub New(grid As DevExpress.XtraGrid.GridControl)
            GridControl = grid
        End Sub
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public Property GroupCount As Integer
        Public Property GroupFormat As String
        Public Property VertScrollVisibility As Integer

        ''' <summary>How many group levels are open: all of them, or none up to GroupCount.</summary>
        Public Sub ExpandAllGroups()
            _expandidos = -1
            Presentar()
        End Sub

        Public Sub CollapseAllGroups()
            _expandidos = 0
            Presentar()
        End Sub

        Public Sub ExpandGroupLevel(level As Integer)
            ExpandGroupLevel(level, False)
        End Sub

        Public Sub ExpandGroupLevel(level As Integer, recursive As Boolean)
            If _expandidos = -1 Then Return
            _expandidos = If(recursive, -1, Math.Max(_expandidos, level + 1))
            Presentar()
        End Sub

        ''' <summary>Whether data rows show: every group level above them is open.</summary>
        Public Function GroupsExpanded() As Boolean
            Return GroupCount = 0 OrElse _expandidos = -1 OrElse _expandidos >= GroupCount
        End Function

        Protected Overrides Function MostrarFiltro() As Boolean
            Return OptionsView.ShowAutoFilterRow
        End Function

        Protected Overrides Function MostrarPie() As Boolean
            Return OptionsView.ShowFooter
        End Function

        ''' <summary>
        ''' No group rows with negative handles are built here, unlike DevExpress grouping. A
        ''' collapsed level above GroupCount only hides every data row.
        ''' </summary>
        Protected Overrides Function FilaVisible(indice As Integer) As Boolean
            Return GroupsExpanded()
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Card

    Public Class CardOptionsView
        Public Property ShowViewCaption As Boolean
    End Class

    ''' <summary>The same rows as cards; shown as a table here.</summary>
    Public Class CardView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Public ReadOnly Property OptionsView As New CardOptionsView
        Public Property VertScrollVisibility As Integer
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Tile

    Public Delegate Sub TileViewItemClickEventHandler(sender As Object, e As TileViewItemClickEventArgs)

    Public Class TileViewItemClickEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
    End Class

    ''' <summary>The same rows as tiles; shown as a table here.</summary>
    Public Class TileView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Public Event ItemClick As TileViewItemClickEventHandler
        Public Sub New()
            ' Here ItemClick is raised from a double click on a table cell, whereas DevExpress
            ' raises it on a single click of a tile.
            AddHandler DoubleClick, Sub() RaiseEvent ItemClick(Me, New TileViewItemClickEventArgs(FocusedRowHandle))
        End Sub
    End Class

End Namespace
