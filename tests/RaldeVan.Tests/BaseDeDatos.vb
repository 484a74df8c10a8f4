Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Makes a fresh database from src/BD.sql in a temp folder and points the program's connection
''' (|DataDirectory|) at it.
''' </summary>
Public Module BaseDeDatos
    Public Function Nueva() As String
        Dim carpeta = Path.Combine(Path.GetTempPath(), "raldevan-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(carpeta, "BD.db"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BD.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", carpeta)
        Return carpeta
    End Function

    ''' <summary>Runs a query on the test database and returns its rows.</summary>
    Public Function Consulta(sql As String, ParamArray valores() As Object) As DataTable
        Dim tabla As New DataTable()
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "BD.db"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                For Each v In valores
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
                Next
                tabla.Load(cmd.ExecuteReader())
            End Using
        End Using
        Return tabla
    End Function
End Module
