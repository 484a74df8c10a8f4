Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BDDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CreditosTableAdapter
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
            tableMapping.DataSetTable = "Creditos"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Creditos WHERE (Id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Id", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id", DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Creditos (Numero, Valor, Proveedor, Descripcion, Estado, TipoPago, D"& _ 
                "escripcionPago, Foto, NumeroPago, DescuentoCredito, ValorPagado, TotalDeuda, Ima"& _ 
                "genDocumento, Seleccionado, FechaCredito, FechaPago) VALUES (?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Numero", OleDbType.WChar, 255, "Numero"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Valor", OleDbType.[Double], 0, "Valor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Proveedor", OleDbType.WChar, 255, "Proveedor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Descripcion", OleDbType.WChar, 255, "Descripcion"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Estado", OleDbType.WChar, 255, "Estado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("TipoPago", OleDbType.WChar, 255, "TipoPago"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DescripcionPago", OleDbType.WChar, 255, "DescripcionPago"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Foto", OleDbType.WChar, 255, "Foto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NumeroPago", OleDbType.WChar, 255, "NumeroPago"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DescuentoCredito", OleDbType.[Double], 0, "DescuentoCredito"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ValorPagado", OleDbType.[Double], 0, "ValorPagado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("TotalDeuda", OleDbType.[Double], 0, "TotalDeuda"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ImagenDocumento", OleDbType.LongVarBinary, 0, "ImagenDocumento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Seleccionado", OleDbType.[Boolean], 0, "Seleccionado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FechaCredito", OleDbType.[Date], 0, "FechaCredito"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FechaPago", OleDbType.[Date], 0, "FechaPago"))
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Creditos SET Numero = ?, Valor = ?, Proveedor = ?, Descripcion = ?, Estad"& _ 
                "o = ?, TipoPago = ?, DescripcionPago = ?, Foto = ?, NumeroPago = ?, DescuentoCre"& _ 
                "dito = ?, ValorPagado = ?, TotalDeuda = ?, ImagenDocumento = ?, Seleccionado = ?"& _ 
                ", FechaCredito = ?, FechaPago = ? WHERE (Id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Numero", OleDbType.WChar, 255, "Numero"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Valor", OleDbType.[Double], 0, "Valor"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Proveedor", OleDbType.WChar, 255, "Proveedor"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Descripcion", OleDbType.WChar, 255, "Descripcion"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Estado", OleDbType.WChar, 255, "Estado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("TipoPago", OleDbType.WChar, 255, "TipoPago"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DescripcionPago", OleDbType.WChar, 255, "DescripcionPago"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Foto", OleDbType.WChar, 255, "Foto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NumeroPago", OleDbType.WChar, 255, "NumeroPago"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DescuentoCredito", OleDbType.[Double], 0, "DescuentoCredito"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ValorPagado", OleDbType.[Double], 0, "ValorPagado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("TotalDeuda", OleDbType.[Double], 0, "TotalDeuda"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ImagenDocumento", OleDbType.LongVarBinary, 0, "ImagenDocumento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Seleccionado", OleDbType.[Boolean], 0, "Seleccionado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FechaCredito", OleDbType.[Date], 0, "FechaCredito"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FechaPago", OleDbType.[Date], 0, "FechaPago"))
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
            Me._commandCollection(0).CommandText = "SELECT Id, Numero, Valor, Proveedor, Descripcion, Estado, TipoPago, DescripcionP"& _ 
                "ago, Foto, NumeroPago, DescuentoCredito, ValorPagado, TotalDeuda, ImagenDocument"& _ 
                "o, Seleccionado, FechaCredito, FechaPago FROM Creditos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Id, Numero, Valor, Proveedor, Descripcion, Estado, TipoPago, DescripcionP"& _ 
                "ago, Foto, NumeroPago, DescuentoCredito, ValorPagado, TotalDeuda, ImagenDocument"& _ 
                "o, Seleccionado, FechaCredito, FechaPago FROM Creditos WHERE (Proveedor = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New OleDbParameter("Proveedor", OleDbType.WChar, 255, "Proveedor"))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As BDDataSet.CreditosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function BuscarCreditosCliente(ByVal dataTable As BDDataSet.CreditosDataTable, ByVal Proveedor As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Proveedor Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Proveedor,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As BDDataSet.CreditosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

End Namespace
