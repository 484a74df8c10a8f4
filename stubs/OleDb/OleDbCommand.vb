' Stand-in for the Access database engine: System.Data.OleDb handed on to SQLite (Mono.Data.Sqlite).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Runs its SQL as written on the connection's SQLite database, each "?" taking the next
    ''' parameter's value in order.
    ''' </summary>
    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Shadows Property Connection As OleDbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel is an empty body here, so a running command is never interrupted, unlike the
        ''' OleDb provider, which tries to cancel execution.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here, while the OleDb provider creates a prepared version of the
        ''' command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = Sqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = Sqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Sqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>The same command on the SQLite connection, its parameters bound by position.</summary>
        Private Function Sqlite() As SqliteCommand
            Dim command = Connection.Sqlite.CreateCommand()
            command.CommandText = CommandText
            command.CommandTimeout = CommandTimeout
            command.Transaction = TryCast(DbTransaction, SqliteTransaction)
            For Each p As OleDbParameter In _parameters
                command.Parameters.Add(p.ForSqlite())
            Next
            Return command
        End Function
    End Class

End Namespace
