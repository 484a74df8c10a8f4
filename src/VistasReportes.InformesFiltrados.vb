' Builds DevExpress reports in the shared DocumentViewer1 when ribbon items or SimpleButton1 are
' clicked. Each report is filtered to the Fecha1–Fecha2 date range and to whatever payment type,
' user, category, provider or customer the form's inputs hold. Most handlers run in the same
' order: refill a BDDataSet table through its table adapter, create a new report, give it to the
' viewer, copy input values into named report parameters, set a FilterString that refers to them
' as ?Name, then call CreateDocument. The two ProductosVentasUsuario handlers skip the refill. The
' two radio buttons switch which inputs are enabled and whether SimpleButton1 can be clicked.
' Option Compare Text makes this file's VB string comparisons case-insensitive.
Option Compare Text

Partial Public Class VistasReportes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' General sales report over Cotizacion rows marked "Terminada". The two header labels are
    ''' filled from separate aggregate queries over the same dates, not from the report's filtered
    ''' rows.
    ''' </summary>
    Private Sub BarButtonItem56_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem56.ItemClick
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New GeneralVentas
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("Estado").Value = "Terminada"
        ' The invoice total comes from SumFacturasRangoFechas, not from the report's detail rows,
        ' so the Estado, CodigoPro and TipodePago conditions below do not affect it. Digits after
        ' the point are optional in the format, so 1234567.5 is shown as "1,234,567.5".
        Reporte.XrLabel6.Text = Format(IngresoFacturasTableAdapter.SumFacturasRangoFechas(Fecha1.Value, Fecha2.Value), "###,###,###.##")
        Reporte.XrLabel5.Text = Format(ControlGastosTableAdapter.SumTotalRangoFechas(Fecha1.Value, Fecha2.Value), "###,###,###.##")
        ' Keeps finished sales in the date range, drops product code '01', and drops rows whose
        ' payment type is 'COTIZACION'.
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01'  And [TipodePago] <> 'COTIZACION'"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Credit movements for the single customer typed in NombreCliente.
    ''' </summary>
    Private Sub BarButtonItem57_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem57.ItemClick
        CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim Reporte = New PagosCreditos
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("CreditoCliente").Value = NombreCliente.Text
        ' In the criteria language And binds tighter than Or. A row therefore matches when its
        ' credit date or its payment date falls in the range, and in both cases the Proveedor must
        ' equal the customer.
        Reporte.FilterString = "InDateRange([FechaCredito], ?FechaSalida1, ?FechaSalida2) And [Proveedor] = ?CreditoCliente Or InDateRange([FechaPago], ?FechaSalida1, ?FechaSalida2) And [Proveedor] = ?CreditoCliente"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Costs and profit with both the provider and the category clauses applied, so a row must
    ''' match both boxes and the payment type exactly.
    ''' </summary>
    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem29.ItemClick
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New CostosyGanancias
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("TipoPago").Value = TipodePagoCot.Text
        Reporte.Parameters("Estado").Value = "Terminada"
        Reporte.Parameters("BCategoria").Value = CategoriaProductoComboBox.Text
        Reporte.Parameters("BProveedor").Value = NombreProveedor.Text
        ' No clause is dropped when a box is empty. An empty NombreProveedor or category keeps
        ' only rows whose value equals empty text.
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [ProveedorProCot] = ?BProveedor And [CategoriaProCot] = ?BCategoria"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Store expenses limited to the selected date range.
    ''' </summary>
    Private Sub BarButtonItem59_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem59.ItemClick
        ControlGastosTableAdapter.Fill(Me.BDDataSet.ControlGastos)
        Dim Reporte = New GastosTienda
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2)"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Same report as BarButtonItem59, but no parameter or filter is set here. The rows shown
    ''' depend only on the report's own definition over the freshly filled ControlGastos table.
    ''' </summary>
    Private Sub BarButtonItem58_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem58.ItemClick
        ControlGastosTableAdapter.Fill(Me.BDDataSet.ControlGastos)
        Dim Reporte = New GastosTienda
        DocumentViewer1.DocumentSource = Reporte
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Provider-only variant of the costs report. BCategoria is still assigned, but this filter
    ''' never references it.
    ''' </summary>
    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New CostosyGanancias
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("TipoPago").Value = TipodePagoCot.Text
        Reporte.Parameters("Estado").Value = "Terminada"
        Reporte.Parameters("BCategoria").Value = CategoriaProductoComboBox.Text
        Reporte.Parameters("BProveedor").Value = NombreProveedor.Text
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [ProveedorProCot] = ?BProveedor"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Category-only variant of the costs report. BProveedor is assigned but unused by this filter.
    ''' </summary>
    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New CostosyGanancias
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("TipoPago").Value = TipodePagoCot.Text
        Reporte.Parameters("Estado").Value = "Terminada"
        Reporte.Parameters("BCategoria").Value = CategoriaProductoComboBox.Text
        Reporte.Parameters("BProveedor").Value = NombreProveedor.Text
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipodePago] = ?TipoPago And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [CategoriaProCot] = ?BCategoria"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Product movement for every category in the date range.
    ''' </summary>
    Private Sub BarButtonItem60_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem60.ItemClick
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New ProductosMovimiento
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2)"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' General product-movement layout, filtered by date only.
    ''' </summary>
    Private Sub BarButtonItem61_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem61.ItemClick
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New MovimientoProductosGeneral
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2)"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Same product-movement report as BarButtonItem60, narrowed to the category chosen in
    ''' CategoriaProductoComboBox.
    ''' </summary>
    Private Sub BarButtonItem62_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem62.ItemClick
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New ProductosMovimiento
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("BCategoria").Value = CategoriaProductoComboBox.Text
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [CategoriaProCot] = ?BCategoria"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' All credits, for every customer, with either their credit date or their payment date in
    ''' range.
    ''' </summary>
    Private Sub BarButtonItem64_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem64.ItemClick
        CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim Reporte = New PagosCreditos
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        ' A credit that was opened before Fecha1 but paid inside the range still appears, through
        ' the FechaPago half of the Or.
        Reporte.FilterString = "InDateRange([FechaCredito], ?FechaSalida1, ?FechaSalida2) Or InDateRange([FechaPago], ?FechaSalida1, ?FechaSalida2)"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Same data, parameters and filter as BarButtonItem57.
    ''' </summary>
    Private Sub BarButtonItem63_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem63.ItemClick
        CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim Reporte = New PagosCreditos
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("CreditoCliente").Value = NombreCliente.Text
        Reporte.FilterString = "InDateRange([FechaCredito], ?FechaSalida1, ?FechaSalida2) And [Proveedor] = ?CreditoCliente Or InDateRange([FechaPago], ?FechaSalida1, ?FechaSalida2) And [Proveedor] = ?CreditoCliente"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Account statement for one customer. The same Or-of-two-dates rule applies, but the customer
    ''' parameter is named ClienteProveedor in this report.
    ''' </summary>
    Private Sub BarButtonItem65_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem65.ItemClick
        CreditosTableAdapter.Fill(Me.BDDataSet.Creditos)
        Dim Reporte = New EstadoDeCuentaCreditos
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("ClienteProveedor").Value = NombreCliente.Text
        Reporte.FilterString = "InDateRange([FechaCredito], ?FechaSalida1, ?FechaSalida2) And [Proveedor] = ?ClienteProveedor Or InDateRange([FechaPago], ?FechaSalida1, ?FechaSalida2) And [Proveedor] = ?ClienteProveedor"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Daily sales journal. The filter is picked from the four inputs TipodePagoCot,
    ''' UsuarioSeleccionado, CategoriaProductoComboBox and NombreCliente, each either empty or
    ''' filled.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        CotizacionTableAdapter.Fill(Me.BDDataSet.Cotizacion)
        Dim Reporte = New DiarioDeVentas
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("Estado").Value = "Terminada"
        Reporte.Parameters("TPago").Value = TipodePagoCot.Text
        Reporte.Parameters("UsuSelec").Value = UsuarioSeleccionado.Text
        ' Cantidad >= Cant. With the spin edit at 0, no row with a non-negative quantity is
        ' excluded.
        Reporte.Parameters("Cant").Value = SpinEdit1.Value
        ' Provee and Marca are passed to the report, but none of the filter strings below refers
        ' to them.
        Reporte.Parameters("Provee").Value = NombreProveedor.Text
        Reporte.Parameters("Categ").Value = CategoriaProductoComboBox.Text
        Reporte.Parameters("Clien").Value = NombreCliente.Text
        Reporte.Parameters("Marca").Value = MarcaProducto.Text
        ' When RadioButton1 is not checked, no FilterString is set here, and CreateDocument still
        ' runs with the report's own filter.
        If RadioButton1.Checked = True Then
            ' The sixteen If blocks cover every empty/filled combination of the four inputs
            ' exactly once, so exactly one of them assigns the filter. VB treats Nothing as an
            ' empty string here, so a blank box counts as not set, while a box holding only spaces
            ' counts as set.
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text = Nothing Then
                ' Every branch keeps the date range, Estado, CodigoPro <> '01' and the Cant
                ' threshold. Only the optional clauses vary.
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant"
            End If
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text = Nothing Then
                ' With a payment type given, rows must equal ?TPago. This replaces the <>
                ' 'COTIZACION' exclusion, so choosing 'COTIZACION' would include those rows.
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant"
            End If
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text = Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec"
            End If
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text = Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec And [CategoriaProCot] = ?Categ"
            End If
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text <> Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec And [CategoriaProCot] = ?Categ And [Cliente] = ?Clien"
            End If
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text <> Nothing Then
                ' User and customer filled, payment type and category empty: 'COTIZACION' is still
                ' excluded, and the Responsable and Cliente clauses are added.
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec And [Cliente] = ?Clien"
            End If
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text <> Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant And [Cliente] = ?Clien"
            End If
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text <> Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant And [CategoriaProCot] = ?Categ And [Cliente] = ?Clien"
            End If
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text <> Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec And [CategoriaProCot] = ?Categ And [Cliente] = ?Clien"
            End If
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text = Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant And [CategoriaProCot] = ?Categ"
            End If
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text = Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec"
            End If
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text <> Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant And [Cliente] = ?Clien"
            End If
            If TipodePagoCot.Text = Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text = Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] <> 'COTIZACION' And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec And [CategoriaProCot] = ?Categ"
            End If
            ' Example: payment type and category filled, user and customer empty. Only this branch
            ' matches, adding the TPago and Categ clauses.
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text = Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant And [CategoriaProCot] = ?Categ"
            End If
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text = Nothing And CategoriaProductoComboBox.Text <> Nothing And NombreCliente.Text <> Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant And [CategoriaProCot] = ?Categ And [Cliente] = ?Clien"
            End If
            If TipodePagoCot.Text <> Nothing And UsuarioSeleccionado.Text <> Nothing And CategoriaProductoComboBox.Text = Nothing And NombreCliente.Text <> Nothing Then
                Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado And [CodigoPro] <> '01' And [TipodePago] = ?TPago And [Cantidad] >= ?Cant And [Responsable] = ?UsuSelec And [Cliente] = ?Clien"
            End If
        End If
        ' Builds the pages once, after the parameter values and the filter are final.
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Sales-journal mode. It enables the four inputs the journal filters use plus the quantity
    ''' box, disables the provider and brand boxes, which the journal never filters on, and enables
    ''' SimpleButton1.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Acts only when the button becomes checked. Unchecking does nothing, and the other radio
        ' button's handler then sets the state.
        If RadioButton1.Checked = True Then
            TipodePagoCot.Enabled = True
            UsuarioSeleccionado.Enabled = True
            SpinEdit1.Enabled = True
            NombreProveedor.Enabled = False
            CategoriaProductoComboBox.Enabled = True
            NombreCliente.Enabled = True
            MarcaProducto.Enabled = False
            SimpleButton1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enables every input but disables SimpleButton1, so the sales journal cannot be built in this
    ''' mode.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            TipodePagoCot.Enabled = True
            UsuarioSeleccionado.Enabled = True
            SpinEdit1.Enabled = True
            NombreProveedor.Enabled = True
            CategoriaProductoComboBox.Enabled = True
            NombreCliente.Enabled = True
            MarcaProducto.Enabled = True
            SimpleButton1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Products sold by one user in the range. Unlike most handlers, this one refills no table
    ''' adapter before building.
    ''' </summary>
    Private Sub BarButtonItem66_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem66.ItemClick
        Dim Reporte = New ProductosVentasUsuario
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("Usuario").Value = UsuarioSeleccionado.Text
        Reporte.Parameters("Estado").Value = "Terminada"
        ' An empty UsuarioSeleccionado is compared as-is, so it does not widen the report to all
        ' users.
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [Responsable] = ?Usuario And [TipoEstado] = ?Estado"
        Reporte.CreateDocument()
    End Sub

    ''' <summary>
    ''' Same report as BarButtonItem66 without the Responsable clause, covering finished sales by
    ''' every user.
    ''' </summary>
    Private Sub BarButtonItem67_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem67.ItemClick
        Dim Reporte = New ProductosVentasUsuario
        DocumentViewer1.DocumentSource = Reporte
        Reporte.Parameters("FechaSalida1").Value = Fecha1.Value
        Reporte.Parameters("FechaSalida2").Value = Fecha2.Value
        Reporte.Parameters("Estado").Value = "Terminada"
        Reporte.FilterString = "InDateRange([Fecha], ?FechaSalida1, ?FechaSalida2) And [TipoEstado] = ?Estado"
        Reporte.CreateDocument()
    End Sub

End Class
