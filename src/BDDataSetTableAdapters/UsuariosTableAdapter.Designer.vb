Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BDDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class UsuariosTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OleDbDataAdapter

        Private _connection As OleDbConnection

        Private _commandCollection() As OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property

        Protected ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Usuarios"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Usuarios WHERE (Id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Usuarios (Nombre, Clave, Op1, Op2, Op3, Op4, Op5, Op6, Op7, Op8, Op9"& _ 
                ", Op10, Op11, Op12, Op13, Op14, Op15, Op16, Op17, Op18, Op19, Op20) VALUES (?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Clave", OleDbType.WChar, 255, "Clave"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op1", OleDbType.[Boolean], 0, "Op1"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op2", OleDbType.[Boolean], 0, "Op2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op3", OleDbType.[Boolean], 0, "Op3"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op4", OleDbType.[Boolean], 0, "Op4"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op5", OleDbType.[Boolean], 0, "Op5"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op6", OleDbType.[Boolean], 0, "Op6"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op7", OleDbType.[Boolean], 0, "Op7"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op8", OleDbType.[Boolean], 0, "Op8"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op9", OleDbType.[Boolean], 0, "Op9"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op10", OleDbType.[Boolean], 0, "Op10"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op11", OleDbType.[Boolean], 0, "Op11"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op12", OleDbType.[Boolean], 0, "Op12"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op13", OleDbType.[Boolean], 0, "Op13"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op14", OleDbType.[Boolean], 0, "Op14"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op15", OleDbType.[Boolean], 0, "Op15"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op16", OleDbType.[Boolean], 0, "Op16"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op17", OleDbType.[Boolean], 0, "Op17"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op18", OleDbType.[Boolean], 0, "Op18"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op19", OleDbType.[Boolean], 0, "Op19"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Op20", OleDbType.[Boolean], 0, "Op20"))
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Usuarios SET Nombre = ?, Clave = ?, Op1 = ?, Op2 = ?, Op3 = ?, Op4 = ?, O"& _ 
                "p5 = ?, Op6 = ?, Op7 = ?, Op8 = ?, Op9 = ?, Op10 = ?, Op11 = ?, Op12 = ?, Op13 ="& _ 
                " ?, Op14 = ?, Op15 = ?, Op16 = ?, Op17 = ?, Op18 = ?, Op19 = ?, Op20 = ? WHERE ("& _ 
                "Id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Clave", OleDbType.WChar, 255, "Clave"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op1", OleDbType.[Boolean], 0, "Op1"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op2", OleDbType.[Boolean], 0, "Op2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op3", OleDbType.[Boolean], 0, "Op3"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op4", OleDbType.[Boolean], 0, "Op4"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op5", OleDbType.[Boolean], 0, "Op5"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op6", OleDbType.[Boolean], 0, "Op6"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op7", OleDbType.[Boolean], 0, "Op7"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op8", OleDbType.[Boolean], 0, "Op8"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op9", OleDbType.[Boolean], 0, "Op9"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op10", OleDbType.[Boolean], 0, "Op10"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op11", OleDbType.[Boolean], 0, "Op11"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op12", OleDbType.[Boolean], 0, "Op12"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op13", OleDbType.[Boolean], 0, "Op13"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op14", OleDbType.[Boolean], 0, "Op14"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op15", OleDbType.[Boolean], 0, "Op15"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op16", OleDbType.[Boolean], 0, "Op16"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op17", OleDbType.[Boolean], 0, "Op17"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op18", OleDbType.[Boolean], 0, "Op18"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op19", OleDbType.[Boolean], 0, "Op19"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Op20", OleDbType.[Boolean], 0, "Op20"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection()
            Me._connection.ConnectionString = Global.RaldeVan.My.MySettings.Default.Conexion
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Id, Nombre, Clave, Op1, Op2, Op3, Op4, Op5, Op6, Op7, Op8, Op9, Op10, Op1"& _ 
                "1, Op12, Op13, Op14, Op15, Op16, Op17, Op18, Op19, Op20 FROM Usuarios"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As BDDataSet.UsuariosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As BDDataSet.UsuariosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

End Namespace
