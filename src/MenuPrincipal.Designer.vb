<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuPrincipal
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            Try
                components.Dispose()
            Catch ex As Exception

            End Try

        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label101 As New System.Windows.Forms.Label()
        Dim Label102 As New System.Windows.Forms.Label()
        Dim Label103 As New System.Windows.Forms.Label()
        Dim Label104 As New System.Windows.Forms.Label()
        Dim Label105 As New System.Windows.Forms.Label()
        Dim Label106 As New System.Windows.Forms.Label()
        Dim Label107 As New System.Windows.Forms.Label()
        Dim Label108 As New System.Windows.Forms.Label()
        Dim Label109 As New System.Windows.Forms.Label()
        Dim Label110 As New System.Windows.Forms.Label()
        Dim Label111 As New System.Windows.Forms.Label()
        Dim Label112 As New System.Windows.Forms.Label()
        Dim Label113 As New System.Windows.Forms.Label()
        Dim Label114 As New System.Windows.Forms.Label()
        Dim Label115 As New System.Windows.Forms.Label()
        Dim Label116 As New System.Windows.Forms.Label()
        Dim Label117 As New System.Windows.Forms.Label()
        Dim Label118 As New System.Windows.Forms.Label()
        Dim Label119 As New System.Windows.Forms.Label()
        Dim Label120 As New System.Windows.Forms.Label()
        Dim Label121 As New System.Windows.Forms.Label()
        Dim Label122 As New System.Windows.Forms.Label()
        Dim Label123 As New System.Windows.Forms.Label()
        Dim Label124 As New System.Windows.Forms.Label()
        Dim Label125 As New System.Windows.Forms.Label()
        Dim Label126 As New System.Windows.Forms.Label()
        Dim Label127 As New System.Windows.Forms.Label()
        Dim Label128 As New System.Windows.Forms.Label()
        Dim Label129 As New System.Windows.Forms.Label()
        Dim Label130 As New System.Windows.Forms.Label()
        Dim Label131 As New System.Windows.Forms.Label()
        Dim Label132 As New System.Windows.Forms.Label()
        Dim Label133 As New System.Windows.Forms.Label()
        Dim Label134 As New System.Windows.Forms.Label()
        Dim Label135 As New System.Windows.Forms.Label()
        Dim Label136 As New System.Windows.Forms.Label()
        Dim Label137 As New System.Windows.Forms.Label()
        Dim Label138 As New System.Windows.Forms.Label()
        Dim Label139 As New System.Windows.Forms.Label()
        Dim Label140 As New System.Windows.Forms.Label()
        Dim Label141 As New System.Windows.Forms.Label()
        Dim Label142 As New System.Windows.Forms.Label()
        Dim Label143 As New System.Windows.Forms.Label()
        Dim Label144 As New System.Windows.Forms.Label()
        Dim Label145 As New System.Windows.Forms.Label()
        Dim Label146 As New System.Windows.Forms.Label()
        Dim Label147 As New System.Windows.Forms.Label()
        Dim Label148 As New System.Windows.Forms.Label()
        Dim Label149 As New System.Windows.Forms.Label()
        Dim Label150 As New System.Windows.Forms.Label()
        Dim Label151 As New System.Windows.Forms.Label()
        Dim Label152 As New System.Windows.Forms.Label()
        Dim Label153 As New System.Windows.Forms.Label()
        Dim Label154 As New System.Windows.Forms.Label()
        Dim Label155 As New System.Windows.Forms.Label()
        Dim Label156 As New System.Windows.Forms.Label()
        Dim Label157 As New System.Windows.Forms.Label()
        Dim Label158 As New System.Windows.Forms.Label()
        Dim Label159 As New System.Windows.Forms.Label()
        Dim Label160 As New System.Windows.Forms.Label()
        Dim Label161 As New System.Windows.Forms.Label()
        Dim Label162 As New System.Windows.Forms.Label()
        Dim Label163 As New System.Windows.Forms.Label()
        Dim Label164 As New System.Windows.Forms.Label()
        Dim Label165 As New System.Windows.Forms.Label()
        Dim Label166 As New System.Windows.Forms.Label()
        Dim Label167 As New System.Windows.Forms.Label()
        Dim Label168 As New System.Windows.Forms.Label()
        Dim Label169 As New System.Windows.Forms.Label()
        Dim Label170 As New System.Windows.Forms.Label()
        Dim Label171 As New System.Windows.Forms.Label()
        Dim Label172 As New System.Windows.Forms.Label()
        Dim Label173 As New System.Windows.Forms.Label()
        Dim Label174 As New System.Windows.Forms.Label()
        Dim Label175 As New System.Windows.Forms.Label()
        Dim Label176 As New System.Windows.Forms.Label()
        Dim Label177 As New System.Windows.Forms.Label()
        Dim Label178 As New System.Windows.Forms.Label()
        Dim Label179 As New System.Windows.Forms.Label()
        Dim Label180 As New System.Windows.Forms.Label()
        Dim Label181 As New System.Windows.Forms.Label()
        Dim Label182 As New System.Windows.Forms.Label()
        Dim Label183 As New System.Windows.Forms.Label()
        Dim Label184 As New System.Windows.Forms.Label()
        Dim Label185 As New System.Windows.Forms.Label()
        Dim Label186 As New System.Windows.Forms.Label()
        Dim Label187 As New System.Windows.Forms.Label()
        Dim Label188 As New System.Windows.Forms.Label()
        Dim Label189 As New System.Windows.Forms.Label()
        Dim Label190 As New System.Windows.Forms.Label()
        Dim Label191 As New System.Windows.Forms.Label()
        Dim Label192 As New System.Windows.Forms.Label()
        Dim Label193 As New System.Windows.Forms.Label()
        Dim Label194 As New System.Windows.Forms.Label()
        Dim Label195 As New System.Windows.Forms.Label()
        Dim Label196 As New System.Windows.Forms.Label()
        Dim Label197 As New System.Windows.Forms.Label()
        Dim Label198 As New System.Windows.Forms.Label()
        Dim Label199 As New System.Windows.Forms.Label()
        Dim Label200 As New System.Windows.Forms.Label()
        Dim Label201 As New System.Windows.Forms.Label()
        Dim Label202 As New System.Windows.Forms.Label()
        Dim Label203 As New System.Windows.Forms.Label()
        Dim Label204 As New System.Windows.Forms.Label()
        Dim Label205 As New System.Windows.Forms.Label()
        Dim Label206 As New System.Windows.Forms.Label()
        Dim Label207 As New System.Windows.Forms.Label()
        Dim Label208 As New System.Windows.Forms.Label()
        Dim Label209 As New System.Windows.Forms.Label()
        Dim Label210 As New System.Windows.Forms.Label()
        Dim Label211 As New System.Windows.Forms.Label()
        Dim Label212 As New System.Windows.Forms.Label()
        Dim Label213 As New System.Windows.Forms.Label()
        Dim Label214 As New System.Windows.Forms.Label()
        Dim Label215 As New System.Windows.Forms.Label()
        Dim Label216 As New System.Windows.Forms.Label()
        Dim Label217 As New System.Windows.Forms.Label()
        Dim Label218 As New System.Windows.Forms.Label()
        Dim Label219 As New System.Windows.Forms.Label()
        Dim Label220 As New System.Windows.Forms.Label()
        Dim Label221 As New System.Windows.Forms.Label()
        Dim Label222 As New System.Windows.Forms.Label()
        Dim Label223 As New System.Windows.Forms.Label()
        Dim Label224 As New System.Windows.Forms.Label()
        Dim Label225 As New System.Windows.Forms.Label()
        Dim Label226 As New System.Windows.Forms.Label()
        Dim Label227 As New System.Windows.Forms.Label()
        Dim Label228 As New System.Windows.Forms.Label()
        Dim Label229 As New System.Windows.Forms.Label()
        Dim Label230 As New System.Windows.Forms.Label()
        Dim Label231 As New System.Windows.Forms.Label()
        Dim Label232 As New System.Windows.Forms.Label()
        Dim Label233 As New System.Windows.Forms.Label()
        Dim Label234 As New System.Windows.Forms.Label()
        Dim Label235 As New System.Windows.Forms.Label()
        Dim Label236 As New System.Windows.Forms.Label()
        Dim Label237 As New System.Windows.Forms.Label()
        Dim Label238 As New System.Windows.Forms.Label()
        Dim Label239 As New System.Windows.Forms.Label()
        Dim Label240 As New System.Windows.Forms.Label()
        Dim Label241 As New System.Windows.Forms.Label()
        Dim Label242 As New System.Windows.Forms.Label()
        Dim Label243 As New System.Windows.Forms.Label()
        Dim Label244 As New System.Windows.Forms.Label()
        Dim Label245 As New System.Windows.Forms.Label()
        Dim Label246 As New System.Windows.Forms.Label()
        Me.CintadeOpciones = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem82 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem83 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem89 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem76 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem102 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem111 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem86 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtbActivarInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem110 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem109 = New DevExpress.XtraBars.BarButtonItem()
        Me.NuevaOrden1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem87 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImprimirCot = New DevExpress.XtraBars.BarButtonItem()
        Me.ImprimirReci = New DevExpress.XtraBars.BarButtonItem()
        Me.ImprimirFac = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem93 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnComprobante = New DevExpress.XtraBars.BarButtonItem()
        Me.SinVistaPrevia = New DevExpress.XtraBars.BarEditItem()
        Me.PapelPOS = New DevExpress.XtraBars.BarEditItem()
        Me.MostrarInagenCotiza = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem97 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem98 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem90 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem91 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem92 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem94 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem100 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem99 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem101 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnModificar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem78 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem79 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToggleSwitchItem2 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarButtonItem80 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem81 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem103 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem104 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem95 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem96 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem112 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem114 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem115 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem116 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem113 = New DevExpress.XtraBars.BarButtonItem()
        Me.GuardaCotiza = New DevExpress.XtraBars.BarButtonItem()
        Me.BarActualizarDatos = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem6 = New DevExpress.XtraBars.BarStaticItem()
        Me.NomEmpresa = New DevExpress.XtraBars.BarStaticItem()
        Me.IdSpinEdit = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem5 = New DevExpress.XtraBars.BarStaticItem()
        Me.UsuarioSis = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.UltimaCotizaTextEdit = New DevExpress.XtraBars.BarStaticItem()
        Me.Ultim = New DevExpress.XtraBars.BarStaticItem()
        Me.UltimoReciboTextEdit = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem9 = New DevExpress.XtraBars.BarStaticItem()
        Me.UltimaFacturaTextEdit = New DevExpress.XtraBars.BarStaticItem()
        Me.NoCotizacion = New DevExpress.XtraBars.BarStaticItem()
        Me.NReciboTextEdit = New DevExpress.XtraBars.BarStaticItem()
        Me.NFacturaTextEdit = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem7 = New DevExpress.XtraBars.BarStaticItem()
        Me.MetodoImprimir22 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem19 = New DevExpress.XtraBars.BarStaticItem()
        Me.IDProducto = New DevExpress.XtraBars.BarStaticItem()
        Me.CodigoBarraPro = New DevExpress.XtraBars.BarStaticItem()
        Me.CategoriaPro = New DevExpress.XtraBars.BarStaticItem()
        Me.ProveedorPro = New DevExpress.XtraBars.BarStaticItem()
        Me.MarcaPro = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem14 = New DevExpress.XtraBars.BarStaticItem()
        Me.ValorDescuentoMaximo = New DevExpress.XtraBars.BarStaticItem()
        Me.DatoFoto = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.OpMenuPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpVentas = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.OpcionesCreacion = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpcionesImprimir = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpcionesEfectivo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpProductos = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpClientes = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpProveedor = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpCreditos = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpOpciones = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.OpRibbonImprimir = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.DatosEmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProveedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CreditosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CotizacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoriasProBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalidasVentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposDescuentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImpuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnidadesMedidasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LugaresAlmacenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatosEmpresaTableAdapter = New RaldeVan.BDDataSetTableAdapters.DatosEmpresaTableAdapter()
        Me.ProveedoresTableAdapter = New RaldeVan.BDDataSetTableAdapters.ProveedoresTableAdapter()
        Me.BDProductosTableAdapter = New RaldeVan.BDDataSetTableAdapters.BDProductosTableAdapter()
        Me.ClientesTableAdapter = New RaldeVan.BDDataSetTableAdapters.ClientesTableAdapter()
        Me.CreditosTableAdapter = New RaldeVan.BDDataSetTableAdapters.CreditosTableAdapter()
        Me.CotizacionTableAdapter = New RaldeVan.BDDataSetTableAdapters.CotizacionTableAdapter()
        Me.CategoriasProTableAdapter = New RaldeVan.BDDataSetTableAdapters.CategoriasProTableAdapter()
        Me.SalidasVentasTableAdapter = New RaldeVan.BDDataSetTableAdapters.SalidasVentasTableAdapter()
        Me.TiposDescuentosTableAdapter = New RaldeVan.BDDataSetTableAdapters.TiposDescuentosTableAdapter()
        Me.UsuariosTableAdapter = New RaldeVan.BDDataSetTableAdapters.UsuariosTableAdapter()
        Me.FormasPagoTableAdapter = New RaldeVan.BDDataSetTableAdapters.FormasPagoTableAdapter()
        Me.ImpuestosTableAdapter = New RaldeVan.BDDataSetTableAdapters.ImpuestosTableAdapter()
        Me.UnidadesMedidasTableAdapter = New RaldeVan.BDDataSetTableAdapters.UnidadesMedidasTableAdapter()
        Me.LugaresAlmacenTableAdapter = New RaldeVan.BDDataSetTableAdapters.LugaresAlmacenTableAdapter()
        Me.ClientesPuntosTableAdapter = New RaldeVan.BDDataSetTableAdapters.ClientesPuntosTableAdapter()
        Me.RecibosFacturasCotizasTableAdapter = New RaldeVan.BDDataSetTableAdapters.RecibosFacturasCotizasTableAdapter()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.MenuOpcionesLateral = New System.Windows.Forms.GroupBox()
        Me.SimpleButton43 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton25 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton24 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton()
        Me.MenuVentanas = New DevExpress.XtraTab.XtraTabControl()
        Me.SalidaProducto = New DevExpress.XtraTab.XtraTabPage()
        Me.OpcionesProductos = New DevExpress.XtraTab.XtraTabPage()
        Me.ListaDeProductos = New DevExpress.XtraTab.XtraTabPage()
        Me.ConsultasProducto = New DevExpress.XtraTab.XtraTabPage()
        Me.OpcionesClientes = New DevExpress.XtraTab.XtraTabPage()
        Me.OpcionesProveedores = New DevExpress.XtraTab.XtraTabPage()
        Me.OpcionesCredito = New DevExpress.XtraTab.XtraTabPage()
        Me.ConsultasMovimientos = New DevExpress.XtraTab.XtraTabPage()
        Me.VentanaEmpresa = New DevExpress.XtraTab.XtraTabPage()
        Me.Vista = New DevExpress.XtraTab.XtraTabPage()
        Me.Informacion = New DevExpress.XtraTab.XtraTabPage()
        Me.VentanaModoMenu = New DevExpress.XtraTab.XtraTabPage()
        Me.TabClientes = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabProveedores = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.VentanaDatosEmpresa = New DevExpress.XtraTab.XtraTabPage()
        Me.VentanaDatosFacturas = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.CodigoBarraSalida = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoBarraP = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ExistenciaCantidadProductoCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton71 = New DevExpress.XtraEditors.SimpleButton()
        Me.NCotizaCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.BtnBuscarCotiza = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCrearCotizacion = New DevExpress.XtraEditors.SimpleButton()
        Me.FechaCotiza = New System.Windows.Forms.DateTimePicker()
        Me.ClienteCotiza = New System.Windows.Forms.ComboBox()
        Me.RTNTextEdit1Cliente = New DevExpress.XtraEditors.TextEdit()
        Me.DescuentoClienteTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.NombreProductoSalida = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadCotiza = New DevExpress.XtraEditors.SpinEdit()
        Me.CostoVentaCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.ValorImpuestoCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.ValorDescuentoCotiza = New DevExpress.XtraEditors.TextEdit()
        Me.TotalValorProducto = New DevExpress.XtraEditors.TextEdit()
        Me.DescuentoProducto = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton69 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelSeleccionVentas = New System.Windows.Forms.Panel()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.ListadeSalidas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoBarra5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalImpuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoriaProCot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnAgregarCotiza = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnQuitarCotiza = New DevExpress.XtraEditors.SimpleButton()
        Me.TipoPagoCot = New System.Windows.Forms.ComboBox()
        Me.EsPagoAlCredito = New DevExpress.XtraEditors.CheckEdit()
        Me.IdCredito = New DevExpress.XtraEditors.TextEdit()
        Me.DARSALIDA = New DevExpress.XtraEditors.SimpleButton()
        Me.CostoCompraTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PanelAgregarQuitar = New System.Windows.Forms.Panel()
        Me.ObservacionesCot = New DevExpress.XtraEditors.MemoEdit()
        Me.TotalCotizacion = New DevExpress.XtraEditors.TextEdit()
        Me.TotImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ValorLetras = New System.Windows.Forms.TextBox()
        Me.CodigoBarraComboBox = New System.Windows.Forms.ComboBox()
        Me.CategoriaProSelecc = New System.Windows.Forms.ComboBox()
        Me.ImpuestoProducto = New DevExpress.XtraEditors.TextEdit()
        Me.QuitarImpuesto = New System.Windows.Forms.CheckBox()
        Me.FotoTextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNombre3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefono1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDireccion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton26 = New DevExpress.XtraEditors.SimpleButton()
        Me.HyperlinkLabelControl1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.HyperlinkLabelControl2 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.ImagenProPictureBox = New System.Windows.Forms.PictureBox()
        Me.DireccionTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TelefonoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RTNTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CorreoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.TPagoFinal = New System.Windows.Forms.ComboBox()
        Me.GranTotal = New DevExpress.XtraEditors.TextEdit()
        Me.EfectivoPaga = New DevExpress.XtraEditors.TextEdit()
        Me.Cambio = New DevExpress.XtraEditors.TextEdit()
        Me.TerminarVenta = New DevExpress.XtraEditors.SimpleButton()
        Me.BntReciboVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.BntCancelarVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ClienteSeleccionado = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton34 = New DevExpress.XtraEditors.SimpleButton()
        Me.VTerminarVenta = New DevExpress.XtraEditors.GroupControl()
        Me.ComboBoxCategorias = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton56 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton76 = New DevExpress.XtraEditors.SimpleButton()
        Me.EditableEnVentaCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.CostoVentaTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.ProductosBuscar = New DevExpress.XtraGrid.GridControl()
        Me.BuscarProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoBarra1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CantidadSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.ContainerProductos = New DevExpress.XtraEditors.PopupContainerControl()
        Me.IdProductos = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoBarraProductos = New DevExpress.XtraEditors.TextEdit()
        Me.NombreProductos = New DevExpress.XtraEditors.TextEdit()
        Me.DescripcionProductos = New DevExpress.XtraEditors.TextEdit()
        Me.MarcaProductos = New DevExpress.XtraEditors.TextEdit()
        Me.ProveedorProductos = New System.Windows.Forms.ComboBox()
        Me.CategoriaTextEdit1 = New System.Windows.Forms.ComboBox()
        Me.MedidaComboBox = New System.Windows.Forms.ComboBox()
        Me.CantidadCajaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.CostoCompraProductos = New DevExpress.XtraEditors.TextEdit()
        Me.PorcentajeGanaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton29 = New DevExpress.XtraEditors.SimpleButton()
        Me.CostoVentaProductos = New DevExpress.XtraEditors.TextEdit()
        Me.ValorGananciaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ImpuestoProductos = New System.Windows.Forms.ComboBox()
        Me.CantidadProductos = New DevExpress.XtraEditors.TextEdit()
        Me.LugarProTextEdit = New System.Windows.Forms.ComboBox()
        Me.FechaIngresoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaVenceDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FotoProductos = New DevExpress.XtraEditors.TextEdit()
        Me.ValorCalculadoCheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.AlertaComboBox = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.BDProductosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.ListaProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLugarPro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CostoCompraSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.PorcentajeGanaTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton42 = New DevExpress.XtraEditors.SimpleButton()
        Me.CostoVentaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton41 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton40 = New DevExpress.XtraEditors.SimpleButton()
        Me.MinimoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl9 = New DevExpress.XtraGrid.GridControl()
        Me.GridView14 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoBarra2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoCompra2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeGana1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.CategoriaComboBox = New System.Windows.Forms.ComboBox()
        Me.ProveedorComboBox = New System.Windows.Forms.ComboBox()
        Me.SimpleButton58 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.BDProductosGridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoBarra4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedor5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.colCodigoBarra3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoVenta3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.SimpleButton54 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton55 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton47 = New DevExpress.XtraEditors.SimpleButton()
        Me.BDProductosGridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colNombre7 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCodigoBarra7 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCostoVenta = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.IdClientes = New DevExpress.XtraEditors.TextEdit()
        Me.NombreClientes = New DevExpress.XtraEditors.TextEdit()
        Me.RTNClientes = New DevExpress.XtraEditors.TextEdit()
        Me.TelefonoClientes = New DevExpress.XtraEditors.TextEdit()
        Me.DireccionClientes = New DevExpress.XtraEditors.TextEdit()
        Me.CorreoClientes = New DevExpress.XtraEditors.TextEdit()
        Me.SexoClientes = New DevExpress.XtraEditors.TextEdit()
        Me.EdadClientes = New DevExpress.XtraEditors.SpinEdit()
        Me.PuntosClientes = New DevExpress.XtraEditors.SpinEdit()
        Me.ValorPuntosClientes = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaIngresoClientes = New DevExpress.XtraEditors.DateEdit()
        Me.TipoClienteComboBox = New System.Windows.Forms.ComboBox()
        Me.DescuentoClienteTextEdit = New System.Windows.Forms.ComboBox()
        Me.CreditosCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.FechaPagoCreditoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CreditosHabilitadosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.SimpleButton63 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNombre1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRTN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDireccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorreo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton66 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNCotiza1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton57 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.TiposDescuentosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView12 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTipoDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.ListaProveedores = New System.Windows.Forms.ListBox()
        Me.IdProveedor = New DevExpress.XtraEditors.SpinEdit()
        Me.NombreProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.EncargadoProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.TelefonoProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.DireccionProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.CorreoProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.NCuentaProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.Legal1Proveedor = New DevExpress.XtraEditors.TextEdit()
        Me.DatoLegal1Proveedor = New DevExpress.XtraEditors.TextEdit()
        Me.Legal2Proveedor = New DevExpress.XtraEditors.TextEdit()
        Me.DatoLegal2Proveedor = New DevExpress.XtraEditors.TextEdit()
        Me.Legal3Proveedor = New DevExpress.XtraEditors.TextEdit()
        Me.DatoLegal3Proveedor = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SimpleButton61 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton48 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton62 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton64 = New DevExpress.XtraEditors.SimpleButton()
        Me.IdTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.CategoriaProductoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EditableEnVentaCheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton65 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.CategoriasProGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCategoriaProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.NumeroCredito = New DevExpress.XtraEditors.TextEdit()
        Me.ProveedorCredito = New System.Windows.Forms.ComboBox()
        Me.ValorCredito = New DevExpress.XtraEditors.SpinEdit()
        Me.EstadoCredito = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton59 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton27 = New DevExpress.XtraEditors.SimpleButton()
        Me.DescripcionCredito = New DevExpress.XtraEditors.TextEdit()
        Me.TipoPagoCredito = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.FotoCredito = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TotalDeuda = New DevExpress.XtraEditors.TextEdit()
        Me.ValorPagado = New DevExpress.XtraEditors.TextEdit()
        Me.TotalDebe = New DevExpress.XtraEditors.TextEdit()
        Me.NumeroPago = New DevExpress.XtraEditors.TextEdit()
        Me.FechaPago = New System.Windows.Forms.DateTimePicker()
        Me.SimpleButton36 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton37 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton38 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton39 = New DevExpress.XtraEditors.SimpleButton()
        Me.FotoComprobante = New DevExpress.XtraEditors.GroupControl()
        Me.VerComprobante = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridCreditos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colProveedor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCredito = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValorPagado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDeuda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DocumentViewer2 = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.SimpleButton31 = New DevExpress.XtraEditors.SimpleButton()
        Me.NumeroBuscar = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton49 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton50 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton51 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.Fecha1 = New System.Windows.Forms.DateTimePicker()
        Me.Fecha2 = New System.Windows.Forms.DateTimePicker()
        Me.SimpleButton60 = New DevExpress.XtraEditors.SimpleButton()
        Me.NCotizaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TotalCotizaSpinEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TotalImpuestoSpinEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton67 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.ObservacionesCotizaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton68 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.NCotizaTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.EditarTipoPago = New System.Windows.Forms.ComboBox()
        Me.CambiarTipoPago = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.EditarCliente = New System.Windows.Forms.ComboBox()
        Me.CambiarCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl8 = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNCotiza2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCliente2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipodePago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNRecibo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNFactura2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IdEmpre = New DevExpress.XtraEditors.TextEdit()
        Me.NombreEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.EsloganEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.DescripcionEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.DireccionEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.TelefonoEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.CorreoEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.WebEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.ValorPuntosEmpresa = New DevExpress.XtraEditors.SpinEdit()
        Me.DivicionPuntosEmpresa = New DevExpress.XtraEditors.SpinEdit()
        Me.SeriaEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.LogoEmpresaTexto = New DevExpress.XtraEditors.TextEdit()
        Me.BtnLogo = New DevExpress.XtraEditors.SimpleButton()
        Me.Logo = New System.Windows.Forms.PictureBox()
        Me.SimpleButton23 = New DevExpress.XtraEditors.SimpleButton()
        Me.Legal1Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.Datolegal1Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.Legal2Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.Datolegal2Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.Legal3Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.Datolegal3Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.Legal4Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.Datolegal4Empresa = New DevExpress.XtraEditors.TextEdit()
        Me.UltimaFacturaEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.UltimaCotizaEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.UltimoReciboEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.RutaFotoServer = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.MetodoImprimir = New System.Windows.Forms.ComboBox()
        Me.NoCotizaVP = New System.Windows.Forms.TextBox()
        Me.SimpleButton44 = New DevExpress.XtraEditors.SimpleButton()
        Me.NoReciboVP = New System.Windows.Forms.TextBox()
        Me.SimpleButton45 = New DevExpress.XtraEditors.SimpleButton()
        Me.NoFacturaVP = New System.Windows.Forms.TextBox()
        Me.SimpleButton46 = New DevExpress.XtraEditors.SimpleButton()
        Me.DocumentViewer1 = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.LogoInformacion = New System.Windows.Forms.PictureBox()
        Me.NombreLabel7 = New System.Windows.Forms.Label()
        Me.EsloganLabel2 = New System.Windows.Forms.Label()
        Me.DescripcionLabel8 = New System.Windows.Forms.Label()
        Me.DireccionLabel6 = New System.Windows.Forms.Label()
        Me.TelefonoLabel5 = New System.Windows.Forms.Label()
        Me.CorreoLabel5 = New System.Windows.Forms.Label()
        Me.WebLabel2 = New System.Windows.Forms.Label()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.CintadeOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatosEmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriasProBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalidasVentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposDescuentosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpuestosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LugaresAlmacenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposDescuentosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriasProGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BDProductosGridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListadeSalidas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuscarProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCreditos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'CintadeOpciones
        Me.CintadeOpciones.ExpandCollapseItem.Id = 0
        Me.CintadeOpciones.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.CintadeOpciones.ExpandCollapseItem, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem10, Me.BarButtonItem9, Me.BarButtonItem82, Me.BarButtonItem83, Me.BarButtonItem89, Me.BarButtonItem26, Me.BarButtonItem76, Me.BarButtonItem102, Me.BarButtonItem111, Me.BarButtonItem86, Me.BarButtonItem34, Me.BtbActivarInfo, Me.BarButtonItem110, Me.BarButtonItem109, Me.NuevaOrden1, Me.BarButtonItem17, Me.BarButtonItem87, Me.ImprimirCot, Me.ImprimirReci, Me.ImprimirFac, Me.BarButtonItem93, Me.BtnComprobante, Me.SinVistaPrevia, Me.PapelPOS, Me.MostrarInagenCotiza, Me.BarButtonItem97, Me.BarButtonItem98, Me.BarButtonItem90, Me.BarButtonItem91, Me.BarButtonItem92, Me.BarButtonItem94, Me.BarButtonItem100, Me.BarButtonItem99, Me.BarButtonItem101, Me.BarButtonItem16, Me.BtnModificar, Me.BarButtonItem23, Me.BarButtonItem78, Me.BarButtonItem79, Me.BarButtonItem40, Me.BarToggleSwitchItem2, Me.BarButtonItem80, Me.BarButtonItem81, Me.BarButtonItem66, Me.BarButtonItem67, Me.BarButtonItem69, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem72, Me.BarButtonItem73, Me.BarButtonItem74, Me.BarButtonItem103, Me.BarButtonItem104, Me.BarButtonItem95, Me.BarButtonItem96, Me.BarButtonItem13, Me.BarButtonItem112, Me.BarButtonItem114, Me.BarButtonItem115, Me.BarButtonItem116, Me.BarButtonItem113, Me.GuardaCotiza, Me.BarActualizarDatos, Me.BarStaticItem6, Me.NomEmpresa, Me.IdSpinEdit, Me.BarStaticItem5, Me.UsuarioSis, Me.BarStaticItem4, Me.UltimaCotizaTextEdit, Me.Ultim, Me.UltimoReciboTextEdit, Me.BarStaticItem9, Me.UltimaFacturaTextEdit, Me.NoCotizacion, Me.NReciboTextEdit, Me.NFacturaTextEdit, Me.BarStaticItem7, Me.MetodoImprimir22, Me.BarStaticItem19, Me.IDProducto, Me.CodigoBarraPro, Me.CategoriaPro, Me.ProveedorPro, Me.MarcaPro, Me.BarStaticItem14, Me.ValorDescuentoMaximo, Me.DatoFoto})
        Me.CintadeOpciones.Location = New System.Drawing.Point(0, 0)
        Me.CintadeOpciones.MaxItemId = 96
        Me.CintadeOpciones.Name = "CintadeOpciones"
        Me.CintadeOpciones.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.OpMenuPrincipal, Me.OpVentas, Me.OpProductos, Me.OpClientes, Me.OpProveedor, Me.OpCreditos, Me.OpOpciones, Me.OpRibbonImprimir, Me.RibbonPage1})
        Me.CintadeOpciones.Size = New System.Drawing.Size(1360, 158)
        Me.CintadeOpciones.StatusBar = Me.RibbonStatusBar1
        'BarButtonItem4
        Me.BarButtonItem4.Caption = "Ventas"
        Me.BarButtonItem4.Id = 1
        Me.BarButtonItem4.Name = "BarButtonItem4"
        'BarButtonItem5
        Me.BarButtonItem5.Caption = "Productos"
        Me.BarButtonItem5.Id = 2
        Me.BarButtonItem5.Name = "BarButtonItem5"
        'BarButtonItem11
        Me.BarButtonItem11.Caption = "Lista de Productos"
        Me.BarButtonItem11.Id = 3
        Me.BarButtonItem11.Name = "BarButtonItem11"
        'BarButtonItem12
        Me.BarButtonItem12.Caption = "Consultar Productos"
        Me.BarButtonItem12.Id = 4
        Me.BarButtonItem12.Name = "BarButtonItem12"
        'BarButtonItem6
        Me.BarButtonItem6.Caption = "Clientes"
        Me.BarButtonItem6.Id = 5
        Me.BarButtonItem6.Name = "BarButtonItem6"
        'BarButtonItem7
        Me.BarButtonItem7.Caption = "Proveedores"
        Me.BarButtonItem7.Id = 6
        Me.BarButtonItem7.Name = "BarButtonItem7"
        'BarButtonItem8
        Me.BarButtonItem8.Caption = "Creditos"
        Me.BarButtonItem8.Id = 7
        Me.BarButtonItem8.Name = "BarButtonItem8"
        'BarButtonItem10
        Me.BarButtonItem10.Caption = "Consultas de Ventas"
        Me.BarButtonItem10.Id = 8
        Me.BarButtonItem10.Name = "BarButtonItem10"
        'BarButtonItem9
        Me.BarButtonItem9.Caption = "Empresa"
        Me.BarButtonItem9.Id = 9
        Me.BarButtonItem9.Name = "BarButtonItem9"
        'BarButtonItem82
        Me.BarButtonItem82.Caption = "Impuestos"
        Me.BarButtonItem82.Id = 10
        Me.BarButtonItem82.Name = "BarButtonItem82"
        'BarButtonItem83
        Me.BarButtonItem83.Caption = "Formas de Pago"
        Me.BarButtonItem83.Id = 11
        Me.BarButtonItem83.Name = "BarButtonItem83"
        'BarButtonItem89
        Me.BarButtonItem89.Caption = "Unidades de Medida"
        Me.BarButtonItem89.Id = 12
        Me.BarButtonItem89.Name = "BarButtonItem89"
        'BarButtonItem26
        Me.BarButtonItem26.Caption = "Estantes"
        Me.BarButtonItem26.Id = 13
        Me.BarButtonItem26.Name = "BarButtonItem26"
        'BarButtonItem76
        Me.BarButtonItem76.Caption = "Permisos de Usuarios"
        Me.BarButtonItem76.Id = 14
        Me.BarButtonItem76.Name = "BarButtonItem76"
        'BarButtonItem102
        Me.BarButtonItem102.Caption = "Impresoras"
        Me.BarButtonItem102.Id = 15
        Me.BarButtonItem102.Name = "BarButtonItem102"
        'BarButtonItem111
        Me.BarButtonItem111.Caption = "Ver Tablas"
        Me.BarButtonItem111.Id = 16
        Me.BarButtonItem111.Name = "BarButtonItem111"
        'BarButtonItem86
        Me.BarButtonItem86.Caption = "Actualizar Datos"
        Me.BarButtonItem86.Id = 17
        Me.BarButtonItem86.Name = "BarButtonItem86"
        'BarButtonItem34
        Me.BarButtonItem34.Caption = "Reportes"
        Me.BarButtonItem34.Id = 18
        Me.BarButtonItem34.Name = "BarButtonItem34"
        'BtbActivarInfo
        Me.BtbActivarInfo.Caption = "Informacion"
        Me.BtbActivarInfo.Id = 19
        Me.BtbActivarInfo.Name = "BtbActivarInfo"
        'BarButtonItem110
        Me.BarButtonItem110.Caption = "Ruta del Servidor"
        Me.BarButtonItem110.Id = 20
        Me.BarButtonItem110.Name = "BarButtonItem110"
        'BarButtonItem109
        Me.BarButtonItem109.Caption = "Instalar Actualizacion"
        Me.BarButtonItem109.Id = 21
        Me.BarButtonItem109.Name = "BarButtonItem109"
        'NuevaOrden1
        Me.NuevaOrden1.Caption = "Nueva Orden"
        Me.NuevaOrden1.Id = 22
        Me.NuevaOrden1.Name = "NuevaOrden1"
        'BarButtonItem17
        Me.BarButtonItem17.Caption = "Pagar"
        Me.BarButtonItem17.Id = 23
        Me.BarButtonItem17.Name = "BarButtonItem17"
        'BarButtonItem87
        Me.BarButtonItem87.Caption = "Exoneracion"
        Me.BarButtonItem87.Id = 24
        Me.BarButtonItem87.Name = "BarButtonItem87"
        'ImprimirCot
        Me.ImprimirCot.Caption = "Imprimir Cotizacion"
        Me.ImprimirCot.Id = 25
        Me.ImprimirCot.Name = "ImprimirCot"
        'ImprimirReci
        Me.ImprimirReci.Caption = "Imprimir Recibo"
        Me.ImprimirReci.Id = 26
        Me.ImprimirReci.Name = "ImprimirReci"
        'ImprimirFac
        Me.ImprimirFac.Caption = "Ver Factura"
        Me.ImprimirFac.Id = 27
        Me.ImprimirFac.Name = "ImprimirFac"
        'BarButtonItem93
        Me.BarButtonItem93.Caption = "Proforma"
        Me.BarButtonItem93.Id = 28
        Me.BarButtonItem93.Name = "BarButtonItem93"
        'BtnComprobante
        Me.BtnComprobante.Caption = "Comprobante de Entrega"
        Me.BtnComprobante.Id = 29
        Me.BtnComprobante.Name = "BtnComprobante"
        'SinVistaPrevia
        Me.SinVistaPrevia.Caption = "Sin Vista Previa"
        Me.SinVistaPrevia.Edit = Me.RepositoryItemCheckEdit2
        Me.SinVistaPrevia.EditValue = False
        Me.SinVistaPrevia.Id = 30
        Me.SinVistaPrevia.Name = "SinVistaPrevia"
        'PapelPOS
        Me.PapelPOS.Caption = "Papel POS"
        Me.PapelPOS.Edit = Me.RepositoryItemCheckEdit3
        Me.PapelPOS.EditValue = False
        Me.PapelPOS.Id = 31
        Me.PapelPOS.Name = "PapelPOS"
        'MostrarInagenCotiza
        Me.MostrarInagenCotiza.Caption = "Imagen en Cotizacion"
        Me.MostrarInagenCotiza.Edit = Me.RepositoryItemCheckEdit5
        Me.MostrarInagenCotiza.EditValue = False
        Me.MostrarInagenCotiza.Id = 32
        Me.MostrarInagenCotiza.Name = "MostrarInagenCotiza"
        'BarButtonItem97
        Me.BarButtonItem97.Caption = "Creditos del Cliente"
        Me.BarButtonItem97.Id = 33
        Me.BarButtonItem97.Name = "BarButtonItem97"
        'BarButtonItem98
        Me.BarButtonItem98.Caption = "Dar al Credito"
        Me.BarButtonItem98.Id = 34
        Me.BarButtonItem98.Name = "BarButtonItem98"
        'BarButtonItem90
        Me.BarButtonItem90.Caption = "Apertura de Caja"
        Me.BarButtonItem90.Id = 35
        Me.BarButtonItem90.Name = "BarButtonItem90"
        'BarButtonItem91
        Me.BarButtonItem91.Caption = "Cierre de Caja"
        Me.BarButtonItem91.Id = 36
        Me.BarButtonItem91.Name = "BarButtonItem91"
        'BarButtonItem92
        Me.BarButtonItem92.Caption = "Gastos Diarios"
        Me.BarButtonItem92.Id = 37
        Me.BarButtonItem92.Name = "BarButtonItem92"
        'BarButtonItem94
        Me.BarButtonItem94.Caption = "Abrir Gaveta"
        Me.BarButtonItem94.Id = 38
        Me.BarButtonItem94.Name = "BarButtonItem94"
        'BarButtonItem100
        Me.BarButtonItem100.Caption = "Devoluciones"
        Me.BarButtonItem100.Id = 39
        Me.BarButtonItem100.Name = "BarButtonItem100"
        'BarButtonItem99
        Me.BarButtonItem99.Caption = "Control de Gastos"
        Me.BarButtonItem99.Id = 40
        Me.BarButtonItem99.Name = "BarButtonItem99"
        'BarButtonItem101
        Me.BarButtonItem101.Caption = "Cierre General del Dia"
        Me.BarButtonItem101.Id = 41
        Me.BarButtonItem101.Name = "BarButtonItem101"
        'BarButtonItem16
        Me.BarButtonItem16.Caption = "Nuevo Producto"
        Me.BarButtonItem16.Id = 42
        Me.BarButtonItem16.Name = "BarButtonItem16"
        'BtnModificar
        Me.BtnModificar.Caption = "Modificar Producto"
        Me.BtnModificar.Id = 43
        Me.BtnModificar.Name = "BtnModificar"
        'BarButtonItem23
        Me.BarButtonItem23.Caption = "Eliminar Producto"
        Me.BarButtonItem23.Id = 44
        Me.BarButtonItem23.Name = "BarButtonItem23"
        'BarButtonItem78
        Me.BarButtonItem78.Caption = "Ver Foto"
        Me.BarButtonItem78.Id = 45
        Me.BarButtonItem78.Name = "BarButtonItem78"
        'BarButtonItem79
        Me.BarButtonItem79.Caption = "Facturas de Ingreso"
        Me.BarButtonItem79.Id = 46
        Me.BarButtonItem79.Name = "BarButtonItem79"
        'BarButtonItem40
        Me.BarButtonItem40.Caption = "Reportes de Inventario"
        Me.BarButtonItem40.Id = 47
        Me.BarButtonItem40.Name = "BarButtonItem40"
        'BarToggleSwitchItem2
        Me.BarToggleSwitchItem2.Caption = "Unir Celdas"
        Me.BarToggleSwitchItem2.Id = 48
        Me.BarToggleSwitchItem2.Name = "BarToggleSwitchItem2"
        'BarButtonItem80
        Me.BarButtonItem80.Caption = "Ventas del Dia"
        Me.BarButtonItem80.Id = 49
        Me.BarButtonItem80.Name = "BarButtonItem80"
        'BarButtonItem81
        Me.BarButtonItem81.Caption = "Ingresos del Dia"
        Me.BarButtonItem81.Id = 50
        Me.BarButtonItem81.Name = "BarButtonItem81"
        'BarButtonItem66
        Me.BarButtonItem66.Caption = "Nuevo Cliente"
        Me.BarButtonItem66.Id = 51
        Me.BarButtonItem66.Name = "BarButtonItem66"
        'BarButtonItem67
        Me.BarButtonItem67.Caption = "Guardar Cliente"
        Me.BarButtonItem67.Id = 52
        Me.BarButtonItem67.Name = "BarButtonItem67"
        'BarButtonItem69
        Me.BarButtonItem69.Caption = "Nuevo Proveedor"
        Me.BarButtonItem69.Id = 53
        Me.BarButtonItem69.Name = "BarButtonItem69"
        'BarButtonItem70
        Me.BarButtonItem70.Caption = "Guardar Proveedor"
        Me.BarButtonItem70.Id = 54
        Me.BarButtonItem70.Name = "BarButtonItem70"
        'BarButtonItem71
        Me.BarButtonItem71.Caption = "Eliminar Proveedor"
        Me.BarButtonItem71.Id = 55
        Me.BarButtonItem71.Name = "BarButtonItem71"
        'BarButtonItem72
        Me.BarButtonItem72.Caption = "Nuevo Credito"
        Me.BarButtonItem72.Id = 56
        Me.BarButtonItem72.Name = "BarButtonItem72"
        'BarButtonItem73
        Me.BarButtonItem73.Caption = "Guardar Credito"
        Me.BarButtonItem73.Id = 57
        Me.BarButtonItem73.Name = "BarButtonItem73"
        'BarButtonItem74
        Me.BarButtonItem74.Caption = "Eliminar Credito"
        Me.BarButtonItem74.Id = 58
        Me.BarButtonItem74.Name = "BarButtonItem74"
        'BarButtonItem103
        Me.BarButtonItem103.Caption = "Buscar Creditos del Cliente"
        Me.BarButtonItem103.Id = 59
        Me.BarButtonItem103.Name = "BarButtonItem103"
        'BarButtonItem104
        Me.BarButtonItem104.Caption = "Pago Multiple"
        Me.BarButtonItem104.Id = 60
        Me.BarButtonItem104.Name = "BarButtonItem104"
        'BarButtonItem95
        Me.BarButtonItem95.Caption = "Datos de la Empresa"
        Me.BarButtonItem95.Id = 61
        Me.BarButtonItem95.Name = "BarButtonItem95"
        'BarButtonItem96
        Me.BarButtonItem96.Caption = "Datos de Facturacion"
        Me.BarButtonItem96.Id = 62
        Me.BarButtonItem96.Name = "BarButtonItem96"
        'BarButtonItem13
        Me.BarButtonItem13.Caption = "Cerrar Vista Previa"
        Me.BarButtonItem13.Id = 63
        Me.BarButtonItem13.Name = "BarButtonItem13"
        'BarButtonItem112
        Me.BarButtonItem112.Caption = "Iniciar Sesion"
        Me.BarButtonItem112.Id = 64
        Me.BarButtonItem112.Name = "BarButtonItem112"
        'BarButtonItem114
        Me.BarButtonItem114.Caption = "Cambiar Usuario"
        Me.BarButtonItem114.Id = 65
        Me.BarButtonItem114.Name = "BarButtonItem114"
        'BarButtonItem115
        Me.BarButtonItem115.Caption = "Cerrar Sesion"
        Me.BarButtonItem115.Id = 66
        Me.BarButtonItem115.Name = "BarButtonItem115"
        'BarButtonItem116
        Me.BarButtonItem116.Caption = "Acceso"
        Me.BarButtonItem116.Id = 67
        Me.BarButtonItem116.Name = "BarButtonItem116"
        'BarButtonItem113
        Me.BarButtonItem113.Caption = "Ventas por Usuario"
        Me.BarButtonItem113.Id = 68
        Me.BarButtonItem113.Name = "BarButtonItem113"
        'GuardaCotiza
        Me.GuardaCotiza.Caption = "Guardar Orden"
        Me.GuardaCotiza.Id = 69
        Me.GuardaCotiza.Name = "GuardaCotiza"
        'BarActualizarDatos
        Me.BarActualizarDatos.Caption = "Actualizar Orden"
        Me.BarActualizarDatos.Id = 70
        Me.BarActualizarDatos.Name = "BarActualizarDatos"
        'BarStaticItem6
        Me.BarStaticItem6.Caption = "Empresa:"
        Me.BarStaticItem6.Id = 71
        Me.BarStaticItem6.Name = "BarStaticItem6"
        'NomEmpresa
        Me.NomEmpresa.Id = 72
        Me.NomEmpresa.Name = "NomEmpresa"
        'IdSpinEdit
        Me.IdSpinEdit.Id = 73
        Me.IdSpinEdit.Name = "IdSpinEdit"
        'BarStaticItem5
        Me.BarStaticItem5.Caption = "Usuario:"
        Me.BarStaticItem5.Id = 74
        Me.BarStaticItem5.Name = "BarStaticItem5"
        'UsuarioSis
        Me.UsuarioSis.Id = 75
        Me.UsuarioSis.Name = "UsuarioSis"
        'BarStaticItem4
        Me.BarStaticItem4.Caption = "Ult. Orden:"
        Me.BarStaticItem4.Id = 76
        Me.BarStaticItem4.Name = "BarStaticItem4"
        'UltimaCotizaTextEdit
        Me.UltimaCotizaTextEdit.Id = 77
        Me.UltimaCotizaTextEdit.Name = "UltimaCotizaTextEdit"
        'Ultim
        Me.Ultim.Caption = "Ult. Recibo:"
        Me.Ultim.Id = 78
        Me.Ultim.Name = "Ultim"
        'UltimoReciboTextEdit
        Me.UltimoReciboTextEdit.Id = 79
        Me.UltimoReciboTextEdit.Name = "UltimoReciboTextEdit"
        'BarStaticItem9
        Me.BarStaticItem9.Caption = "Ult. Factura:"
        Me.BarStaticItem9.Id = 80
        Me.BarStaticItem9.Name = "BarStaticItem9"
        'UltimaFacturaTextEdit
        Me.UltimaFacturaTextEdit.Id = 81
        Me.UltimaFacturaTextEdit.Name = "UltimaFacturaTextEdit"
        'NoCotizacion
        Me.NoCotizacion.Caption = "Orden Recibo/Factura:"
        Me.NoCotizacion.Id = 82
        Me.NoCotizacion.Name = "NoCotizacion"
        'NReciboTextEdit
        Me.NReciboTextEdit.Id = 83
        Me.NReciboTextEdit.Name = "NReciboTextEdit"
        'NFacturaTextEdit
        Me.NFacturaTextEdit.Id = 84
        Me.NFacturaTextEdit.Name = "NFacturaTextEdit"
        'BarStaticItem7
        Me.BarStaticItem7.Caption = "Formato:"
        Me.BarStaticItem7.Id = 85
        Me.BarStaticItem7.Name = "BarStaticItem7"
        'MetodoImprimir22
        Me.MetodoImprimir22.Id = 86
        Me.MetodoImprimir22.Name = "MetodoImprimir22"
        'BarStaticItem19
        Me.BarStaticItem19.Caption = "Producto:"
        Me.BarStaticItem19.Id = 87
        Me.BarStaticItem19.Name = "BarStaticItem19"
        'IDProducto
        Me.IDProducto.Id = 88
        Me.IDProducto.Name = "IDProducto"
        'CodigoBarraPro
        Me.CodigoBarraPro.Id = 89
        Me.CodigoBarraPro.Name = "CodigoBarraPro"
        'CategoriaPro
        Me.CategoriaPro.Id = 90
        Me.CategoriaPro.Name = "CategoriaPro"
        'ProveedorPro
        Me.ProveedorPro.Id = 91
        Me.ProveedorPro.Name = "ProveedorPro"
        'MarcaPro
        Me.MarcaPro.Id = 92
        Me.MarcaPro.Name = "MarcaPro"
        'BarStaticItem14
        Me.BarStaticItem14.Caption = "Desc. Max:"
        Me.BarStaticItem14.Id = 93
        Me.BarStaticItem14.Name = "BarStaticItem14"
        'ValorDescuentoMaximo
        Me.ValorDescuentoMaximo.Id = 94
        Me.ValorDescuentoMaximo.Name = "ValorDescuentoMaximo"
        'DatoFoto
        Me.DatoFoto.Id = 95
        Me.DatoFoto.Name = "DatoFoto"
        'RepositoryItemCheckEdit2
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        'RepositoryItemCheckEdit3
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        'RepositoryItemCheckEdit5
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        'OpMenuPrincipal
        Me.OpMenuPrincipal.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup1, Me.RibbonPageGroup10})
        Me.OpMenuPrincipal.Name = "OpMenuPrincipal"
        Me.OpMenuPrincipal.Text = "Menu Principal"
        'RibbonPageGroup5
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Ventanas"
        'RibbonPageGroup1
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem82)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem83)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem89)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem76)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem102)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem111)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Catalogos"
        'RibbonPageGroup10
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem86)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BtbActivarInfo)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem110)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem109)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Sistema"
        'OpVentas
        Me.OpVentas.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.OpcionesCreacion, Me.OpcionesImprimir, Me.RibbonPageGroup6, Me.OpcionesEfectivo})
        Me.OpVentas.Name = "OpVentas"
        Me.OpVentas.Text = "Ventas"
        'OpcionesCreacion
        Me.OpcionesCreacion.ItemLinks.Add(Me.NuevaOrden1)
        Me.OpcionesCreacion.ItemLinks.Add(Me.BarButtonItem17)
        Me.OpcionesCreacion.ItemLinks.Add(Me.BarButtonItem87)
        Me.OpcionesCreacion.Name = "OpcionesCreacion"
        Me.OpcionesCreacion.Text = "Orden"
        'OpcionesImprimir
        Me.OpcionesImprimir.ItemLinks.Add(Me.ImprimirCot)
        Me.OpcionesImprimir.ItemLinks.Add(Me.ImprimirReci)
        Me.OpcionesImprimir.ItemLinks.Add(Me.ImprimirFac)
        Me.OpcionesImprimir.ItemLinks.Add(Me.BarButtonItem93)
        Me.OpcionesImprimir.ItemLinks.Add(Me.BtnComprobante)
        Me.OpcionesImprimir.ItemLinks.Add(Me.SinVistaPrevia)
        Me.OpcionesImprimir.ItemLinks.Add(Me.PapelPOS)
        Me.OpcionesImprimir.ItemLinks.Add(Me.MostrarInagenCotiza)
        Me.OpcionesImprimir.Name = "OpcionesImprimir"
        Me.OpcionesImprimir.Text = "Imprimir"
        'RibbonPageGroup6
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem97)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem98)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Credito"
        'OpcionesEfectivo
        Me.OpcionesEfectivo.ItemLinks.Add(Me.BarButtonItem90)
        Me.OpcionesEfectivo.ItemLinks.Add(Me.BarButtonItem91)
        Me.OpcionesEfectivo.ItemLinks.Add(Me.BarButtonItem92)
        Me.OpcionesEfectivo.ItemLinks.Add(Me.BarButtonItem94)
        Me.OpcionesEfectivo.ItemLinks.Add(Me.BarButtonItem100)
        Me.OpcionesEfectivo.ItemLinks.Add(Me.BarButtonItem99)
        Me.OpcionesEfectivo.ItemLinks.Add(Me.BarButtonItem101)
        Me.OpcionesEfectivo.Name = "OpcionesEfectivo"
        Me.OpcionesEfectivo.Text = "Caja"
        'OpProductos
        Me.OpProductos.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup13, Me.RibbonPageGroup14, Me.RibbonPageGroup15})
        Me.OpProductos.Name = "OpProductos"
        Me.OpProductos.Text = "Productos"
        'RibbonPageGroup13
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BtnModificar)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem78)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Producto"
        'RibbonPageGroup14
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem79)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarToggleSwitchItem2)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Inventario"
        'RibbonPageGroup15
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem80)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem81)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Reportes del Dia"
        'OpClientes
        Me.OpClientes.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.OpClientes.Name = "OpClientes"
        Me.OpClientes.Text = "Clientes"
        'RibbonPageGroup2
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem66)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem67)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Clientes"
        'OpProveedor
        Me.OpProveedor.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup16})
        Me.OpProveedor.Name = "OpProveedor"
        Me.OpProveedor.Text = "Proveedores"
        'RibbonPageGroup16
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem69)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem70)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem71)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "Proveedores"
        'OpCreditos
        Me.OpCreditos.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup24, Me.RibbonPageGroup18})
        Me.OpCreditos.Name = "OpCreditos"
        Me.OpCreditos.Text = "Creditos"
        'RibbonPageGroup24
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItem72)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItem73)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItem74)
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.Text = "Creditos"
        'RibbonPageGroup18
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem103)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem104)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Text = "Pagos"
        'OpOpciones
        Me.OpOpciones.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.OpOpciones.Name = "OpOpciones"
        Me.OpOpciones.Text = "Opciones"
        'RibbonPageGroup3
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem95)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem96)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Empresa"
        'OpRibbonImprimir
        Me.OpRibbonImprimir.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup25})
        Me.OpRibbonImprimir.Name = "OpRibbonImprimir"
        Me.OpRibbonImprimir.Text = "Vista Previa"
        Me.OpRibbonImprimir.Visible = False
        'RibbonPageGroup25
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.Text = "Vista Previa"
        'RibbonPage1
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Usuarios"
        'RibbonPageGroup8
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem112)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem114)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem115)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem116)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem113)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Acceso"
        'RibbonStatusBar1
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem6)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.NomEmpresa)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.IdSpinEdit)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem5)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.UsuarioSis)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem4)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.UltimaCotizaTextEdit)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.Ultim)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.UltimoReciboTextEdit)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem9)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.UltimaFacturaTextEdit)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.NoCotizacion)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.NReciboTextEdit)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.NFacturaTextEdit)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem7)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.MetodoImprimir22)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem19)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.IDProducto)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.CodigoBarraPro)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.CategoriaPro)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ProveedorPro)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.MarcaPro)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem14)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ValorDescuentoMaximo)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.DatoFoto)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 836)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.CintadeOpciones
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1360, 24)
        'BDDataSet
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DatosEmpresaBindingSource
        Me.DatosEmpresaBindingSource.DataMember = "DatosEmpresa"
        Me.DatosEmpresaBindingSource.DataSource = Me.BDDataSet
        'ProveedoresBindingSource
        Me.ProveedoresBindingSource.DataMember = "Proveedores"
        Me.ProveedoresBindingSource.DataSource = Me.BDDataSet
        'BDProductosBindingSource
        Me.BDProductosBindingSource.DataMember = "BDProductos"
        Me.BDProductosBindingSource.DataSource = Me.BDDataSet
        'ClientesBindingSource
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.BDDataSet
        'CreditosBindingSource
        Me.CreditosBindingSource.DataMember = "Creditos"
        Me.CreditosBindingSource.DataSource = Me.BDDataSet
        'CotizacionBindingSource
        Me.CotizacionBindingSource.DataMember = "Cotizacion"
        Me.CotizacionBindingSource.DataSource = Me.BDDataSet
        'CategoriasProBindingSource
        Me.CategoriasProBindingSource.DataMember = "CategoriasPro"
        Me.CategoriasProBindingSource.DataSource = Me.BDDataSet
        'SalidasVentasBindingSource
        Me.SalidasVentasBindingSource.DataMember = "SalidasVentas"
        Me.SalidasVentasBindingSource.DataSource = Me.BDDataSet
        'TiposDescuentosBindingSource
        Me.TiposDescuentosBindingSource.DataMember = "TiposDescuentos"
        Me.TiposDescuentosBindingSource.DataSource = Me.BDDataSet
        'UsuariosBindingSource
        Me.UsuariosBindingSource.DataMember = "Usuarios"
        Me.UsuariosBindingSource.DataSource = Me.BDDataSet
        'FormasPagoBindingSource
        Me.FormasPagoBindingSource.DataMember = "FormasPago"
        Me.FormasPagoBindingSource.DataSource = Me.BDDataSet
        'ImpuestosBindingSource
        Me.ImpuestosBindingSource.DataMember = "Impuestos"
        Me.ImpuestosBindingSource.DataSource = Me.BDDataSet
        'UnidadesMedidasBindingSource
        Me.UnidadesMedidasBindingSource.DataMember = "UnidadesMedidas"
        Me.UnidadesMedidasBindingSource.DataSource = Me.BDDataSet
        'LugaresAlmacenBindingSource
        Me.LugaresAlmacenBindingSource.DataMember = "LugaresAlmacen"
        Me.LugaresAlmacenBindingSource.DataSource = Me.BDDataSet
        'DatosEmpresaTableAdapter
        Me.DatosEmpresaTableAdapter.ClearBeforeFill = True
        'ProveedoresTableAdapter
        Me.ProveedoresTableAdapter.ClearBeforeFill = True
        'BDProductosTableAdapter
        Me.BDProductosTableAdapter.ClearBeforeFill = True
        'ClientesTableAdapter
        Me.ClientesTableAdapter.ClearBeforeFill = True
        'CreditosTableAdapter
        Me.CreditosTableAdapter.ClearBeforeFill = True
        'CotizacionTableAdapter
        Me.CotizacionTableAdapter.ClearBeforeFill = True
        'CategoriasProTableAdapter
        Me.CategoriasProTableAdapter.ClearBeforeFill = True
        'SalidasVentasTableAdapter
        Me.SalidasVentasTableAdapter.ClearBeforeFill = True
        'TiposDescuentosTableAdapter
        Me.TiposDescuentosTableAdapter.ClearBeforeFill = True
        'UsuariosTableAdapter
        Me.UsuariosTableAdapter.ClearBeforeFill = True
        'FormasPagoTableAdapter
        Me.FormasPagoTableAdapter.ClearBeforeFill = True
        'ImpuestosTableAdapter
        Me.ImpuestosTableAdapter.ClearBeforeFill = True
        'UnidadesMedidasTableAdapter
        Me.UnidadesMedidasTableAdapter.ClearBeforeFill = True
        'LugaresAlmacenTableAdapter
        Me.LugaresAlmacenTableAdapter.ClearBeforeFill = True
        'ClientesPuntosTableAdapter
        Me.ClientesPuntosTableAdapter.ClearBeforeFill = True
        'RecibosFacturasCotizasTableAdapter
        Me.RecibosFacturasCotizasTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BDProductosTableAdapter = Me.BDProductosTableAdapter
        Me.TableAdapterManager.CategoriasProTableAdapter = Me.CategoriasProTableAdapter
        Me.TableAdapterManager.ClientesPuntosTableAdapter = Nothing
        Me.TableAdapterManager.ClientesTableAdapter = Me.ClientesTableAdapter
        Me.TableAdapterManager.ControlGastosTableAdapter = Nothing
        Me.TableAdapterManager.CotizacionTableAdapter = Me.CotizacionTableAdapter
        Me.TableAdapterManager.CreditosTableAdapter = Me.CreditosTableAdapter
        Me.TableAdapterManager.DatosEmpresaTableAdapter = Me.DatosEmpresaTableAdapter
        Me.TableAdapterManager.DatosFacturasTableAdapter = Nothing
        Me.TableAdapterManager.FormasPagoTableAdapter = Me.FormasPagoTableAdapter
        Me.TableAdapterManager.ImpuestosTableAdapter = Me.ImpuestosTableAdapter
        Me.TableAdapterManager.IngresoFacturasTableAdapter = Nothing
        Me.TableAdapterManager.LugaresAlmacenTableAdapter = Me.LugaresAlmacenTableAdapter
        Me.TableAdapterManager.ProveedoresListaFacturasTableAdapter = Nothing
        Me.TableAdapterManager.ProveedoresTableAdapter = Me.ProveedoresTableAdapter
        Me.TableAdapterManager.RecibosFacturasCotizasTableAdapter = Nothing
        Me.TableAdapterManager.RecibosTableAdapter = Nothing
        Me.TableAdapterManager.SalidasTableAdapter = Nothing
        Me.TableAdapterManager.SalidasVentasTableAdapter = Nothing
        Me.TableAdapterManager.TiposDescuentosTableAdapter = Me.TiposDescuentosTableAdapter
        Me.TableAdapterManager.UnidadesMedidasTableAdapter = Me.UnidadesMedidasTableAdapter
        Me.TableAdapterManager.UsuariosTableAdapter = Me.UsuariosTableAdapter
        Me.TableAdapterManager.UpdateOrder = RaldeVan.BDDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = ""
        'OpenFileDialog2
        Me.OpenFileDialog2.FileName = ""
        'SplitContainerControl2
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 158)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.MenuOpcionesLateral)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.MenuVentanas)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1360, 678)
        Me.SplitContainerControl2.SplitterPosition = 130
        Me.SplitContainerControl2.TabIndex = 0
        'MenuOpcionesLateral
        Me.MenuOpcionesLateral.Controls.AddRange(New System.Windows.Forms.Control() {Me.SimpleButton43, Me.SimpleButton25, Me.SimpleButton24, Me.SimpleButton22, Me.SimpleButton21})
        Me.MenuOpcionesLateral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuOpcionesLateral.Location = New System.Drawing.Point(0, 0)
        Me.MenuOpcionesLateral.Name = "MenuOpcionesLateral"
        Me.MenuOpcionesLateral.Size = New System.Drawing.Size(130, 678)
        Me.MenuOpcionesLateral.TabIndex = 0
        Me.MenuOpcionesLateral.TabStop = False
        Me.MenuOpcionesLateral.Text = "MENU"
        'SimpleButton43
        Me.SimpleButton43.Location = New System.Drawing.Point(8, 24)
        Me.SimpleButton43.Name = "SimpleButton43"
        Me.SimpleButton43.Size = New System.Drawing.Size(114, 42)
        Me.SimpleButton43.TabIndex = 0
        Me.SimpleButton43.Text = "VENTAS"
        'SimpleButton25
        Me.SimpleButton25.Location = New System.Drawing.Point(8, 74)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(114, 42)
        Me.SimpleButton25.TabIndex = 1
        Me.SimpleButton25.Text = "PRODUCTOS"
        'SimpleButton24
        Me.SimpleButton24.Location = New System.Drawing.Point(8, 124)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(114, 42)
        Me.SimpleButton24.TabIndex = 2
        Me.SimpleButton24.Text = "CLIENTES"
        'SimpleButton22
        Me.SimpleButton22.Location = New System.Drawing.Point(8, 174)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(114, 42)
        Me.SimpleButton22.TabIndex = 3
        Me.SimpleButton22.Text = "PROVEEDORES"
        'SimpleButton21
        Me.SimpleButton21.Location = New System.Drawing.Point(8, 224)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(114, 42)
        Me.SimpleButton21.TabIndex = 4
        Me.SimpleButton21.Text = "CREDITOS"
        'MenuVentanas
        Me.MenuVentanas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuVentanas.Location = New System.Drawing.Point(0, 0)
        Me.MenuVentanas.Name = "MenuVentanas"
        Me.MenuVentanas.SelectedTabPage = Me.SalidaProducto
        Me.MenuVentanas.Size = New System.Drawing.Size(1220, 678)
        Me.MenuVentanas.TabIndex = 0
        Me.MenuVentanas.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.SalidaProducto, Me.OpcionesProductos, Me.ListaDeProductos, Me.ConsultasProducto, Me.OpcionesClientes, Me.OpcionesProveedores, Me.OpcionesCredito, Me.ConsultasMovimientos, Me.VentanaEmpresa, Me.Vista, Me.Informacion, Me.VentanaModoMenu})
        'SalidaProducto
        Me.SalidaProducto.Controls.AddRange(New System.Windows.Forms.Control() {Me.ContainerProductos, Me.VTerminarVenta, Label101, Me.CodigoBarraSalida, Label102, Me.CodigoBarraP, Label103, Me.ExistenciaCantidadProductoCotiza, Me.SimpleButton71, Label104, Me.NCotizaCotiza, Me.BtnBuscarCotiza, Me.BtnCrearCotizacion, Label105, Me.FechaCotiza, Label106, Me.ClienteCotiza, Label107, Me.RTNTextEdit1Cliente, Label108, Me.DescuentoClienteTextEdit1, Me.PanelSeleccionVentas, Me.GridControl4, Me.PanelAgregarQuitar, Label118, Me.ObservacionesCot, Me.Panel2, Me.ValorLetras, Label121, Me.CodigoBarraComboBox, Label122, Me.CategoriaProSelecc, Label123, Me.ImpuestoProducto, Me.QuitarImpuesto, Label124, Me.FotoTextEdit4, Me.GridControl6, Me.SimpleButton26, Me.HyperlinkLabelControl1, Me.HyperlinkLabelControl2, Me.ImagenProPictureBox, Label125, Me.DireccionTextEdit1, Label126, Me.TelefonoTextEdit, Label127, Me.RTNTextEdit, Label128, Me.CorreoTextEdit, Me.SimpleButton16})
        Me.SalidaProducto.Name = "SalidaProducto"
        Me.SalidaProducto.Size = New System.Drawing.Size(1214, 650)
        Me.SalidaProducto.Text = "Ventas"
        'OpcionesProductos
        Me.OpcionesProductos.Controls.AddRange(New System.Windows.Forms.Control() {Label137, Me.IdProductos, Label138, Me.CodigoBarraProductos, Label139, Me.NombreProductos, Label140, Me.DescripcionProductos, Label141, Me.MarcaProductos, Label142, Me.ProveedorProductos, Label143, Me.CategoriaTextEdit1, Label144, Me.MedidaComboBox, Label145, Me.CantidadCajaSpinEdit, Label146, Me.CostoCompraProductos, Label147, Me.PorcentajeGanaTextEdit, Me.SimpleButton29, Label148, Me.CostoVentaProductos, Label149, Me.ValorGananciaTextEdit, Label150, Me.ImpuestoProductos, Label151, Me.CantidadProductos, Label152, Me.LugarProTextEdit, Label153, Me.FechaIngresoDateEdit, Label154, Me.FechaVenceDateEdit, Label155, Me.FotoProductos, Me.ValorCalculadoCheckEdit1, Me.AlertaComboBox, Me.SimpleButton15, Me.BDProductosGridControl})
        Me.OpcionesProductos.Name = "OpcionesProductos"
        Me.OpcionesProductos.Size = New System.Drawing.Size(1214, 650)
        Me.OpcionesProductos.Text = "Productos"
        'ListaDeProductos
        Me.ListaDeProductos.Controls.AddRange(New System.Windows.Forms.Control() {Label156, Me.CostoCompraSpinEdit, Label157, Me.PorcentajeGanaTextEdit1, Me.SimpleButton42, Label158, Me.CostoVentaSpinEdit, Me.SimpleButton41, Me.SimpleButton40, Label159, Me.MinimoSpinEdit, Me.SimpleButton5, Me.GridControl9, Me.ListBoxControl1})
        Me.ListaDeProductos.Name = "ListaDeProductos"
        Me.ListaDeProductos.Size = New System.Drawing.Size(1214, 650)
        Me.ListaDeProductos.Text = "Lista de Productos"
        'ConsultasProducto
        Me.ConsultasProducto.Controls.AddRange(New System.Windows.Forms.Control() {Label160, Me.CategoriaComboBox, Label161, Me.ProveedorComboBox, Me.SimpleButton58, Me.CheckBox2, Me.BDProductosGridControl1, Label162, Me.ComboBox4, Me.SimpleButton54, Me.SimpleButton55, Me.SimpleButton47, Me.BDProductosGridControl2})
        Me.ConsultasProducto.Name = "ConsultasProducto"
        Me.ConsultasProducto.Size = New System.Drawing.Size(1214, 650)
        Me.ConsultasProducto.Text = "Consultar Productos"
        'OpcionesClientes
        Me.OpcionesClientes.Controls.AddRange(New System.Windows.Forms.Control() {Me.XtraTabControl3})
        Me.OpcionesClientes.Name = "OpcionesClientes"
        Me.OpcionesClientes.Size = New System.Drawing.Size(1214, 650)
        Me.OpcionesClientes.Text = "Clientes"
        'OpcionesProveedores
        Me.OpcionesProveedores.Controls.AddRange(New System.Windows.Forms.Control() {Me.XtraTabControl2})
        Me.OpcionesProveedores.Name = "OpcionesProveedores"
        Me.OpcionesProveedores.Size = New System.Drawing.Size(1214, 650)
        Me.OpcionesProveedores.Text = "Proveedores"
        'OpcionesCredito
        Me.OpcionesCredito.Controls.AddRange(New System.Windows.Forms.Control() {Label195, Me.NumeroCredito, Label196, Me.ProveedorCredito, Label197, Me.ValorCredito, Label198, Me.EstadoCredito, Me.SimpleButton59, Me.SimpleButton27, Label199, Me.DescripcionCredito, Label200, Me.TipoPagoCredito, Label201, Me.FotoCredito, Me.GroupControl2, Me.FotoComprobante, Me.VerComprobante, Me.GridControl3, Me.DocumentViewer2})
        Me.OpcionesCredito.Name = "OpcionesCredito"
        Me.OpcionesCredito.Size = New System.Drawing.Size(1214, 650)
        Me.OpcionesCredito.Text = "Creditos"
        'ConsultasMovimientos
        Me.ConsultasMovimientos.Controls.AddRange(New System.Windows.Forms.Control() {Me.SimpleButton31, Label208, Me.NumeroBuscar, Me.SimpleButton49, Me.SimpleButton50, Me.SimpleButton51, Me.SimpleButton1, Me.SimpleButton17, Label209, Me.Fecha1, Label210, Me.Fecha2, Me.SimpleButton60, Label211, Me.NCotizaTextEdit, Label212, Me.CodigoClienteTextEdit, Label213, Me.TotalCotizaSpinEdit, Label214, Me.TotalImpuestoSpinEdit, Me.SimpleButton67, Me.SimpleButton10, Label215, Me.ObservacionesCotizaTextEdit, Me.SimpleButton68, Me.CheckBox3, Label216, Me.NCotizaTextEdit1, Label217, Me.EditarTipoPago, Me.CambiarTipoPago, Me.CheckBox4, Label218, Me.EditarCliente, Me.CambiarCliente, Me.GridControl8})
        Me.ConsultasMovimientos.Name = "ConsultasMovimientos"
        Me.ConsultasMovimientos.Size = New System.Drawing.Size(1214, 650)
        Me.ConsultasMovimientos.Text = "Consultas"
        'VentanaEmpresa
        Me.VentanaEmpresa.Controls.AddRange(New System.Windows.Forms.Control() {Me.XtraTabControl1})
        Me.VentanaEmpresa.Name = "VentanaEmpresa"
        Me.VentanaEmpresa.Size = New System.Drawing.Size(1214, 650)
        Me.VentanaEmpresa.Text = "Empresa"
        'Vista
        Me.Vista.Controls.AddRange(New System.Windows.Forms.Control() {Me.SplitContainerControl1})
        Me.Vista.Name = "Vista"
        Me.Vista.PageVisible = False
        Me.Vista.Size = New System.Drawing.Size(1214, 650)
        Me.Vista.Text = "Vista Previa"
        'Informacion
        Me.Informacion.Controls.AddRange(New System.Windows.Forms.Control() {Me.LogoInformacion, Me.NombreLabel7, Me.EsloganLabel2, Me.DescripcionLabel8, Me.DireccionLabel6, Me.TelefonoLabel5, Me.CorreoLabel5, Me.WebLabel2, Me.SimpleButton19})
        Me.Informacion.Name = "Informacion"
        Me.Informacion.PageVisible = False
        Me.Informacion.Size = New System.Drawing.Size(1214, 650)
        Me.Informacion.Text = "Informacion"
        'VentanaModoMenu
        Me.VentanaModoMenu.Name = "VentanaModoMenu"
        Me.VentanaModoMenu.PageVisible = False
        Me.VentanaModoMenu.Size = New System.Drawing.Size(1214, 650)
        Me.VentanaModoMenu.Text = "Modo Tableta"
        'TabClientes
        Me.TabClientes.Controls.AddRange(New System.Windows.Forms.Control() {Label163, Me.IdClientes, Label164, Me.NombreClientes, Label165, Me.RTNClientes, Label166, Me.TelefonoClientes, Label167, Me.DireccionClientes, Label168, Me.CorreoClientes, Label169, Me.SexoClientes, Label170, Me.EdadClientes, Label171, Me.PuntosClientes, Label172, Me.ValorPuntosClientes, Label173, Me.FechaIngresoClientes, Label174, Me.TipoClienteComboBox, Label175, Me.DescuentoClienteTextEdit, Me.CreditosCheckEdit, Label176, Me.FechaPagoCreditoDateEdit, Label177, Me.CreditosHabilitadosTextEdit, Label178, Me.ComboBox5, Me.SimpleButton63, Me.GridControl2, Me.SimpleButton66, Me.SimpleButton20, Me.GridControl7})
        Me.TabClientes.Name = "TabClientes"
        Me.TabClientes.Size = New System.Drawing.Size(1054, 612)
        Me.TabClientes.Text = "Clientes"
        'XtraTabPage4
        Me.XtraTabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.SimpleButton18, Me.SimpleButton14, Me.SimpleButton57, Me.SimpleButton11, Me.TiposDescuentosGridControl})
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1054, 612)
        Me.XtraTabPage4.Text = "Tipos de Descuento"
        'TabProveedores
        Me.TabProveedores.Controls.AddRange(New System.Windows.Forms.Control() {Label179, Me.ListaProveedores, Me.Panel1})
        Me.TabProveedores.Name = "TabProveedores"
        Me.TabProveedores.Size = New System.Drawing.Size(1054, 612)
        Me.TabProveedores.Text = "Proveedores"
        'XtraTabPage2
        Me.XtraTabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.SimpleButton61, Me.SimpleButton48, Me.SimpleButton62, Me.SimpleButton64, Me.PanelControl2, Me.CategoriasProGridControl})
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1054, 612)
        Me.XtraTabPage2.Text = "Categorias"
        'VentanaDatosEmpresa
        Me.VentanaDatosEmpresa.Controls.AddRange(New System.Windows.Forms.Control() {Label219, Me.IdEmpre, Label220, Me.NombreEmpresa, Label221, Me.EsloganEmpresa, Label222, Me.DescripcionEmpresa, Label223, Me.DireccionEmpresa, Label224, Me.TelefonoEmpresa, Label225, Me.CorreoEmpresa, Label226, Me.WebEmpresa, Label227, Me.ValorPuntosEmpresa, Label228, Me.DivicionPuntosEmpresa, Label229, Me.SeriaEmpresa, Label230, Me.LogoEmpresaTexto, Me.BtnLogo, Me.Logo, Me.SimpleButton23})
        Me.VentanaDatosEmpresa.Name = "VentanaDatosEmpresa"
        Me.VentanaDatosEmpresa.Size = New System.Drawing.Size(1054, 612)
        Me.VentanaDatosEmpresa.Text = "Datos de la Empresa"
        'VentanaDatosFacturas
        Me.VentanaDatosFacturas.Controls.AddRange(New System.Windows.Forms.Control() {Label231, Me.Legal1Empresa, Label232, Me.Datolegal1Empresa, Label233, Me.Legal2Empresa, Label234, Me.Datolegal2Empresa, Label235, Me.Legal3Empresa, Label236, Me.Datolegal3Empresa, Label237, Me.Legal4Empresa, Label238, Me.Datolegal4Empresa, Label239, Me.UltimaFacturaEmpresa, Label240, Me.UltimaCotizaEmpresa, Label241, Me.UltimoReciboEmpresa, Label242, Me.RutaFotoServer})
        Me.VentanaDatosFacturas.Name = "VentanaDatosFacturas"
        Me.VentanaDatosFacturas.Size = New System.Drawing.Size(1054, 612)
        Me.VentanaDatosFacturas.Text = "Datos de Facturacion"
        'SplitContainerControl1
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Label243, Me.MetodoImprimir, Label244, Me.NoCotizaVP, Me.SimpleButton44, Label245, Me.NoReciboVP, Me.SimpleButton45, Label246, Me.NoFacturaVP, Me.SimpleButton46})
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.DocumentViewer1})
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1214, 650)
        Me.SplitContainerControl1.SplitterPosition = 230
        Me.SplitContainerControl1.TabIndex = 0
        Label101.AutoSize = True
        Label101.Location = New System.Drawing.Point(8, 11)
        Label101.Text = "Escanea Codigo Barra:"
        'CodigoBarraSalida
        Me.CodigoBarraSalida.Location = New System.Drawing.Point(167, 8)
        Me.CodigoBarraSalida.Name = "CodigoBarraSalida"
        Me.CodigoBarraSalida.Size = New System.Drawing.Size(200, 20)
        Label102.AutoSize = True
        Label102.Location = New System.Drawing.Point(375, 11)
        Label102.Text = "Buscar Producto:"
        'CodigoBarraP
        Me.CodigoBarraP.Location = New System.Drawing.Point(497, 8)
        Me.CodigoBarraP.Name = "CodigoBarraP"
        Me.CodigoBarraP.Properties.PopupControl = Me.ContainerProductos
        Me.CodigoBarraP.Size = New System.Drawing.Size(240, 20)
        Label103.AutoSize = True
        Label103.Location = New System.Drawing.Point(745, 11)
        Label103.Text = "Existencia:"
        'ExistenciaCantidadProductoCotiza
        Me.ExistenciaCantidadProductoCotiza.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Cantidad", True))
        Me.ExistenciaCantidadProductoCotiza.Location = New System.Drawing.Point(830, 8)
        Me.ExistenciaCantidadProductoCotiza.Name = "ExistenciaCantidadProductoCotiza"
        Me.ExistenciaCantidadProductoCotiza.Properties.ReadOnly = True
        Me.ExistenciaCantidadProductoCotiza.Size = New System.Drawing.Size(70, 20)
        'SimpleButton71
        Me.SimpleButton71.Location = New System.Drawing.Point(908, 8)
        Me.SimpleButton71.Name = "SimpleButton71"
        Me.SimpleButton71.Text = "Copiar Imagen"
        Me.SimpleButton71.Size = New System.Drawing.Size(110, 23)
        Label104.AutoSize = True
        Label104.Location = New System.Drawing.Point(8, 40)
        Label104.Text = "ORDEN:"
        'NCotizaCotiza
        Me.NCotizaCotiza.Location = New System.Drawing.Point(66, 37)
        Me.NCotizaCotiza.Name = "NCotizaCotiza"
        Me.NCotizaCotiza.Size = New System.Drawing.Size(90, 20)
        'BtnBuscarCotiza
        Me.BtnBuscarCotiza.Location = New System.Drawing.Point(164, 37)
        Me.BtnBuscarCotiza.Name = "BtnBuscarCotiza"
        Me.BtnBuscarCotiza.Text = "Buscar"
        Me.BtnBuscarCotiza.Size = New System.Drawing.Size(60, 23)
        'BtnCrearCotizacion
        Me.BtnCrearCotizacion.Location = New System.Drawing.Point(232, 37)
        Me.BtnCrearCotizacion.Name = "BtnCrearCotizacion"
        Me.BtnCrearCotizacion.Text = "CREAR"
        Me.BtnCrearCotizacion.Size = New System.Drawing.Size(100, 23)
        Label105.AutoSize = True
        Label105.Location = New System.Drawing.Point(340, 40)
        Label105.Text = "Fecha:"
        'FechaCotiza
        Me.FechaCotiza.Location = New System.Drawing.Point(390, 37)
        Me.FechaCotiza.Name = "FechaCotiza"
        Me.FechaCotiza.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.FechaCotiza.Value = Date.Today
        Me.FechaCotiza.Size = New System.Drawing.Size(100, 20)
        Label106.AutoSize = True
        Label106.Location = New System.Drawing.Point(498, 40)
        Label106.Text = "CLIENTE:"
        'ClienteCotiza
        Me.ClienteCotiza.DataSource = Me.ClientesBindingSource
        Me.ClienteCotiza.DisplayMember = "Nombre"
        Me.ClienteCotiza.Location = New System.Drawing.Point(574, 37)
        Me.ClienteCotiza.Name = "ClienteCotiza"
        Me.ClienteCotiza.Size = New System.Drawing.Size(220, 21)
        Label107.AutoSize = True
        Label107.Location = New System.Drawing.Point(802, 40)
        Label107.Text = "RTN:"
        'RTNTextEdit1Cliente
        Me.RTNTextEdit1Cliente.Location = New System.Drawing.Point(842, 37)
        Me.RTNTextEdit1Cliente.Name = "RTNTextEdit1Cliente"
        Me.RTNTextEdit1Cliente.Properties.ReadOnly = True
        Me.RTNTextEdit1Cliente.Size = New System.Drawing.Size(120, 20)
        Label108.AutoSize = True
        Label108.Location = New System.Drawing.Point(970, 40)
        Label108.Text = "Descuento:"
        'DescuentoClienteTextEdit1
        Me.DescuentoClienteTextEdit1.Location = New System.Drawing.Point(1048, 37)
        Me.DescuentoClienteTextEdit1.Name = "DescuentoClienteTextEdit1"
        Me.DescuentoClienteTextEdit1.Properties.ReadOnly = True
        Me.DescuentoClienteTextEdit1.Size = New System.Drawing.Size(60, 20)
        Label109.AutoSize = True
        Label109.Location = New System.Drawing.Point(4, 7)
        Label109.Text = "Nombre:"
        'NombreProductoSalida
        Me.NombreProductoSalida.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Nombre", True))
        Me.NombreProductoSalida.Location = New System.Drawing.Point(61, 4)
        Me.NombreProductoSalida.Name = "NombreProductoSalida"
        Me.NombreProductoSalida.Properties.ReadOnly = True
        Me.NombreProductoSalida.Size = New System.Drawing.Size(300, 20)
        Label110.AutoSize = True
        Label110.Location = New System.Drawing.Point(369, 7)
        Label110.Text = "Cantidad:"
        'CantidadCotiza
        Me.CantidadCotiza.Location = New System.Drawing.Point(440, 4)
        Me.CantidadCotiza.Name = "CantidadCotiza"
        Me.CantidadCotiza.Size = New System.Drawing.Size(60, 20)
        Label111.AutoSize = True
        Label111.Location = New System.Drawing.Point(508, 7)
        Label111.Text = "Precio:"
        'CostoVentaCotiza
        Me.CostoVentaCotiza.Location = New System.Drawing.Point(565, 4)
        Me.CostoVentaCotiza.Name = "CostoVentaCotiza"
        Me.CostoVentaCotiza.Properties.ReadOnly = True
        Me.CostoVentaCotiza.Size = New System.Drawing.Size(80, 20)
        Label112.AutoSize = True
        Label112.Location = New System.Drawing.Point(653, 7)
        Label112.Text = "Impuesto:"
        'ValorImpuestoCotiza
        Me.ValorImpuestoCotiza.Location = New System.Drawing.Point(724, 4)
        Me.ValorImpuestoCotiza.Name = "ValorImpuestoCotiza"
        Me.ValorImpuestoCotiza.Properties.ReadOnly = True
        Me.ValorImpuestoCotiza.Size = New System.Drawing.Size(70, 20)
        Label113.AutoSize = True
        Label113.Location = New System.Drawing.Point(802, 7)
        Label113.Text = "Descuento:"
        'ValorDescuentoCotiza
        Me.ValorDescuentoCotiza.Location = New System.Drawing.Point(880, 4)
        Me.ValorDescuentoCotiza.Name = "ValorDescuentoCotiza"
        Me.ValorDescuentoCotiza.Size = New System.Drawing.Size(70, 20)
        Label114.AutoSize = True
        Label114.Location = New System.Drawing.Point(958, 7)
        Label114.Text = "Total:"
        'TotalValorProducto
        Me.TotalValorProducto.Location = New System.Drawing.Point(1008, 4)
        Me.TotalValorProducto.Name = "TotalValorProducto"
        Me.TotalValorProducto.Properties.ReadOnly = True
        Me.TotalValorProducto.Size = New System.Drawing.Size(90, 20)
        Label115.AutoSize = True
        Label115.Location = New System.Drawing.Point(4, 33)
        Label115.Text = "Desc. %:"
        'DescuentoProducto
        Me.DescuentoProducto.Location = New System.Drawing.Point(68, 30)
        Me.DescuentoProducto.Name = "DescuentoProducto"
        Me.DescuentoProducto.Size = New System.Drawing.Size(50, 20)
        'SimpleButton69
        Me.SimpleButton69.Location = New System.Drawing.Point(126, 30)
        Me.SimpleButton69.Name = "SimpleButton69"
        Me.SimpleButton69.Text = "Aplicar Descuento"
        Me.SimpleButton69.Size = New System.Drawing.Size(130, 23)
        'PanelSeleccionVentas
        Me.PanelSeleccionVentas.Location = New System.Drawing.Point(8, 66)
        Me.PanelSeleccionVentas.Name = "PanelSeleccionVentas"
        Me.PanelSeleccionVentas.Size = New System.Drawing.Size(1106, 59)
        Me.PanelSeleccionVentas.Controls.AddRange(New System.Windows.Forms.Control() {Label109, Me.NombreProductoSalida, Label110, Me.CantidadCotiza, Label111, Me.CostoVentaCotiza, Label112, Me.ValorImpuestoCotiza, Label113, Me.ValorDescuentoCotiza, Label114, Me.TotalValorProducto, Label115, Me.DescuentoProducto, Me.SimpleButton69})
        'GridControl4
        Me.GridControl4.DataSource = Me.CotizacionBindingSource
        Me.GridControl4.MainView = Me.ListadeSalidas
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ListadeSalidas})
        Me.GridControl4.Location = New System.Drawing.Point(8, 131)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(880, 220)
        'BtnAgregarCotiza
        Me.BtnAgregarCotiza.Location = New System.Drawing.Point(4, 4)
        Me.BtnAgregarCotiza.Name = "BtnAgregarCotiza"
        Me.BtnAgregarCotiza.Text = "AGREGAR AL CARRO"
        Me.BtnAgregarCotiza.Size = New System.Drawing.Size(200, 44)
        'BtnQuitarCotiza
        Me.BtnQuitarCotiza.Location = New System.Drawing.Point(4, 54)
        Me.BtnQuitarCotiza.Name = "BtnQuitarCotiza"
        Me.BtnQuitarCotiza.Text = "QUITAR"
        Me.BtnQuitarCotiza.Size = New System.Drawing.Size(200, 30)
        'TipoPagoCot
        Me.TipoPagoCot.Location = New System.Drawing.Point(4, 90)
        Me.TipoPagoCot.Name = "TipoPagoCot"
        Me.TipoPagoCot.Size = New System.Drawing.Size(200, 21)
        'EsPagoAlCredito
        Me.EsPagoAlCredito.Location = New System.Drawing.Point(4, 117)
        Me.EsPagoAlCredito.Name = "EsPagoAlCredito"
        Me.EsPagoAlCredito.Properties.Caption = "De Credito"
        Me.EsPagoAlCredito.Properties.ReadOnly = True
        Me.EsPagoAlCredito.Size = New System.Drawing.Size(100, 20)
        Label116.AutoSize = True
        Label116.Location = New System.Drawing.Point(112, 120)
        Label116.Text = "Credito:"
        'IdCredito
        Me.IdCredito.Location = New System.Drawing.Point(176, 117)
        Me.IdCredito.Name = "IdCredito"
        Me.IdCredito.Properties.ReadOnly = True
        Me.IdCredito.Size = New System.Drawing.Size(50, 20)
        'DARSALIDA
        Me.DARSALIDA.Location = New System.Drawing.Point(4, 143)
        Me.DARSALIDA.Name = "DARSALIDA"
        Me.DARSALIDA.Text = "TERMINAR ORDEN"
        Me.DARSALIDA.Size = New System.Drawing.Size(200, 40)
        Label117.AutoSize = True
        Label117.Location = New System.Drawing.Point(4, 192)
        Label117.Text = "Costo:"
        'CostoCompraTextEdit
        Me.CostoCompraTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoCompra", True))
        Me.CostoCompraTextEdit.Location = New System.Drawing.Point(54, 189)
        Me.CostoCompraTextEdit.Name = "CostoCompraTextEdit"
        Me.CostoCompraTextEdit.Properties.ReadOnly = True
        Me.CostoCompraTextEdit.Size = New System.Drawing.Size(90, 20)
        'PanelAgregarQuitar
        Me.PanelAgregarQuitar.Location = New System.Drawing.Point(896, 131)
        Me.PanelAgregarQuitar.Name = "PanelAgregarQuitar"
        Me.PanelAgregarQuitar.Size = New System.Drawing.Size(234, 215)
        Me.PanelAgregarQuitar.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnAgregarCotiza, Me.BtnQuitarCotiza, Me.TipoPagoCot, Me.EsPagoAlCredito, Label116, Me.IdCredito, Me.DARSALIDA, Label117, Me.CostoCompraTextEdit})
        Label118.AutoSize = True
        Label118.Location = New System.Drawing.Point(8, 360)
        Label118.Text = "Observaciones:"
        'ObservacionesCot
        Me.ObservacionesCot.Location = New System.Drawing.Point(114, 357)
        Me.ObservacionesCot.Name = "ObservacionesCot"
        Me.ObservacionesCot.Size = New System.Drawing.Size(560, 40)
        Label119.AutoSize = True
        Label119.Location = New System.Drawing.Point(4, 7)
        Label119.Text = "TOTAL:"
        'TotalCotizacion
        Me.TotalCotizacion.Location = New System.Drawing.Point(62, 4)
        Me.TotalCotizacion.Name = "TotalCotizacion"
        Me.TotalCotizacion.Properties.ReadOnly = True
        Me.TotalCotizacion.Size = New System.Drawing.Size(140, 20)
        Label120.AutoSize = True
        Label120.Location = New System.Drawing.Point(4, 33)
        Label120.Text = "Impuesto:"
        'TotImpuesto
        Me.TotImpuesto.Location = New System.Drawing.Point(75, 30)
        Me.TotImpuesto.Name = "TotImpuesto"
        Me.TotImpuesto.Properties.ReadOnly = True
        Me.TotImpuesto.Size = New System.Drawing.Size(140, 20)
        'Panel2
        Me.Panel2.Location = New System.Drawing.Point(682, 357)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(223, 56)
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Label119, Me.TotalCotizacion, Label120, Me.TotImpuesto})
        'ValorLetras
        Me.ValorLetras.Location = New System.Drawing.Point(8, 419)
        Me.ValorLetras.Name = "ValorLetras"
        Me.ValorLetras.ReadOnly = True
        Me.ValorLetras.Size = New System.Drawing.Size(880, 20)
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(8, 448)
        Label121.Text = "Codigo:"
        'CodigoBarraComboBox
        Me.CodigoBarraComboBox.DataSource = Me.BDProductosBindingSource
        Me.CodigoBarraComboBox.DisplayMember = "CodigoBarra"
        Me.CodigoBarraComboBox.Location = New System.Drawing.Point(65, 445)
        Me.CodigoBarraComboBox.Name = "CodigoBarraComboBox"
        Me.CodigoBarraComboBox.Enabled = False
        Me.CodigoBarraComboBox.Size = New System.Drawing.Size(150, 21)
        Label122.AutoSize = True
        Label122.Location = New System.Drawing.Point(223, 448)
        Label122.Text = "Categoria:"
        'CategoriaProSelecc
        Me.CategoriaProSelecc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Categoria", True))
        Me.CategoriaProSelecc.DataSource = Me.CategoriasProBindingSource
        Me.CategoriaProSelecc.DisplayMember = "CategoriaProducto"
        Me.CategoriaProSelecc.Location = New System.Drawing.Point(301, 445)
        Me.CategoriaProSelecc.Name = "CategoriaProSelecc"
        Me.CategoriaProSelecc.Enabled = False
        Me.CategoriaProSelecc.Size = New System.Drawing.Size(150, 21)
        Label123.AutoSize = True
        Label123.Location = New System.Drawing.Point(459, 448)
        Label123.Text = "Impuesto:"
        'ImpuestoProducto
        Me.ImpuestoProducto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Impuesto", True))
        Me.ImpuestoProducto.Location = New System.Drawing.Point(530, 445)
        Me.ImpuestoProducto.Name = "ImpuestoProducto"
        Me.ImpuestoProducto.Properties.ReadOnly = True
        Me.ImpuestoProducto.Size = New System.Drawing.Size(50, 20)
        'QuitarImpuesto
        Me.QuitarImpuesto.Location = New System.Drawing.Point(588, 445)
        Me.QuitarImpuesto.Name = "QuitarImpuesto"
        Me.QuitarImpuesto.Text = "Quitar Impuesto"
        Me.QuitarImpuesto.Size = New System.Drawing.Size(130, 20)
        Label124.AutoSize = True
        Label124.Location = New System.Drawing.Point(726, 448)
        Label124.Text = "Foto:"
        'FotoTextEdit4
        Me.FotoTextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Foto", True))
        Me.FotoTextEdit4.Location = New System.Drawing.Point(769, 445)
        Me.FotoTextEdit4.Name = "FotoTextEdit4"
        Me.FotoTextEdit4.Properties.ReadOnly = True
        Me.FotoTextEdit4.Size = New System.Drawing.Size(200, 20)
        'GridControl6
        Me.GridControl6.DataSource = Me.ClientesBindingSource
        Me.GridControl6.MainView = Me.GridView9
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        Me.GridControl6.Location = New System.Drawing.Point(8, 472)
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New System.Drawing.Size(420, 96)
        'SimpleButton26
        Me.SimpleButton26.Location = New System.Drawing.Point(436, 472)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Text = "Asignar Cliente"
        Me.SimpleButton26.Size = New System.Drawing.Size(120, 23)
        'HyperlinkLabelControl1
        Me.HyperlinkLabelControl1.Location = New System.Drawing.Point(564, 472)
        Me.HyperlinkLabelControl1.Name = "HyperlinkLabelControl1"
        Me.HyperlinkLabelControl1.Text = "Nuevo Cliente"
        Me.HyperlinkLabelControl1.Size = New System.Drawing.Size(90, 16)
        'HyperlinkLabelControl2
        Me.HyperlinkLabelControl2.Location = New System.Drawing.Point(662, 472)
        Me.HyperlinkLabelControl2.Name = "HyperlinkLabelControl2"
        Me.HyperlinkLabelControl2.Text = "Consumidor Final"
        Me.HyperlinkLabelControl2.Size = New System.Drawing.Size(110, 16)
        'ImagenProPictureBox
        Me.ImagenProPictureBox.Location = New System.Drawing.Point(780, 472)
        Me.ImagenProPictureBox.Name = "ImagenProPictureBox"
        Me.ImagenProPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenProPictureBox.Size = New System.Drawing.Size(130, 96)
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(8, 577)
        Label125.Text = "Direccion:"
        'DireccionTextEdit1
        Me.DireccionTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Direccion", True))
        Me.DireccionTextEdit1.Location = New System.Drawing.Point(86, 574)
        Me.DireccionTextEdit1.Name = "DireccionTextEdit1"
        Me.DireccionTextEdit1.Size = New System.Drawing.Size(220, 20)
        Label126.AutoSize = True
        Label126.Location = New System.Drawing.Point(314, 577)
        Label126.Text = "Telefono:"
        'TelefonoTextEdit
        Me.TelefonoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Telefono", True))
        Me.TelefonoTextEdit.Location = New System.Drawing.Point(385, 574)
        Me.TelefonoTextEdit.Name = "TelefonoTextEdit"
        Me.TelefonoTextEdit.Size = New System.Drawing.Size(100, 20)
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(493, 577)
        Label127.Text = "RTN:"
        'RTNTextEdit
        Me.RTNTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "RTN", True))
        Me.RTNTextEdit.Location = New System.Drawing.Point(533, 574)
        Me.RTNTextEdit.Name = "RTNTextEdit"
        Me.RTNTextEdit.Size = New System.Drawing.Size(110, 20)
        Label128.AutoSize = True
        Label128.Location = New System.Drawing.Point(651, 577)
        Label128.Text = "Correo:"
        'CorreoTextEdit
        Me.CorreoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Correo", True))
        Me.CorreoTextEdit.Location = New System.Drawing.Point(708, 574)
        Me.CorreoTextEdit.Name = "CorreoTextEdit"
        Me.CorreoTextEdit.Size = New System.Drawing.Size(160, 20)
        'SimpleButton16
        Me.SimpleButton16.Location = New System.Drawing.Point(876, 574)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Text = "Guardar Contacto"
        Me.SimpleButton16.Size = New System.Drawing.Size(120, 23)
        Label129.AutoSize = True
        Label129.Location = New System.Drawing.Point(4, 27)
        Label129.Text = "Tipo de Pago:"
        'TPagoFinal
        Me.TPagoFinal.Location = New System.Drawing.Point(105, 24)
        Me.TPagoFinal.Name = "TPagoFinal"
        Me.TPagoFinal.Size = New System.Drawing.Size(200, 21)
        Label130.AutoSize = True
        Label130.Location = New System.Drawing.Point(4, 54)
        Label130.Text = "Total:"
        'GranTotal
        Me.GranTotal.Location = New System.Drawing.Point(54, 51)
        Me.GranTotal.Name = "GranTotal"
        Me.GranTotal.Properties.ReadOnly = True
        Me.GranTotal.Size = New System.Drawing.Size(150, 20)
        Label131.AutoSize = True
        Label131.Location = New System.Drawing.Point(4, 80)
        Label131.Text = "Efectivo:"
        'EfectivoPaga
        Me.EfectivoPaga.Location = New System.Drawing.Point(75, 77)
        Me.EfectivoPaga.Name = "EfectivoPaga"
        Me.EfectivoPaga.Enabled = False
        Me.EfectivoPaga.Size = New System.Drawing.Size(150, 20)
        Label132.AutoSize = True
        Label132.Location = New System.Drawing.Point(4, 106)
        Label132.Text = "Cambio:"
        'Cambio
        Me.Cambio.Location = New System.Drawing.Point(61, 103)
        Me.Cambio.Name = "Cambio"
        Me.Cambio.Properties.ReadOnly = True
        Me.Cambio.Size = New System.Drawing.Size(150, 20)
        'TerminarVenta
        Me.TerminarVenta.Location = New System.Drawing.Point(4, 129)
        Me.TerminarVenta.Name = "TerminarVenta"
        Me.TerminarVenta.Text = "FACTURA"
        Me.TerminarVenta.Enabled = False
        Me.TerminarVenta.Size = New System.Drawing.Size(110, 40)
        'BntReciboVentas
        Me.BntReciboVentas.Location = New System.Drawing.Point(122, 129)
        Me.BntReciboVentas.Name = "BntReciboVentas"
        Me.BntReciboVentas.Text = "RECIBO"
        Me.BntReciboVentas.Enabled = False
        Me.BntReciboVentas.Size = New System.Drawing.Size(110, 40)
        'BntCancelarVentas
        Me.BntCancelarVentas.Location = New System.Drawing.Point(240, 129)
        Me.BntCancelarVentas.Name = "BntCancelarVentas"
        Me.BntCancelarVentas.Text = "CANCELAR"
        Me.BntCancelarVentas.Size = New System.Drawing.Size(110, 40)
        'CheckBox1
        Me.CheckBox1.Location = New System.Drawing.Point(4, 175)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Otro Cliente"
        Me.CheckBox1.Size = New System.Drawing.Size(114, 20)
        Label133.AutoSize = True
        Label133.Location = New System.Drawing.Point(126, 178)
        Label133.Text = "Cliente:"
        'ClienteSeleccionado
        Me.ClienteSeleccionado.Location = New System.Drawing.Point(190, 175)
        Me.ClienteSeleccionado.Name = "ClienteSeleccionado"
        Me.ClienteSeleccionado.Enabled = False
        Me.ClienteSeleccionado.Size = New System.Drawing.Size(160, 20)
        'SimpleButton34
        Me.SimpleButton34.Location = New System.Drawing.Point(358, 175)
        Me.SimpleButton34.Name = "SimpleButton34"
        Me.SimpleButton34.Text = "Cambiar Cliente"
        Me.SimpleButton34.Enabled = False
        Me.SimpleButton34.Size = New System.Drawing.Size(110, 23)
        'VTerminarVenta
        Me.VTerminarVenta.Location = New System.Drawing.Point(330, 120)
        Me.VTerminarVenta.Name = "VTerminarVenta"
        Me.VTerminarVenta.Text = "TERMINAR VENTA"
        Me.VTerminarVenta.Visible = False
        Me.VTerminarVenta.Size = New System.Drawing.Size(476, 204)
        Me.VTerminarVenta.Controls.AddRange(New System.Windows.Forms.Control() {Label129, Me.TPagoFinal, Label130, Me.GranTotal, Label131, Me.EfectivoPaga, Label132, Me.Cambio, Me.TerminarVenta, Me.BntReciboVentas, Me.BntCancelarVentas, Me.CheckBox1, Label133, Me.ClienteSeleccionado, Me.SimpleButton34})
        Label134.AutoSize = True
        Label134.Location = New System.Drawing.Point(4, 7)
        Label134.Text = "Categoria:"
        'ComboBoxCategorias
        Me.ComboBoxCategorias.Properties.Items.AddRange(New Object() {"Ver Todos"})
        Me.ComboBoxCategorias.Location = New System.Drawing.Point(82, 4)
        Me.ComboBoxCategorias.Name = "ComboBoxCategorias"
        Me.ComboBoxCategorias.Size = New System.Drawing.Size(160, 20)
        'SimpleButton56
        Me.SimpleButton56.Location = New System.Drawing.Point(250, 4)
        Me.SimpleButton56.Name = "SimpleButton56"
        Me.SimpleButton56.Text = "Filtrar Categoria"
        Me.SimpleButton56.Size = New System.Drawing.Size(100, 23)
        'SimpleButton76
        Me.SimpleButton76.Location = New System.Drawing.Point(358, 4)
        Me.SimpleButton76.Name = "SimpleButton76"
        Me.SimpleButton76.Text = "Ver Todos"
        Me.SimpleButton76.Size = New System.Drawing.Size(100, 23)
        'EditableEnVentaCheckEdit
        Me.EditableEnVentaCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CategoriasProBindingSource, "EditableEnVenta", True))
        Me.EditableEnVentaCheckEdit.Location = New System.Drawing.Point(466, 4)
        Me.EditableEnVentaCheckEdit.Name = "EditableEnVentaCheckEdit"
        Me.EditableEnVentaCheckEdit.Properties.Caption = "Editable en Venta"
        Me.EditableEnVentaCheckEdit.Size = New System.Drawing.Size(130, 20)
        Label135.AutoSize = True
        Label135.Location = New System.Drawing.Point(604, 7)
        Label135.Text = "Costo Venta:"
        'CostoVentaTextEdit1
        Me.CostoVentaTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoVenta", True))
        Me.CostoVentaTextEdit1.Location = New System.Drawing.Point(698, 4)
        Me.CostoVentaTextEdit1.Name = "CostoVentaTextEdit1"
        Me.CostoVentaTextEdit1.Size = New System.Drawing.Size(90, 20)
        'ProductosBuscar
        Me.ProductosBuscar.DataSource = Me.BDProductosBindingSource
        Me.ProductosBuscar.MainView = Me.BuscarProductos
        Me.ProductosBuscar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BuscarProductos})
        Me.ProductosBuscar.Location = New System.Drawing.Point(4, 33)
        Me.ProductosBuscar.Name = "ProductosBuscar"
        Me.ProductosBuscar.Size = New System.Drawing.Size(760, 240)
        Label136.AutoSize = True
        Label136.Location = New System.Drawing.Point(4, 282)
        Label136.Text = "Cantidad:"
        'CantidadSpinEdit
        Me.CantidadSpinEdit.Location = New System.Drawing.Point(75, 279)
        Me.CantidadSpinEdit.Name = "CantidadSpinEdit"
        Me.CantidadSpinEdit.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CantidadSpinEdit.Size = New System.Drawing.Size(70, 20)
        'SimpleButton8
        Me.SimpleButton8.Location = New System.Drawing.Point(153, 279)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Text = "Agregar a la Orden"
        Me.SimpleButton8.Size = New System.Drawing.Size(140, 23)
        'ContainerProductos
        Me.ContainerProductos.Location = New System.Drawing.Point(150, 50)
        Me.ContainerProductos.Name = "ContainerProductos"
        Me.ContainerProductos.Visible = False
        Me.ContainerProductos.Size = New System.Drawing.Size(796, 308)
        Me.ContainerProductos.Controls.AddRange(New System.Windows.Forms.Control() {Label134, Me.ComboBoxCategorias, Me.SimpleButton56, Me.SimpleButton76, Me.EditableEnVentaCheckEdit, Label135, Me.CostoVentaTextEdit1, Me.ProductosBuscar, Label136, Me.CantidadSpinEdit, Me.SimpleButton8})
        Label137.AutoSize = True
        Label137.Location = New System.Drawing.Point(8, 11)
        Label137.Text = "Id:"
        'IdProductos
        Me.IdProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Id", True))
        Me.IdProductos.Location = New System.Drawing.Point(37, 8)
        Me.IdProductos.Name = "IdProductos"
        Me.IdProductos.Properties.ReadOnly = True
        Me.IdProductos.Size = New System.Drawing.Size(60, 20)
        Label138.AutoSize = True
        Label138.Location = New System.Drawing.Point(105, 11)
        Label138.Text = "Codigo Barra:"
        'CodigoBarraProductos
        Me.CodigoBarraProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CodigoBarra", True))
        Me.CodigoBarraProductos.Location = New System.Drawing.Point(206, 8)
        Me.CodigoBarraProductos.Name = "CodigoBarraProductos"
        Me.CodigoBarraProductos.Size = New System.Drawing.Size(150, 20)
        Label139.AutoSize = True
        Label139.Location = New System.Drawing.Point(364, 11)
        Label139.Text = "Nombre:"
        'NombreProductos
        Me.NombreProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Nombre", True))
        Me.NombreProductos.Location = New System.Drawing.Point(421, 8)
        Me.NombreProductos.Name = "NombreProductos"
        Me.NombreProductos.Size = New System.Drawing.Size(260, 20)
        Label140.AutoSize = True
        Label140.Location = New System.Drawing.Point(689, 11)
        Label140.Text = "Descripcion:"
        'DescripcionProductos
        Me.DescripcionProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Descripcion", True))
        Me.DescripcionProductos.Location = New System.Drawing.Point(781, 8)
        Me.DescripcionProductos.Name = "DescripcionProductos"
        Me.DescripcionProductos.Size = New System.Drawing.Size(260, 20)
        Label141.AutoSize = True
        Label141.Location = New System.Drawing.Point(8, 37)
        Label141.Text = "Marca:"
        'MarcaProductos
        Me.MarcaProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Marca", True))
        Me.MarcaProductos.Location = New System.Drawing.Point(58, 34)
        Me.MarcaProductos.Name = "MarcaProductos"
        Me.MarcaProductos.Size = New System.Drawing.Size(140, 20)
        Label142.AutoSize = True
        Label142.Location = New System.Drawing.Point(206, 37)
        Label142.Text = "Proveedor:"
        'ProveedorProductos
        Me.ProveedorProductos.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Proveedor", True))
        Me.ProveedorProductos.DataSource = Me.ProveedoresBindingSource
        Me.ProveedorProductos.DisplayMember = "Nombre"
        Me.ProveedorProductos.Location = New System.Drawing.Point(284, 34)
        Me.ProveedorProductos.Name = "ProveedorProductos"
        Me.ProveedorProductos.Size = New System.Drawing.Size(180, 21)
        Label143.AutoSize = True
        Label143.Location = New System.Drawing.Point(472, 37)
        Label143.Text = "Categoria:"
        'CategoriaTextEdit1
        Me.CategoriaTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Categoria", True))
        Me.CategoriaTextEdit1.DataSource = Me.CategoriasProBindingSource
        Me.CategoriaTextEdit1.DisplayMember = "CategoriaProducto"
        Me.CategoriaTextEdit1.Location = New System.Drawing.Point(550, 34)
        Me.CategoriaTextEdit1.Name = "CategoriaTextEdit1"
        Me.CategoriaTextEdit1.Size = New System.Drawing.Size(160, 21)
        Label144.AutoSize = True
        Label144.Location = New System.Drawing.Point(718, 37)
        Label144.Text = "Medida:"
        'MedidaComboBox
        Me.MedidaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Medida", True))
        Me.MedidaComboBox.DataSource = Me.UnidadesMedidasBindingSource
        Me.MedidaComboBox.DisplayMember = "UnidadMedida"
        Me.MedidaComboBox.Location = New System.Drawing.Point(775, 34)
        Me.MedidaComboBox.Name = "MedidaComboBox"
        Me.MedidaComboBox.Size = New System.Drawing.Size(100, 21)
        Label145.AutoSize = True
        Label145.Location = New System.Drawing.Point(883, 37)
        Label145.Text = "Cantidad Caja:"
        'CantidadCajaSpinEdit
        Me.CantidadCajaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CantidadCaja", True))
        Me.CantidadCajaSpinEdit.Location = New System.Drawing.Point(991, 34)
        Me.CantidadCajaSpinEdit.Name = "CantidadCajaSpinEdit"
        Me.CantidadCajaSpinEdit.Size = New System.Drawing.Size(60, 20)
        Label146.AutoSize = True
        Label146.Location = New System.Drawing.Point(8, 64)
        Label146.Text = "Costo Compra:"
        'CostoCompraProductos
        Me.CostoCompraProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoCompra", True))
        Me.CostoCompraProductos.Location = New System.Drawing.Point(109, 61)
        Me.CostoCompraProductos.Name = "CostoCompraProductos"
        Me.CostoCompraProductos.Size = New System.Drawing.Size(90, 20)
        Label147.AutoSize = True
        Label147.Location = New System.Drawing.Point(207, 64)
        Label147.Text = "Porcentaje Gana:"
        'PorcentajeGanaTextEdit
        Me.PorcentajeGanaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "PorcentajeGana", True))
        Me.PorcentajeGanaTextEdit.Location = New System.Drawing.Point(329, 61)
        Me.PorcentajeGanaTextEdit.Name = "PorcentajeGanaTextEdit"
        Me.PorcentajeGanaTextEdit.Size = New System.Drawing.Size(60, 20)
        'SimpleButton29
        Me.SimpleButton29.Location = New System.Drawing.Point(397, 61)
        Me.SimpleButton29.Name = "SimpleButton29"
        Me.SimpleButton29.Text = "Calcular Precio Venta"
        Me.SimpleButton29.Size = New System.Drawing.Size(140, 23)
        Label148.AutoSize = True
        Label148.Location = New System.Drawing.Point(545, 64)
        Label148.Text = "Costo Venta:"
        'CostoVentaProductos
        Me.CostoVentaProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoVenta", True))
        Me.CostoVentaProductos.Location = New System.Drawing.Point(639, 61)
        Me.CostoVentaProductos.Name = "CostoVentaProductos"
        Me.CostoVentaProductos.Size = New System.Drawing.Size(90, 20)
        Label149.AutoSize = True
        Label149.Location = New System.Drawing.Point(737, 64)
        Label149.Text = "Valor Ganancia:"
        'ValorGananciaTextEdit
        Me.ValorGananciaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "ValorGanancia", True))
        Me.ValorGananciaTextEdit.Location = New System.Drawing.Point(852, 61)
        Me.ValorGananciaTextEdit.Name = "ValorGananciaTextEdit"
        Me.ValorGananciaTextEdit.Size = New System.Drawing.Size(80, 20)
        Label150.AutoSize = True
        Label150.Location = New System.Drawing.Point(940, 64)
        Label150.Text = "Impuesto:"
        'ImpuestoProductos
        Me.ImpuestoProductos.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "Impuesto", True))
        Me.ImpuestoProductos.DataSource = Me.ImpuestosBindingSource
        Me.ImpuestoProductos.DisplayMember = "ValorImpuesto"
        Me.ImpuestoProductos.Location = New System.Drawing.Point(1011, 61)
        Me.ImpuestoProductos.Name = "ImpuestoProductos"
        Me.ImpuestoProductos.Size = New System.Drawing.Size(70, 21)
        Label151.AutoSize = True
        Label151.Location = New System.Drawing.Point(8, 93)
        Label151.Text = "Cantidad:"
        'CantidadProductos
        Me.CantidadProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Cantidad", True))
        Me.CantidadProductos.Location = New System.Drawing.Point(79, 90)
        Me.CantidadProductos.Name = "CantidadProductos"
        Me.CantidadProductos.Size = New System.Drawing.Size(70, 20)
        Label152.AutoSize = True
        Label152.Location = New System.Drawing.Point(157, 93)
        Label152.Text = "Lugar Pro:"
        'LugarProTextEdit
        Me.LugarProTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BDProductosBindingSource, "LugarPro", True))
        Me.LugarProTextEdit.DataSource = Me.LugaresAlmacenBindingSource
        Me.LugarProTextEdit.DisplayMember = "LugarPosicion"
        Me.LugarProTextEdit.Location = New System.Drawing.Point(237, 90)
        Me.LugarProTextEdit.Name = "LugarProTextEdit"
        Me.LugarProTextEdit.Size = New System.Drawing.Size(120, 21)
        Label153.AutoSize = True
        Label153.Location = New System.Drawing.Point(365, 93)
        Label153.Text = "Fecha Ingreso:"
        'FechaIngresoDateEdit
        Me.FechaIngresoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "FechaIngreso", True))
        Me.FechaIngresoDateEdit.Location = New System.Drawing.Point(473, 90)
        Me.FechaIngresoDateEdit.Name = "FechaIngresoDateEdit"
        Me.FechaIngresoDateEdit.Size = New System.Drawing.Size(100, 20)
        Label154.AutoSize = True
        Label154.Location = New System.Drawing.Point(581, 93)
        Label154.Text = "Fecha Vence:"
        'FechaVenceDateEdit
        Me.FechaVenceDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "FechaVence", True))
        Me.FechaVenceDateEdit.Location = New System.Drawing.Point(675, 90)
        Me.FechaVenceDateEdit.Name = "FechaVenceDateEdit"
        Me.FechaVenceDateEdit.Size = New System.Drawing.Size(100, 20)
        Label155.AutoSize = True
        Label155.Location = New System.Drawing.Point(783, 93)
        Label155.Text = "Foto:"
        'FotoProductos
        Me.FotoProductos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Foto", True))
        Me.FotoProductos.Location = New System.Drawing.Point(826, 90)
        Me.FotoProductos.Name = "FotoProductos"
        Me.FotoProductos.Size = New System.Drawing.Size(200, 20)
        'ValorCalculadoCheckEdit1
        Me.ValorCalculadoCheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "ValorCalculado", True))
        Me.ValorCalculadoCheckEdit1.Location = New System.Drawing.Point(8, 117)
        Me.ValorCalculadoCheckEdit1.Name = "ValorCalculadoCheckEdit1"
        Me.ValorCalculadoCheckEdit1.Properties.Caption = "Se Calcula Segun Valor Venta"
        Me.ValorCalculadoCheckEdit1.Size = New System.Drawing.Size(200, 20)
        'AlertaComboBox
        Me.AlertaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "Alerta", True))
        Me.AlertaComboBox.Location = New System.Drawing.Point(216, 117)
        Me.AlertaComboBox.Name = "AlertaComboBox"
        Me.AlertaComboBox.Properties.Caption = "Alerta de Minimo"
        Me.AlertaComboBox.Size = New System.Drawing.Size(120, 20)
        'SimpleButton15
        Me.SimpleButton15.Location = New System.Drawing.Point(344, 117)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Text = "Guardar Producto"
        Me.SimpleButton15.Size = New System.Drawing.Size(140, 30)
        'BDProductosGridControl
        Me.BDProductosGridControl.DataSource = Me.BDProductosBindingSource
        Me.BDProductosGridControl.MainView = Me.ListaProductos
        Me.BDProductosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ListaProductos})
        Me.BDProductosGridControl.Location = New System.Drawing.Point(8, 153)
        Me.BDProductosGridControl.Name = "BDProductosGridControl"
        Me.BDProductosGridControl.Size = New System.Drawing.Size(1000, 380)
        Label156.AutoSize = True
        Label156.Location = New System.Drawing.Point(8, 11)
        Label156.Text = "Costo Compra:"
        'CostoCompraSpinEdit
        Me.CostoCompraSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoCompra", True))
        Me.CostoCompraSpinEdit.Location = New System.Drawing.Point(109, 8)
        Me.CostoCompraSpinEdit.Name = "CostoCompraSpinEdit"
        Me.CostoCompraSpinEdit.Size = New System.Drawing.Size(90, 20)
        Label157.AutoSize = True
        Label157.Location = New System.Drawing.Point(207, 11)
        Label157.Text = "Porcentaje Gana:"
        'PorcentajeGanaTextEdit1
        Me.PorcentajeGanaTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "PorcentajeGana", True))
        Me.PorcentajeGanaTextEdit1.Location = New System.Drawing.Point(329, 8)
        Me.PorcentajeGanaTextEdit1.Name = "PorcentajeGanaTextEdit1"
        Me.PorcentajeGanaTextEdit1.Size = New System.Drawing.Size(60, 20)
        'SimpleButton42
        Me.SimpleButton42.Location = New System.Drawing.Point(397, 8)
        Me.SimpleButton42.Name = "SimpleButton42"
        Me.SimpleButton42.Text = "Calcular Precio Venta"
        Me.SimpleButton42.Size = New System.Drawing.Size(140, 23)
        Label158.AutoSize = True
        Label158.Location = New System.Drawing.Point(545, 11)
        Label158.Text = "Costo Venta:"
        'CostoVentaSpinEdit
        Me.CostoVentaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BDProductosBindingSource, "CostoVenta", True))
        Me.CostoVentaSpinEdit.Location = New System.Drawing.Point(639, 8)
        Me.CostoVentaSpinEdit.Name = "CostoVentaSpinEdit"
        Me.CostoVentaSpinEdit.Size = New System.Drawing.Size(90, 20)
        'SimpleButton41
        Me.SimpleButton41.Location = New System.Drawing.Point(8, 37)
        Me.SimpleButton41.Name = "SimpleButton41"
        Me.SimpleButton41.Text = "Guardar Cambios"
        Me.SimpleButton41.Size = New System.Drawing.Size(130, 23)
        'SimpleButton40
        Me.SimpleButton40.Location = New System.Drawing.Point(146, 37)
        Me.SimpleButton40.Name = "SimpleButton40"
        Me.SimpleButton40.Text = "Exportar a Excel"
        Me.SimpleButton40.Size = New System.Drawing.Size(130, 23)
        Label159.AutoSize = True
        Label159.Location = New System.Drawing.Point(284, 40)
        Label159.Text = "Minimo:"
        'MinimoSpinEdit
        Me.MinimoSpinEdit.Location = New System.Drawing.Point(341, 37)
        Me.MinimoSpinEdit.Name = "MinimoSpinEdit"
        Me.MinimoSpinEdit.Size = New System.Drawing.Size(60, 20)
        'SimpleButton5
        Me.SimpleButton5.Location = New System.Drawing.Point(409, 37)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Text = "Ver Productos Bajo el Minimo"
        Me.SimpleButton5.Size = New System.Drawing.Size(190, 23)
        'GridControl9
        Me.GridControl9.DataSource = Me.BDProductosBindingSource
        Me.GridControl9.MainView = Me.GridView14
        Me.GridControl9.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView14})
        Me.GridControl9.Location = New System.Drawing.Point(8, 66)
        Me.GridControl9.Name = "GridControl9"
        Me.GridControl9.Size = New System.Drawing.Size(760, 520)
        'ListBoxControl1
        Me.ListBoxControl1.Location = New System.Drawing.Point(776, 66)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(290, 520)
        Label160.AutoSize = True
        Label160.Location = New System.Drawing.Point(8, 11)
        Label160.Text = "Categoria:"
        'CategoriaComboBox
        Me.CategoriaComboBox.DataSource = Me.CategoriasProBindingSource
        Me.CategoriaComboBox.DisplayMember = "CategoriaProducto"
        Me.CategoriaComboBox.Location = New System.Drawing.Point(86, 8)
        Me.CategoriaComboBox.Name = "CategoriaComboBox"
        Me.CategoriaComboBox.Size = New System.Drawing.Size(160, 21)
        Label161.AutoSize = True
        Label161.Location = New System.Drawing.Point(254, 11)
        Label161.Text = "Proveedor:"
        'ProveedorComboBox
        Me.ProveedorComboBox.DataSource = Me.ProveedoresBindingSource
        Me.ProveedorComboBox.DisplayMember = "Nombre"
        Me.ProveedorComboBox.Location = New System.Drawing.Point(332, 8)
        Me.ProveedorComboBox.Name = "ProveedorComboBox"
        Me.ProveedorComboBox.Size = New System.Drawing.Size(160, 21)
        'SimpleButton58
        Me.SimpleButton58.Location = New System.Drawing.Point(500, 8)
        Me.SimpleButton58.Name = "SimpleButton58"
        Me.SimpleButton58.Text = "Filtrar"
        Me.SimpleButton58.Size = New System.Drawing.Size(100, 23)
        'CheckBox2
        Me.CheckBox2.Location = New System.Drawing.Point(608, 8)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "Ver como Tarjetas"
        Me.CheckBox2.Size = New System.Drawing.Size(130, 20)
        'BDProductosGridControl1
        Me.BDProductosGridControl1.DataSource = Me.BDProductosBindingSource
        Me.BDProductosGridControl1.MainView = Me.GridView1
        Me.BDProductosGridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.CardView1})
        Me.BDProductosGridControl1.Location = New System.Drawing.Point(8, 37)
        Me.BDProductosGridControl1.Name = "BDProductosGridControl1"
        Me.BDProductosGridControl1.Size = New System.Drawing.Size(1040, 260)
        Label162.AutoSize = True
        Label162.Location = New System.Drawing.Point(8, 306)
        Label162.Text = "Categoria:"
        'ComboBox4
        Me.ComboBox4.DataSource = Me.CategoriasProBindingSource
        Me.ComboBox4.DisplayMember = "CategoriaProducto"
        Me.ComboBox4.Location = New System.Drawing.Point(86, 303)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        'SimpleButton54
        Me.SimpleButton54.Location = New System.Drawing.Point(254, 303)
        Me.SimpleButton54.Name = "SimpleButton54"
        Me.SimpleButton54.Text = "Ver Categoria"
        Me.SimpleButton54.Size = New System.Drawing.Size(110, 23)
        'SimpleButton55
        Me.SimpleButton55.Location = New System.Drawing.Point(372, 303)
        Me.SimpleButton55.Name = "SimpleButton55"
        Me.SimpleButton55.Text = "Ver Todos"
        Me.SimpleButton55.Size = New System.Drawing.Size(90, 23)
        'SimpleButton47
        Me.SimpleButton47.Location = New System.Drawing.Point(470, 303)
        Me.SimpleButton47.Name = "SimpleButton47"
        Me.SimpleButton47.Text = "Exportar Etiquetas PDF"
        Me.SimpleButton47.Size = New System.Drawing.Size(160, 23)
        'BDProductosGridControl2
        Me.BDProductosGridControl2.DataSource = Me.BDProductosBindingSource
        Me.BDProductosGridControl2.MainView = Me.TileView1
        Me.BDProductosGridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1})
        Me.BDProductosGridControl2.Location = New System.Drawing.Point(8, 332)
        Me.BDProductosGridControl2.Name = "BDProductosGridControl2"
        Me.BDProductosGridControl2.Size = New System.Drawing.Size(1040, 260)
        Label163.AutoSize = True
        Label163.Location = New System.Drawing.Point(8, 11)
        Label163.Text = "Id:"
        'IdClientes
        Me.IdClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Id", True))
        Me.IdClientes.Location = New System.Drawing.Point(37, 8)
        Me.IdClientes.Name = "IdClientes"
        Me.IdClientes.Properties.ReadOnly = True
        Me.IdClientes.Size = New System.Drawing.Size(60, 20)
        Label164.AutoSize = True
        Label164.Location = New System.Drawing.Point(105, 11)
        Label164.Text = "Nombre:"
        'NombreClientes
        Me.NombreClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Nombre", True))
        Me.NombreClientes.Location = New System.Drawing.Point(162, 8)
        Me.NombreClientes.Name = "NombreClientes"
        Me.NombreClientes.Size = New System.Drawing.Size(240, 20)
        Label165.AutoSize = True
        Label165.Location = New System.Drawing.Point(410, 11)
        Label165.Text = "RTN:"
        'RTNClientes
        Me.RTNClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "RTN", True))
        Me.RTNClientes.Location = New System.Drawing.Point(450, 8)
        Me.RTNClientes.Name = "RTNClientes"
        Me.RTNClientes.Size = New System.Drawing.Size(140, 20)
        Label166.AutoSize = True
        Label166.Location = New System.Drawing.Point(598, 11)
        Label166.Text = "Telefono:"
        'TelefonoClientes
        Me.TelefonoClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Telefono", True))
        Me.TelefonoClientes.Location = New System.Drawing.Point(669, 8)
        Me.TelefonoClientes.Name = "TelefonoClientes"
        Me.TelefonoClientes.Size = New System.Drawing.Size(110, 20)
        Label167.AutoSize = True
        Label167.Location = New System.Drawing.Point(8, 37)
        Label167.Text = "Direccion:"
        'DireccionClientes
        Me.DireccionClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Direccion", True))
        Me.DireccionClientes.Location = New System.Drawing.Point(86, 34)
        Me.DireccionClientes.Name = "DireccionClientes"
        Me.DireccionClientes.Size = New System.Drawing.Size(300, 20)
        Label168.AutoSize = True
        Label168.Location = New System.Drawing.Point(394, 37)
        Label168.Text = "Correo:"
        'CorreoClientes
        Me.CorreoClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Correo", True))
        Me.CorreoClientes.Location = New System.Drawing.Point(451, 34)
        Me.CorreoClientes.Name = "CorreoClientes"
        Me.CorreoClientes.Size = New System.Drawing.Size(200, 20)
        Label169.AutoSize = True
        Label169.Location = New System.Drawing.Point(659, 37)
        Label169.Text = "Sexo:"
        'SexoClientes
        Me.SexoClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Sexo", True))
        Me.SexoClientes.Location = New System.Drawing.Point(702, 34)
        Me.SexoClientes.Name = "SexoClientes"
        Me.SexoClientes.Size = New System.Drawing.Size(80, 20)
        Label170.AutoSize = True
        Label170.Location = New System.Drawing.Point(790, 37)
        Label170.Text = "Edad:"
        'EdadClientes
        Me.EdadClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Edad", True))
        Me.EdadClientes.Location = New System.Drawing.Point(833, 34)
        Me.EdadClientes.Name = "EdadClientes"
        Me.EdadClientes.Size = New System.Drawing.Size(60, 20)
        Label171.AutoSize = True
        Label171.Location = New System.Drawing.Point(8, 63)
        Label171.Text = "Puntos:"
        'PuntosClientes
        Me.PuntosClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Puntos", True))
        Me.PuntosClientes.Location = New System.Drawing.Point(65, 60)
        Me.PuntosClientes.Name = "PuntosClientes"
        Me.PuntosClientes.Size = New System.Drawing.Size(70, 20)
        Label172.AutoSize = True
        Label172.Location = New System.Drawing.Point(143, 63)
        Label172.Text = "Valor Puntos:"
        'ValorPuntosClientes
        Me.ValorPuntosClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "ValorPuntos", True))
        Me.ValorPuntosClientes.Location = New System.Drawing.Point(244, 60)
        Me.ValorPuntosClientes.Name = "ValorPuntosClientes"
        Me.ValorPuntosClientes.Size = New System.Drawing.Size(70, 20)
        Label173.AutoSize = True
        Label173.Location = New System.Drawing.Point(322, 63)
        Label173.Text = "Fecha Ingreso:"
        'FechaIngresoClientes
        Me.FechaIngresoClientes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "FechaIngreso", True))
        Me.FechaIngresoClientes.Location = New System.Drawing.Point(430, 60)
        Me.FechaIngresoClientes.Name = "FechaIngresoClientes"
        Me.FechaIngresoClientes.Size = New System.Drawing.Size(100, 20)
        Label174.AutoSize = True
        Label174.Location = New System.Drawing.Point(538, 63)
        Label174.Text = "Tipo Cliente:"
        'TipoClienteComboBox
        Me.TipoClienteComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "TipoCliente", True))
        Me.TipoClienteComboBox.Location = New System.Drawing.Point(639, 60)
        Me.TipoClienteComboBox.Name = "TipoClienteComboBox"
        Me.TipoClienteComboBox.Size = New System.Drawing.Size(110, 21)
        Label175.AutoSize = True
        Label175.Location = New System.Drawing.Point(757, 63)
        Label175.Text = "Descuento Cliente:"
        'DescuentoClienteTextEdit
        Me.DescuentoClienteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "DescuentoCliente", True))
        Me.DescuentoClienteTextEdit.DataSource = Me.TiposDescuentosBindingSource
        Me.DescuentoClienteTextEdit.DisplayMember = "TipoDescuento"
        Me.DescuentoClienteTextEdit.Location = New System.Drawing.Point(893, 60)
        Me.DescuentoClienteTextEdit.Name = "DescuentoClienteTextEdit"
        Me.DescuentoClienteTextEdit.Size = New System.Drawing.Size(130, 21)
        'CreditosCheckEdit
        Me.CreditosCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Creditos", True))
        Me.CreditosCheckEdit.Location = New System.Drawing.Point(8, 87)
        Me.CreditosCheckEdit.Name = "CreditosCheckEdit"
        Me.CreditosCheckEdit.Properties.Caption = "Creditos Activos"
        Me.CreditosCheckEdit.Size = New System.Drawing.Size(130, 20)
        Label176.AutoSize = True
        Label176.Location = New System.Drawing.Point(146, 90)
        Label176.Text = "Fecha Pago Credito:"
        'FechaPagoCreditoDateEdit
        Me.FechaPagoCreditoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "FechaPagoCredito", True))
        Me.FechaPagoCreditoDateEdit.Location = New System.Drawing.Point(291, 87)
        Me.FechaPagoCreditoDateEdit.Name = "FechaPagoCreditoDateEdit"
        Me.FechaPagoCreditoDateEdit.Enabled = False
        Me.FechaPagoCreditoDateEdit.Size = New System.Drawing.Size(100, 20)
        Label177.AutoSize = True
        Label177.Location = New System.Drawing.Point(399, 90)
        Label177.Text = "Creditos Habilitados:"
        'CreditosHabilitadosTextEdit
        Me.CreditosHabilitadosTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "CreditosHabilitados", True))
        Me.CreditosHabilitadosTextEdit.Location = New System.Drawing.Point(556, 87)
        Me.CreditosHabilitadosTextEdit.Name = "CreditosHabilitadosTextEdit"
        Me.CreditosHabilitadosTextEdit.Size = New System.Drawing.Size(220, 20)
        Label178.AutoSize = True
        Label178.Location = New System.Drawing.Point(8, 116)
        Label178.Text = "Formas de Credito:"
        'ComboBox5
        Me.ComboBox5.Location = New System.Drawing.Point(144, 113)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(140, 21)
        'SimpleButton63
        Me.SimpleButton63.Location = New System.Drawing.Point(292, 113)
        Me.SimpleButton63.Name = "SimpleButton63"
        Me.SimpleButton63.Text = "Agregar Credito Habilitado"
        Me.SimpleButton63.Size = New System.Drawing.Size(170, 23)
        'GridControl2
        Me.GridControl2.DataSource = Me.ClientesBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Location = New System.Drawing.Point(8, 142)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1030, 200)
        'SimpleButton66
        Me.SimpleButton66.Location = New System.Drawing.Point(8, 348)
        Me.SimpleButton66.Name = "SimpleButton66"
        Me.SimpleButton66.Text = "Eliminar Cliente"
        Me.SimpleButton66.Size = New System.Drawing.Size(130, 23)
        'SimpleButton20
        Me.SimpleButton20.Location = New System.Drawing.Point(146, 348)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Text = "Ver Compras del Cliente"
        Me.SimpleButton20.Size = New System.Drawing.Size(170, 23)
        'GridControl7
        Me.GridControl7.DataSource = Me.SalidasVentasBindingSource
        Me.GridControl7.MainView = Me.GridView7
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        Me.GridControl7.Location = New System.Drawing.Point(8, 377)
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.Size = New System.Drawing.Size(1030, 200)
        'SimpleButton18
        Me.SimpleButton18.Location = New System.Drawing.Point(8, 8)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Text = "Nuevo Descuento"
        Me.SimpleButton18.Size = New System.Drawing.Size(130, 23)
        'SimpleButton14
        Me.SimpleButton14.Location = New System.Drawing.Point(146, 8)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Text = "Guardar Descuento"
        Me.SimpleButton14.Size = New System.Drawing.Size(130, 23)
        'SimpleButton57
        Me.SimpleButton57.Location = New System.Drawing.Point(284, 8)
        Me.SimpleButton57.Name = "SimpleButton57"
        Me.SimpleButton57.Text = "Eliminar Descuento"
        Me.SimpleButton57.Size = New System.Drawing.Size(130, 23)
        'SimpleButton11
        Me.SimpleButton11.Location = New System.Drawing.Point(422, 8)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Text = "Guardar Todos los Cambios"
        Me.SimpleButton11.Size = New System.Drawing.Size(180, 23)
        'TiposDescuentosGridControl
        Me.TiposDescuentosGridControl.DataSource = Me.TiposDescuentosBindingSource
        Me.TiposDescuentosGridControl.MainView = Me.GridView12
        Me.TiposDescuentosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView12})
        Me.TiposDescuentosGridControl.Location = New System.Drawing.Point(8, 37)
        Me.TiposDescuentosGridControl.Name = "TiposDescuentosGridControl"
        Me.TiposDescuentosGridControl.Size = New System.Drawing.Size(500, 400)
        'XtraTabControl3
        Me.XtraTabControl3.Location = New System.Drawing.Point(8, 8)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.TabClientes
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabClientes, Me.XtraTabPage4})
        Me.XtraTabControl3.Size = New System.Drawing.Size(1040, 640)
        Label179.AutoSize = True
        Label179.Location = New System.Drawing.Point(8, 11)
        Label179.Text = "Proveedores:"
        'ListaProveedores
        Me.ListaProveedores.DataSource = Me.ProveedoresBindingSource
        Me.ListaProveedores.DisplayMember = "Nombre"
        Me.ListaProveedores.Location = New System.Drawing.Point(100, 8)
        Me.ListaProveedores.Name = "ListaProveedores"
        Me.ListaProveedores.Size = New System.Drawing.Size(220, 420)
        Label180.AutoSize = True
        Label180.Location = New System.Drawing.Point(4, 7)
        Label180.Text = "Id:"
        'IdProveedor
        Me.IdProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Id", True))
        Me.IdProveedor.Location = New System.Drawing.Point(33, 4)
        Me.IdProveedor.Name = "IdProveedor"
        Me.IdProveedor.Properties.ReadOnly = True
        Me.IdProveedor.Size = New System.Drawing.Size(60, 20)
        Label181.AutoSize = True
        Label181.Location = New System.Drawing.Point(101, 7)
        Label181.Text = "Nombre:"
        'NombreProveedor
        Me.NombreProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Nombre", True))
        Me.NombreProveedor.Location = New System.Drawing.Point(158, 4)
        Me.NombreProveedor.Name = "NombreProveedor"
        Me.NombreProveedor.Size = New System.Drawing.Size(260, 20)
        Label182.AutoSize = True
        Label182.Location = New System.Drawing.Point(4, 33)
        Label182.Text = "Encargado:"
        'EncargadoProveedor
        Me.EncargadoProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Encargado", True))
        Me.EncargadoProveedor.Location = New System.Drawing.Point(82, 30)
        Me.EncargadoProveedor.Name = "EncargadoProveedor"
        Me.EncargadoProveedor.Size = New System.Drawing.Size(200, 20)
        Label183.AutoSize = True
        Label183.Location = New System.Drawing.Point(290, 33)
        Label183.Text = "Telefono:"
        'TelefonoProveedor
        Me.TelefonoProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Telefono", True))
        Me.TelefonoProveedor.Location = New System.Drawing.Point(361, 30)
        Me.TelefonoProveedor.Name = "TelefonoProveedor"
        Me.TelefonoProveedor.Size = New System.Drawing.Size(120, 20)
        Label184.AutoSize = True
        Label184.Location = New System.Drawing.Point(4, 59)
        Label184.Text = "Direccion:"
        'DireccionProveedor
        Me.DireccionProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Direccion", True))
        Me.DireccionProveedor.Location = New System.Drawing.Point(82, 56)
        Me.DireccionProveedor.Name = "DireccionProveedor"
        Me.DireccionProveedor.Size = New System.Drawing.Size(330, 20)
        Label185.AutoSize = True
        Label185.Location = New System.Drawing.Point(4, 85)
        Label185.Text = "Correo:"
        'CorreoProveedor
        Me.CorreoProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Correo", True))
        Me.CorreoProveedor.Location = New System.Drawing.Point(61, 82)
        Me.CorreoProveedor.Name = "CorreoProveedor"
        Me.CorreoProveedor.Size = New System.Drawing.Size(200, 20)
        Label186.AutoSize = True
        Label186.Location = New System.Drawing.Point(269, 85)
        Label186.Text = "NCuenta:"
        'NCuentaProveedor
        Me.NCuentaProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "NCuenta", True))
        Me.NCuentaProveedor.Location = New System.Drawing.Point(335, 82)
        Me.NCuentaProveedor.Name = "NCuentaProveedor"
        Me.NCuentaProveedor.Size = New System.Drawing.Size(120, 20)
        Label187.AutoSize = True
        Label187.Location = New System.Drawing.Point(4, 111)
        Label187.Text = "Legal1:"
        'Legal1Proveedor
        Me.Legal1Proveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Legal1", True))
        Me.Legal1Proveedor.Location = New System.Drawing.Point(61, 108)
        Me.Legal1Proveedor.Name = "Legal1Proveedor"
        Me.Legal1Proveedor.Size = New System.Drawing.Size(120, 20)
        Label188.AutoSize = True
        Label188.Location = New System.Drawing.Point(189, 111)
        Label188.Text = "Dato Legal1:"
        'DatoLegal1Proveedor
        Me.DatoLegal1Proveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "DatoLegal1", True))
        Me.DatoLegal1Proveedor.Location = New System.Drawing.Point(283, 108)
        Me.DatoLegal1Proveedor.Name = "DatoLegal1Proveedor"
        Me.DatoLegal1Proveedor.Size = New System.Drawing.Size(160, 20)
        Label189.AutoSize = True
        Label189.Location = New System.Drawing.Point(4, 137)
        Label189.Text = "Legal2:"
        'Legal2Proveedor
        Me.Legal2Proveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Legal2", True))
        Me.Legal2Proveedor.Location = New System.Drawing.Point(61, 134)
        Me.Legal2Proveedor.Name = "Legal2Proveedor"
        Me.Legal2Proveedor.Size = New System.Drawing.Size(120, 20)
        Label190.AutoSize = True
        Label190.Location = New System.Drawing.Point(189, 137)
        Label190.Text = "Dato Legal2:"
        'DatoLegal2Proveedor
        Me.DatoLegal2Proveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "DatoLegal2", True))
        Me.DatoLegal2Proveedor.Location = New System.Drawing.Point(283, 134)
        Me.DatoLegal2Proveedor.Name = "DatoLegal2Proveedor"
        Me.DatoLegal2Proveedor.Size = New System.Drawing.Size(160, 20)
        Label191.AutoSize = True
        Label191.Location = New System.Drawing.Point(4, 163)
        Label191.Text = "Legal3:"
        'Legal3Proveedor
        Me.Legal3Proveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "Legal3", True))
        Me.Legal3Proveedor.Location = New System.Drawing.Point(61, 160)
        Me.Legal3Proveedor.Name = "Legal3Proveedor"
        Me.Legal3Proveedor.Size = New System.Drawing.Size(120, 20)
        Label192.AutoSize = True
        Label192.Location = New System.Drawing.Point(189, 163)
        Label192.Text = "Dato Legal3:"
        'DatoLegal3Proveedor
        Me.DatoLegal3Proveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProveedoresBindingSource, "DatoLegal3", True))
        Me.DatoLegal3Proveedor.Location = New System.Drawing.Point(283, 160)
        Me.DatoLegal3Proveedor.Name = "DatoLegal3Proveedor"
        Me.DatoLegal3Proveedor.Size = New System.Drawing.Size(160, 20)
        'Panel1
        Me.Panel1.Location = New System.Drawing.Point(328, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(489, 186)
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Label180, Me.IdProveedor, Label181, Me.NombreProveedor, Label182, Me.EncargadoProveedor, Label183, Me.TelefonoProveedor, Label184, Me.DireccionProveedor, Label185, Me.CorreoProveedor, Label186, Me.NCuentaProveedor, Label187, Me.Legal1Proveedor, Label188, Me.DatoLegal1Proveedor, Label189, Me.Legal2Proveedor, Label190, Me.DatoLegal2Proveedor, Label191, Me.Legal3Proveedor, Label192, Me.DatoLegal3Proveedor})
        'SimpleButton61
        Me.SimpleButton61.Location = New System.Drawing.Point(8, 8)
        Me.SimpleButton61.Name = "SimpleButton61"
        Me.SimpleButton61.Text = "Nueva Categoria"
        Me.SimpleButton61.Size = New System.Drawing.Size(130, 23)
        'SimpleButton48
        Me.SimpleButton48.Location = New System.Drawing.Point(146, 8)
        Me.SimpleButton48.Name = "SimpleButton48"
        Me.SimpleButton48.Text = "Modificar"
        Me.SimpleButton48.Size = New System.Drawing.Size(100, 23)
        'SimpleButton62
        Me.SimpleButton62.Location = New System.Drawing.Point(254, 8)
        Me.SimpleButton62.Name = "SimpleButton62"
        Me.SimpleButton62.Text = "Eliminar"
        Me.SimpleButton62.Size = New System.Drawing.Size(100, 23)
        'SimpleButton64
        Me.SimpleButton64.Location = New System.Drawing.Point(362, 8)
        Me.SimpleButton64.Name = "SimpleButton64"
        Me.SimpleButton64.Text = "Cancelar"
        Me.SimpleButton64.Size = New System.Drawing.Size(100, 23)
        Label193.AutoSize = True
        Label193.Location = New System.Drawing.Point(4, 7)
        Label193.Text = "Id:"
        'IdTextEdit1
        Me.IdTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CategoriasProBindingSource, "Id", True))
        Me.IdTextEdit1.Location = New System.Drawing.Point(33, 4)
        Me.IdTextEdit1.Name = "IdTextEdit1"
        Me.IdTextEdit1.Properties.ReadOnly = True
        Me.IdTextEdit1.Size = New System.Drawing.Size(50, 20)
        Label194.AutoSize = True
        Label194.Location = New System.Drawing.Point(91, 7)
        Label194.Text = "Categoria Producto:"
        'CategoriaProductoTextEdit
        Me.CategoriaProductoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CategoriasProBindingSource, "CategoriaProducto", True))
        Me.CategoriaProductoTextEdit.Location = New System.Drawing.Point(234, 4)
        Me.CategoriaProductoTextEdit.Name = "CategoriaProductoTextEdit"
        Me.CategoriaProductoTextEdit.Size = New System.Drawing.Size(220, 20)
        'EditableEnVentaCheckEdit1
        Me.EditableEnVentaCheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CategoriasProBindingSource, "EditableEnVenta", True))
        Me.EditableEnVentaCheckEdit1.Location = New System.Drawing.Point(462, 4)
        Me.EditableEnVentaCheckEdit1.Name = "EditableEnVentaCheckEdit1"
        Me.EditableEnVentaCheckEdit1.Properties.Caption = "Editable en Venta"
        Me.EditableEnVentaCheckEdit1.Size = New System.Drawing.Size(130, 20)
        'SimpleButton65
        Me.SimpleButton65.Location = New System.Drawing.Point(600, 4)
        Me.SimpleButton65.Name = "SimpleButton65"
        Me.SimpleButton65.Text = "Guardar Categoria"
        Me.SimpleButton65.Size = New System.Drawing.Size(140, 23)
        'PanelControl2
        Me.PanelControl2.Location = New System.Drawing.Point(8, 37)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Enabled = False
        Me.PanelControl2.Size = New System.Drawing.Size(748, 33)
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Label193, Me.IdTextEdit1, Label194, Me.CategoriaProductoTextEdit, Me.EditableEnVentaCheckEdit1, Me.SimpleButton65})
        'CategoriasProGridControl
        Me.CategoriasProGridControl.DataSource = Me.CategoriasProBindingSource
        Me.CategoriasProGridControl.MainView = Me.GridView13
        Me.CategoriasProGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView13})
        Me.CategoriasProGridControl.Location = New System.Drawing.Point(8, 76)
        Me.CategoriasProGridControl.Name = "CategoriasProGridControl"
        Me.CategoriasProGridControl.Size = New System.Drawing.Size(600, 400)
        'XtraTabControl2
        Me.XtraTabControl2.Location = New System.Drawing.Point(8, 8)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.TabProveedores
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabProveedores, Me.XtraTabPage2})
        Me.XtraTabControl2.Size = New System.Drawing.Size(1040, 640)
        Label195.AutoSize = True
        Label195.Location = New System.Drawing.Point(8, 11)
        Label195.Text = "Numero:"
        'NumeroCredito
        Me.NumeroCredito.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CreditosBindingSource, "Numero", True))
        Me.NumeroCredito.Location = New System.Drawing.Point(65, 8)
        Me.NumeroCredito.Name = "NumeroCredito"
        Me.NumeroCredito.Size = New System.Drawing.Size(100, 20)
        Label196.AutoSize = True
        Label196.Location = New System.Drawing.Point(173, 11)
        Label196.Text = "Cliente:"
        'ProveedorCredito
        Me.ProveedorCredito.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CreditosBindingSource, "Proveedor", True))
        Me.ProveedorCredito.Location = New System.Drawing.Point(237, 8)
        Me.ProveedorCredito.Name = "ProveedorCredito"
        Me.ProveedorCredito.Size = New System.Drawing.Size(200, 21)
        Label197.AutoSize = True
        Label197.Location = New System.Drawing.Point(445, 11)
        Label197.Text = "Valor:"
        'ValorCredito
        Me.ValorCredito.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CreditosBindingSource, "Valor", True))
        Me.ValorCredito.Location = New System.Drawing.Point(495, 8)
        Me.ValorCredito.Name = "ValorCredito"
        Me.ValorCredito.Size = New System.Drawing.Size(90, 20)
        Label198.AutoSize = True
        Label198.Location = New System.Drawing.Point(593, 11)
        Label198.Text = "Estado:"
        'EstadoCredito
        Me.EstadoCredito.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CreditosBindingSource, "Estado", True))
        Me.EstadoCredito.Location = New System.Drawing.Point(650, 8)
        Me.EstadoCredito.Name = "EstadoCredito"
        Me.EstadoCredito.Size = New System.Drawing.Size(90, 20)
        'SimpleButton59
        Me.SimpleButton59.Location = New System.Drawing.Point(748, 8)
        Me.SimpleButton59.Name = "SimpleButton59"
        Me.SimpleButton59.Text = "Buscar Creditos del Cliente"
        Me.SimpleButton59.Size = New System.Drawing.Size(170, 23)
        'SimpleButton27
        Me.SimpleButton27.Location = New System.Drawing.Point(926, 8)
        Me.SimpleButton27.Name = "SimpleButton27"
        Me.SimpleButton27.Text = "Reporte del Credito"
        Me.SimpleButton27.Size = New System.Drawing.Size(140, 23)
        Label199.AutoSize = True
        Label199.Location = New System.Drawing.Point(8, 40)
        Label199.Text = "Descripcion:"
        'DescripcionCredito
        Me.DescripcionCredito.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CreditosBindingSource, "Descripcion", True))
        Me.DescripcionCredito.Location = New System.Drawing.Point(100, 37)
        Me.DescripcionCredito.Name = "DescripcionCredito"
        Me.DescripcionCredito.Size = New System.Drawing.Size(300, 20)
        Label200.AutoSize = True
        Label200.Location = New System.Drawing.Point(408, 40)
        Label200.Text = "Tipo Pago:"
        'TipoPagoCredito
        Me.TipoPagoCredito.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CreditosBindingSource, "TipoPago", True))
        Me.TipoPagoCredito.Location = New System.Drawing.Point(488, 37)
        Me.TipoPagoCredito.Name = "TipoPagoCredito"
        Me.TipoPagoCredito.Size = New System.Drawing.Size(120, 20)
        Label201.AutoSize = True
        Label201.Location = New System.Drawing.Point(616, 40)
        Label201.Text = "Foto:"
        'FotoCredito
        Me.FotoCredito.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CreditosBindingSource, "Foto", True))
        Me.FotoCredito.Location = New System.Drawing.Point(659, 37)
        Me.FotoCredito.Name = "FotoCredito"
        Me.FotoCredito.Size = New System.Drawing.Size(220, 20)
        Label202.AutoSize = True
        Label202.Location = New System.Drawing.Point(4, 27)
        Label202.Text = "Credito:"
        'TextEdit2
        Me.TextEdit2.Location = New System.Drawing.Point(68, 24)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(90, 20)
        Label203.AutoSize = True
        Label203.Location = New System.Drawing.Point(166, 27)
        Label203.Text = "Deuda:"
        'TotalDeuda
        Me.TotalDeuda.Location = New System.Drawing.Point(216, 24)
        Me.TotalDeuda.Name = "TotalDeuda"
        Me.TotalDeuda.Properties.ReadOnly = True
        Me.TotalDeuda.Size = New System.Drawing.Size(90, 20)
        Label204.AutoSize = True
        Label204.Location = New System.Drawing.Point(314, 27)
        Label204.Text = "Pago:"
        'ValorPagado
        Me.ValorPagado.Location = New System.Drawing.Point(357, 24)
        Me.ValorPagado.Name = "ValorPagado"
        Me.ValorPagado.Size = New System.Drawing.Size(90, 20)
        Label205.AutoSize = True
        Label205.Location = New System.Drawing.Point(455, 27)
        Label205.Text = "Debe:"
        'TotalDebe
        Me.TotalDebe.Location = New System.Drawing.Point(498, 24)
        Me.TotalDebe.Name = "TotalDebe"
        Me.TotalDebe.Properties.ReadOnly = True
        Me.TotalDebe.Size = New System.Drawing.Size(90, 20)
        Label206.AutoSize = True
        Label206.Location = New System.Drawing.Point(4, 53)
        Label206.Text = "Recibo:"
        'NumeroPago
        Me.NumeroPago.Location = New System.Drawing.Point(61, 50)
        Me.NumeroPago.Name = "NumeroPago"
        Me.NumeroPago.Properties.ReadOnly = True
        Me.NumeroPago.Size = New System.Drawing.Size(80, 20)
        Label207.AutoSize = True
        Label207.Location = New System.Drawing.Point(149, 53)
        Label207.Text = "Fecha:"
        'FechaPago
        Me.FechaPago.Location = New System.Drawing.Point(199, 50)
        Me.FechaPago.Name = "FechaPago"
        Me.FechaPago.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.FechaPago.Size = New System.Drawing.Size(100, 20)
        'SimpleButton36
        Me.SimpleButton36.Location = New System.Drawing.Point(307, 50)
        Me.SimpleButton36.Name = "SimpleButton36"
        Me.SimpleButton36.Text = "Registrar Pago"
        Me.SimpleButton36.Size = New System.Drawing.Size(120, 23)
        'SimpleButton37
        Me.SimpleButton37.Location = New System.Drawing.Point(435, 50)
        Me.SimpleButton37.Name = "SimpleButton37"
        Me.SimpleButton37.Text = "Cancelar Pago"
        Me.SimpleButton37.Size = New System.Drawing.Size(110, 23)
        'GroupControl2
        Me.GroupControl2.Location = New System.Drawing.Point(8, 63)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Text = "PAGO DEL CREDITO"
        Me.GroupControl2.Size = New System.Drawing.Size(596, 79)
        Me.GroupControl2.Controls.AddRange(New System.Windows.Forms.Control() {Label202, Me.TextEdit2, Label203, Me.TotalDeuda, Label204, Me.ValorPagado, Label205, Me.TotalDebe, Label206, Me.NumeroPago, Label207, Me.FechaPago, Me.SimpleButton36, Me.SimpleButton37})
        'SimpleButton38
        Me.SimpleButton38.Location = New System.Drawing.Point(4, 24)
        Me.SimpleButton38.Name = "SimpleButton38"
        Me.SimpleButton38.Text = "Buscar Foto"
        Me.SimpleButton38.Size = New System.Drawing.Size(100, 23)
        'SimpleButton39
        Me.SimpleButton39.Location = New System.Drawing.Point(112, 24)
        Me.SimpleButton39.Name = "SimpleButton39"
        Me.SimpleButton39.Text = "Ver Foto"
        Me.SimpleButton39.Size = New System.Drawing.Size(100, 23)
        'FotoComprobante
        Me.FotoComprobante.Location = New System.Drawing.Point(612, 63)
        Me.FotoComprobante.Name = "FotoComprobante"
        Me.FotoComprobante.Text = "FOTO DEL COMPROBANTE"
        Me.FotoComprobante.Size = New System.Drawing.Size(220, 53)
        Me.FotoComprobante.Controls.AddRange(New System.Windows.Forms.Control() {Me.SimpleButton38, Me.SimpleButton39})
        'VerComprobante
        Me.VerComprobante.Location = New System.Drawing.Point(840, 63)
        Me.VerComprobante.Name = "VerComprobante"
        Me.VerComprobante.Text = "Ver Comprobante de Pago"
        Me.VerComprobante.Size = New System.Drawing.Size(170, 23)
        'GridControl3
        Me.GridControl3.DataSource = Me.CreditosBindingSource
        Me.GridControl3.MainView = Me.GridCreditos
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridCreditos})
        Me.GridControl3.Location = New System.Drawing.Point(8, 148)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(620, 380)
        'DocumentViewer2
        Me.DocumentViewer2.Location = New System.Drawing.Point(636, 148)
        Me.DocumentViewer2.Name = "DocumentViewer2"
        Me.DocumentViewer2.Size = New System.Drawing.Size(420, 380)
        'SimpleButton31
        Me.SimpleButton31.Location = New System.Drawing.Point(8, 8)
        Me.SimpleButton31.Name = "SimpleButton31"
        Me.SimpleButton31.Text = "Cargar Todas"
        Me.SimpleButton31.Size = New System.Drawing.Size(110, 23)
        Label208.AutoSize = True
        Label208.Location = New System.Drawing.Point(126, 11)
        Label208.Text = "Numero:"
        'NumeroBuscar
        Me.NumeroBuscar.Location = New System.Drawing.Point(183, 8)
        Me.NumeroBuscar.Name = "NumeroBuscar"
        Me.NumeroBuscar.Size = New System.Drawing.Size(100, 20)
        'SimpleButton49
        Me.SimpleButton49.Location = New System.Drawing.Point(291, 8)
        Me.SimpleButton49.Name = "SimpleButton49"
        Me.SimpleButton49.Text = "Por Orden"
        Me.SimpleButton49.Size = New System.Drawing.Size(100, 23)
        'SimpleButton50
        Me.SimpleButton50.Location = New System.Drawing.Point(399, 8)
        Me.SimpleButton50.Name = "SimpleButton50"
        Me.SimpleButton50.Text = "Por Recibo"
        Me.SimpleButton50.Size = New System.Drawing.Size(100, 23)
        'SimpleButton51
        Me.SimpleButton51.Location = New System.Drawing.Point(507, 8)
        Me.SimpleButton51.Name = "SimpleButton51"
        Me.SimpleButton51.Text = "Por Factura"
        Me.SimpleButton51.Size = New System.Drawing.Size(100, 23)
        'SimpleButton1
        Me.SimpleButton1.Location = New System.Drawing.Point(615, 8)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Text = "Expandir"
        Me.SimpleButton1.Size = New System.Drawing.Size(100, 23)
        'SimpleButton17
        Me.SimpleButton17.Location = New System.Drawing.Point(723, 8)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Text = "Contraer"
        Me.SimpleButton17.Size = New System.Drawing.Size(100, 23)
        Label209.AutoSize = True
        Label209.Location = New System.Drawing.Point(8, 40)
        Label209.Text = "Desde:"
        'Fecha1
        Me.Fecha1.Location = New System.Drawing.Point(58, 37)
        Me.Fecha1.Name = "Fecha1"
        Me.Fecha1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Fecha1.Size = New System.Drawing.Size(100, 20)
        Label210.AutoSize = True
        Label210.Location = New System.Drawing.Point(166, 40)
        Label210.Text = "Hasta:"
        'Fecha2
        Me.Fecha2.Location = New System.Drawing.Point(216, 37)
        Me.Fecha2.Name = "Fecha2"
        Me.Fecha2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Fecha2.Size = New System.Drawing.Size(100, 20)
        'SimpleButton60
        Me.SimpleButton60.Location = New System.Drawing.Point(324, 37)
        Me.SimpleButton60.Name = "SimpleButton60"
        Me.SimpleButton60.Text = "Buscar por Fechas"
        Me.SimpleButton60.Size = New System.Drawing.Size(130, 23)
        Label211.AutoSize = True
        Label211.Location = New System.Drawing.Point(8, 69)
        Label211.Text = "NCotiza:"
        'NCotizaTextEdit
        Me.NCotizaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "NCotiza", True))
        Me.NCotizaTextEdit.Location = New System.Drawing.Point(74, 66)
        Me.NCotizaTextEdit.Name = "NCotizaTextEdit"
        Me.NCotizaTextEdit.Size = New System.Drawing.Size(80, 20)
        Label212.AutoSize = True
        Label212.Location = New System.Drawing.Point(162, 69)
        Label212.Text = "Codigo Cliente:"
        'CodigoClienteTextEdit
        Me.CodigoClienteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "CodigoCliente", True))
        Me.CodigoClienteTextEdit.Location = New System.Drawing.Point(277, 66)
        Me.CodigoClienteTextEdit.Name = "CodigoClienteTextEdit"
        Me.CodigoClienteTextEdit.Size = New System.Drawing.Size(110, 20)
        Label213.AutoSize = True
        Label213.Location = New System.Drawing.Point(395, 69)
        Label213.Text = "Total Cotiza:"
        'TotalCotizaSpinEdit
        Me.TotalCotizaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "TotalCotiza", True))
        Me.TotalCotizaSpinEdit.Location = New System.Drawing.Point(496, 66)
        Me.TotalCotizaSpinEdit.Name = "TotalCotizaSpinEdit"
        Me.TotalCotizaSpinEdit.Size = New System.Drawing.Size(90, 20)
        Label214.AutoSize = True
        Label214.Location = New System.Drawing.Point(594, 69)
        Label214.Text = "Total Impuesto:"
        'TotalImpuestoSpinEdit
        Me.TotalImpuestoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "TotalImpuesto", True))
        Me.TotalImpuestoSpinEdit.Location = New System.Drawing.Point(709, 66)
        Me.TotalImpuestoSpinEdit.Name = "TotalImpuestoSpinEdit"
        Me.TotalImpuestoSpinEdit.Size = New System.Drawing.Size(90, 20)
        'SimpleButton67
        Me.SimpleButton67.Location = New System.Drawing.Point(8, 92)
        Me.SimpleButton67.Name = "SimpleButton67"
        Me.SimpleButton67.Text = "Abrir en Ventas"
        Me.SimpleButton67.Size = New System.Drawing.Size(120, 23)
        'SimpleButton10
        Me.SimpleButton10.Location = New System.Drawing.Point(136, 92)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Text = "Ver Cotizacion"
        Me.SimpleButton10.Size = New System.Drawing.Size(110, 23)
        Label215.AutoSize = True
        Label215.Location = New System.Drawing.Point(254, 95)
        Label215.Text = "Observaciones Cotiza:"
        'ObservacionesCotizaTextEdit
        Me.ObservacionesCotizaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "ObservacionesCotiza", True))
        Me.ObservacionesCotizaTextEdit.Location = New System.Drawing.Point(411, 92)
        Me.ObservacionesCotizaTextEdit.Name = "ObservacionesCotizaTextEdit"
        Me.ObservacionesCotizaTextEdit.Size = New System.Drawing.Size(260, 20)
        'SimpleButton68
        Me.SimpleButton68.Location = New System.Drawing.Point(679, 92)
        Me.SimpleButton68.Name = "SimpleButton68"
        Me.SimpleButton68.Text = "Guardar Observaciones"
        Me.SimpleButton68.Size = New System.Drawing.Size(150, 23)
        'CheckBox3
        Me.CheckBox3.Location = New System.Drawing.Point(8, 121)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "Cambiar Tipo de Pago"
        Me.CheckBox3.Size = New System.Drawing.Size(170, 20)
        Label216.AutoSize = True
        Label216.Location = New System.Drawing.Point(186, 124)
        Label216.Text = "Orden:"
        'NCotizaTextEdit1
        Me.NCotizaTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CotizacionBindingSource, "NCotiza", True))
        Me.NCotizaTextEdit1.Location = New System.Drawing.Point(236, 121)
        Me.NCotizaTextEdit1.Name = "NCotizaTextEdit1"
        Me.NCotizaTextEdit1.Size = New System.Drawing.Size(80, 20)
        Label217.AutoSize = True
        Label217.Location = New System.Drawing.Point(324, 124)
        Label217.Text = "Tipo de Pago:"
        'EditarTipoPago
        Me.EditarTipoPago.DataSource = Me.FormasPagoBindingSource
        Me.EditarTipoPago.DisplayMember = "TipoPago"
        Me.EditarTipoPago.Location = New System.Drawing.Point(425, 121)
        Me.EditarTipoPago.Name = "EditarTipoPago"
        Me.EditarTipoPago.Enabled = False
        Me.EditarTipoPago.Size = New System.Drawing.Size(140, 21)
        'CambiarTipoPago
        Me.CambiarTipoPago.Location = New System.Drawing.Point(573, 121)
        Me.CambiarTipoPago.Name = "CambiarTipoPago"
        Me.CambiarTipoPago.Text = "Cambiar"
        Me.CambiarTipoPago.Enabled = False
        Me.CambiarTipoPago.Size = New System.Drawing.Size(100, 23)
        'CheckBox4
        Me.CheckBox4.Location = New System.Drawing.Point(681, 121)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Text = "Cambiar Cliente"
        Me.CheckBox4.Size = New System.Drawing.Size(135, 20)
        Label218.AutoSize = True
        Label218.Location = New System.Drawing.Point(824, 124)
        Label218.Text = "Cliente:"
        'EditarCliente
        Me.EditarCliente.Location = New System.Drawing.Point(888, 121)
        Me.EditarCliente.Name = "EditarCliente"
        Me.EditarCliente.Enabled = False
        Me.EditarCliente.Size = New System.Drawing.Size(200, 21)
        'CambiarCliente
        Me.CambiarCliente.Location = New System.Drawing.Point(1096, 121)
        Me.CambiarCliente.Name = "CambiarCliente"
        Me.CambiarCliente.Text = "Cambiar"
        Me.CambiarCliente.Enabled = False
        Me.CambiarCliente.Size = New System.Drawing.Size(100, 23)
        'GridControl8
        Me.GridControl8.DataSource = Me.CotizacionBindingSource
        Me.GridControl8.MainView = Me.GridView8
        Me.GridControl8.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        Me.GridControl8.Location = New System.Drawing.Point(8, 150)
        Me.GridControl8.Name = "GridControl8"
        Me.GridControl8.Size = New System.Drawing.Size(1040, 480)
        Label219.AutoSize = True
        Label219.Location = New System.Drawing.Point(8, 11)
        Label219.Text = "Id:"
        'IdEmpre
        Me.IdEmpre.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Id", True))
        Me.IdEmpre.Location = New System.Drawing.Point(37, 8)
        Me.IdEmpre.Name = "IdEmpre"
        Me.IdEmpre.Properties.ReadOnly = True
        Me.IdEmpre.Size = New System.Drawing.Size(50, 20)
        Label220.AutoSize = True
        Label220.Location = New System.Drawing.Point(95, 11)
        Label220.Text = "Nombre:"
        'NombreEmpresa
        Me.NombreEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Nombre", True))
        Me.NombreEmpresa.Location = New System.Drawing.Point(152, 8)
        Me.NombreEmpresa.Name = "NombreEmpresa"
        Me.NombreEmpresa.Size = New System.Drawing.Size(300, 20)
        Label221.AutoSize = True
        Label221.Location = New System.Drawing.Point(8, 37)
        Label221.Text = "Eslogan:"
        'EsloganEmpresa
        Me.EsloganEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Eslogan", True))
        Me.EsloganEmpresa.Location = New System.Drawing.Point(72, 34)
        Me.EsloganEmpresa.Name = "EsloganEmpresa"
        Me.EsloganEmpresa.Size = New System.Drawing.Size(400, 20)
        Label222.AutoSize = True
        Label222.Location = New System.Drawing.Point(8, 63)
        Label222.Text = "Descripcion:"
        'DescripcionEmpresa
        Me.DescripcionEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Descripcion", True))
        Me.DescripcionEmpresa.Location = New System.Drawing.Point(100, 60)
        Me.DescripcionEmpresa.Name = "DescripcionEmpresa"
        Me.DescripcionEmpresa.Size = New System.Drawing.Size(400, 20)
        Label223.AutoSize = True
        Label223.Location = New System.Drawing.Point(8, 89)
        Label223.Text = "Direccion:"
        'DireccionEmpresa
        Me.DireccionEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Direccion", True))
        Me.DireccionEmpresa.Location = New System.Drawing.Point(86, 86)
        Me.DireccionEmpresa.Name = "DireccionEmpresa"
        Me.DireccionEmpresa.Size = New System.Drawing.Size(400, 20)
        Label224.AutoSize = True
        Label224.Location = New System.Drawing.Point(8, 115)
        Label224.Text = "Telefono:"
        'TelefonoEmpresa
        Me.TelefonoEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Telefono", True))
        Me.TelefonoEmpresa.Location = New System.Drawing.Point(79, 112)
        Me.TelefonoEmpresa.Name = "TelefonoEmpresa"
        Me.TelefonoEmpresa.Size = New System.Drawing.Size(150, 20)
        Label225.AutoSize = True
        Label225.Location = New System.Drawing.Point(237, 115)
        Label225.Text = "Correo:"
        'CorreoEmpresa
        Me.CorreoEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Correo", True))
        Me.CorreoEmpresa.Location = New System.Drawing.Point(294, 112)
        Me.CorreoEmpresa.Name = "CorreoEmpresa"
        Me.CorreoEmpresa.Size = New System.Drawing.Size(220, 20)
        Label226.AutoSize = True
        Label226.Location = New System.Drawing.Point(8, 141)
        Label226.Text = "Web:"
        'WebEmpresa
        Me.WebEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Web", True))
        Me.WebEmpresa.Location = New System.Drawing.Point(44, 138)
        Me.WebEmpresa.Name = "WebEmpresa"
        Me.WebEmpresa.Size = New System.Drawing.Size(220, 20)
        Label227.AutoSize = True
        Label227.Location = New System.Drawing.Point(8, 167)
        Label227.Text = "Valor Puntos:"
        'ValorPuntosEmpresa
        Me.ValorPuntosEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "ValorPuntos", True))
        Me.ValorPuntosEmpresa.Location = New System.Drawing.Point(109, 164)
        Me.ValorPuntosEmpresa.Name = "ValorPuntosEmpresa"
        Me.ValorPuntosEmpresa.Size = New System.Drawing.Size(70, 20)
        Label228.AutoSize = True
        Label228.Location = New System.Drawing.Point(187, 167)
        Label228.Text = "Divicion Puntos:"
        'DivicionPuntosEmpresa
        Me.DivicionPuntosEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "DivicionPuntos", True))
        Me.DivicionPuntosEmpresa.Location = New System.Drawing.Point(309, 164)
        Me.DivicionPuntosEmpresa.Name = "DivicionPuntosEmpresa"
        Me.DivicionPuntosEmpresa.Size = New System.Drawing.Size(70, 20)
        Label229.AutoSize = True
        Label229.Location = New System.Drawing.Point(387, 167)
        Label229.Text = "Serial:"
        'SeriaEmpresa
        Me.SeriaEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Serial", True))
        Me.SeriaEmpresa.Location = New System.Drawing.Point(444, 164)
        Me.SeriaEmpresa.Name = "SeriaEmpresa"
        Me.SeriaEmpresa.Size = New System.Drawing.Size(200, 20)
        Label230.AutoSize = True
        Label230.Location = New System.Drawing.Point(8, 193)
        Label230.Text = "Logo:"
        'LogoEmpresaTexto
        Me.LogoEmpresaTexto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Logo", True))
        Me.LogoEmpresaTexto.Location = New System.Drawing.Point(51, 190)
        Me.LogoEmpresaTexto.Name = "LogoEmpresaTexto"
        Me.LogoEmpresaTexto.Size = New System.Drawing.Size(300, 20)
        'BtnLogo
        Me.BtnLogo.Location = New System.Drawing.Point(359, 190)
        Me.BtnLogo.Name = "BtnLogo"
        Me.BtnLogo.Text = "Buscar Logo"
        Me.BtnLogo.Size = New System.Drawing.Size(100, 23)
        'Logo
        Me.Logo.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.DatosEmpresaBindingSource, "Logo", True))
        Me.Logo.WaitOnLoad = True
        Me.Logo.Location = New System.Drawing.Point(8, 219)
        Me.Logo.Name = "Logo"
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Logo.Size = New System.Drawing.Size(200, 150)
        'SimpleButton23
        Me.SimpleButton23.Location = New System.Drawing.Point(8, 375)
        Me.SimpleButton23.Name = "SimpleButton23"
        Me.SimpleButton23.Text = "Guardar Datos"
        Me.SimpleButton23.Size = New System.Drawing.Size(150, 32)
        Label231.AutoSize = True
        Label231.Location = New System.Drawing.Point(8, 11)
        Label231.Text = "Legal1:"
        'Legal1Empresa
        Me.Legal1Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Legal1", True))
        Me.Legal1Empresa.Location = New System.Drawing.Point(65, 8)
        Me.Legal1Empresa.Name = "Legal1Empresa"
        Me.Legal1Empresa.Size = New System.Drawing.Size(150, 20)
        Label232.AutoSize = True
        Label232.Location = New System.Drawing.Point(223, 11)
        Label232.Text = "Datolegal1:"
        'Datolegal1Empresa
        Me.Datolegal1Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Datolegal1", True))
        Me.Datolegal1Empresa.Location = New System.Drawing.Point(308, 8)
        Me.Datolegal1Empresa.Name = "Datolegal1Empresa"
        Me.Datolegal1Empresa.Size = New System.Drawing.Size(250, 20)
        Label233.AutoSize = True
        Label233.Location = New System.Drawing.Point(8, 37)
        Label233.Text = "Legal2:"
        'Legal2Empresa
        Me.Legal2Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Legal2", True))
        Me.Legal2Empresa.Location = New System.Drawing.Point(65, 34)
        Me.Legal2Empresa.Name = "Legal2Empresa"
        Me.Legal2Empresa.Size = New System.Drawing.Size(150, 20)
        Label234.AutoSize = True
        Label234.Location = New System.Drawing.Point(223, 37)
        Label234.Text = "Datolegal2:"
        'Datolegal2Empresa
        Me.Datolegal2Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Datolegal2", True))
        Me.Datolegal2Empresa.Location = New System.Drawing.Point(308, 34)
        Me.Datolegal2Empresa.Name = "Datolegal2Empresa"
        Me.Datolegal2Empresa.Size = New System.Drawing.Size(250, 20)
        Label235.AutoSize = True
        Label235.Location = New System.Drawing.Point(8, 63)
        Label235.Text = "Legal3:"
        'Legal3Empresa
        Me.Legal3Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Legal3", True))
        Me.Legal3Empresa.Location = New System.Drawing.Point(65, 60)
        Me.Legal3Empresa.Name = "Legal3Empresa"
        Me.Legal3Empresa.Size = New System.Drawing.Size(150, 20)
        Label236.AutoSize = True
        Label236.Location = New System.Drawing.Point(223, 63)
        Label236.Text = "Datolegal3:"
        'Datolegal3Empresa
        Me.Datolegal3Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Datolegal3", True))
        Me.Datolegal3Empresa.Location = New System.Drawing.Point(308, 60)
        Me.Datolegal3Empresa.Name = "Datolegal3Empresa"
        Me.Datolegal3Empresa.Size = New System.Drawing.Size(250, 20)
        Label237.AutoSize = True
        Label237.Location = New System.Drawing.Point(8, 89)
        Label237.Text = "Legal4:"
        'Legal4Empresa
        Me.Legal4Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Legal4", True))
        Me.Legal4Empresa.Location = New System.Drawing.Point(65, 86)
        Me.Legal4Empresa.Name = "Legal4Empresa"
        Me.Legal4Empresa.Size = New System.Drawing.Size(150, 20)
        Label238.AutoSize = True
        Label238.Location = New System.Drawing.Point(223, 89)
        Label238.Text = "Datolegal4:"
        'Datolegal4Empresa
        Me.Datolegal4Empresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "Datolegal4", True))
        Me.Datolegal4Empresa.Location = New System.Drawing.Point(308, 86)
        Me.Datolegal4Empresa.Name = "Datolegal4Empresa"
        Me.Datolegal4Empresa.Size = New System.Drawing.Size(250, 20)
        Label239.AutoSize = True
        Label239.Location = New System.Drawing.Point(8, 115)
        Label239.Text = "Ultima Factura:"
        'UltimaFacturaEmpresa
        Me.UltimaFacturaEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "UltimaFactura", True))
        Me.UltimaFacturaEmpresa.Location = New System.Drawing.Point(123, 112)
        Me.UltimaFacturaEmpresa.Name = "UltimaFacturaEmpresa"
        Me.UltimaFacturaEmpresa.Size = New System.Drawing.Size(100, 20)
        Label240.AutoSize = True
        Label240.Location = New System.Drawing.Point(231, 115)
        Label240.Text = "Ultima Cotiza:"
        'UltimaCotizaEmpresa
        Me.UltimaCotizaEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "UltimaCotiza", True))
        Me.UltimaCotizaEmpresa.Location = New System.Drawing.Point(339, 112)
        Me.UltimaCotizaEmpresa.Name = "UltimaCotizaEmpresa"
        Me.UltimaCotizaEmpresa.Size = New System.Drawing.Size(100, 20)
        Label241.AutoSize = True
        Label241.Location = New System.Drawing.Point(447, 115)
        Label241.Text = "Ultimo Recibo:"
        'UltimoReciboEmpresa
        Me.UltimoReciboEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "UltimoRecibo", True))
        Me.UltimoReciboEmpresa.Location = New System.Drawing.Point(555, 112)
        Me.UltimoReciboEmpresa.Name = "UltimoReciboEmpresa"
        Me.UltimoReciboEmpresa.Size = New System.Drawing.Size(100, 20)
        Label242.AutoSize = True
        Label242.Location = New System.Drawing.Point(8, 141)
        Label242.Text = "Ruta Server:"
        'RutaFotoServer
        Me.RutaFotoServer.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DatosEmpresaBindingSource, "RutaServer", True))
        Me.RutaFotoServer.Location = New System.Drawing.Point(102, 138)
        Me.RutaFotoServer.Name = "RutaFotoServer"
        Me.RutaFotoServer.Size = New System.Drawing.Size(400, 20)
        'XtraTabControl1
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 8)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.VentanaDatosEmpresa
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.VentanaDatosEmpresa, Me.VentanaDatosFacturas})
        Me.XtraTabControl1.Size = New System.Drawing.Size(1000, 600)
        Label243.AutoSize = True
        Label243.Location = New System.Drawing.Point(8, 11)
        Label243.Text = "Formato:"
        'MetodoImprimir
        Me.MetodoImprimir.Items.AddRange(New Object() {"Papel POS", "Papel Carta"})
        Me.MetodoImprimir.Location = New System.Drawing.Point(72, 8)
        Me.MetodoImprimir.Name = "MetodoImprimir"
        Me.MetodoImprimir.Size = New System.Drawing.Size(120, 21)
        Label244.AutoSize = True
        Label244.Location = New System.Drawing.Point(8, 38)
        Label244.Text = "Orden:"
        'NoCotizaVP
        Me.NoCotizaVP.Location = New System.Drawing.Point(58, 35)
        Me.NoCotizaVP.Name = "NoCotizaVP"
        Me.NoCotizaVP.Size = New System.Drawing.Size(90, 20)
        'SimpleButton44
        Me.SimpleButton44.Location = New System.Drawing.Point(156, 35)
        Me.SimpleButton44.Name = "SimpleButton44"
        Me.SimpleButton44.Text = "Cotizacion"
        Me.SimpleButton44.Size = New System.Drawing.Size(90, 23)
        Label245.AutoSize = True
        Label245.Location = New System.Drawing.Point(8, 67)
        Label245.Text = "Recibo:"
        'NoReciboVP
        Me.NoReciboVP.Location = New System.Drawing.Point(65, 64)
        Me.NoReciboVP.Name = "NoReciboVP"
        Me.NoReciboVP.Size = New System.Drawing.Size(90, 20)
        'SimpleButton45
        Me.SimpleButton45.Location = New System.Drawing.Point(163, 64)
        Me.SimpleButton45.Name = "SimpleButton45"
        Me.SimpleButton45.Text = "Recibo"
        Me.SimpleButton45.Size = New System.Drawing.Size(90, 23)
        Label246.AutoSize = True
        Label246.Location = New System.Drawing.Point(8, 96)
        Label246.Text = "Factura:"
        'NoFacturaVP
        Me.NoFacturaVP.Location = New System.Drawing.Point(72, 93)
        Me.NoFacturaVP.Name = "NoFacturaVP"
        Me.NoFacturaVP.Size = New System.Drawing.Size(90, 20)
        'SimpleButton46
        Me.SimpleButton46.Location = New System.Drawing.Point(170, 93)
        Me.SimpleButton46.Name = "SimpleButton46"
        Me.SimpleButton46.Text = "Factura"
        Me.SimpleButton46.Size = New System.Drawing.Size(90, 23)
        'DocumentViewer1
        Me.DocumentViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewer1.Name = "DocumentViewer1"
        Me.DocumentViewer1.TabIndex = 0
        'LogoInformacion
        Me.LogoInformacion.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.DatosEmpresaBindingSource, "Logo", True))
        Me.LogoInformacion.WaitOnLoad = True
        Me.LogoInformacion.Location = New System.Drawing.Point(8, 8)
        Me.LogoInformacion.Name = "LogoInformacion"
        Me.LogoInformacion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoInformacion.Size = New System.Drawing.Size(160, 120)
        'NombreLabel7
        Me.NombreLabel7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "Nombre", True))
        Me.NombreLabel7.Location = New System.Drawing.Point(176, 8)
        Me.NombreLabel7.Name = "NombreLabel7"
        Me.NombreLabel7.Size = New System.Drawing.Size(500, 30)
        'EsloganLabel2
        Me.EsloganLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "Eslogan", True))
        Me.EsloganLabel2.Location = New System.Drawing.Point(8, 134)
        Me.EsloganLabel2.Name = "EsloganLabel2"
        Me.EsloganLabel2.Size = New System.Drawing.Size(600, 20)
        'DescripcionLabel8
        Me.DescripcionLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "Descripcion", True))
        Me.DescripcionLabel8.Location = New System.Drawing.Point(8, 160)
        Me.DescripcionLabel8.Name = "DescripcionLabel8"
        Me.DescripcionLabel8.Size = New System.Drawing.Size(600, 20)
        'DireccionLabel6
        Me.DireccionLabel6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "Direccion", True))
        Me.DireccionLabel6.Location = New System.Drawing.Point(8, 186)
        Me.DireccionLabel6.Name = "DireccionLabel6"
        Me.DireccionLabel6.Size = New System.Drawing.Size(600, 20)
        'TelefonoLabel5
        Me.TelefonoLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "Telefono", True))
        Me.TelefonoLabel5.Location = New System.Drawing.Point(8, 212)
        Me.TelefonoLabel5.Name = "TelefonoLabel5"
        Me.TelefonoLabel5.Size = New System.Drawing.Size(300, 20)
        'CorreoLabel5
        Me.CorreoLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "Correo", True))
        Me.CorreoLabel5.Location = New System.Drawing.Point(316, 212)
        Me.CorreoLabel5.Name = "CorreoLabel5"
        Me.CorreoLabel5.Size = New System.Drawing.Size(300, 20)
        'WebLabel2
        Me.WebLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatosEmpresaBindingSource, "Web", True))
        Me.WebLabel2.Location = New System.Drawing.Point(8, 238)
        Me.WebLabel2.Name = "WebLabel2"
        Me.WebLabel2.Size = New System.Drawing.Size(300, 20)
        'SimpleButton19
        Me.SimpleButton19.Location = New System.Drawing.Point(8, 264)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Text = "Cerrar Informacion"
        Me.SimpleButton19.Size = New System.Drawing.Size(100, 23)
        'ListadeSalidas
        Me.ListadeSalidas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoBarra5, Me.colProducto, Me.colCantidad1, Me.colValor1, Me.colImpuesto, Me.colDescuento, Me.colTotal, Me.colId3, Me.colCodigoPro, Me.colTotalImpuesto, Me.colCategoriaProCot, Me.colId13})
        Me.ListadeSalidas.GridControl = Me.GridControl4
        Me.ListadeSalidas.Name = "ListadeSalidas"
        Me.ListadeSalidas.OptionsView.ShowFooter = True
        Me.ListadeSalidas.OptionsView.ShowGroupPanel = False
        'GridView9
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNombre3, Me.colTelefono1, Me.colDireccion1})
        Me.GridView9.GridControl = Me.GridControl6
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsView.ShowGroupPanel = False
        'BuscarProductos
        Me.BuscarProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoBarra1, Me.colNombre2, Me.colCostoVenta1, Me.colCantidad2})
        Me.BuscarProductos.GridControl = Me.ProductosBuscar
        Me.BuscarProductos.Name = "BuscarProductos"
        Me.BuscarProductos.OptionsView.ShowAutoFilterRow = True
        Me.BuscarProductos.OptionsView.ShowGroupPanel = False
        'ListaProductos
        Me.ListaProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoBarra, Me.colNombre, Me.colMarca, Me.colCategoria1, Me.colProveedor, Me.colCantidad, Me.colLugarPro})
        Me.ListaProductos.GridControl = Me.BDProductosGridControl
        Me.ListaProductos.Name = "ListaProductos"
        Me.ListaProductos.OptionsView.ShowAutoFilterRow = True
        Me.ListaProductos.OptionsView.ShowGroupPanel = False
        'GridView14
        Me.GridView14.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoBarra2, Me.colNombre4, Me.colMarca2, Me.colCategoria, Me.colCostoCompra2, Me.colCostoVenta2, Me.colPorcentajeGana1, Me.colCantidad5})
        Me.GridView14.GridControl = Me.GridControl9
        Me.GridView14.Name = "GridView14"
        Me.GridView14.OptionsView.ShowAutoFilterRow = True
        Me.GridView14.OptionsView.ShowGroupPanel = False
        'GridView1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoBarra4, Me.colNombre6, Me.colMarca4, Me.colCategoria3, Me.colProveedor5, Me.colCostoVenta4, Me.colCantidad7})
        Me.GridView1.GridControl = Me.BDProductosGridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        'CardView1
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoBarra3, Me.colNombre5, Me.colCategoria2, Me.colCostoVenta3, Me.colCantidad6})
        Me.CardView1.GridControl = Me.BDProductosGridControl1
        Me.CardView1.Name = "CardView1"
        'TileView1
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.TileViewColumn() {Me.colNombre7, Me.colCodigoBarra7, Me.colCostoVenta})
        Me.TileView1.GridControl = Me.BDProductosGridControl2
        Me.TileView1.Name = "TileView1"
        'GridView2
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNombre1, Me.colRTN, Me.colTelefono, Me.colDireccion, Me.colCorreo})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        'GridView7
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFecha1, Me.colNCotiza1, Me.colProducto1, Me.colCantidad3, Me.colTotal1})
        Me.GridView7.GridControl = Me.GridControl7
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsView.ShowGroupPanel = False
        'GridView12
        Me.GridView12.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTipoDescuento, Me.colValorDescuento})
        Me.GridView12.GridControl = Me.TiposDescuentosGridControl
        Me.GridView12.Name = "GridView12"
        Me.GridView12.OptionsView.ShowGroupPanel = False
        'GridView13
        Me.GridView13.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCategoriaProducto})
        Me.GridView13.GridControl = Me.CategoriasProGridControl
        Me.GridView13.Name = "GridView13"
        Me.GridView13.OptionsView.ShowGroupPanel = False
        'GridCreditos
        Me.GridCreditos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colProveedor1, Me.colNumero, Me.colFechaCredito, Me.colDescripcion1, Me.colValor, Me.colValorPagado, Me.colTotalDeuda, Me.colEstado, Me.colNumeroPago, Me.colFechaPago})
        Me.GridCreditos.GridControl = Me.GridControl3
        Me.GridCreditos.GroupCount = 1
        Me.GridCreditos.Name = "GridCreditos"
        Me.GridCreditos.OptionsView.ShowGroupPanel = False
        Me.GridCreditos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colProveedor1, DevExpress.Data.ColumnSortOrder.Ascending)})
        'GridView8
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNCotiza2, Me.colFecha2, Me.colCliente2, Me.colProducto2, Me.colCantidad4, Me.colTotal2, Me.colTipodePago, Me.colNRecibo2, Me.colNFactura2})
        Me.GridView8.GridControl = Me.GridControl8
        Me.GridView8.GroupCount = 1
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsView.ShowGroupPanel = False
        Me.GridView8.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNCotiza2, DevExpress.Data.ColumnSortOrder.Ascending)})
        'colCodigoBarra5
        Me.colCodigoBarra5.FieldName = "CodigoBarra"
        Me.colCodigoBarra5.Name = "colCodigoBarra5"
        Me.colCodigoBarra5.Visible = True
        Me.colCodigoBarra5.VisibleIndex = 0
        'colProducto
        Me.colProducto.FieldName = "Producto"
        Me.colProducto.Name = "colProducto"
        Me.colProducto.Visible = True
        Me.colProducto.VisibleIndex = 1
        'colCantidad1
        Me.colCantidad1.FieldName = "Cantidad"
        Me.colCantidad1.Name = "colCantidad1"
        Me.colCantidad1.Visible = True
        Me.colCantidad1.VisibleIndex = 2
        'colValor1
        Me.colValor1.FieldName = "Valor"
        Me.colValor1.Name = "colValor1"
        Me.colValor1.Visible = True
        Me.colValor1.VisibleIndex = 3
        'colImpuesto
        Me.colImpuesto.FieldName = "Impuesto"
        Me.colImpuesto.Name = "colImpuesto"
        Me.colImpuesto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Impuesto", "{0:#.##}")})
        Me.colImpuesto.Visible = True
        Me.colImpuesto.VisibleIndex = 4
        'colDescuento
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Name = "colDescuento"
        Me.colDescuento.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Descuento", "{0:#.##}")})
        Me.colDescuento.Visible = True
        Me.colDescuento.VisibleIndex = 5
        'colTotal
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total", "{0:#.##}")})
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 6
        'colId3
        Me.colId3.FieldName = "Id"
        Me.colId3.Name = "colId3"
        'colCodigoPro
        Me.colCodigoPro.FieldName = "CodigoPro"
        Me.colCodigoPro.Name = "colCodigoPro"
        'colTotalImpuesto
        Me.colTotalImpuesto.FieldName = "TotalImpuesto"
        Me.colTotalImpuesto.Name = "colTotalImpuesto"
        Me.colTotalImpuesto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Impuesto", "{0:#.##}")})
        'colCategoriaProCot
        Me.colCategoriaProCot.FieldName = "CategoriaProCot"
        Me.colCategoriaProCot.Name = "colCategoriaProCot"
        'colId13
        Me.colId13.FieldName = "Id"
        Me.colId13.Name = "colId13"
        'colNombre3
        Me.colNombre3.FieldName = "Nombre"
        Me.colNombre3.Name = "colNombre3"
        Me.colNombre3.Visible = True
        Me.colNombre3.VisibleIndex = 0
        'colTelefono1
        Me.colTelefono1.FieldName = "Telefono"
        Me.colTelefono1.Name = "colTelefono1"
        Me.colTelefono1.Visible = True
        Me.colTelefono1.VisibleIndex = 1
        'colDireccion1
        Me.colDireccion1.FieldName = "Direccion"
        Me.colDireccion1.Name = "colDireccion1"
        Me.colDireccion1.Visible = True
        Me.colDireccion1.VisibleIndex = 2
        'colCodigoBarra1
        Me.colCodigoBarra1.FieldName = "CodigoBarra"
        Me.colCodigoBarra1.Name = "colCodigoBarra1"
        Me.colCodigoBarra1.Visible = True
        Me.colCodigoBarra1.VisibleIndex = 0
        'colNombre2
        Me.colNombre2.FieldName = "Nombre"
        Me.colNombre2.Name = "colNombre2"
        Me.colNombre2.Visible = True
        Me.colNombre2.VisibleIndex = 1
        'colCostoVenta1
        Me.colCostoVenta1.FieldName = "CostoVenta"
        Me.colCostoVenta1.Name = "colCostoVenta1"
        Me.colCostoVenta1.Visible = True
        Me.colCostoVenta1.VisibleIndex = 2
        'colCantidad2
        Me.colCantidad2.FieldName = "Cantidad"
        Me.colCantidad2.Name = "colCantidad2"
        Me.colCantidad2.Visible = True
        Me.colCantidad2.VisibleIndex = 3
        'colCodigoBarra
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.Name = "colCodigoBarra"
        Me.colCodigoBarra.Visible = True
        Me.colCodigoBarra.VisibleIndex = 0
        'colNombre
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 1
        'colMarca
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.Name = "colMarca"
        Me.colMarca.Visible = True
        Me.colMarca.VisibleIndex = 2
        'colCategoria1
        Me.colCategoria1.FieldName = "Categoria"
        Me.colCategoria1.Name = "colCategoria1"
        Me.colCategoria1.Visible = True
        Me.colCategoria1.VisibleIndex = 3
        'colProveedor
        Me.colProveedor.FieldName = "Proveedor"
        Me.colProveedor.Name = "colProveedor"
        Me.colProveedor.Visible = True
        Me.colProveedor.VisibleIndex = 4
        'colCantidad
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 5
        'colLugarPro
        Me.colLugarPro.FieldName = "LugarPro"
        Me.colLugarPro.Name = "colLugarPro"
        Me.colLugarPro.Visible = True
        Me.colLugarPro.VisibleIndex = 6
        'colCodigoBarra2
        Me.colCodigoBarra2.FieldName = "CodigoBarra"
        Me.colCodigoBarra2.Name = "colCodigoBarra2"
        Me.colCodigoBarra2.Visible = True
        Me.colCodigoBarra2.VisibleIndex = 0
        'colNombre4
        Me.colNombre4.FieldName = "Nombre"
        Me.colNombre4.Name = "colNombre4"
        Me.colNombre4.Visible = True
        Me.colNombre4.VisibleIndex = 1
        'colMarca2
        Me.colMarca2.FieldName = "Marca"
        Me.colMarca2.Name = "colMarca2"
        Me.colMarca2.Visible = True
        Me.colMarca2.VisibleIndex = 2
        'colCategoria
        Me.colCategoria.FieldName = "Categoria"
        Me.colCategoria.Name = "colCategoria"
        Me.colCategoria.Visible = True
        Me.colCategoria.VisibleIndex = 3
        'colCostoCompra2
        Me.colCostoCompra2.FieldName = "CostoCompra"
        Me.colCostoCompra2.Name = "colCostoCompra2"
        Me.colCostoCompra2.Visible = True
        Me.colCostoCompra2.VisibleIndex = 4
        'colCostoVenta2
        Me.colCostoVenta2.FieldName = "CostoVenta"
        Me.colCostoVenta2.Name = "colCostoVenta2"
        Me.colCostoVenta2.Visible = True
        Me.colCostoVenta2.VisibleIndex = 5
        'colPorcentajeGana1
        Me.colPorcentajeGana1.FieldName = "PorcentajeGana"
        Me.colPorcentajeGana1.Name = "colPorcentajeGana1"
        Me.colPorcentajeGana1.Visible = True
        Me.colPorcentajeGana1.VisibleIndex = 6
        'colCantidad5
        Me.colCantidad5.FieldName = "Cantidad"
        Me.colCantidad5.Name = "colCantidad5"
        Me.colCantidad5.Visible = True
        Me.colCantidad5.VisibleIndex = 7
        'colCodigoBarra4
        Me.colCodigoBarra4.FieldName = "CodigoBarra"
        Me.colCodigoBarra4.Name = "colCodigoBarra4"
        Me.colCodigoBarra4.Visible = True
        Me.colCodigoBarra4.VisibleIndex = 0
        'colNombre6
        Me.colNombre6.FieldName = "Nombre"
        Me.colNombre6.Name = "colNombre6"
        Me.colNombre6.Visible = True
        Me.colNombre6.VisibleIndex = 1
        'colMarca4
        Me.colMarca4.FieldName = "Marca"
        Me.colMarca4.Name = "colMarca4"
        Me.colMarca4.Visible = True
        Me.colMarca4.VisibleIndex = 2
        'colCategoria3
        Me.colCategoria3.FieldName = "Categoria"
        Me.colCategoria3.Name = "colCategoria3"
        Me.colCategoria3.Visible = True
        Me.colCategoria3.VisibleIndex = 3
        'colProveedor5
        Me.colProveedor5.FieldName = "Proveedor"
        Me.colProveedor5.Name = "colProveedor5"
        Me.colProveedor5.Visible = True
        Me.colProveedor5.VisibleIndex = 4
        'colCostoVenta4
        Me.colCostoVenta4.FieldName = "CostoVenta"
        Me.colCostoVenta4.Name = "colCostoVenta4"
        Me.colCostoVenta4.Visible = True
        Me.colCostoVenta4.VisibleIndex = 5
        'colCantidad7
        Me.colCantidad7.FieldName = "Cantidad"
        Me.colCantidad7.Name = "colCantidad7"
        Me.colCantidad7.Visible = True
        Me.colCantidad7.VisibleIndex = 6
        'colCodigoBarra3
        Me.colCodigoBarra3.FieldName = "CodigoBarra"
        Me.colCodigoBarra3.Name = "colCodigoBarra3"
        Me.colCodigoBarra3.Visible = True
        Me.colCodigoBarra3.VisibleIndex = 0
        'colNombre5
        Me.colNombre5.FieldName = "Nombre"
        Me.colNombre5.Name = "colNombre5"
        Me.colNombre5.Visible = True
        Me.colNombre5.VisibleIndex = 1
        'colCategoria2
        Me.colCategoria2.FieldName = "Categoria"
        Me.colCategoria2.Name = "colCategoria2"
        Me.colCategoria2.Visible = True
        Me.colCategoria2.VisibleIndex = 2
        'colCostoVenta3
        Me.colCostoVenta3.FieldName = "CostoVenta"
        Me.colCostoVenta3.Name = "colCostoVenta3"
        Me.colCostoVenta3.Visible = True
        Me.colCostoVenta3.VisibleIndex = 3
        'colCantidad6
        Me.colCantidad6.FieldName = "Cantidad"
        Me.colCantidad6.Name = "colCantidad6"
        Me.colCantidad6.Visible = True
        Me.colCantidad6.VisibleIndex = 4
        'colNombre7
        Me.colNombre7.FieldName = "Nombre"
        Me.colNombre7.Name = "colNombre7"
        Me.colNombre7.Visible = True
        Me.colNombre7.VisibleIndex = 0
        'colCodigoBarra7
        Me.colCodigoBarra7.FieldName = "CodigoBarra"
        Me.colCodigoBarra7.Name = "colCodigoBarra7"
        Me.colCodigoBarra7.Visible = True
        Me.colCodigoBarra7.VisibleIndex = 1
        'colCostoVenta
        Me.colCostoVenta.FieldName = "CostoVenta"
        Me.colCostoVenta.Name = "colCostoVenta"
        Me.colCostoVenta.Visible = True
        Me.colCostoVenta.VisibleIndex = 2
        'colNombre1
        Me.colNombre1.FieldName = "Nombre"
        Me.colNombre1.Name = "colNombre1"
        Me.colNombre1.Visible = True
        Me.colNombre1.VisibleIndex = 0
        'colRTN
        Me.colRTN.FieldName = "RTN"
        Me.colRTN.Name = "colRTN"
        Me.colRTN.Visible = True
        Me.colRTN.VisibleIndex = 1
        'colTelefono
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Name = "colTelefono"
        Me.colTelefono.Visible = True
        Me.colTelefono.VisibleIndex = 2
        'colDireccion
        Me.colDireccion.FieldName = "Direccion"
        Me.colDireccion.Name = "colDireccion"
        Me.colDireccion.Visible = True
        Me.colDireccion.VisibleIndex = 3
        'colCorreo
        Me.colCorreo.FieldName = "Correo"
        Me.colCorreo.Name = "colCorreo"
        Me.colCorreo.Visible = True
        Me.colCorreo.VisibleIndex = 4
        'colFecha1
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Name = "colFecha1"
        Me.colFecha1.Visible = True
        Me.colFecha1.VisibleIndex = 0
        'colNCotiza1
        Me.colNCotiza1.FieldName = "NCotiza"
        Me.colNCotiza1.Name = "colNCotiza1"
        Me.colNCotiza1.Visible = True
        Me.colNCotiza1.VisibleIndex = 1
        'colProducto1
        Me.colProducto1.FieldName = "Producto"
        Me.colProducto1.Name = "colProducto1"
        Me.colProducto1.Visible = True
        Me.colProducto1.VisibleIndex = 2
        'colCantidad3
        Me.colCantidad3.FieldName = "Cantidad"
        Me.colCantidad3.Name = "colCantidad3"
        Me.colCantidad3.Visible = True
        Me.colCantidad3.VisibleIndex = 3
        'colTotal1
        Me.colTotal1.FieldName = "Total"
        Me.colTotal1.Name = "colTotal1"
        Me.colTotal1.Visible = True
        Me.colTotal1.VisibleIndex = 4
        'colTipoDescuento
        Me.colTipoDescuento.FieldName = "TipoDescuento"
        Me.colTipoDescuento.Name = "colTipoDescuento"
        Me.colTipoDescuento.Visible = True
        Me.colTipoDescuento.VisibleIndex = 0
        'colValorDescuento
        Me.colValorDescuento.FieldName = "ValorDescuento"
        Me.colValorDescuento.Name = "colValorDescuento"
        Me.colValorDescuento.Visible = True
        Me.colValorDescuento.VisibleIndex = 1
        'colCategoriaProducto
        Me.colCategoriaProducto.FieldName = "CategoriaProducto"
        Me.colCategoriaProducto.Name = "colCategoriaProducto"
        Me.colCategoriaProducto.Visible = True
        Me.colCategoriaProducto.VisibleIndex = 0
        'colProveedor1
        Me.colProveedor1.FieldName = "Proveedor"
        Me.colProveedor1.Name = "colProveedor1"
        Me.colProveedor1.Visible = True
        Me.colProveedor1.VisibleIndex = 0
        'colNumero
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Name = "colNumero"
        Me.colNumero.Visible = True
        Me.colNumero.VisibleIndex = 1
        'colFechaCredito
        Me.colFechaCredito.FieldName = "FechaCredito"
        Me.colFechaCredito.Name = "colFechaCredito"
        Me.colFechaCredito.Visible = True
        Me.colFechaCredito.VisibleIndex = 2
        'colDescripcion1
        Me.colDescripcion1.FieldName = "Descripcion"
        Me.colDescripcion1.Name = "colDescripcion1"
        Me.colDescripcion1.Visible = True
        Me.colDescripcion1.VisibleIndex = 3
        'colValor
        Me.colValor.FieldName = "Valor"
        Me.colValor.Name = "colValor"
        Me.colValor.Visible = True
        Me.colValor.VisibleIndex = 4
        'colValorPagado
        Me.colValorPagado.FieldName = "ValorPagado"
        Me.colValorPagado.Name = "colValorPagado"
        Me.colValorPagado.Visible = True
        Me.colValorPagado.VisibleIndex = 5
        'colTotalDeuda
        Me.colTotalDeuda.FieldName = "TotalDeuda"
        Me.colTotalDeuda.Name = "colTotalDeuda"
        Me.colTotalDeuda.Visible = True
        Me.colTotalDeuda.VisibleIndex = 6
        'colEstado
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 7
        'colNumeroPago
        Me.colNumeroPago.FieldName = "NumeroPago"
        Me.colNumeroPago.Name = "colNumeroPago"
        Me.colNumeroPago.Visible = True
        Me.colNumeroPago.VisibleIndex = 8
        'colFechaPago
        Me.colFechaPago.FieldName = "FechaPago"
        Me.colFechaPago.Name = "colFechaPago"
        Me.colFechaPago.Visible = True
        Me.colFechaPago.VisibleIndex = 9
        'colNCotiza2
        Me.colNCotiza2.FieldName = "NCotiza"
        Me.colNCotiza2.Name = "colNCotiza2"
        Me.colNCotiza2.Visible = True
        Me.colNCotiza2.VisibleIndex = 0
        'colFecha2
        Me.colFecha2.FieldName = "Fecha"
        Me.colFecha2.Name = "colFecha2"
        Me.colFecha2.Visible = True
        Me.colFecha2.VisibleIndex = 1
        'colCliente2
        Me.colCliente2.FieldName = "Cliente"
        Me.colCliente2.Name = "colCliente2"
        Me.colCliente2.Visible = True
        Me.colCliente2.VisibleIndex = 2
        'colProducto2
        Me.colProducto2.FieldName = "Producto"
        Me.colProducto2.Name = "colProducto2"
        Me.colProducto2.Visible = True
        Me.colProducto2.VisibleIndex = 3
        'colCantidad4
        Me.colCantidad4.FieldName = "Cantidad"
        Me.colCantidad4.Name = "colCantidad4"
        Me.colCantidad4.Visible = True
        Me.colCantidad4.VisibleIndex = 4
        'colTotal2
        Me.colTotal2.FieldName = "Total"
        Me.colTotal2.Name = "colTotal2"
        Me.colTotal2.Visible = True
        Me.colTotal2.VisibleIndex = 5
        'colTipodePago
        Me.colTipodePago.FieldName = "TipodePago"
        Me.colTipodePago.Name = "colTipodePago"
        Me.colTipodePago.Visible = True
        Me.colTipodePago.VisibleIndex = 6
        'colNRecibo2
        Me.colNRecibo2.FieldName = "NRecibo"
        Me.colNRecibo2.Name = "colNRecibo2"
        Me.colNRecibo2.Visible = True
        Me.colNRecibo2.VisibleIndex = 7
        'colNFactura2
        Me.colNFactura2.FieldName = "NFactura"
        Me.colNFactura2.Name = "colNFactura2"
        Me.colNFactura2.Visible = True
        Me.colNFactura2.VisibleIndex = 8
        '
        'MenuPrincipal
        '
        Me.ClientSize = New System.Drawing.Size(1360, 860)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.CintadeOpciones)
        Me.Name = "MenuPrincipal"
        Me.Ribbon = Me.CintadeOpciones
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "RaldeVan - Ventas e Inventario"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CintadeOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatosEmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CotizacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriasProBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalidasVentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposDescuentosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpuestosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnidadesMedidasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LugaresAlmacenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposDescuentosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriasProGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BDProductosGridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListadeSalidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuscarProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCreditos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
