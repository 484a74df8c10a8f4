Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BDDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ProveedoresTableAdapter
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
            tableMapping.DataSetTable = "Proveedores"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Proveedores WHERE (Id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Proveedores (Nombre, Legal1, Legal2, Legal3, DatoLegal1, DatoLegal2,"& _ 
                " DatoLegal3, Direccion, Telefono, Encargado, Correo, NCuenta) VALUES (?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Legal1", OleDbType.WChar, 255, "Legal1"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Legal2", OleDbType.WChar, 255, "Legal2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Legal3", OleDbType.WChar, 255, "Legal3"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DatoLegal1", OleDbType.WChar, 255, "DatoLegal1"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DatoLegal2", OleDbType.WChar, 255, "DatoLegal2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DatoLegal3", OleDbType.WChar, 255, "DatoLegal3"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Direccion", OleDbType.WChar, 255, "Direccion"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Telefono", OleDbType.WChar, 255, "Telefono"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Encargado", OleDbType.WChar, 255, "Encargado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Correo", OleDbType.WChar, 255, "Correo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NCuenta", OleDbType.WChar, 255, "NCuenta"))
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Proveedores SET Nombre = ?, Legal1 = ?, Legal2 = ?, Legal3 = ?, DatoLegal"& _ 
                "1 = ?, DatoLegal2 = ?, DatoLegal3 = ?, Direccion = ?, Telefono = ?, Encargado = "& _ 
                "?, Correo = ?, NCuenta = ? WHERE (Id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Legal1", OleDbType.WChar, 255, "Legal1"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Legal2", OleDbType.WChar, 255, "Legal2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Legal3", OleDbType.WChar, 255, "Legal3"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DatoLegal1", OleDbType.WChar, 255, "DatoLegal1"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DatoLegal2", OleDbType.WChar, 255, "DatoLegal2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DatoLegal3", OleDbType.WChar, 255, "DatoLegal3"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Direccion", OleDbType.WChar, 255, "Direccion"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Telefono", OleDbType.WChar, 255, "Telefono"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Encargado", OleDbType.WChar, 255, "Encargado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Correo", OleDbType.WChar, 255, "Correo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NCuenta", OleDbType.WChar, 255, "NCuenta"))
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
            Me._commandCollection(0).CommandText = "SELECT Id, Nombre, Legal1, Legal2, Legal3, DatoLegal1, DatoLegal2, DatoLegal3, D"& _ 
                "ireccion, Telefono, Encargado, Correo, NCuenta FROM Proveedores"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As BDDataSet.ProveedoresDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As BDDataSet.ProveedoresDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

End Namespace
