' Stand-in for the Access database engine: System.Data.OleDb handed on to SQLite (Mono.Data.Sqlite).
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>The Access column types that the commands' parameters name.</summary>
    Public Enum OleDbType
        ''' <summary>
        ''' Members here take consecutive values from zero. In System.Data.OleDb each member carries
        ''' its OLE DB type code, so casting an OleDbType to or from a number gives other results
        ''' here than in the library.
        ''' </summary>
        Empty
        [Boolean]
        [Integer]
        SmallInt
        BigInt
        [Single]
        [Double]
        Currency
        [Decimal]
        Numeric
        [Date]
        DBDate
        DBTimeStamp
        WChar
        VarWChar
        LongVarWChar
        Binary
        LongVarBinary
        [Variant]
    End Enum

    ''' <summary>
    ''' A parameter of an OleDbCommand. Its value goes to SQLite as the OleDbType asks: numbers as
    ''' numbers, dates as "yyyy-MM-dd HH:mm:ss" text (so that dates compare in order), DBNull kept.
    ''' </summary>
    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            Me.ParameterName = name
            Me.OleDbType = dataType
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, srcColumn As String)
            Me.New(name, dataType)
            Me.Size = size
            Me.SourceColumn = srcColumn
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.ParameterName = parameterName
            Me.OleDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Shadows Property Precision As Byte
        Public Shadows Property Scale As Byte

        Public Overrides Property DbType As DbType
            Get
                Select Case OleDbType
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric : Return DbType.Decimal
                    ' DBDate reads back as DateTime here, whereas System.Data.OleDb gives
                    ' DbType.Date for it.
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp : Return DbType.DateTime
                    Case OleDbType.Binary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case OleDbType.[Variant], OleDbType.Empty : Return DbType.Object
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                ' Setting DbType maps onto this smaller enum: Date and DateTime both give Date,
                ' Byte gives SmallInt and Binary gives LongVarBinary, where System.Data.OleDb
                ' gives DBDate, DBTimeStamp, UnsignedTinyInt and VarBinary. Any type with no case
                ' here, such as Guid, becomes VarWChar.
                Select Case value
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Int16, DbType.Byte : OleDbType = OleDbType.SmallInt
                    Case DbType.Int64 : OleDbType = OleDbType.BigInt
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Currency : OleDbType = OleDbType.Currency
                    Case DbType.Decimal : OleDbType = OleDbType.Decimal
                    Case DbType.Date, DbType.DateTime : OleDbType = OleDbType.Date
                    Case DbType.Binary : OleDbType = OleDbType.LongVarBinary
                    Case DbType.Object : OleDbType = OleDbType.[Variant]
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            OleDbType = OleDbType.VarWChar
        End Sub

        ''' <summary>The SQLite parameter with the value converted as the OleDbType asks.</summary>
        Friend Function ForSqlite() As SqliteParameter
            Dim tipo = DbType
            Dim valor = Value
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then
                tipo = DbType.Object
                valor = DBNull.Value
            Else
                Select Case tipo
                    Case DbType.DateTime
                        tipo = DbType.String
                        valor = CDate(valor).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                    Case DbType.Single, DbType.Double, DbType.Currency, DbType.Decimal
                        tipo = DbType.Double
                        valor = CDbl(valor)
                    Case DbType.Int16, DbType.Int32, DbType.Int64
                        tipo = DbType.Int64
                        valor = CLng(valor)
                    Case DbType.Boolean
                        valor = CBool(valor)
                    Case DbType.String
                        valor = CStr(valor)
                End Select
            End If
            Return New SqliteParameter(tipo) With {.Value = valor}
        End Function
    End Class

    ''' <summary>The parameters of an OleDbCommand, in the order of its "?" marks.</summary>
    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        ''' <summary>
        ''' Neither Add checks for Nothing or for a parameter already held by another collection,
        ''' whereas System.Data.OleDb rejects both with an exception.
        ''' </summary>
        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As OleDbParameter
            Get
                ' A name that is not found gives index -1, so List throws
                ' ArgumentOutOfRangeException here, where System.Data.OleDb throws
                ' IndexOutOfRangeException.
                Return _items(IndexOf(parameterName))
            End Get
            Set(value As OleDbParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overloads Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
