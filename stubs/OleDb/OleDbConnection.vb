' Stand-in for the Access database engine: System.Data.OleDb handed on to SQLite (Mono.Data.Sqlite).
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Connection to the database file that the Access connection string's Data Source names:
    ''' |DataDirectory| is AppDomain's "DataDirectory" when set, else the program's folder, and a
    ''' relative path is relative to the program's folder. Provider and other keys are ignored.
    ''' </summary>
    Public Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Sqlite As New SqliteConnection()
        Private _connectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim valores As New DbConnectionStringBuilder With {.ConnectionString = _connectionString}
                Dim origen As Object = Nothing
                If Not valores.TryGetValue("Data Source", origen) Then Return ""
                Dim carpeta = AppDomain.CurrentDomain.BaseDirectory
                Dim datos = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                Dim ruta = CStr(origen).Replace("|DataDirectory|", If(String.IsNullOrEmpty(datos), carpeta, datos))
                Return Path.Combine(carpeta, ruta.Replace("\"c, Path.DirectorySeparatorChar))
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>Opens the file that Data Source names now (|DataDirectory| as it stands when opened).</summary>
        Public Overrides Sub Open()
            Sqlite.ConnectionString = New SqliteConnectionStringBuilder With {.DataSource = DataSource}.ToString()
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
