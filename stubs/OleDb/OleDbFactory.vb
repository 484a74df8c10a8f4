' Stand-in for the Access database engine: System.Data.OleDb handed on to SQLite (Mono.Data.Sqlite).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    ''' <summary>The provider that app.config registers under the invariant name System.Data.OleDb.</summary>
    Public NotInheritable Class OleDbFactory
        Inherits DbProviderFactory

        Public Shared ReadOnly Instance As New OleDbFactory()

        Public Overrides Function CreateConnection() As DbConnection
            Return New OleDbConnection()
        End Function

        Public Overrides Function CreateCommand() As DbCommand
            Return New OleDbCommand()
        End Function

        Public Overrides Function CreateParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function CreateDataAdapter() As DbDataAdapter
            Return New OleDbDataAdapter()
        End Function
    End Class

End Namespace
