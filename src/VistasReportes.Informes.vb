' Builds the DevExpress reports shown in this ribbon form. Each ribbon button handler reloads a
' dataset table through its table adapter and creates a fresh report object. It then points
' DocumentViewer1 at that report and copies the on-form inputs into named report parameters: the
' two date pickers, the payment-type, user, client, supplier, category and brand boxes, and the
' spin editor. Next it sets a criteria string over those parameters and calls CreateDocument to
' produce the pages. The handlers share only these controls and the viewer, so each click replaces
' the report on screen. The remaining buttons hide the form or forward to Imprimir.
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Partial Public Class VistasReportes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Preview surface shared by every report handler; assigning DocumentSource swaps in the new
    ''' report, and its pages are produced once CreateDocument runs.
    ''' </summary>
    Friend WithEvents DocumentViewer1 As DevExpress.XtraPrinting.Preview.DocumentViewer
    ''' <summary>
    ''' Its Text is copied as is into the TipoPago parameter, so a filter using ?TipoPago keeps only
    ''' rows whose TipodePago equals the shown text exactly.
    ''' </summary>
    Friend WithEvents TipodePagoCot As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Start of the date window, passed as FechaSalida1 (or RangoFecha1); the single-day filters
    ''' compare [Fecha] = ?FechaSalida1 against this value alone.
    ''' </summary>
    Friend WithEvents Fecha1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Its Text feeds the Usuario parameter, which the per-user sales and cash-close filters
    ''' compare with the [Responsable] column.
    ''' </summary>
    Friend WithEvents UsuarioSeleccionado As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Dataset whose tables the table adapters reload at the start of most handlers, so each report
    ''' is built right after a fresh read.
    ''' </summary>
    Friend WithEvents BDDataSet As RaldeVan.BDDataSet
    ''' <summary>
    ''' End of the date window, passed as FechaSalida2 (or RangoFecha2) into the InDateRange
    ''' filters.
    ''' </summary>
    Friend WithEvents Fecha2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' One numeric threshold shared by several stock reports: it becomes CantidadMinima,
    ''' CantidadMaxima or PCantidad depending on which button is pressed.
    ''' </summary>
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit

    ''' <summary>
    ''' Single-day sales: keeps rows whose [Fecha] equals Fecha1, whose payment type equals the
    ''' combo text and whose TipoEstado is Terminada; the three conditions are joined with And, so
    ''' failing any one drops the row.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        'VENTAS DIARIAS POR FECHA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        ' A new report object per click means parameters and filters set by earlier clicks cannot
        ' carry over into this one.
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        ' The header label takes the caption of UsuarioSis on MenuPrincipal, read through Visual
        ' Basic's default form instance, so the report prints whatever that caption currently
        ' shows.
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        XrepMenu.FilterString = "[Fecha] = ?FechaSalida1 And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado"
        ' CreateDocument evaluates FilterString with the parameter values assigned above, which is
        ' why every assignment comes before this call.
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' VENTAS DIARIAS POR RANGO DE FECHAS EXCLUYE COTIZACIONES
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Keeps rows dated inside Fecha1..Fecha2 whose TipodePago is none of the three literals;
        ' these exclusions are written into the string rather than passed as parameters, so
        ' changing the list means editing this text.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] <> 'COTIZACION' And [TipodePago] <> 'PENDIENTE DE PAGO' And [TipodePago] <> 'OTROS' And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        'VENTAS RANGO DE FECHAS POR USUARIOS
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        ' SalidaProductoUsuarios takes a Usuario parameter; the user name is not written into a
        ' header label here.
        Dim XrepMenu As New SalidaProductoUsuarios
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("Usuario").Value = UsuarioSeleccionado.Text
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Rows must fall in the date range, have [Responsable] equal to the selected user and be
        ' Terminada.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [Responsable] = ?Usuario And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        ' Hiding rather than closing keeps this form instance alive, with its picker, combo and
        ' viewer contents, so it can be shown again as it was.
        Me.Hide()
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        'VENTAS POR FECHA Y TIPO DE PAGO
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Same report as the single-day handler above, but the date test uses InDateRange over
        ' both pickers instead of equality with Fecha1.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        'VENTAS POR RANGO DE FECHAS Y USUARIOS Y TIPO DE PAGO
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidaProductoUsuarios
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.Parameters("Usuario").Value = UsuarioSeleccionado.Text
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Four conditions joined with And: a row inside the range, by the selected user, with the
        ' matching payment type, is still dropped if its TipoEstado is anything other than
        ' Terminada.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [Responsable] = ?Usuario And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        'COSTOS DIARIO POR TIPODEPAGOCOS
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New CostosyGanancias
        DocumentViewer1.DocumentSource = XrepMenu
        ' Both date parameters get today's date, ignoring the pickers. The .Date property cuts off
        ' the time of day, so the equality test on [Fecha] compares against today at midnight.
        XrepMenu.Parameters("FechaSalida1").Value = DateTime.Now.Date
        XrepMenu.Parameters("FechaSalida2").Value = DateTime.Now.Date
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' [CodigoPro] <> '01' leaves rows with that product code out of the cost report; the code
        ' is compared as text, so '1' would not match it.
        XrepMenu.FilterString = "[Fecha] = ?FechaSalida1 And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado And [CodigoPro] <> '01'"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        'COSTOS POR RANGO DE FECHAS Y TIPODEPAGO
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New CostosyGanancias
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Date-range version of the cost report above, taking both bounds from the pickers instead
        ' of today's date.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado And [CodigoPro] <> '01'"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        ' ListaProductos gets no parameters or filter and no table is reloaded first, so it lists
        ' every row it receives.
        Dim XrepMenu As New ListaProductos
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        'PRODUCTOS CON CANTIDAD MAXIMA O MINIMA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ProductosMinMax
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("CantidadMinima").Value = SpinEdit1.Value
        ' Worked case: with SpinEdit1 at 5, a product with Cantidad 5 or less is listed, and one
        ' with 6 is not.
        XrepMenu.FilterString = "[Cantidad] <= ?CantidadMinima"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        'PRODUCTOS CON CANTIDAD MAXIMA O MINIMA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ProductosMinMax
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("CantidadMaxima").Value = SpinEdit1.Value
        ' The opposite bound over the same spin value: with SpinEdit1 at 5, products with Cantidad
        ' 5 or more appear, so a product holding exactly 5 shows in both this report and the
        ' previous one.
        XrepMenu.FilterString = "[Cantidad] >= ?CantidadMaxima"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        'PRODUCTOS POR RANGO DE FECHAS
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ProductosMinMax
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("RangoFecha1").Value = Fecha1.Value
        XrepMenu.Parameters("RangoFecha2").Value = Fecha2.Value
        ' Product date reports use the RangoFecha parameters and the [FechaIngreso] column, not
        ' the FechaSalida parameters and [Fecha] column used by the sales reports.
        XrepMenu.FilterString = "InDateRange([FechaIngreso], ?RangoFecha1, ?RangoFecha2)"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick
        'PRODUCTOS POR CATEGORIA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ProductosMinMax
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("Categoria").Value = CategoriaProductoComboBox.Text
        ' Exact match of the category box text against [Categoria]; an empty box filters on an
        ' empty value rather than dropping the condition.
        XrepMenu.FilterString = "[Categoria] = ?Categoria"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        'PRODUCTOS POR PROVEEDOR
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ProductosMinMax
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("Proveedor").Value = NombreProveedor.Text
        ' Exact match of the supplier name box against the report's [Proveedor] column.
        XrepMenu.FilterString = "[Proveedor] = ?Proveedor"
        XrepMenu.CreateDocument()
    End Sub
    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        'PRODUCTOS POR PROVEEDOR Y CATEGORIA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ProductosMinMax
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("Categoria").Value = CategoriaProductoComboBox.Text
        XrepMenu.Parameters("Proveedor").Value = NombreProveedor.Text
        ' Both conditions must hold, so only products with this supplier and this category are
        ' listed.
        XrepMenu.FilterString = "[Proveedor] = ?Proveedor And [Categoria] = ?Categoria"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem31_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem31.ItemClick
        Me.Hide()
    End Sub

    Private Sub BarButtonItem30_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem30.ItemClick
        ' Same effect as the other hide buttons; the Me qualifier is optional inside the form.
        Hide()
    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem32.ItemClick
        'PRODUCTOS CON CANTIDAD MAXIMA O MINIMA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ListaProductos
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("PCantidad").Value = SpinEdit1.Value
        ' Works like the maximum-quantity report but on ListaProductos with its PCantidad
        ' parameter: with SpinEdit1 at 10, products holding 10 or more are listed.
        XrepMenu.FilterString = "[Cantidad] >= ?PCantidad"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        ' Three ribbon buttons share Imprimir, so any change to printing belongs in that one
        ' method.
        Imprimir()
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        Imprimir()
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        Imprimir()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        'VENTAS POR FECHA Y TIPO DE PAGO Y CLIENTE
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.Parameters("NCliente").Value = NombreCliente.Text
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Adds a client condition: [Cliente] must equal the client name box text, on top of the
        ' date range, payment type and Terminada state.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [Cliente] = ?NCliente And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        'VENTAS POR FECHA Y TIPO DE PAGO Y PROVEEDOR
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.Parameters("NProveedor").Value = NombreProveedor.Text
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' The supplier is matched against [ProveedorProCot] on the sales rows, not the [Proveedor]
        ' column used by the product reports.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [ProveedorProCot] = ?NProveedor And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick
        'VENTAS POR FECHA Y TIPO DE PAGO Y CATEGORIA DE PRODUCTO
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.Parameters("NCategoria").Value = CategoriaProductoComboBox.Text
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Category is matched against [CategoriaProCot]; the parameter is NCategoria, not the
        ' Categoria parameter used by the product reports.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [CategoriaProCot] = ?NCategoria And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub
    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem34.ItemClick
        'VENTAS POR FECHA Y TIPO DE PAGO Y MARCA DE PRODUCTO
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("TipoPago").Value = TipodePagoCot.Text
        XrepMenu.Parameters("NMarca").Value = MarcaProducto.Text
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Brand text goes into NMarca and is compared with [MarcaProCot], along with the date
        ' range, payment type and Terminada state.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [MarcaProCot] = ?NMarca And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem35.ItemClick
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New ProductosMinMax
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("Marca").Value = MarcaProducto.Text
        ' Products filtered only by brand, comparing the brand box text with [MarcaProCot] and
        ' ignoring the dates and the spin value.
        XrepMenu.FilterString = "[MarcaProCot] = ?Marca"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem36.ItemClick
        'VENTAS DE GASTOS EXTRAORDINARIOS POR FECHA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        ' Here the product code '03' travels as the CodigoGasto parameter, while the next two
        ' handlers write '03' directly into the filter; both forms select the same code.
        XrepMenu.Parameters("CodigoGasto").Value = "03"
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' The date test is equality with Fecha1 alone, so only rows dated on that one day are
        ' kept.
        XrepMenu.FilterString = "[Fecha] = ?FechaSalida1 And [CodigoPro] = ?CodigoGasto And [TipoEstado] = ?Estado And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem40.ItemClick
        'VENTAS RANGO DE FECHAS POR FECHA GASTOS DEDUCIBLES
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Range version: rows in Fecha1..Fecha2 with product code '03' and state Terminada.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [CodigoPro] = '03' And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem41.ItemClick
        'VENTAS GENERALES DE GASTOS EXTRAORDINARIOS
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New SalidasProducto
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.UsuarioNombre.Text = MenuPrincipal.UsuarioSis.Caption
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' No date condition: every Terminada row with code '03' in the data is reported, whatever
        ' the pickers show.
        XrepMenu.FilterString = "[CodigoPro] = '03' And [TipoEstado] = ?Estado"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem42.ItemClick
        ' Loads ControlGastos instead of Cotizacion. Here the filter is set before the viewer is
        ' attached, and that order works because pages are only produced by CreateDocument.
        Me.ControlGastosTableAdapter.Fill(Me.BDDataSet.ControlGastos)
        Dim XrepMenu As New GastosTienda
        XrepMenu.Parameters("PalabraBuscar").Value = PalabraB.EditValue
        ' Contains matches a substring of [Motivo]: a search word of caja keeps a Motivo such as
        ' caja chica as well as one that is exactly caja.
        XrepMenu.FilterString = "Contains([Motivo], ?PalabraBuscar)"
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        'REPORTE DE CREDITOS POR RANGOS DE FECHAS
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim XrepMenu As New ReporteCreditos
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        ' Credits are filtered on [FechaCredito], the credit's own date, not a sale date.
        XrepMenu.FilterString = "InDateRange([FechaCredito], ?FechaSalida1, ?FechaSalida2)"
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem45.ItemClick
        'REPORTE GENERAL DE PAGOS DE CREDITOS
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim XrepMenu As New PagosCreditos
        DocumentViewer1.DocumentSource = XrepMenu
        ' General payments report with no parameters or filter, so every credit row it receives is
        ' included.
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem44.ItemClick
        'REPORTE DE CREDITOS POR RANGOS DE FECHAS POR CLIENTES
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim XrepMenu As New ReporteCreditos
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("CreditoCliente").Value = NombreCliente.Text
        ' The client name box is compared with the [Proveedor] column of the credit data, within
        ' the credit-date range.
        XrepMenu.FilterString = "InDateRange([FechaCredito], ?FechaSalida1, ?FechaSalida2) And [Proveedor] = ?CreditoCliente"
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem48_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem48.ItemClick
        'REPORTE DE CREDITOS POR NUMERO DE CREDITO
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim XrepMenu As New ReporteCreditos
        ' EditValue is passed through unchanged, so the parameter receives whatever value and type
        ' the editor holds.
        XrepMenu.Parameters("NoCredito").Value = NCredito.EditValue
        XrepMenu.FilterString = "[Numero] = ?NoCredito"
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem46_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem46.ItemClick
        'REPORTE DE CREDITOS EN ESTADO PENDIENTE
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim XrepMenu As New ReporteCreditos
        ' Fixed state text; only credits whose [Estado] reads exactly Pendiente are listed.
        XrepMenu.Parameters("EstadoCredito").Value = "Pendiente"
        XrepMenu.FilterString = "[Estado] = ?EstadoCredito"
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem47_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem47.ItemClick
        'REPORTE DE CREDITOS EN ESTADO CANCELADOS
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim XrepMenu As New ReporteCreditos
        ' Same report with the state fixed to Cancelado.
        XrepMenu.Parameters("EstadoCredito").Value = "Cancelado"
        XrepMenu.FilterString = "[Estado] = ?EstadoCredito"
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem49_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem49.ItemClick
        'REPORTE DE PAGOS DE CREDITOS POR RANGOS DE FECHAS
        Me.CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim XrepMenu As New PagosCreditos
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        ' Or joins the two tests: a credit opened before the range but paid inside it still
        ' appears, and so does one opened inside the range and not yet paid.
        XrepMenu.FilterString = "InDateRange([FechaCredito], ?FechaSalida1, ?FechaSalida2) Or InDateRange([FechaPago], ?FechaSalida1, ?FechaSalida2)"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem51_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem51.ItemClick
        'CIERRE GENERAL DE CAJA
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New CierreGeneral
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        ' The two summary labels are filled by aggregate queries over the picker range and
        ' formatted with # placeholders: a sum of 1234.567 shows as 1,234.57, and a zero sum shows
        ' as an empty label because # prints no digit for zero.
        XrepMenu.XrLabelSumaFacturas.Text = Format(IngresoFacturasTableAdapter.SumFacturasRangoFechas(Fecha1.Value, Fecha2.Value), "###,###,###.##")
        XrepMenu.XrLabelSumaGastos.Text = Format(ControlGastosTableAdapter.SumTotalRangoFechas(Fecha1.Value, Fecha2.Value), "###,###,###.##")
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' The listed rows use the same date window as the two sums above, leaving out product code
        ' '01' and keeping only Terminada rows.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01'"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem52_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem52.ItemClick
        'CIERRE GENERAL DE CAJA POR USUARIO
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New CierreGeneral
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("Usuario").Value = UsuarioSeleccionado.Text
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Unlike the general close, this filter has no [CodigoPro] <> '01' test, so rows with that
        ' code are included when they match the user.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [Responsable] = ?Usuario"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem53_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem53.ItemClick
        'CONTROL DE FACTURAS DE INGRESOS
        Me.IngresoFacturasTableAdapter.Fill(Me.BDDataSet.IngresoFacturas)
        Dim XrepMenu As New ControlFacturasIngreso
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.FilterString = "InDateRange([FechaIngreso], ?FechaSalida1, ?FechaSalida2)"
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem54_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem54.ItemClick
        'GENERAL DE FACTURAS DE INGRESOS
        Me.IngresoFacturasTableAdapter.Fill(Me.BDDataSet.IngresoFacturas)
        Dim XrepMenu As New GeneralFacturasIngresos
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.FilterString = "InDateRange([FechaIngreso], ?FechaSalida1, ?FechaSalida2)"
        ' Same filter as the invoice-control report above, applied to a different report layout.
        XrepMenu.CreateDocument()
    End Sub

    Private Sub BarButtonItem55_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem55.ItemClick
        'DIARIO DE SALIDAS
        Me.CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim XrepMenu As New DiarioDeVentas
        DocumentViewer1.DocumentSource = XrepMenu
        XrepMenu.Parameters("FechaSalida1").Value = Fecha1.Value
        XrepMenu.Parameters("FechaSalida2").Value = Fecha2.Value
        XrepMenu.Parameters("Estado").Value = "Terminada"
        ' Daily log: rows in the date range and Terminada, leaving out code '01' and any row whose
        ' TipodePago is COTIZACION.
        XrepMenu.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01'  And [TipodePago] <> 'COTIZACION'"
        XrepMenu.CreateDocument()
    End Sub

End Class
