Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BDDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ControlGastosTableAdapter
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
            tableMapping.DataSetTable = "ControlGastos"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ControlGastos WHERE (Id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ControlGastos (Fecha, Motivo, Total) VALUES (?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Fecha", OleDbType.[Date], 0, "Fecha"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Motivo", OleDbType.WChar, 255, "Motivo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Total", OleDbType.[Double], 0, "Total"))
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ControlGastos SET Fecha = ?, Motivo = ?, Total = ? WHERE (Id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Fecha", OleDbType.[Date], 0, "Fecha"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Motivo", OleDbType.WChar, 255, "Motivo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Total", OleDbType.[Double], 0, "Total"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection()
            Me._connection.ConnectionString = Global.RaldeVan.My.MySettings.Default.Conexion
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(1) {}
            Me._commandCollection(0) = New OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Id, Fecha, Motivo, Total FROM ControlGastos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT SUM(Total) FROM ControlGastos WHERE (Fecha >= ?) AND (Fecha <= ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("Fecha", OleDbType.[Date], 0, "Fecha"))
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("Fecha1", OleDbType.[Date], 0, "Fecha"))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As BDDataSet.ControlGastosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As BDDataSet.ControlGastosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        Public Overloads Overridable Function SumTotalRangoFechas(ByVal Fecha As Global.System.Nullable(Of Date), ByVal Fecha1 As Global.System.Nullable(Of Date)) As Object
            Dim command As OleDbCommand = Me.CommandCollection(1)
            If (Fecha.HasValue = true) Then
                command.Parameters(0).Value = CType(Fecha.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Fecha1.HasValue = true) Then
                command.Parameters(1).Value = CType(Fecha1.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class

End Namespace
