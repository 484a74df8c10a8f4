Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BDDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class DatosEmpresaTableAdapter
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
            tableMapping.DataSetTable = "DatosEmpresa"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM DatosEmpresa WHERE (Id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO DatosEmpresa (Nombre, Legal1, Legal2, Legal3, Legal4, Datolegal1, Da"& _ 
                "tolegal2, Datolegal3, Datolegal4, Direccion, Eslogan, Descripcion, Telefono, Cor"& _ 
                "reo, Web, Logo, Serial, ValorPuntos, UltimaFactura, UltimaCotiza, UltimoRecibo, "& _ 
                "RutaServer, DivicionPuntos, ImagenLogo) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Legal1", OleDbType.WChar, 255, "Legal1"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Legal2", OleDbType.WChar, 255, "Legal2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Legal3", OleDbType.WChar, 255, "Legal3"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Legal4", OleDbType.WChar, 255, "Legal4"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Datolegal1", OleDbType.WChar, 255, "Datolegal1"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Datolegal2", OleDbType.WChar, 255, "Datolegal2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Datolegal3", OleDbType.WChar, 255, "Datolegal3"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Datolegal4", OleDbType.WChar, 255, "Datolegal4"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Direccion", OleDbType.WChar, 255, "Direccion"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Eslogan", OleDbType.WChar, 255, "Eslogan"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Descripcion", OleDbType.WChar, 255, "Descripcion"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Telefono", OleDbType.WChar, 255, "Telefono"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Correo", OleDbType.WChar, 255, "Correo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Web", OleDbType.WChar, 255, "Web"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Logo", OleDbType.WChar, 255, "Logo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Serial", OleDbType.WChar, 255, "Serial"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorPuntos", OleDbType.[Double], 0, "ValorPuntos"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("UltimaFactura", OleDbType.[Integer], 0, "UltimaFactura"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("UltimaCotiza", OleDbType.[Integer], 0, "UltimaCotiza"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("UltimoRecibo", OleDbType.[Integer], 0, "UltimoRecibo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("RutaServer", OleDbType.WChar, 255, "RutaServer"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DivicionPuntos", OleDbType.[Double], 0, "DivicionPuntos"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ImagenLogo", OleDbType.LongVarBinary, 0, "ImagenLogo"))
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE DatosEmpresa SET Nombre = ?, Legal1 = ?, Legal2 = ?, Legal3 = ?, Legal4 ="& _ 
                " ?, Datolegal1 = ?, Datolegal2 = ?, Datolegal3 = ?, Datolegal4 = ?, Direccion = "& _ 
                "?, Eslogan = ?, Descripcion = ?, Telefono = ?, Correo = ?, Web = ?, Logo = ?, Se"& _ 
                "rial = ?, ValorPuntos = ?, UltimaFactura = ?, UltimaCotiza = ?, UltimoRecibo = ?"& _ 
                ", RutaServer = ?, DivicionPuntos = ?, ImagenLogo = ? WHERE (Id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Legal1", OleDbType.WChar, 255, "Legal1"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Legal2", OleDbType.WChar, 255, "Legal2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Legal3", OleDbType.WChar, 255, "Legal3"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Legal4", OleDbType.WChar, 255, "Legal4"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Datolegal1", OleDbType.WChar, 255, "Datolegal1"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Datolegal2", OleDbType.WChar, 255, "Datolegal2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Datolegal3", OleDbType.WChar, 255, "Datolegal3"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Datolegal4", OleDbType.WChar, 255, "Datolegal4"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Direccion", OleDbType.WChar, 255, "Direccion"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Eslogan", OleDbType.WChar, 255, "Eslogan"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Descripcion", OleDbType.WChar, 255, "Descripcion"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Telefono", OleDbType.WChar, 255, "Telefono"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Correo", OleDbType.WChar, 255, "Correo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Web", OleDbType.WChar, 255, "Web"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Logo", OleDbType.WChar, 255, "Logo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Serial", OleDbType.WChar, 255, "Serial"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorPuntos", OleDbType.[Double], 0, "ValorPuntos"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("UltimaFactura", OleDbType.[Integer], 0, "UltimaFactura"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("UltimaCotiza", OleDbType.[Integer], 0, "UltimaCotiza"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("UltimoRecibo", OleDbType.[Integer], 0, "UltimoRecibo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("RutaServer", OleDbType.WChar, 255, "RutaServer"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DivicionPuntos", OleDbType.[Double], 0, "DivicionPuntos"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ImagenLogo", OleDbType.LongVarBinary, 0, "ImagenLogo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection()
            Me._connection.ConnectionString = Global.RaldeVan.My.MySettings.Default.Conexion
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(2) {}
            Me._commandCollection(0) = New OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Id, Nombre, Legal1, Legal2, Legal3, Legal4, Datolegal1, Datolegal2, Datol"& _ 
                "egal3, Datolegal4, Direccion, Eslogan, Descripcion, Telefono, Correo, Web, Logo,"& _ 
                " Serial, ValorPuntos, UltimaFactura, UltimaCotiza, UltimoRecibo, RutaServer, Div"& _ 
                "icionPuntos, ImagenLogo FROM DatosEmpresa"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE DatosEmpresa SET UltimaFactura = ? WHERE (Id = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("UltimaFactura", OleDbType.[Integer], 0, "UltimaFactura"))
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._commandCollection(2) = New OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE DatosEmpresa SET UltimaFactura = ?, UltimaCotiza = ?, UltimoRecibo = ? WH"& _ 
                "ERE (Id = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New OleDbParameter("UltimaFactura", OleDbType.[Integer], 0, "UltimaFactura"))
            Me._commandCollection(2).Parameters.Add(New OleDbParameter("UltimaCotiza", OleDbType.[Integer], 0, "UltimaCotiza"))
            Me._commandCollection(2).Parameters.Add(New OleDbParameter("UltimoRecibo", OleDbType.[Integer], 0, "UltimoRecibo"))
            Me._commandCollection(2).Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As BDDataSet.DatosEmpresaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As BDDataSet.DatosEmpresaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        Public Overloads Overridable Function UpdateFactura(ByVal UltimaFactura As Global.System.Nullable(Of Integer), ByVal Original_Id As Integer) As Integer
            Dim command As OleDbCommand = Me.CommandCollection(1)
            If (UltimaFactura.HasValue = true) Then
                command.Parameters(0).Value = CType(UltimaFactura.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(Original_Id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function

        Public Overloads Overridable Function UpdateNumeracion(ByVal UltimaFactura As Global.System.Nullable(Of Integer), ByVal UltimaCotiza As Global.System.Nullable(Of Integer), ByVal UltimoRecibo As Global.System.Nullable(Of Integer), ByVal Original_Id As Integer) As Integer
            Dim command As OleDbCommand = Me.CommandCollection(2)
            If (UltimaFactura.HasValue = true) Then
                command.Parameters(0).Value = CType(UltimaFactura.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (UltimaCotiza.HasValue = true) Then
                command.Parameters(1).Value = CType(UltimaCotiza.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (UltimoRecibo.HasValue = true) Then
                command.Parameters(2).Value = CType(UltimoRecibo.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            command.Parameters(3).Value = CType(Original_Id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class

End Namespace
