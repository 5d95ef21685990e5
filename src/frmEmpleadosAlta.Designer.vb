Partial Class frmEmpleadosAlta
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmpleadosAlta))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.mFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.txtCurp = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.datNacimiento = New DevExpress.XtraEditors.DateEdit()
        Me.txtSexo = New DevExpress.XtraEditors.TextEdit()
        Me.txtLugarNacimiento = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem28 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtRFC = New DevExpress.XtraEditors.TextEdit()
        Me.txtHomoclave = New DevExpress.XtraEditors.TextEdit()
        Me.txtNSS = New DevExpress.XtraEditors.TextEdit()
        Me.txtUMF = New DevExpress.XtraEditors.TextEdit()
        Me.lstEstadoCivil = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtPostal = New DevExpress.XtraEditors.SpinEdit()
        Me.lstEstado = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstCiudad = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstMunicipio = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtColonia = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.txtInterior = New DevExpress.XtraEditors.TextEdit()
        Me.txtDirección = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem21 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem13 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem14 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem27 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.datFechaAlta = New DevExpress.XtraEditors.DateEdit()
        Me.txtClaveEmpleado = New DevExpress.XtraEditors.TextEdit()
        Me.lstTipoContrato = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstTipoEmpleado = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstEmpresa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstRegimen = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstPeriodoPago = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSueldo = New DevExpress.XtraEditors.SpinEdit()
        Me.lstBaseCotizacion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstBasePago = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstZonaSalario = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstDepartamento = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstPuesto = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstTurno = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstMetodoPago = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstBanco = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSucursal = New DevExpress.XtraEditors.TextEdit()
        Me.txtCuentabancaria = New DevExpress.XtraEditors.TextEdit()
        Me.txtClabeBancaria = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBaja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReingresar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.mFoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datNacimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLugarNacimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtRFC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHomoclave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNSS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUMF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEstadoCivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstCiudad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstMunicipio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInterior.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirección.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.datFechaAlta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaveEmpleado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstTipoContrato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstTipoEmpleado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEmpresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstRegimen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstPeriodoPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSueldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstBaseCotizacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstBasePago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstZonaSalario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstDepartamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstPuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstTurno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstMetodoPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstBanco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuentabancaria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClabeBancaria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.mFoto)
        Me.LayoutControl1.Controls.Add(Me.txtCurp)
        Me.LayoutControl1.Controls.Add(Me.txtNombre)
        Me.LayoutControl1.Controls.Add(Me.datNacimiento)
        Me.LayoutControl1.Controls.Add(Me.txtSexo)
        Me.LayoutControl1.Controls.Add(Me.txtLugarNacimiento)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 210)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.AllowGlyphSkinning = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1270, 197)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'mFoto
        '
        Me.mFoto.Location = New System.Drawing.Point(18, 18)
        Me.mFoto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.mFoto.Name = "mFoto"
        Me.mFoto.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.mFoto.Size = New System.Drawing.Size(175, 161)
        Me.mFoto.StyleController = Me.LayoutControl1
        Me.mFoto.TabIndex = 4
        '
        'txtCurp
        '
        Me.txtCurp.Location = New System.Drawing.Point(327, 18)
        Me.txtCurp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCurp.Name = "txtCurp"
        Me.txtCurp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.txtCurp.Size = New System.Drawing.Size(307, 26)
        Me.txtCurp.StyleController = Me.LayoutControl1
        Me.txtCurp.TabIndex = 5
        '
        'txtNombre
        '
        Me.txtNombre.Enabled = False
        Me.txtNombre.Location = New System.Drawing.Point(327, 50)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(925, 26)
        Me.txtNombre.StyleController = Me.LayoutControl1
        Me.txtNombre.TabIndex = 6
        '
        'datNacimiento
        '
        Me.datNacimiento.EditValue = Nothing
        Me.datNacimiento.Enabled = False
        Me.datNacimiento.Location = New System.Drawing.Point(327, 82)
        Me.datNacimiento.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.datNacimiento.Name = "datNacimiento"
        Me.datNacimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datNacimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datNacimiento.Size = New System.Drawing.Size(164, 26)
        Me.datNacimiento.StyleController = Me.LayoutControl1
        Me.datNacimiento.TabIndex = 7
        '
        'txtSexo
        '
        Me.txtSexo.Enabled = False
        Me.txtSexo.Location = New System.Drawing.Point(327, 153)
        Me.txtSexo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New System.Drawing.Size(925, 26)
        Me.txtSexo.StyleController = Me.LayoutControl1
        Me.txtSexo.TabIndex = 8
        '
        'txtLugarNacimiento
        '
        Me.txtLugarNacimiento.Enabled = False
        Me.txtLugarNacimiento.Location = New System.Drawing.Point(625, 82)
        Me.txtLugarNacimiento.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLugarNacimiento.Name = "txtLugarNacimiento"
        Me.txtLugarNacimiento.Size = New System.Drawing.Size(627, 26)
        Me.txtLugarNacimiento.StyleController = Me.LayoutControl1
        Me.txtLugarNacimiento.TabIndex = 9
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.LayoutControlItem6, Me.EmptySpaceItem28})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1270, 197)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtCurp
        Me.LayoutControlItem2.Location = New System.Drawing.Point(181, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(441, 32)
        Me.LayoutControlItem2.Text = "CURP"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(122, 19)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtNombre
        Me.LayoutControlItem3.Location = New System.Drawing.Point(181, 32)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1059, 32)
        Me.LayoutControlItem3.Text = "Nombre"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(122, 19)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.datNacimiento
        Me.LayoutControlItem4.Location = New System.Drawing.Point(181, 64)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(298, 32)
        Me.LayoutControlItem4.Text = "Nacimiento"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(122, 19)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtSexo
        Me.LayoutControlItem5.Location = New System.Drawing.Point(181, 135)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(1059, 32)
        Me.LayoutControlItem5.Text = "Sexo"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(122, 19)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.mFoto
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(181, 167)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(181, 96)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(1059, 39)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtLugarNacimiento
        Me.LayoutControlItem6.Location = New System.Drawing.Point(479, 64)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(761, 32)
        Me.LayoutControlItem6.Text = "Lugar nacimiento"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(122, 19)
        '
        'EmptySpaceItem28
        '
        Me.EmptySpaceItem28.AllowHotTrack = False
        Me.EmptySpaceItem28.Location = New System.Drawing.Point(622, 0)
        Me.EmptySpaceItem28.Name = "EmptySpaceItem28"
        Me.EmptySpaceItem28.Size = New System.Drawing.Size(618, 32)
        Me.EmptySpaceItem28.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 407)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1270, 459)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1268, 422)
        Me.XtraTabPage1.Text = "Información general"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.txtRFC)
        Me.LayoutControl2.Controls.Add(Me.txtHomoclave)
        Me.LayoutControl2.Controls.Add(Me.txtNSS)
        Me.LayoutControl2.Controls.Add(Me.txtUMF)
        Me.LayoutControl2.Controls.Add(Me.lstEstadoCivil)
        Me.LayoutControl2.Controls.Add(Me.txtTelefono)
        Me.LayoutControl2.Controls.Add(Me.txtEmail)
        Me.LayoutControl2.Controls.Add(Me.txtPostal)
        Me.LayoutControl2.Controls.Add(Me.lstEstado)
        Me.LayoutControl2.Controls.Add(Me.lstCiudad)
        Me.LayoutControl2.Controls.Add(Me.lstMunicipio)
        Me.LayoutControl2.Controls.Add(Me.txtColonia)
        Me.LayoutControl2.Controls.Add(Me.txtNumero)
        Me.LayoutControl2.Controls.Add(Me.txtInterior)
        Me.LayoutControl2.Controls.Add(Me.txtDirección)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1268, 422)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'txtRFC
        '
        Me.txtRFC.Location = New System.Drawing.Point(138, 64)
        Me.txtRFC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.Size = New System.Drawing.Size(212, 26)
        Me.txtRFC.StyleController = Me.LayoutControl2
        Me.txtRFC.TabIndex = 4
        '
        'txtHomoclave
        '
        Me.txtHomoclave.Location = New System.Drawing.Point(356, 64)
        Me.txtHomoclave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtHomoclave.Name = "txtHomoclave"
        Me.txtHomoclave.Size = New System.Drawing.Size(212, 26)
        Me.txtHomoclave.StyleController = Me.LayoutControl2
        Me.txtHomoclave.TabIndex = 5
        '
        'txtNSS
        '
        Me.txtNSS.Location = New System.Drawing.Point(138, 96)
        Me.txtNSS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtNSS.Name = "txtNSS"
        Me.txtNSS.Size = New System.Drawing.Size(293, 26)
        Me.txtNSS.StyleController = Me.LayoutControl2
        Me.txtNSS.TabIndex = 6
        '
        'txtUMF
        '
        Me.txtUMF.Location = New System.Drawing.Point(437, 96)
        Me.txtUMF.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtUMF.Name = "txtUMF"
        Me.txtUMF.Size = New System.Drawing.Size(131, 26)
        Me.txtUMF.StyleController = Me.LayoutControl2
        Me.txtUMF.TabIndex = 7
        '
        'lstEstadoCivil
        '
        Me.lstEstadoCivil.Location = New System.Drawing.Point(138, 128)
        Me.lstEstadoCivil.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstEstadoCivil.Name = "lstEstadoCivil"
        Me.lstEstadoCivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstEstadoCivil.Size = New System.Drawing.Size(430, 26)
        Me.lstEstadoCivil.StyleController = Me.LayoutControl2
        Me.lstEstadoCivil.TabIndex = 8
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New System.Drawing.Point(138, 223)
        Me.txtTelefono.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(430, 26)
        Me.txtTelefono.StyleController = Me.LayoutControl2
        Me.txtTelefono.TabIndex = 9
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(138, 255)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(430, 26)
        Me.txtEmail.StyleController = Me.LayoutControl2
        Me.txtEmail.TabIndex = 10
        '
        'txtPostal
        '
        Me.txtPostal.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPostal.Location = New System.Drawing.Point(711, 64)
        Me.txtPostal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPostal.Name = "txtPostal"
        Me.txtPostal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPostal.Size = New System.Drawing.Size(201, 26)
        Me.txtPostal.StyleController = Me.LayoutControl2
        Me.txtPostal.TabIndex = 11
        '
        'lstEstado
        '
        Me.lstEstado.Location = New System.Drawing.Point(711, 96)
        Me.lstEstado.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstEstado.Name = "lstEstado"
        Me.lstEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstEstado.Size = New System.Drawing.Size(522, 26)
        Me.lstEstado.StyleController = Me.LayoutControl2
        Me.lstEstado.TabIndex = 12
        '
        'lstCiudad
        '
        Me.lstCiudad.Location = New System.Drawing.Point(711, 128)
        Me.lstCiudad.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstCiudad.Name = "lstCiudad"
        Me.lstCiudad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstCiudad.Size = New System.Drawing.Size(270, 26)
        Me.lstCiudad.StyleController = Me.LayoutControl2
        Me.lstCiudad.TabIndex = 13
        '
        'lstMunicipio
        '
        Me.lstMunicipio.Location = New System.Drawing.Point(987, 138)
        Me.lstMunicipio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstMunicipio.Name = "lstMunicipio"
        Me.lstMunicipio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstMunicipio.Size = New System.Drawing.Size(246, 26)
        Me.lstMunicipio.StyleController = Me.LayoutControl2
        Me.lstMunicipio.TabIndex = 14
        '
        'txtColonia
        '
        Me.txtColonia.Location = New System.Drawing.Point(711, 234)
        Me.txtColonia.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtColonia.Size = New System.Drawing.Size(522, 26)
        Me.txtColonia.StyleController = Me.LayoutControl2
        Me.txtColonia.TabIndex = 15
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(711, 202)
        Me.txtNumero.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(97, 26)
        Me.txtNumero.StyleController = Me.LayoutControl2
        Me.txtNumero.TabIndex = 16
        '
        'txtInterior
        '
        Me.txtInterior.Location = New System.Drawing.Point(814, 202)
        Me.txtInterior.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtInterior.Name = "txtInterior"
        Me.txtInterior.Size = New System.Drawing.Size(419, 26)
        Me.txtInterior.StyleController = Me.LayoutControl2
        Me.txtInterior.TabIndex = 17
        '
        'txtDirección
        '
        Me.txtDirección.Location = New System.Drawing.Point(711, 170)
        Me.txtDirección.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtDirección.Name = "txtDirección"
        Me.txtDirección.Size = New System.Drawing.Size(522, 26)
        Me.txtDirección.StyleController = Me.LayoutControl2
        Me.txtDirección.TabIndex = 18
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup3, Me.LayoutControlGroup4, Me.LayoutControlGroup5})
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1268, 422)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem9, Me.LayoutControlItem11, Me.LayoutControlItem8, Me.LayoutControlItem10})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(573, 159)
        Me.LayoutControlGroup3.Text = "Generales"
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtRFC
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(321, 32)
        Me.LayoutControlItem7.Text = "RFC"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtNSS
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(402, 32)
        Me.LayoutControlItem9.Text = "NSS"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.lstEstadoCivil
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(539, 32)
        Me.LayoutControlItem11.Text = "Estado civil"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtHomoclave
        Me.LayoutControlItem8.Location = New System.Drawing.Point(321, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(218, 32)
        Me.LayoutControlItem8.Text = "Homoclave"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.txtUMF
        Me.LayoutControlItem10.Location = New System.Drawing.Point(402, 32)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(137, 32)
        Me.LayoutControlItem10.Text = "UMF"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem13, Me.EmptySpaceItem21})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 159)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(573, 233)
        Me.LayoutControlGroup4.Text = "Medios de contacto"
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtTelefono
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(539, 32)
        Me.LayoutControlItem12.Text = "Teléfono"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.txtEmail
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(539, 32)
        Me.LayoutControlItem13.Text = "Email"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(97, 19)
        '
        'EmptySpaceItem21
        '
        Me.EmptySpaceItem21.AllowHotTrack = False
        Me.EmptySpaceItem21.Location = New System.Drawing.Point(0, 64)
        Me.EmptySpaceItem21.Name = "EmptySpaceItem21"
        Me.EmptySpaceItem21.Size = New System.Drawing.Size(539, 106)
        Me.EmptySpaceItem21.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem21, Me.LayoutControlItem19, Me.LayoutControlItem18, Me.LayoutControlItem17, Me.EmptySpaceItem13, Me.EmptySpaceItem14, Me.LayoutControlItem20, Me.EmptySpaceItem27})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(573, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(665, 392)
        Me.LayoutControlGroup5.Text = "Domicilio"
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtPostal
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(310, 32)
        Me.LayoutControlItem14.Text = "Código postal"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.lstEstado
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(631, 32)
        Me.LayoutControlItem15.Text = "Estado"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.lstCiudad
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(379, 42)
        Me.LayoutControlItem16.Text = "Población"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.txtDirección
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 106)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(631, 32)
        Me.LayoutControlItem21.Text = "Dirección"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.txtNumero
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 138)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(206, 32)
        Me.LayoutControlItem19.Text = " "
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.txtColonia
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 170)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(631, 32)
        Me.LayoutControlItem18.Text = " "
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(97, 19)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.lstMunicipio
        Me.LayoutControlItem17.Location = New System.Drawing.Point(379, 74)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(252, 32)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'EmptySpaceItem13
        '
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(310, 0)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(321, 32)
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem14
        '
        Me.EmptySpaceItem14.AllowHotTrack = False
        Me.EmptySpaceItem14.Location = New System.Drawing.Point(379, 64)
        Me.EmptySpaceItem14.Name = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Size = New System.Drawing.Size(252, 10)
        Me.EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.txtInterior
        Me.LayoutControlItem20.Location = New System.Drawing.Point(206, 138)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(425, 32)
        Me.LayoutControlItem20.Text = " "
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'EmptySpaceItem27
        '
        Me.EmptySpaceItem27.AllowHotTrack = False
        Me.EmptySpaceItem27.Location = New System.Drawing.Point(0, 202)
        Me.EmptySpaceItem27.Name = "EmptySpaceItem27"
        Me.EmptySpaceItem27.Size = New System.Drawing.Size(631, 127)
        Me.EmptySpaceItem27.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1268, 422)
        Me.XtraTabPage2.Text = "Información laboral"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.datFechaAlta)
        Me.LayoutControl3.Controls.Add(Me.txtClaveEmpleado)
        Me.LayoutControl3.Controls.Add(Me.lstTipoContrato)
        Me.LayoutControl3.Controls.Add(Me.lstTipoEmpleado)
        Me.LayoutControl3.Controls.Add(Me.lstEmpresa)
        Me.LayoutControl3.Controls.Add(Me.lstRegimen)
        Me.LayoutControl3.Controls.Add(Me.lstPeriodoPago)
        Me.LayoutControl3.Controls.Add(Me.txtSueldo)
        Me.LayoutControl3.Controls.Add(Me.lstBaseCotizacion)
        Me.LayoutControl3.Controls.Add(Me.lstBasePago)
        Me.LayoutControl3.Controls.Add(Me.lstZonaSalario)
        Me.LayoutControl3.Controls.Add(Me.lstDepartamento)
        Me.LayoutControl3.Controls.Add(Me.lstPuesto)
        Me.LayoutControl3.Controls.Add(Me.lstTurno)
        Me.LayoutControl3.Controls.Add(Me.lstMetodoPago)
        Me.LayoutControl3.Controls.Add(Me.lstBanco)
        Me.LayoutControl3.Controls.Add(Me.txtSucursal)
        Me.LayoutControl3.Controls.Add(Me.txtCuentabancaria)
        Me.LayoutControl3.Controls.Add(Me.txtClabeBancaria)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup6
        Me.LayoutControl3.Size = New System.Drawing.Size(1268, 422)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'datFechaAlta
        '
        Me.datFechaAlta.EditValue = Nothing
        Me.datFechaAlta.Location = New System.Drawing.Point(170, 66)
        Me.datFechaAlta.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.datFechaAlta.Name = "datFechaAlta"
        Me.datFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaAlta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaAlta.Size = New System.Drawing.Size(164, 26)
        Me.datFechaAlta.StyleController = Me.LayoutControl3
        Me.datFechaAlta.TabIndex = 4
        '
        'txtClaveEmpleado
        '
        Me.txtClaveEmpleado.Location = New System.Drawing.Point(474, 66)
        Me.txtClaveEmpleado.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtClaveEmpleado.Name = "txtClaveEmpleado"
        Me.txtClaveEmpleado.Size = New System.Drawing.Size(126, 26)
        Me.txtClaveEmpleado.StyleController = Me.LayoutControl3
        Me.txtClaveEmpleado.TabIndex = 5
        '
        'lstTipoContrato
        '
        Me.lstTipoContrato.Location = New System.Drawing.Point(170, 98)
        Me.lstTipoContrato.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstTipoContrato.Name = "lstTipoContrato"
        Me.lstTipoContrato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstTipoContrato.Size = New System.Drawing.Size(430, 26)
        Me.lstTipoContrato.StyleController = Me.LayoutControl3
        Me.lstTipoContrato.TabIndex = 6
        '
        'lstTipoEmpleado
        '
        Me.lstTipoEmpleado.Location = New System.Drawing.Point(170, 130)
        Me.lstTipoEmpleado.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstTipoEmpleado.Name = "lstTipoEmpleado"
        Me.lstTipoEmpleado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstTipoEmpleado.Size = New System.Drawing.Size(164, 26)
        Me.lstTipoEmpleado.StyleController = Me.LayoutControl3
        Me.lstTipoEmpleado.TabIndex = 7
        '
        'lstEmpresa
        '
        Me.lstEmpresa.Location = New System.Drawing.Point(474, 130)
        Me.lstEmpresa.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstEmpresa.Name = "lstEmpresa"
        Me.lstEmpresa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstEmpresa.Size = New System.Drawing.Size(126, 26)
        Me.lstEmpresa.StyleController = Me.LayoutControl3
        Me.lstEmpresa.TabIndex = 8
        '
        'lstRegimen
        '
        Me.lstRegimen.Location = New System.Drawing.Point(170, 228)
        Me.lstRegimen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstRegimen.Name = "lstRegimen"
        Me.lstRegimen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstRegimen.Size = New System.Drawing.Size(430, 26)
        Me.lstRegimen.StyleController = Me.LayoutControl3
        Me.lstRegimen.TabIndex = 9
        '
        'lstPeriodoPago
        '
        Me.lstPeriodoPago.Location = New System.Drawing.Point(170, 260)
        Me.lstPeriodoPago.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstPeriodoPago.Name = "lstPeriodoPago"
        Me.lstPeriodoPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstPeriodoPago.Size = New System.Drawing.Size(166, 26)
        Me.lstPeriodoPago.StyleController = Me.LayoutControl3
        Me.lstPeriodoPago.TabIndex = 10
        '
        'txtSueldo
        '
        Me.txtSueldo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSueldo.Location = New System.Drawing.Point(476, 260)
        Me.txtSueldo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSueldo.Name = "txtSueldo"
        Me.txtSueldo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSueldo.Size = New System.Drawing.Size(124, 26)
        Me.txtSueldo.StyleController = Me.LayoutControl3
        Me.txtSueldo.TabIndex = 11
        '
        'lstBaseCotizacion
        '
        Me.lstBaseCotizacion.Location = New System.Drawing.Point(170, 292)
        Me.lstBaseCotizacion.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstBaseCotizacion.Name = "lstBaseCotizacion"
        Me.lstBaseCotizacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstBaseCotizacion.Size = New System.Drawing.Size(166, 26)
        Me.lstBaseCotizacion.StyleController = Me.LayoutControl3
        Me.lstBaseCotizacion.TabIndex = 12
        '
        'lstBasePago
        '
        Me.lstBasePago.Location = New System.Drawing.Point(476, 292)
        Me.lstBasePago.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstBasePago.Name = "lstBasePago"
        Me.lstBasePago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstBasePago.Size = New System.Drawing.Size(124, 26)
        Me.lstBasePago.StyleController = Me.LayoutControl3
        Me.lstBasePago.TabIndex = 13
        '
        'lstZonaSalario
        '
        Me.lstZonaSalario.Location = New System.Drawing.Point(170, 324)
        Me.lstZonaSalario.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstZonaSalario.Name = "lstZonaSalario"
        Me.lstZonaSalario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstZonaSalario.Size = New System.Drawing.Size(166, 26)
        Me.lstZonaSalario.StyleController = Me.LayoutControl3
        Me.lstZonaSalario.TabIndex = 14
        '
        'lstDepartamento
        '
        Me.lstDepartamento.Location = New System.Drawing.Point(776, 66)
        Me.lstDepartamento.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstDepartamento.Name = "lstDepartamento"
        Me.lstDepartamento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstDepartamento.Size = New System.Drawing.Size(456, 26)
        Me.lstDepartamento.StyleController = Me.LayoutControl3
        Me.lstDepartamento.TabIndex = 15
        '
        'lstPuesto
        '
        Me.lstPuesto.Location = New System.Drawing.Point(776, 98)
        Me.lstPuesto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstPuesto.Name = "lstPuesto"
        Me.lstPuesto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstPuesto.Size = New System.Drawing.Size(456, 26)
        Me.lstPuesto.StyleController = Me.LayoutControl3
        Me.lstPuesto.TabIndex = 16
        '
        'lstTurno
        '
        Me.lstTurno.Location = New System.Drawing.Point(776, 130)
        Me.lstTurno.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstTurno.Name = "lstTurno"
        Me.lstTurno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstTurno.Size = New System.Drawing.Size(456, 26)
        Me.lstTurno.StyleController = Me.LayoutControl3
        Me.lstTurno.TabIndex = 17
        '
        'lstMetodoPago
        '
        Me.lstMetodoPago.Location = New System.Drawing.Point(776, 228)
        Me.lstMetodoPago.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstMetodoPago.Name = "lstMetodoPago"
        Me.lstMetodoPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstMetodoPago.Size = New System.Drawing.Size(456, 26)
        Me.lstMetodoPago.StyleController = Me.LayoutControl3
        Me.lstMetodoPago.TabIndex = 18
        '
        'lstBanco
        '
        Me.lstBanco.Location = New System.Drawing.Point(776, 260)
        Me.lstBanco.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstBanco.Name = "lstBanco"
        Me.lstBanco.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstBanco.Size = New System.Drawing.Size(175, 26)
        Me.lstBanco.StyleController = Me.LayoutControl3
        Me.lstBanco.TabIndex = 19
        '
        'txtSucursal
        '
        Me.txtSucursal.Location = New System.Drawing.Point(1091, 260)
        Me.txtSucursal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Size = New System.Drawing.Size(141, 26)
        Me.txtSucursal.StyleController = Me.LayoutControl3
        Me.txtSucursal.TabIndex = 20
        '
        'txtCuentabancaria
        '
        Me.txtCuentabancaria.Location = New System.Drawing.Point(776, 292)
        Me.txtCuentabancaria.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCuentabancaria.Name = "txtCuentabancaria"
        Me.txtCuentabancaria.Size = New System.Drawing.Size(456, 26)
        Me.txtCuentabancaria.StyleController = Me.LayoutControl3
        Me.txtCuentabancaria.TabIndex = 21
        '
        'txtClabeBancaria
        '
        Me.txtClabeBancaria.Location = New System.Drawing.Point(776, 324)
        Me.txtClabeBancaria.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtClabeBancaria.Name = "txtClabeBancaria"
        Me.txtClabeBancaria.Size = New System.Drawing.Size(456, 26)
        Me.txtClabeBancaria.StyleController = Me.LayoutControl3
        Me.txtClabeBancaria.TabIndex = 22
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup6.GroupBordersVisible = False
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup7, Me.LayoutControlGroup8, Me.LayoutControlGroup9, Me.LayoutControlGroup10})
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(1268, 422)
        Me.LayoutControlGroup6.TextVisible = False
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem22, Me.LayoutControlItem24, Me.LayoutControlItem25, Me.LayoutControlItem23, Me.LayoutControlItem26})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(606, 162)
        Me.LayoutControlGroup7.Text = "Contrato"
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.datFechaAlta
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(304, 32)
        Me.LayoutControlItem22.Text = "Fecha de alta"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.lstTipoContrato
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(570, 32)
        Me.LayoutControlItem24.Text = "Tipo de contrato"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.lstTipoEmpleado
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(304, 32)
        Me.LayoutControlItem25.Text = "Tipo de empleado"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.txtClaveEmpleado
        Me.LayoutControlItem23.Location = New System.Drawing.Point(304, 0)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(266, 32)
        Me.LayoutControlItem23.Text = "Clave empleado"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.lstEmpresa
        Me.LayoutControlItem26.Location = New System.Drawing.Point(304, 64)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(266, 32)
        Me.LayoutControlItem26.Text = "Empresa"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem32, Me.LayoutControlItem30, Me.LayoutControlItem28, Me.LayoutControlItem27, Me.LayoutControlItem29, Me.LayoutControlItem31, Me.EmptySpaceItem6})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 162)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(606, 230)
        Me.LayoutControlGroup8.Text = "Información de pago"
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.lstZonaSalario
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(306, 68)
        Me.LayoutControlItem32.Text = "Zona salario"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.lstBaseCotizacion
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(306, 32)
        Me.LayoutControlItem30.Text = "Base cotización"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.lstPeriodoPago
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(306, 32)
        Me.LayoutControlItem28.Text = "Periodo de pago"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.lstRegimen
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(570, 32)
        Me.LayoutControlItem27.Text = "Régimen fiscal"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.txtSueldo
        Me.LayoutControlItem29.Location = New System.Drawing.Point(306, 32)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(264, 32)
        Me.LayoutControlItem29.Text = "Sueldo diario"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.lstBasePago
        Me.LayoutControlItem31.Location = New System.Drawing.Point(306, 64)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(264, 32)
        Me.LayoutControlItem31.Text = "Base pago"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(128, 19)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(306, 96)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(264, 68)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem33, Me.LayoutControlItem34, Me.LayoutControlItem35})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(606, 0)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(632, 162)
        Me.LayoutControlGroup9.Text = "Cargo"
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.lstDepartamento
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(596, 32)
        Me.LayoutControlItem33.Text = "Departamento"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.lstPuesto
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(596, 32)
        Me.LayoutControlItem34.Text = "Puesto"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.lstTurno
        Me.LayoutControlItem35.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(596, 32)
        Me.LayoutControlItem35.Text = "Turno"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem36, Me.LayoutControlItem37, Me.LayoutControlItem39, Me.LayoutControlItem40, Me.LayoutControlItem38})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(606, 162)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(632, 230)
        Me.LayoutControlGroup10.Text = "Información bancária"
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.lstMetodoPago
        Me.LayoutControlItem36.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(596, 32)
        Me.LayoutControlItem36.Text = "Metodo de pago"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.lstBanco
        Me.LayoutControlItem37.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(315, 32)
        Me.LayoutControlItem37.Text = "Banco para pago"
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.txtCuentabancaria
        Me.LayoutControlItem39.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(596, 32)
        Me.LayoutControlItem39.Text = "Cuente bancária"
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.txtClabeBancaria
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem40.Name = "LayoutControlItem40"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(596, 68)
        Me.LayoutControlItem40.Text = "Clabe bancária"
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(128, 19)
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.txtSucursal
        Me.LayoutControlItem38.Location = New System.Drawing.Point(315, 32)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(281, 32)
        Me.LayoutControlItem38.Text = "Sucursal"
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(128, 19)
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnCancelar)
        Me.PanelControl1.Controls.Add(Me.btnGuardar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 866)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1270, 51)
        Me.PanelControl1.TabIndex = 2
        '
        'btnCancelar
        '
        Me.btnCancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancelar.Location = New System.Drawing.Point(1046, 0)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 51)
        Me.btnCancelar.TabIndex = 1
        Me.btnCancelar.Text = "Cancelar"
        '
        'btnGuardar
        '
        Me.btnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnGuardar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnGuardar.Location = New System.Drawing.Point(1158, 0)
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(112, 51)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "Guardar"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'RibbonControl1
        '
        Me.RibbonControl1.EmptyAreaImageOptions.ImagePadding = New System.Windows.Forms.Padding(45, 44, 45, 44)
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.BarButtonItem1, Me.btnBaja, Me.btnReingresar})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RibbonControl1.MaxItemId = 4
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.OptionsMenuMinWidth = 495
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1270, 210)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Generar baja"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnBaja
        '
        Me.btnBaja.Caption = "Generar baja"
        Me.btnBaja.Id = 2
        Me.btnBaja.ImageOptions.Image = CType(resources.GetObject("btnBaja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBaja.ImageOptions.LargeImage = CType(resources.GetObject("btnBaja.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBaja.Name = "btnBaja"
        '
        'btnReingresar
        '
        Me.btnReingresar.Caption = "Reingresar"
        Me.btnReingresar.Id = 3
        Me.btnReingresar.ImageOptions.Image = CType(resources.GetObject("btnReingresar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReingresar.ImageOptions.LargeImage = CType(resources.GetObject("btnReingresar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReingresar.Name = "btnReingresar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnBaja)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReingresar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Opciones"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 917)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1270, 33)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'frmEmpleadosAlta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1270, 950)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmEmpleadosAlta"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Expediente del empleado"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.mFoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLugarNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtRFC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHomoclave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNSS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUMF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEstadoCivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstCiudad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstMunicipio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColonia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInterior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirección.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.datFechaAlta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaveEmpleado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstTipoContrato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstTipoEmpleado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEmpresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstRegimen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstPeriodoPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSueldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstBaseCotizacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstBasePago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstZonaSalario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstDepartamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstPuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstTurno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstMetodoPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstBanco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuentabancaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClabeBancaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
