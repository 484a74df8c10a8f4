Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BDDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class BDProductosTableAdapter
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
            tableMapping.DataSetTable = "BDProductos"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM BDProductos WHERE (Id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO BDProductos (CodigoBarra, Nombre, Descripcion, Marca, Proveedor, Cos"& _ 
                "toCompra, CostoVenta, Cantidad, FechaIngreso, FechaVence, Foto, Impuesto, Porcen"& _ 
                "tajeGana, Categoria, LugarPro, Alerta, Minimo, Medida, CantidadCaja, ValorCalcul"& _ 
                "ado, ImagenPro, ValorGanancia, TipoDescuento, ValorD1, ValorD2, ValorD3, ValorD4"& _ 
                ") VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CodigoBarra", OleDbType.WChar, 255, "CodigoBarra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Descripcion", OleDbType.WChar, 255, "Descripcion"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Marca", OleDbType.WChar, 255, "Marca"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Proveedor", OleDbType.WChar, 255, "Proveedor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CostoCompra", OleDbType.[Double], 0, "CostoCompra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CostoVenta", OleDbType.[Double], 0, "CostoVenta"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Cantidad", OleDbType.[Double], 0, "Cantidad"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FechaIngreso", OleDbType.[Date], 0, "FechaIngreso"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FechaVence", OleDbType.[Date], 0, "FechaVence"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Foto", OleDbType.WChar, 255, "Foto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Impuesto", OleDbType.[Double], 0, "Impuesto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("PorcentajeGana", OleDbType.[Double], 0, "PorcentajeGana"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Categoria", OleDbType.WChar, 255, "Categoria"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("LugarPro", OleDbType.WChar, 255, "LugarPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Alerta", OleDbType.[Boolean], 0, "Alerta"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Minimo", OleDbType.[Double], 0, "Minimo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Medida", OleDbType.WChar, 255, "Medida"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CantidadCaja", OleDbType.[Double], 0, "CantidadCaja"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorCalculado", OleDbType.[Boolean], 0, "ValorCalculado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ImagenPro", OleDbType.LongVarBinary, 0, "ImagenPro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorGanancia", OleDbType.[Double], 0, "ValorGanancia"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("TipoDescuento", OleDbType.WChar, 255, "TipoDescuento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorD1", OleDbType.[Double], 0, "ValorD1"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorD2", OleDbType.[Double], 0, "ValorD2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorD3", OleDbType.[Double], 0, "ValorD3"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorD4", OleDbType.[Double], 0, "ValorD4"))
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE BDProductos SET CodigoBarra = ?, Nombre = ?, Descripcion = ?, Marca = ?, "& _ 
                "Proveedor = ?, CostoCompra = ?, CostoVenta = ?, Cantidad = ?, FechaIngreso = ?, "& _ 
                "FechaVence = ?, Foto = ?, Impuesto = ?, PorcentajeGana = ?, Categoria = ?, Lugar"& _ 
                "Pro = ?, Alerta = ?, Minimo = ?, Medida = ?, CantidadCaja = ?, ValorCalculado = "& _ 
                "?, ImagenPro = ?, ValorGanancia = ?, TipoDescuento = ?, ValorD1 = ?, ValorD2 = ?"& _ 
                ", ValorD3 = ?, ValorD4 = ? WHERE (Id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CodigoBarra", OleDbType.WChar, 255, "CodigoBarra"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Nombre", OleDbType.WChar, 255, "Nombre"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Descripcion", OleDbType.WChar, 255, "Descripcion"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Marca", OleDbType.WChar, 255, "Marca"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Proveedor", OleDbType.WChar, 255, "Proveedor"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CostoCompra", OleDbType.[Double], 0, "CostoCompra"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CostoVenta", OleDbType.[Double], 0, "CostoVenta"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Cantidad", OleDbType.[Double], 0, "Cantidad"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FechaIngreso", OleDbType.[Date], 0, "FechaIngreso"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FechaVence", OleDbType.[Date], 0, "FechaVence"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Foto", OleDbType.WChar, 255, "Foto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Impuesto", OleDbType.[Double], 0, "Impuesto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("PorcentajeGana", OleDbType.[Double], 0, "PorcentajeGana"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Categoria", OleDbType.WChar, 255, "Categoria"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("LugarPro", OleDbType.WChar, 255, "LugarPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Alerta", OleDbType.[Boolean], 0, "Alerta"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Minimo", OleDbType.[Double], 0, "Minimo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Medida", OleDbType.WChar, 255, "Medida"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CantidadCaja", OleDbType.[Double], 0, "CantidadCaja"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorCalculado", OleDbType.[Boolean], 0, "ValorCalculado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ImagenPro", OleDbType.LongVarBinary, 0, "ImagenPro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorGanancia", OleDbType.[Double], 0, "ValorGanancia"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("TipoDescuento", OleDbType.WChar, 255, "TipoDescuento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorD1", OleDbType.[Double], 0, "ValorD1"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorD2", OleDbType.[Double], 0, "ValorD2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorD3", OleDbType.[Double], 0, "ValorD3"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorD4", OleDbType.[Double], 0, "ValorD4"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDbConnection()
            Me._connection.ConnectionString = Global.RaldeVan.My.MySettings.Default.Conexion
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDbCommand(3) {}
            Me._commandCollection(0) = New OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Id, CodigoBarra, Nombre, Descripcion, Marca, Proveedor, CostoCompra, Cost"& _ 
                "oVenta, Cantidad, FechaIngreso, FechaVence, Foto, Impuesto, PorcentajeGana, Cate"& _ 
                "goria, LugarPro, Alerta, Minimo, Medida, CantidadCaja, ValorCalculado, ImagenPro"& _ 
                ", ValorGanancia, TipoDescuento, ValorD1, ValorD2, ValorD3, ValorD4 FROM BDProduc"& _ 
                "tos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Id, CodigoBarra, Nombre, Descripcion, Marca, Proveedor, CostoCompra, Cost"& _ 
                "oVenta, Cantidad, FechaIngreso, FechaVence, Foto, Impuesto, PorcentajeGana, Cate"& _ 
                "goria, LugarPro, Alerta, Minimo, Medida, CantidadCaja, ValorCalculado, ImagenPro"& _ 
                ", ValorGanancia, TipoDescuento, ValorD1, ValorD2, ValorD3, ValorD4 FROM BDProduc"& _ 
                "tos WHERE (Categoria = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("Categoria", OleDbType.WChar, 255, "Categoria"))
            Me._commandCollection(2) = New OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Id, CodigoBarra, Nombre, Descripcion, Marca, Proveedor, CostoCompra, Cost"& _ 
                "oVenta, Cantidad, FechaIngreso, FechaVence, Foto, Impuesto, PorcentajeGana, Cate"& _ 
                "goria, LugarPro, Alerta, Minimo, Medida, CantidadCaja, ValorCalculado, ImagenPro"& _ 
                ", ValorGanancia, TipoDescuento, ValorD1, ValorD2, ValorD3, ValorD4 FROM BDProduc"& _ 
                "tos WHERE (Categoria = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New OleDbParameter("Categoria", OleDbType.WChar, 255, "Categoria"))
            Me._commandCollection(3) = New OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE BDProductos SET Cantidad = ? WHERE (Id = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New OleDbParameter("Cantidad", OleDbType.[Double], 0, "Cantidad"))
            Me._commandCollection(3).Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As BDDataSet.BDProductosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function BuscarServicio(ByVal dataTable As BDDataSet.BDProductosDataTable, ByVal Categoria As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Categoria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Categoria,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Categorias(ByVal dataTable As BDDataSet.BDProductosDataTable, ByVal Categoria As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Categoria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Categoria,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As BDDataSet.BDProductosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        Public Overloads Overridable Function UpdateCantidadProducto(ByVal Cantidad As Global.System.Nullable(Of Double), ByVal Original_Id As Integer) As Integer
            Dim command As OleDbCommand = Me.CommandCollection(3)
            If (Cantidad.HasValue = true) Then
                command.Parameters(0).Value = CType(Cantidad.Value,Double)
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
    End Class

End Namespace
