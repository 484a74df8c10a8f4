Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BDDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class IngresoFacturasTableAdapter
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
            tableMapping.DataSetTable = "IngresoFacturas"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM IngresoFacturas WHERE (Id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO IngresoFacturas (FechaIngreso, TipoDocumento, NoDocumento, NoOrden, "& _ 
                "ProveedorPro, RequeridoPor, CodigoBarraPro, CostoVenta, NombrePro, MarcaPro, Cat"& _ 
                "egoriaPro, CantidadIngreso, Foto, PrecioCompra, PorcentajeGana, TotalPrecio, Med"& _ 
                "ida, CantidadCaja, LugarPro, ImagenPro, Impuesto, Alerta, Usuario, Minimo, Obser"& _ 
                "vaciones) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FechaIngreso", OleDbType.[Date], 0, "FechaIngreso"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("TipoDocumento", OleDbType.WChar, 255, "TipoDocumento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NoDocumento", OleDbType.WChar, 255, "NoDocumento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NoOrden", OleDbType.WChar, 255, "NoOrden"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ProveedorPro", OleDbType.WChar, 255, "ProveedorPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("RequeridoPor", OleDbType.WChar, 255, "RequeridoPor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CodigoBarraPro", OleDbType.WChar, 255, "CodigoBarraPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CostoVenta", OleDbType.[Double], 0, "CostoVenta"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NombrePro", OleDbType.WChar, 255, "NombrePro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("MarcaPro", OleDbType.WChar, 255, "MarcaPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CategoriaPro", OleDbType.WChar, 255, "CategoriaPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CantidadIngreso", OleDbType.[Double], 0, "CantidadIngreso"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Foto", OleDbType.WChar, 255, "Foto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("PrecioCompra", OleDbType.[Double], 0, "PrecioCompra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("PorcentajeGana", OleDbType.[Double], 0, "PorcentajeGana"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("TotalPrecio", OleDbType.[Double], 0, "TotalPrecio"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Medida", OleDbType.WChar, 255, "Medida"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CantidadCaja", OleDbType.[Double], 0, "CantidadCaja"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("LugarPro", OleDbType.WChar, 255, "LugarPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ImagenPro", OleDbType.LongVarBinary, 0, "ImagenPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Impuesto", OleDbType.[Double], 0, "Impuesto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Alerta", OleDbType.[Boolean], 0, "Alerta"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Usuario", OleDbType.WChar, 255, "Usuario"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Minimo", OleDbType.[Double], 0, "Minimo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Observaciones", OleDbType.WChar, 255, "Observaciones"))
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE IngresoFacturas SET FechaIngreso = ?, TipoDocumento = ?, NoDocumento = ?,"& _ 
                " NoOrden = ?, ProveedorPro = ?, RequeridoPor = ?, CodigoBarraPro = ?, CostoVenta"& _ 
                " = ?, NombrePro = ?, MarcaPro = ?, CategoriaPro = ?, CantidadIngreso = ?, Foto ="& _ 
                " ?, PrecioCompra = ?, PorcentajeGana = ?, TotalPrecio = ?, Medida = ?, CantidadC"& _ 
                "aja = ?, LugarPro = ?, ImagenPro = ?, Impuesto = ?, Alerta = ?, Usuario = ?, Min"& _ 
                "imo = ?, Observaciones = ? WHERE (Id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FechaIngreso", OleDbType.[Date], 0, "FechaIngreso"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("TipoDocumento", OleDbType.WChar, 255, "TipoDocumento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NoDocumento", OleDbType.WChar, 255, "NoDocumento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NoOrden", OleDbType.WChar, 255, "NoOrden"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ProveedorPro", OleDbType.WChar, 255, "ProveedorPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("RequeridoPor", OleDbType.WChar, 255, "RequeridoPor"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CodigoBarraPro", OleDbType.WChar, 255, "CodigoBarraPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CostoVenta", OleDbType.[Double], 0, "CostoVenta"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NombrePro", OleDbType.WChar, 255, "NombrePro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("MarcaPro", OleDbType.WChar, 255, "MarcaPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CategoriaPro", OleDbType.WChar, 255, "CategoriaPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CantidadIngreso", OleDbType.[Double], 0, "CantidadIngreso"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Foto", OleDbType.WChar, 255, "Foto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("PrecioCompra", OleDbType.[Double], 0, "PrecioCompra"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("PorcentajeGana", OleDbType.[Double], 0, "PorcentajeGana"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("TotalPrecio", OleDbType.[Double], 0, "TotalPrecio"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Medida", OleDbType.WChar, 255, "Medida"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CantidadCaja", OleDbType.[Double], 0, "CantidadCaja"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("LugarPro", OleDbType.WChar, 255, "LugarPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ImagenPro", OleDbType.LongVarBinary, 0, "ImagenPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Impuesto", OleDbType.[Double], 0, "Impuesto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Alerta", OleDbType.[Boolean], 0, "Alerta"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Usuario", OleDbType.WChar, 255, "Usuario"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Minimo", OleDbType.[Double], 0, "Minimo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Observaciones", OleDbType.WChar, 255, "Observaciones"))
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
            Me._commandCollection(0).CommandText = "SELECT Id, FechaIngreso, TipoDocumento, NoDocumento, NoOrden, ProveedorPro, Requ"& _ 
                "eridoPor, CodigoBarraPro, CostoVenta, NombrePro, MarcaPro, CategoriaPro, Cantida"& _ 
                "dIngreso, Foto, PrecioCompra, PorcentajeGana, TotalPrecio, Medida, CantidadCaja,"& _ 
                " LugarPro, ImagenPro, Impuesto, Alerta, Usuario, Minimo, Observaciones FROM Ingr"& _ 
                "esoFacturas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT SUM(TotalPrecio) FROM IngresoFacturas WHERE (FechaIngreso >= ?) AND (Fech"& _ 
                "aIngreso <= ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("FechaIngreso", OleDbType.[Date], 0, "FechaIngreso"))
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("FechaIngreso1", OleDbType.[Date], 0, "FechaIngreso"))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As BDDataSet.IngresoFacturasDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As BDDataSet.IngresoFacturasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        Public Overloads Overridable Function SumFacturasRangoFechas(ByVal FechaIngreso As Global.System.Nullable(Of Date), ByVal FechaIngreso1 As Global.System.Nullable(Of Date)) As Object
            Dim command As OleDbCommand = Me.CommandCollection(1)
            If (FechaIngreso.HasValue = true) Then
                command.Parameters(0).Value = CType(FechaIngreso.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FechaIngreso1.HasValue = true) Then
                command.Parameters(1).Value = CType(FechaIngreso1.Value,Date)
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
