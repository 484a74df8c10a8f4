<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FacturasControlIngreso
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FacturasControlIngreso))
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.IngresoFacturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IngresoFacturasTableAdapter = New RaldeVan.BDDataSetTableAdapters.IngresoFacturasTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.IngresoFacturasGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoOrden = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedorPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequeridoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarraPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarcaPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoriaPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFoto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeGana = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadCaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLugarPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagenPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlerta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IngresoFacturasGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(12, 23)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(372, 25)
        Label2.TabIndex = 165
        Label2.Text = "Ingreso de Productos Con Factura"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IngresoFacturasBindingSource
        '
        Me.IngresoFacturasBindingSource.DataMember = "IngresoFacturas"
        Me.IngresoFacturasBindingSource.DataSource = Me.BDDataSet
        '
        'IngresoFacturasTableAdapter
        '
        Me.IngresoFacturasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Nothing
        Me.TableAdapterManager.CategoriasProTableAdapter = Nothing
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.ControlGastosTableAdapter = Nothing
        Me.TableAdapterManager.CotizacionTableAdapter = Nothing
        Me.TableAdapterManager.CreditosTableAdapter = Nothing
        Me.TableAdapterManager.DatosEmpresaTableAdapter = Nothing
        Me.TableAdapterManager.DatosFacturasTableAdapter = Nothing
        Me.TableAdapterManager.FormasPagoTableAdapter = Nothing
        Me.TableAdapterManager.ImpuestosTableAdapter = Nothing
        Me.TableAdapterManager.IngresoFacturasTableAdapter = Me.IngresoFacturasTableAdapter
        Me.TableAdapterManager.LugaresAlmacenTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresListaFacturasTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresTableAdapter = Nothing
        Me.TableAdapterManager.RecibosFacturasCotizasTableAdapter = Nothing
        Me.TableAdapterManager.RecibosTableAdapter = Nothing
        Me.TableAdapterManager.SalidasTableAdapter = Nothing
        Me.TableAdapterManager.SalidasVentasTableAdapter = Nothing
        Me.TableAdapterManager.TiposDescuentosTableAdapter = Nothing
        Me.TableAdapterManager.UnidadesMedidasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsuariosTableAdapter = Nothing
        '
        'IngresoFacturasGridControl
        '
        Me.IngresoFacturasGridControl.DataSource = Me.IngresoFacturasBindingSource
        Me.IngresoFacturasGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IngresoFacturasGridControl.Location = New System.Drawing.Point(0, 0)
        Me.IngresoFacturasGridControl.MainView = Me.GridView1
        Me.IngresoFacturasGridControl.Name = "IngresoFacturasGridControl"
        Me.IngresoFacturasGridControl.Size = New System.Drawing.Size(1372, 502)
        Me.IngresoFacturasGridControl.TabIndex = 1
        Me.IngresoFacturasGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colFechaIngreso, Me.colTipoDocumento, Me.colNoDocumento, Me.colNoOrden, Me.colProveedorPro, Me.colRequeridoPor, Me.colCodigoBarraPro, Me.colCostoVenta, Me.colNombrePro, Me.colMarcaPro, Me.colCategoriaPro, Me.colCantidadIngreso, Me.colFoto, Me.colPrecioCompra, Me.colPorcentajeGana, Me.colTotalPrecio, Me.colMedida, Me.colCantidadCaja, Me.colLugarPro, Me.colImagenPro, Me.colImpuesto, Me.colAlerta, Me.colUsuario, Me.colMinimo, Me.colObservaciones})
        Me.GridView1.GridControl = Me.IngresoFacturasGridControl
        Me.GridView1.GroupCount = 4
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTipoDocumento, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colProveedorPro, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFechaIngreso, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNoDocumento, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.ReadOnly = True
        '
        'colFechaIngreso
        '
        Me.colFechaIngreso.FieldName = "FechaIngreso"
        Me.colFechaIngreso.Name = "colFechaIngreso"
        Me.colFechaIngreso.OptionsColumn.ReadOnly = True
        Me.colFechaIngreso.Visible = True
        Me.colFechaIngreso.VisibleIndex = 0
        '
        'colTipoDocumento
        '
        Me.colTipoDocumento.FieldName = "TipoDocumento"
        Me.colTipoDocumento.Name = "colTipoDocumento"
        Me.colTipoDocumento.OptionsColumn.ReadOnly = True
        Me.colTipoDocumento.Visible = True
        Me.colTipoDocumento.VisibleIndex = 0
        '
        'colNoDocumento
        '
        Me.colNoDocumento.FieldName = "NoDocumento"
        Me.colNoDocumento.Name = "colNoDocumento"
        Me.colNoDocumento.OptionsColumn.ReadOnly = True
        Me.colNoDocumento.Visible = True
        Me.colNoDocumento.VisibleIndex = 0
        Me.colNoDocumento.Width = 279
        '
        'colNoOrden
        '
        Me.colNoOrden.FieldName = "NoOrden"
        Me.colNoOrden.Name = "colNoOrden"
        Me.colNoOrden.OptionsColumn.ReadOnly = True
        Me.colNoOrden.Width = 113
        '
        'colProveedorPro
        '
        Me.colProveedorPro.FieldName = "ProveedorPro"
        Me.colProveedorPro.Name = "colProveedorPro"
        Me.colProveedorPro.OptionsColumn.ReadOnly = True
        Me.colProveedorPro.Visible = True
        Me.colProveedorPro.VisibleIndex = 2
        '
        'colRequeridoPor
        '
        Me.colRequeridoPor.FieldName = "RequeridoPor"
        Me.colRequeridoPor.Name = "colRequeridoPor"
        Me.colRequeridoPor.OptionsColumn.ReadOnly = True
        Me.colRequeridoPor.Width = 136
        '
        'colCodigoBarraPro
        '
        Me.colCodigoBarraPro.FieldName = "CodigoBarraPro"
        Me.colCodigoBarraPro.Name = "colCodigoBarraPro"
        Me.colCodigoBarraPro.OptionsColumn.ReadOnly = True
        Me.colCodigoBarraPro.Visible = True
        Me.colCodigoBarraPro.VisibleIndex = 0
        Me.colCodigoBarraPro.Width = 132
        '
        'colCostoVenta
        '
        Me.colCostoVenta.FieldName = "CostoVenta"
        Me.colCostoVenta.Name = "colCostoVenta"
        Me.colCostoVenta.OptionsColumn.ReadOnly = True
        '
        'colNombrePro
        '
        Me.colNombrePro.FieldName = "NombrePro"
        Me.colNombrePro.Name = "colNombrePro"
        Me.colNombrePro.OptionsColumn.ReadOnly = True
        Me.colNombrePro.Visible = True
        Me.colNombrePro.VisibleIndex = 1
        Me.colNombrePro.Width = 427
        '
        'colMarcaPro
        '
        Me.colMarcaPro.FieldName = "MarcaPro"
        Me.colMarcaPro.Name = "colMarcaPro"
        Me.colMarcaPro.OptionsColumn.ReadOnly = True
        Me.colMarcaPro.Visible = True
        Me.colMarcaPro.VisibleIndex = 2
        Me.colMarcaPro.Width = 82
        '
        'colCategoriaPro
        '
        Me.colCategoriaPro.FieldName = "CategoriaPro"
        Me.colCategoriaPro.Name = "colCategoriaPro"
        Me.colCategoriaPro.OptionsColumn.ReadOnly = True
        Me.colCategoriaPro.Visible = True
        Me.colCategoriaPro.VisibleIndex = 3
        Me.colCategoriaPro.Width = 100
        '
        'colCantidadIngreso
        '
        Me.colCantidadIngreso.FieldName = "CantidadIngreso"
        Me.colCantidadIngreso.Name = "colCantidadIngreso"
        Me.colCantidadIngreso.OptionsColumn.ReadOnly = True
        Me.colCantidadIngreso.Visible = True
        Me.colCantidadIngreso.VisibleIndex = 4
        Me.colCantidadIngreso.Width = 85
        '
        'colFoto
        '
        Me.colFoto.FieldName = "Foto"
        Me.colFoto.Name = "colFoto"
        Me.colFoto.OptionsColumn.ReadOnly = True
        '
        'colPrecioCompra
        '
        Me.colPrecioCompra.FieldName = "PrecioCompra"
        Me.colPrecioCompra.Name = "colPrecioCompra"
        Me.colPrecioCompra.OptionsColumn.ReadOnly = True
        Me.colPrecioCompra.Visible = True
        Me.colPrecioCompra.VisibleIndex = 6
        Me.colPrecioCompra.Width = 68
        '
        'colPorcentajeGana
        '
        Me.colPorcentajeGana.FieldName = "PorcentajeGana"
        Me.colPorcentajeGana.Name = "colPorcentajeGana"
        Me.colPorcentajeGana.OptionsColumn.ReadOnly = True
        '
        'colTotalPrecio
        '
        Me.colTotalPrecio.FieldName = "TotalPrecio"
        Me.colTotalPrecio.Name = "colTotalPrecio"
        Me.colTotalPrecio.OptionsColumn.ReadOnly = True
        Me.colTotalPrecio.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotalPrecio", "{0:#.##}")})
        Me.colTotalPrecio.Visible = True
        Me.colTotalPrecio.VisibleIndex = 7
        Me.colTotalPrecio.Width = 128
        '
        'colMedida
        '
        Me.colMedida.FieldName = "Medida"
        Me.colMedida.Name = "colMedida"
        Me.colMedida.OptionsColumn.ReadOnly = True
        Me.colMedida.Visible = True
        Me.colMedida.VisibleIndex = 5
        Me.colMedida.Width = 53
        '
        'colCantidadCaja
        '
        Me.colCantidadCaja.FieldName = "CantidadCaja"
        Me.colCantidadCaja.Name = "colCantidadCaja"
        Me.colCantidadCaja.OptionsColumn.ReadOnly = True
        '
        'colLugarPro
        '
        Me.colLugarPro.FieldName = "LugarPro"
        Me.colLugarPro.Name = "colLugarPro"
        Me.colLugarPro.OptionsColumn.ReadOnly = True
        '
        'colImagenPro
        '
        Me.colImagenPro.FieldName = "ImagenPro"
        Me.colImagenPro.Name = "colImagenPro"
        Me.colImagenPro.OptionsColumn.ReadOnly = True
        Me.colImagenPro.Width = 98
        '
        'colImpuesto
        '
        Me.colImpuesto.FieldName = "Impuesto"
        Me.colImpuesto.Name = "colImpuesto"
        Me.colImpuesto.OptionsColumn.ReadOnly = True
        '
        'colAlerta
        '
        Me.colAlerta.FieldName = "Alerta"
        Me.colAlerta.Name = "colAlerta"
        Me.colAlerta.OptionsColumn.ReadOnly = True
        '
        'colUsuario
        '
        Me.colUsuario.FieldName = "Usuario"
        Me.colUsuario.Name = "colUsuario"
        Me.colUsuario.OptionsColumn.ReadOnly = True
        '
        'colMinimo
        '
        Me.colMinimo.FieldName = "Minimo"
        Me.colMinimo.Name = "colMinimo"
        Me.colMinimo.OptionsColumn.ReadOnly = True
        '
        'colObservaciones
        '
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.OptionsColumn.ReadOnly = True
        Me.colObservaciones.Width = 114
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Label2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SimpleButton4)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.IngresoFacturasGridControl)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1372, 647)
        Me.SplitContainerControl1.SplitterPosition = 135
        Me.SplitContainerControl1.TabIndex = 2
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(17, 76)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(138, 48)
        Me.SimpleButton4.TabIndex = 115
        Me.SimpleButton4.Text = "A Excel"
        '
        'FacturasControlIngreso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1372, 647)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "FacturasControlIngreso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FacturasIngresadas"
        Me.TopMost = True
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngresoFacturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IngresoFacturasGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.PerformLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BDDataSet As RaldeVan.BDDataSet
    Friend WithEvents IngresoFacturasBindingSource As BindingSource
    Friend WithEvents IngresoFacturasTableAdapter As RaldeVan.BDDataSetTableAdapters.IngresoFacturasTableAdapter
    Friend WithEvents TableAdapterManager As RaldeVan.BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IngresoFacturasGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoOrden As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProveedorPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequeridoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBarraPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarcaPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoriaPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFoto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentajeGana As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMedida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadCaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLugarPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImagenPro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImpuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlerta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUsuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinimo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
End Class
