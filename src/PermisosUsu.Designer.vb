<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PermisosUsu
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PermisosUsu))
        Me.BDDataSet = New RaldeVan.BDDataSet()
        Me.UsuariosTableAdapter = New RaldeVan.BDDataSetTableAdapters.UsuariosTableAdapter()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Op1CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Op20CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op19CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op2CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op18CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op3CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op17CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op4CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op16CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op5CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op15CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op6CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op14CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op7CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op13CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op8CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op12CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op9CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op11CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Op10CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.NombreComboBox = New System.Windows.Forms.ComboBox()
        Me.TableAdapterManager = New RaldeVan.BDDataSetTableAdapters.TableAdapterManager()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op1CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op20CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op19CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op2CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op18CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op3CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op17CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op4CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op16CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op5CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op15CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op6CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op14CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op7CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op13CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op8CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op12CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op9CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op11CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op10CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(12, 19)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(298, 25)
        Label1.TabIndex = 51
        Label1.Text = "PERMISOS DE USUARIOS:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(12, 104)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(240, 25)
        Label2.TabIndex = 74
        Label2.Text = "MENUS Y OPCIONES"
        '
        'BDDataSet
        '
        Me.BDDataSet.DataSetName = "BDDataSet"
        Me.BDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsuariosTableAdapter
        '
        Me.UsuariosTableAdapter.ClearBeforeFill = True
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(391, 50)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(195, 48)
        Me.SimpleButton1.TabIndex = 75
        Me.SimpleButton1.Text = "GUARDAR"
        '
        'Op1CheckEdit
        '
        Me.Op1CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op1", True))
        Me.Op1CheckEdit.Location = New System.Drawing.Point(31, 141)
        Me.Op1CheckEdit.Name = "Op1CheckEdit"
        Me.Op1CheckEdit.Properties.Caption = "Menu Principales"
        Me.Op1CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op1CheckEdit.TabIndex = 54
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "Usuarios"
        Me.UsuariosBindingSource.DataSource = Me.BDDataSet
        '
        'Op20CheckEdit
        '
        Me.Op20CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op20", True))
        Me.Op20CheckEdit.Location = New System.Drawing.Point(317, 366)
        Me.Op20CheckEdit.Name = "Op20CheckEdit"
        Me.Op20CheckEdit.Properties.Caption = "Definir Papel POS"
        Me.Op20CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op20CheckEdit.TabIndex = 73
        '
        'Op19CheckEdit
        '
        Me.Op19CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op19", True))
        Me.Op19CheckEdit.Location = New System.Drawing.Point(317, 341)
        Me.Op19CheckEdit.Name = "Op19CheckEdit"
        Me.Op19CheckEdit.Properties.Caption = "Imprimir Sin Vista Previa"
        Me.Op19CheckEdit.Size = New System.Drawing.Size(191, 19)
        Me.Op19CheckEdit.TabIndex = 72
        '
        'Op2CheckEdit
        '
        Me.Op2CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op2", True))
        Me.Op2CheckEdit.Location = New System.Drawing.Point(31, 166)
        Me.Op2CheckEdit.Name = "Op2CheckEdit"
        Me.Op2CheckEdit.Properties.Caption = "Menu Ventas/Salidas"
        Me.Op2CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op2CheckEdit.TabIndex = 55
        '
        'Op18CheckEdit
        '
        Me.Op18CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op18", True))
        Me.Op18CheckEdit.Location = New System.Drawing.Point(317, 316)
        Me.Op18CheckEdit.Name = "Op18CheckEdit"
        Me.Op18CheckEdit.Properties.Caption = "Ver Modo Tableta"
        Me.Op18CheckEdit.Size = New System.Drawing.Size(131, 19)
        Me.Op18CheckEdit.TabIndex = 71
        '
        'Op3CheckEdit
        '
        Me.Op3CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op3", True))
        Me.Op3CheckEdit.Location = New System.Drawing.Point(31, 191)
        Me.Op3CheckEdit.Name = "Op3CheckEdit"
        Me.Op3CheckEdit.Properties.Caption = "Menu Productos"
        Me.Op3CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op3CheckEdit.TabIndex = 56
        '
        'Op17CheckEdit
        '
        Me.Op17CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op17", True))
        Me.Op17CheckEdit.Location = New System.Drawing.Point(317, 291)
        Me.Op17CheckEdit.Name = "Op17CheckEdit"
        Me.Op17CheckEdit.Properties.Caption = "Lista de Productos"
        Me.Op17CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op17CheckEdit.TabIndex = 70
        '
        'Op4CheckEdit
        '
        Me.Op4CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op4", True))
        Me.Op4CheckEdit.Location = New System.Drawing.Point(31, 216)
        Me.Op4CheckEdit.Name = "Op4CheckEdit"
        Me.Op4CheckEdit.Properties.Caption = "Menu Clientes"
        Me.Op4CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op4CheckEdit.TabIndex = 57
        '
        'Op16CheckEdit
        '
        Me.Op16CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op16", True))
        Me.Op16CheckEdit.Location = New System.Drawing.Point(317, 266)
        Me.Op16CheckEdit.Name = "Op16CheckEdit"
        Me.Op16CheckEdit.Properties.Caption = "Datos de Facturas"
        Me.Op16CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op16CheckEdit.TabIndex = 69
        '
        'Op5CheckEdit
        '
        Me.Op5CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op5", True))
        Me.Op5CheckEdit.Location = New System.Drawing.Point(31, 241)
        Me.Op5CheckEdit.Name = "Op5CheckEdit"
        Me.Op5CheckEdit.Properties.Caption = "Menu Proveedores"
        Me.Op5CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op5CheckEdit.TabIndex = 58
        '
        'Op15CheckEdit
        '
        Me.Op15CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op15", True))
        Me.Op15CheckEdit.Location = New System.Drawing.Point(317, 241)
        Me.Op15CheckEdit.Name = "Op15CheckEdit"
        Me.Op15CheckEdit.Properties.Caption = "Datos de la Empresa"
        Me.Op15CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op15CheckEdit.TabIndex = 68
        '
        'Op6CheckEdit
        '
        Me.Op6CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op6", True))
        Me.Op6CheckEdit.Location = New System.Drawing.Point(31, 266)
        Me.Op6CheckEdit.Name = "Op6CheckEdit"
        Me.Op6CheckEdit.Properties.Caption = "Menu Creditos"
        Me.Op6CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op6CheckEdit.TabIndex = 59
        '
        'Op14CheckEdit
        '
        Me.Op14CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op14", True))
        Me.Op14CheckEdit.Location = New System.Drawing.Point(317, 216)
        Me.Op14CheckEdit.Name = "Op14CheckEdit"
        Me.Op14CheckEdit.Properties.Caption = "Consultas de Productos"
        Me.Op14CheckEdit.Size = New System.Drawing.Size(155, 19)
        Me.Op14CheckEdit.TabIndex = 67
        '
        'Op7CheckEdit
        '
        Me.Op7CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op7", True))
        Me.Op7CheckEdit.Location = New System.Drawing.Point(31, 291)
        Me.Op7CheckEdit.Name = "Op7CheckEdit"
        Me.Op7CheckEdit.Properties.Caption = "Menu Imprimir"
        Me.Op7CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op7CheckEdit.TabIndex = 60
        '
        'Op13CheckEdit
        '
        Me.Op13CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op13", True))
        Me.Op13CheckEdit.Location = New System.Drawing.Point(317, 191)
        Me.Op13CheckEdit.Name = "Op13CheckEdit"
        Me.Op13CheckEdit.Properties.Caption = "Opciones Caja Efectivo"
        Me.Op13CheckEdit.Size = New System.Drawing.Size(143, 19)
        Me.Op13CheckEdit.TabIndex = 66
        '
        'Op8CheckEdit
        '
        Me.Op8CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op8", True))
        Me.Op8CheckEdit.Location = New System.Drawing.Point(31, 316)
        Me.Op8CheckEdit.Name = "Op8CheckEdit"
        Me.Op8CheckEdit.Properties.Caption = "Menu Opciones Lateral"
        Me.Op8CheckEdit.Size = New System.Drawing.Size(144, 19)
        Me.Op8CheckEdit.TabIndex = 61
        '
        'Op12CheckEdit
        '
        Me.Op12CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op12", True))
        Me.Op12CheckEdit.Location = New System.Drawing.Point(317, 166)
        Me.Op12CheckEdit.Name = "Op12CheckEdit"
        Me.Op12CheckEdit.Properties.Caption = "Opciones Imprimir "
        Me.Op12CheckEdit.Size = New System.Drawing.Size(121, 19)
        Me.Op12CheckEdit.TabIndex = 65
        '
        'Op9CheckEdit
        '
        Me.Op9CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op9", True))
        Me.Op9CheckEdit.Location = New System.Drawing.Point(31, 341)
        Me.Op9CheckEdit.Name = "Op9CheckEdit"
        Me.Op9CheckEdit.Properties.Caption = "Reportes Generales"
        Me.Op9CheckEdit.Size = New System.Drawing.Size(144, 19)
        Me.Op9CheckEdit.TabIndex = 62
        '
        'Op11CheckEdit
        '
        Me.Op11CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op11", True))
        Me.Op11CheckEdit.Location = New System.Drawing.Point(317, 141)
        Me.Op11CheckEdit.Name = "Op11CheckEdit"
        Me.Op11CheckEdit.Properties.Caption = "Opciones de Creacion"
        Me.Op11CheckEdit.Size = New System.Drawing.Size(175, 19)
        Me.Op11CheckEdit.TabIndex = 64
        '
        'Op10CheckEdit
        '
        Me.Op10CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.UsuariosBindingSource, "Op10", True))
        Me.Op10CheckEdit.Location = New System.Drawing.Point(31, 366)
        Me.Op10CheckEdit.Name = "Op10CheckEdit"
        Me.Op10CheckEdit.Properties.Caption = "Consulta Movimientos"
        Me.Op10CheckEdit.Size = New System.Drawing.Size(144, 19)
        Me.Op10CheckEdit.TabIndex = 63
        '
        'NombreComboBox
        '
        Me.NombreComboBox.DataSource = Me.UsuariosBindingSource
        Me.NombreComboBox.DisplayMember = "Nombre"
        Me.NombreComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreComboBox.FormattingEnabled = True
        Me.NombreComboBox.Location = New System.Drawing.Point(26, 56)
        Me.NombreComboBox.Name = "NombreComboBox"
        Me.NombreComboBox.Size = New System.Drawing.Size(342, 32)
        Me.NombreComboBox.TabIndex = 76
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
        Me.TableAdapterManager.IngresoFacturasTableAdapter = Nothing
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
        Me.TableAdapterManager.UsuariosTableAdapter = Me.UsuariosTableAdapter
        '
        'PermisosUsu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 431)
        Me.Controls.Add(Me.NombreComboBox)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Op1CheckEdit)
        Me.Controls.Add(Me.Op20CheckEdit)
        Me.Controls.Add(Me.Op19CheckEdit)
        Me.Controls.Add(Me.Op2CheckEdit)
        Me.Controls.Add(Me.Op18CheckEdit)
        Me.Controls.Add(Me.Op3CheckEdit)
        Me.Controls.Add(Me.Op17CheckEdit)
        Me.Controls.Add(Me.Op4CheckEdit)
        Me.Controls.Add(Me.Op16CheckEdit)
        Me.Controls.Add(Me.Op5CheckEdit)
        Me.Controls.Add(Me.Op15CheckEdit)
        Me.Controls.Add(Me.Op6CheckEdit)
        Me.Controls.Add(Me.Op14CheckEdit)
        Me.Controls.Add(Me.Op7CheckEdit)
        Me.Controls.Add(Me.Op13CheckEdit)
        Me.Controls.Add(Me.Op8CheckEdit)
        Me.Controls.Add(Me.Op12CheckEdit)
        Me.Controls.Add(Me.Op9CheckEdit)
        Me.Controls.Add(Me.Op11CheckEdit)
        Me.Controls.Add(Me.Op10CheckEdit)
        Me.Controls.Add(Label1)
        Me.Name = "PermisosUsu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PermisosUsu"
        CType(Me.BDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op1CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op20CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op19CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op2CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op18CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op3CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op17CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op4CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op16CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op5CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op15CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op6CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op14CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op7CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op13CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op8CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op12CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op9CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op11CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op10CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDDataSet As BDDataSet
    Friend WithEvents UsuariosBindingSource As BindingSource
    Friend WithEvents UsuariosTableAdapter As BDDataSetTableAdapters.UsuariosTableAdapter
    Friend WithEvents TableAdapterManager As BDDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Op1CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op20CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op19CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op2CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op18CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op3CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op17CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op4CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op16CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op5CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op15CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op6CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op14CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op7CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op13CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op8CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op12CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op9CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op11CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Op10CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents NombreComboBox As ComboBox
End Class
