Option Strict Off
Option Explicit On

Namespace BDDataSetTableAdapters

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _bDProductosTableAdapter As BDProductosTableAdapter

        Private _categoriasProTableAdapter As CategoriasProTableAdapter

        Private _clientesPuntosTableAdapter As ClientesPuntosTableAdapter

        Private _clientesTableAdapter As ClientesTableAdapter

        Private _controlGastosTableAdapter As ControlGastosTableAdapter

        Private _cotizacionTableAdapter As CotizacionTableAdapter

        Private _creditosTableAdapter As CreditosTableAdapter

        Private _datosEmpresaTableAdapter As DatosEmpresaTableAdapter

        Private _datosFacturasTableAdapter As DatosFacturasTableAdapter

        Private _formasPagoTableAdapter As FormasPagoTableAdapter

        Private _impuestosTableAdapter As ImpuestosTableAdapter

        Private _ingresoFacturasTableAdapter As IngresoFacturasTableAdapter

        Private _lugaresAlmacenTableAdapter As LugaresAlmacenTableAdapter

        Private _proveedoresListaFacturasTableAdapter As ProveedoresListaFacturasTableAdapter

        Private _proveedoresTableAdapter As ProveedoresTableAdapter

        Private _recibosFacturasCotizasTableAdapter As RecibosFacturasCotizasTableAdapter

        Private _recibosTableAdapter As RecibosTableAdapter

        Private _salidasTableAdapter As SalidasTableAdapter

        Private _salidasVentasTableAdapter As SalidasVentasTableAdapter

        Private _tiposDescuentosTableAdapter As TiposDescuentosTableAdapter

        Private _unidadesMedidasTableAdapter As UnidadesMedidasTableAdapter

        Private _usuariosTableAdapter As UsuariosTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property BDProductosTableAdapter() As BDProductosTableAdapter
            Get
                Return Me._bDProductosTableAdapter
            End Get
            Set
                Me._bDProductosTableAdapter = value
            End Set
        End Property

        Public Property CategoriasProTableAdapter() As CategoriasProTableAdapter
            Get
                Return Me._categoriasProTableAdapter
            End Get
            Set
                Me._categoriasProTableAdapter = value
            End Set
        End Property

        Public Property ClientesPuntosTableAdapter() As ClientesPuntosTableAdapter
            Get
                Return Me._clientesPuntosTableAdapter
            End Get
            Set
                Me._clientesPuntosTableAdapter = value
            End Set
        End Property

        Public Property ClientesTableAdapter() As ClientesTableAdapter
            Get
                Return Me._clientesTableAdapter
            End Get
            Set
                Me._clientesTableAdapter = value
            End Set
        End Property

        Public Property ControlGastosTableAdapter() As ControlGastosTableAdapter
            Get
                Return Me._controlGastosTableAdapter
            End Get
            Set
                Me._controlGastosTableAdapter = value
            End Set
        End Property

        Public Property CotizacionTableAdapter() As CotizacionTableAdapter
            Get
                Return Me._cotizacionTableAdapter
            End Get
            Set
                Me._cotizacionTableAdapter = value
            End Set
        End Property

        Public Property CreditosTableAdapter() As CreditosTableAdapter
            Get
                Return Me._creditosTableAdapter
            End Get
            Set
                Me._creditosTableAdapter = value
            End Set
        End Property

        Public Property DatosEmpresaTableAdapter() As DatosEmpresaTableAdapter
            Get
                Return Me._datosEmpresaTableAdapter
            End Get
            Set
                Me._datosEmpresaTableAdapter = value
            End Set
        End Property

        Public Property DatosFacturasTableAdapter() As DatosFacturasTableAdapter
            Get
                Return Me._datosFacturasTableAdapter
            End Get
            Set
                Me._datosFacturasTableAdapter = value
            End Set
        End Property

        Public Property FormasPagoTableAdapter() As FormasPagoTableAdapter
            Get
                Return Me._formasPagoTableAdapter
            End Get
            Set
                Me._formasPagoTableAdapter = value
            End Set
        End Property

        Public Property ImpuestosTableAdapter() As ImpuestosTableAdapter
            Get
                Return Me._impuestosTableAdapter
            End Get
            Set
                Me._impuestosTableAdapter = value
            End Set
        End Property

        Public Property IngresoFacturasTableAdapter() As IngresoFacturasTableAdapter
            Get
                Return Me._ingresoFacturasTableAdapter
            End Get
            Set
                Me._ingresoFacturasTableAdapter = value
            End Set
        End Property

        Public Property LugaresAlmacenTableAdapter() As LugaresAlmacenTableAdapter
            Get
                Return Me._lugaresAlmacenTableAdapter
            End Get
            Set
                Me._lugaresAlmacenTableAdapter = value
            End Set
        End Property

        Public Property ProveedoresListaFacturasTableAdapter() As ProveedoresListaFacturasTableAdapter
            Get
                Return Me._proveedoresListaFacturasTableAdapter
            End Get
            Set
                Me._proveedoresListaFacturasTableAdapter = value
            End Set
        End Property

        Public Property ProveedoresTableAdapter() As ProveedoresTableAdapter
            Get
                Return Me._proveedoresTableAdapter
            End Get
            Set
                Me._proveedoresTableAdapter = value
            End Set
        End Property

        Public Property RecibosFacturasCotizasTableAdapter() As RecibosFacturasCotizasTableAdapter
            Get
                Return Me._recibosFacturasCotizasTableAdapter
            End Get
            Set
                Me._recibosFacturasCotizasTableAdapter = value
            End Set
        End Property

        Public Property RecibosTableAdapter() As RecibosTableAdapter
            Get
                Return Me._recibosTableAdapter
            End Get
            Set
                Me._recibosTableAdapter = value
            End Set
        End Property

        Public Property SalidasTableAdapter() As SalidasTableAdapter
            Get
                Return Me._salidasTableAdapter
            End Get
            Set
                Me._salidasTableAdapter = value
            End Set
        End Property

        Public Property SalidasVentasTableAdapter() As SalidasVentasTableAdapter
            Get
                Return Me._salidasVentasTableAdapter
            End Get
            Set
                Me._salidasVentasTableAdapter = value
            End Set
        End Property

        Public Property TiposDescuentosTableAdapter() As TiposDescuentosTableAdapter
            Get
                Return Me._tiposDescuentosTableAdapter
            End Get
            Set
                Me._tiposDescuentosTableAdapter = value
            End Set
        End Property

        Public Property UnidadesMedidasTableAdapter() As UnidadesMedidasTableAdapter
            Get
                Return Me._unidadesMedidasTableAdapter
            End Get
            Set
                Me._unidadesMedidasTableAdapter = value
            End Set
        End Property

        Public Property UsuariosTableAdapter() As UsuariosTableAdapter
            Get
                Return Me._usuariosTableAdapter
            End Get
            Set
                Me._usuariosTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''Update all changes to the dataset: the added, changed and deleted rows of each table, in the order UpdateOrder gives.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As BDDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim order() As Global.System.Data.DataViewRowState = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                order = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.Deleted}
            End If
            Dim result As Integer = 0
            Try 
                For Each state As Global.System.Data.DataViewRowState In order
                    If (Not (Me._bDProductosTableAdapter) Is Nothing) Then
                        result = (result + Me._bDProductosTableAdapter.Update(dataSet.BDProductos.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._categoriasProTableAdapter) Is Nothing) Then
                        result = (result + Me._categoriasProTableAdapter.Update(dataSet.CategoriasPro.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._clientesTableAdapter) Is Nothing) Then
                        result = (result + Me._clientesTableAdapter.Update(dataSet.Clientes.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._controlGastosTableAdapter) Is Nothing) Then
                        result = (result + Me._controlGastosTableAdapter.Update(dataSet.ControlGastos.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._cotizacionTableAdapter) Is Nothing) Then
                        result = (result + Me._cotizacionTableAdapter.Update(dataSet.Cotizacion.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._creditosTableAdapter) Is Nothing) Then
                        result = (result + Me._creditosTableAdapter.Update(dataSet.Creditos.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._datosEmpresaTableAdapter) Is Nothing) Then
                        result = (result + Me._datosEmpresaTableAdapter.Update(dataSet.DatosEmpresa.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._formasPagoTableAdapter) Is Nothing) Then
                        result = (result + Me._formasPagoTableAdapter.Update(dataSet.FormasPago.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._impuestosTableAdapter) Is Nothing) Then
                        result = (result + Me._impuestosTableAdapter.Update(dataSet.Impuestos.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._ingresoFacturasTableAdapter) Is Nothing) Then
                        result = (result + Me._ingresoFacturasTableAdapter.Update(dataSet.IngresoFacturas.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._lugaresAlmacenTableAdapter) Is Nothing) Then
                        result = (result + Me._lugaresAlmacenTableAdapter.Update(dataSet.LugaresAlmacen.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._proveedoresTableAdapter) Is Nothing) Then
                        result = (result + Me._proveedoresTableAdapter.Update(dataSet.Proveedores.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._tiposDescuentosTableAdapter) Is Nothing) Then
                        result = (result + Me._tiposDescuentosTableAdapter.Update(dataSet.TiposDescuentos.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._unidadesMedidasTableAdapter) Is Nothing) Then
                        result = (result + Me._unidadesMedidasTableAdapter.Update(dataSet.UnidadesMedidas.Select(Nothing, Nothing, state)))
                    End If
                    If (Not (Me._usuariosTableAdapter) Is Nothing) Then
                        result = (result + Me._usuariosTableAdapter.Update(dataSet.Usuarios.Select(Nothing, Nothing, state)))
                    End If
                Next
            Catch ex As Global.System.Exception
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            End Try
            Return result
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class

End Namespace
