Partial Class frmImportarEmpleados
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportarEmpleados))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colObservaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstDepartamentos = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bDepartamentos = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.lstPuestos = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bPuestos = New System.Windows.Forms.BindingSource(Me.components)
        Me.lstEmpresas = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnImportar = New DevExpress.XtraBars.BarButtonItem()
        Me.lblEmpleadoActual = New DevExpress.XtraBars.BarStaticItem()
        Me.lblStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.btnValidar = New DevExpress.XtraBars.BarButtonItem()
        Me.chComprobar = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colImportar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colNombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoPaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoMaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstadoCivil = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstCivil = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCURP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHomoclave = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroSeguroSocial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroAfore = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroFonacot = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colFechaNacimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSexo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstSexo = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colLugarNacimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEntidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colClaveEmpresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodigoEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDepartamento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPuesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstTipoContrato = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTipoEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstTipoEmpleado = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colRegimen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstRegimen = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBasePago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstBasePago = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colBaseCotizacionImss = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstCotizacion = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colFormaPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstFormaPago = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colZonaSalario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstZonaSalario = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSueldoDiario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCuentaPagoElectronico = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClabeInterbancaria = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBancoPagoElectronico = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstBancos = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bBancos = New System.Windows.Forms.BindingSource(Me.components)
        Me.colSucursalPagoElectronico = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumExt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumInt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colColonia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodigoPostal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCiudad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstEstados = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bEntidades = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTelefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCorreoElectronico = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombrePadre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreMadre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.lstMunicipios = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bMunicipios = New System.Windows.Forms.BindingSource(Me.components)
        Me.VDepartamentosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vDepartamentosTableAdapter()
        Me.PuestosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PuestosTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ValoresListasTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.ValoresListasTableAdapter()
        Me.EntidadesFederativasTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.EntidadesFederativasTableAdapter()
        Me.VMunicipiosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vMunicipiosTableAdapter()
        CType(Me.lstDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstPuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bPuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstCivil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstSexo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstTipoContrato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstTipoEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstRegimen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstBasePago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstCotizacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstZonaSalario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEstados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bEntidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstMunicipios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bMunicipios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colObservaciones
        '
        Me.colObservaciones.AppearanceCell.ForeColor = System.Drawing.Color.OrangeRed
        Me.colObservaciones.AppearanceCell.Options.UseForeColor = True
        Me.colObservaciones.Caption = "Observaciones"
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.OptionsColumn.AllowEdit = False
        Me.colObservaciones.OptionsColumn.AllowSize = False
        Me.colObservaciones.OptionsColumn.FixedWidth = True
        Me.colObservaciones.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colObservaciones.Visible = True
        Me.colObservaciones.Width = 300
        '
        'lstDepartamentos
        '
        Me.lstDepartamentos.AutoHeight = False
        Me.lstDepartamentos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstDepartamentos.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("numerodepartamento", "Número"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Departamento", "Nombre"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Gerente", "Gerente")})
        Me.lstDepartamentos.DataSource = Me.bDepartamentos
        Me.lstDepartamentos.DisplayMember = "Departamento"
        Me.lstDepartamentos.ImmediatePopup = True
        Me.lstDepartamentos.Name = "lstDepartamentos"
        Me.lstDepartamentos.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.lstDepartamentos.ValueMember = "Departamento"
        '
        'bDepartamentos
        '
        Me.bDepartamentos.DataMember = "vDepartamentos"
        Me.bDepartamentos.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lstPuestos
        '
        Me.lstPuestos.AutoHeight = False
        Me.lstPuestos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstPuestos.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "Puesto")})
        Me.lstPuestos.DataSource = Me.bPuestos
        Me.lstPuestos.DisplayMember = "descripcion"
        Me.lstPuestos.ImmediatePopup = True
        Me.lstPuestos.Name = "lstPuestos"
        Me.lstPuestos.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.lstPuestos.ValueMember = "descripcion"
        '
        'bPuestos
        '
        Me.bPuestos.DataMember = "Puestos"
        Me.bPuestos.DataSource = Me.AdminNETDataSet
        '
        'lstEmpresas
        '
        Me.lstEmpresas.AutoHeight = False
        Me.lstEmpresas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstEmpresas.ImmediatePopup = True
        Me.lstEmpresas.Items.AddRange(New Object() {"Industrias Delta", "Servicios Omega"})
        Me.lstEmpresas.Name = "lstEmpresas"
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnImportar, Me.lblEmpleadoActual, Me.lblStatus, Me.btnValidar, Me.chComprobar})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 6
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New System.Drawing.Size(1195, 126)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar ahora"
        Me.btnImportar.Enabled = False
        Me.btnImportar.Id = 1
        Me.btnImportar.ImageOptions.Image = CType(resources.GetObject("btnImportar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportar.ImageOptions.LargeImage = CType(resources.GetObject("btnImportar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnImportar.Name = "btnImportar"
        '
        'lblEmpleadoActual
        '
        Me.lblEmpleadoActual.Caption = "BarStaticItem1"
        Me.lblEmpleadoActual.Id = 2
        Me.lblEmpleadoActual.Name = "lblEmpleadoActual"
        '
        'lblStatus
        '
        Me.lblStatus.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblStatus.Caption = "BarStaticItem1"
        Me.lblStatus.Id = 3
        Me.lblStatus.Name = "lblStatus"
        '
        'btnValidar
        '
        Me.btnValidar.Caption = "Volver a validar"
        Me.btnValidar.Id = 4
        Me.btnValidar.ImageOptions.Image = CType(resources.GetObject("btnValidar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnValidar.ImageOptions.LargeImage = CType(resources.GetObject("btnValidar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnValidar.Name = "btnValidar"
        '
        'chComprobar
        '
        Me.chComprobar.Caption = "Comprobar datos con CURP"
        Me.chComprobar.Id = 5
        Me.chComprobar.ImageOptions.Image = CType(resources.GetObject("chComprobar.ImageOptions.Image"), System.Drawing.Image)
        Me.chComprobar.ImageOptions.LargeImage = CType(resources.GetObject("chComprobar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.chComprobar.Name = "chComprobar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Acciones"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImportar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Registros"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnValidar)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.chComprobar)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Validacion"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblEmpleadoActual)
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblStatus)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 632)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1195, 23)
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "EmpleadosImportar"
        Me.GridControl1.DataSource = Me.AdminNETDataSet
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 126)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lstEmpresas, Me.lstSexo, Me.lstCivil, Me.lstCotizacion, Me.lstBasePago, Me.lstFormaPago, Me.lstTipoContrato, Me.lstTipoEmpleado, Me.lstZonaSalario, Me.lstRegimen, Me.lstDepartamentos, Me.lstPuestos, Me.RepositoryItemCheckEdit1, Me.lstBancos, Me.lstEstados, Me.lstMunicipios})
        Me.GridControl1.Size = New System.Drawing.Size(1195, 506)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Appearance.BandPanel.BackColor = System.Drawing.Color.Transparent
        Me.AdvBandedGridView1.Appearance.BandPanel.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.AdvBandedGridView1.Appearance.BandPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.BandPanel.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.BandPanel.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.BandPanel.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.BandPanel.Options.UseTextOptions = True
        Me.AdvBandedGridView1.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AdvBandedGridView1.Appearance.HeaderPanel.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.AdvBandedGridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.AdvBandedGridView1.BandPanelRowHeight = 25
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand2, Me.gridBand7, Me.gridBand9, Me.gridBand8, Me.gridBand3, Me.gridBand4, Me.gridBand6, Me.gridBand5, Me.gridBand10})
        Me.AdvBandedGridView1.ColumnPanelRowHeight = 25
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colCodigoEmpleado, Me.colNombre, Me.colApellidoPaterno, Me.colApellidoMaterno, Me.colEstadoCivil, Me.colClaveEmpresa, Me.colDepartamento, Me.colPuesto, Me.colCURP, Me.colHomoclave, Me.colNumeroSeguroSocial, Me.colNumeroAfore, Me.colNumeroFonacot, Me.colCuentaPagoElectronico, Me.colSueldoDiario, Me.colFechaAlta, Me.colTipoContrato, Me.colBaseCotizacionImss, Me.colTipoEmpleado, Me.colBasePago, Me.colFormaPago, Me.colZonaSalario, Me.colTelefono, Me.colCodigoPostal, Me.colCiudad, Me.colEstado, Me.colNombrePadre, Me.colNombreMadre, Me.colCorreoElectronico, Me.colClabeInterbancaria, Me.colRegimen, Me.colImportar, Me.colObservaciones, Me.colEntidad, Me.colFechaNacimiento, Me.colLugarNacimiento, Me.colSexo, Me.colCalle, Me.colColonia, Me.colNumExt, Me.colNumInt, Me.colBancoPagoElectronico, Me.colSucursalPagoElectronico})
        Me.AdvBandedGridView1.FixedLineWidth = 1
        Me.AdvBandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colObservaciones
        GridFormatRule1.ColumnApplyTo = Me.colObservaciones
        GridFormatRule1.Name = "Format2"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(100, Byte), Integer))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseBorderColor = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[Observaciones] <> ''"
        FormatConditionRuleValue1.Value1 = ""
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule1)
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.AdvBandedGridView1.OptionsHint.ShowBandHeaderHints = False
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.AdvBandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.AdvBandedGridView1.RowHeight = 25
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Información personal"
        Me.GridBand1.Columns.Add(Me.colImportar)
        Me.GridBand1.Columns.Add(Me.colNombre)
        Me.GridBand1.Columns.Add(Me.colApellidoPaterno)
        Me.GridBand1.Columns.Add(Me.colApellidoMaterno)
        Me.GridBand1.Columns.Add(Me.colEstadoCivil)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 508
        '
        'colImportar
        '
        Me.colImportar.Caption = "Importar"
        Me.colImportar.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colImportar.FieldName = "Importar"
        Me.colImportar.Name = "colImportar"
        Me.colImportar.OptionsColumn.AllowEdit = False
        Me.colImportar.OptionsColumn.AllowSize = False
        Me.colImportar.OptionsColumn.FixedWidth = True
        Me.colImportar.OptionsColumn.ShowCaption = False
        Me.colImportar.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        Me.colImportar.Visible = True
        Me.colImportar.Width = 24
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colNombre
        '
        Me.colNombre.Caption = "Nombre"
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNombre.Visible = True
        Me.colNombre.Width = 142
        '
        'colApellidoPaterno
        '
        Me.colApellidoPaterno.FieldName = "ApellidoPaterno"
        Me.colApellidoPaterno.Name = "colApellidoPaterno"
        Me.colApellidoPaterno.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colApellidoPaterno.Visible = True
        Me.colApellidoPaterno.Width = 128
        '
        'colApellidoMaterno
        '
        Me.colApellidoMaterno.FieldName = "ApellidoMaterno"
        Me.colApellidoMaterno.Name = "colApellidoMaterno"
        Me.colApellidoMaterno.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colApellidoMaterno.Visible = True
        Me.colApellidoMaterno.Width = 126
        '
        'colEstadoCivil
        '
        Me.colEstadoCivil.AppearanceCell.Options.UseTextOptions = True
        Me.colEstadoCivil.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEstadoCivil.AppearanceHeader.Options.UseTextOptions = True
        Me.colEstadoCivil.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEstadoCivil.ColumnEdit = Me.lstCivil
        Me.colEstadoCivil.FieldName = "EstadoCivil"
        Me.colEstadoCivil.Name = "colEstadoCivil"
        Me.colEstadoCivil.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colEstadoCivil.Visible = True
        Me.colEstadoCivil.Width = 88
        '
        'lstCivil
        '
        Me.lstCivil.AutoHeight = False
        Me.lstCivil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstCivil.ImmediatePopup = True
        Me.lstCivil.Items.AddRange(New Object() {"Casado", "Soltero", "Viudo", "Divorciado", "Otro"})
        Me.lstCivil.Name = "lstCivil"
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "Identificadores"
        Me.gridBand2.Columns.Add(Me.colCURP)
        Me.gridBand2.Columns.Add(Me.colHomoclave)
        Me.gridBand2.Columns.Add(Me.colNumeroSeguroSocial)
        Me.gridBand2.Columns.Add(Me.colNumeroAfore)
        Me.gridBand2.Columns.Add(Me.colNumeroFonacot)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 1
        Me.gridBand2.Width = 534
        '
        'colCURP
        '
        Me.colCURP.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colCURP.AppearanceCell.Options.UseFont = True
        Me.colCURP.AppearanceCell.Options.UseTextOptions = True
        Me.colCURP.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCURP.AppearanceHeader.Options.UseTextOptions = True
        Me.colCURP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCURP.Caption = "CURP"
        Me.colCURP.FieldName = "CURP"
        Me.colCURP.Name = "colCURP"
        Me.colCURP.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colCURP.Visible = True
        Me.colCURP.Width = 158
        '
        'colHomoclave
        '
        Me.colHomoclave.AppearanceCell.Options.UseTextOptions = True
        Me.colHomoclave.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHomoclave.AppearanceHeader.Options.UseTextOptions = True
        Me.colHomoclave.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHomoclave.Caption = "RFC"
        Me.colHomoclave.FieldName = "Homoclave"
        Me.colHomoclave.Name = "colHomoclave"
        Me.colHomoclave.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colHomoclave.Visible = True
        Me.colHomoclave.Width = 117
        '
        'colNumeroSeguroSocial
        '
        Me.colNumeroSeguroSocial.AppearanceCell.Options.UseTextOptions = True
        Me.colNumeroSeguroSocial.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumeroSeguroSocial.AppearanceHeader.Options.UseTextOptions = True
        Me.colNumeroSeguroSocial.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumeroSeguroSocial.Caption = "NSS"
        Me.colNumeroSeguroSocial.FieldName = "NumeroSeguroSocial"
        Me.colNumeroSeguroSocial.Name = "colNumeroSeguroSocial"
        Me.colNumeroSeguroSocial.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNumeroSeguroSocial.Visible = True
        Me.colNumeroSeguroSocial.Width = 106
        '
        'colNumeroAfore
        '
        Me.colNumeroAfore.AppearanceCell.Options.UseTextOptions = True
        Me.colNumeroAfore.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumeroAfore.AppearanceHeader.Options.UseTextOptions = True
        Me.colNumeroAfore.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumeroAfore.Caption = "Afore"
        Me.colNumeroAfore.FieldName = "NumeroAfore"
        Me.colNumeroAfore.Name = "colNumeroAfore"
        Me.colNumeroAfore.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNumeroAfore.Visible = True
        Me.colNumeroAfore.Width = 78
        '
        'colNumeroFonacot
        '
        Me.colNumeroFonacot.AppearanceCell.Options.UseTextOptions = True
        Me.colNumeroFonacot.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumeroFonacot.AppearanceHeader.Options.UseTextOptions = True
        Me.colNumeroFonacot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumeroFonacot.Caption = "Fonacot"
        Me.colNumeroFonacot.FieldName = "NumeroFonacot"
        Me.colNumeroFonacot.Name = "colNumeroFonacot"
        Me.colNumeroFonacot.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNumeroFonacot.Visible = True
        '
        'gridBand7
        '
        Me.gridBand7.Caption = "Nacimiento"
        Me.gridBand7.Columns.Add(Me.colFechaNacimiento)
        Me.gridBand7.Columns.Add(Me.colSexo)
        Me.gridBand7.Columns.Add(Me.colLugarNacimiento)
        Me.gridBand7.Columns.Add(Me.colEntidad)
        Me.gridBand7.Name = "gridBand7"
        Me.gridBand7.VisibleIndex = 2
        Me.gridBand7.Width = 354
        '
        'colFechaNacimiento
        '
        Me.colFechaNacimiento.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaNacimiento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaNacimiento.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaNacimiento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaNacimiento.Caption = "Fecha"
        Me.colFechaNacimiento.FieldName = "FechaNacimiento"
        Me.colFechaNacimiento.Name = "colFechaNacimiento"
        Me.colFechaNacimiento.OptionsColumn.AllowSize = False
        Me.colFechaNacimiento.OptionsColumn.FixedWidth = True
        Me.colFechaNacimiento.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.colFechaNacimiento.Visible = True
        Me.colFechaNacimiento.Width = 90
        '
        'colSexo
        '
        Me.colSexo.AppearanceCell.Options.UseTextOptions = True
        Me.colSexo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSexo.AppearanceHeader.Options.UseTextOptions = True
        Me.colSexo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSexo.Caption = "Sexo"
        Me.colSexo.ColumnEdit = Me.lstSexo
        Me.colSexo.FieldName = "Sexo"
        Me.colSexo.Name = "colSexo"
        Me.colSexo.OptionsColumn.AllowSize = False
        Me.colSexo.OptionsColumn.FixedWidth = True
        Me.colSexo.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colSexo.Visible = True
        Me.colSexo.Width = 84
        '
        'lstSexo
        '
        Me.lstSexo.AutoHeight = False
        Me.lstSexo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstSexo.ImmediatePopup = True
        Me.lstSexo.Items.AddRange(New Object() {"Femenino", "Masculino"})
        Me.lstSexo.Name = "lstSexo"
        '
        'colLugarNacimiento
        '
        Me.colLugarNacimiento.Caption = "Municipio"
        Me.colLugarNacimiento.FieldName = "LugarNacimiento"
        Me.colLugarNacimiento.Name = "colLugarNacimiento"
        Me.colLugarNacimiento.OptionsColumn.AllowSize = False
        Me.colLugarNacimiento.OptionsColumn.FixedWidth = True
        Me.colLugarNacimiento.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colLugarNacimiento.Visible = True
        Me.colLugarNacimiento.Width = 93
        '
        'colEntidad
        '
        Me.colEntidad.Caption = "Entidad"
        Me.colEntidad.FieldName = "Entidad"
        Me.colEntidad.Name = "colEntidad"
        Me.colEntidad.OptionsColumn.AllowSize = False
        Me.colEntidad.OptionsColumn.FixedWidth = True
        Me.colEntidad.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colEntidad.Visible = True
        Me.colEntidad.Width = 87
        '
        'gridBand9
        '
        Me.gridBand9.Caption = "Laboral"
        Me.gridBand9.Columns.Add(Me.colClaveEmpresa)
        Me.gridBand9.Columns.Add(Me.colFechaAlta)
        Me.gridBand9.Columns.Add(Me.colCodigoEmpleado)
        Me.gridBand9.Columns.Add(Me.colDepartamento)
        Me.gridBand9.Columns.Add(Me.colPuesto)
        Me.gridBand9.Columns.Add(Me.colTipoContrato)
        Me.gridBand9.Columns.Add(Me.colTipoEmpleado)
        Me.gridBand9.Columns.Add(Me.colRegimen)
        Me.gridBand9.Name = "gridBand9"
        Me.gridBand9.VisibleIndex = 3
        Me.gridBand9.Width = 1018
        '
        'colClaveEmpresa
        '
        Me.colClaveEmpresa.AppearanceCell.Options.UseTextOptions = True
        Me.colClaveEmpresa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClaveEmpresa.AppearanceHeader.Options.UseTextOptions = True
        Me.colClaveEmpresa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClaveEmpresa.Caption = "Empresa"
        Me.colClaveEmpresa.ColumnEdit = Me.lstEmpresas
        Me.colClaveEmpresa.FieldName = "ClaveEmpresa"
        Me.colClaveEmpresa.Name = "colClaveEmpresa"
        Me.colClaveEmpresa.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colClaveEmpresa.Visible = True
        Me.colClaveEmpresa.Width = 98
        '
        'colFechaAlta
        '
        Me.colFechaAlta.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaAlta.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaAlta.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaAlta.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaAlta.Caption = "Alta"
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Name = "colFechaAlta"
        Me.colFechaAlta.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.colFechaAlta.Visible = True
        Me.colFechaAlta.Width = 93
        '
        'colCodigoEmpleado
        '
        Me.colCodigoEmpleado.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colCodigoEmpleado.AppearanceCell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.colCodigoEmpleado.AppearanceCell.Options.UseFont = True
        Me.colCodigoEmpleado.AppearanceCell.Options.UseForeColor = True
        Me.colCodigoEmpleado.AppearanceCell.Options.UseTextOptions = True
        Me.colCodigoEmpleado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoEmpleado.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodigoEmpleado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoEmpleado.Caption = "Clave"
        Me.colCodigoEmpleado.FieldName = "CodigoEmpleado"
        Me.colCodigoEmpleado.Name = "colCodigoEmpleado"
        Me.colCodigoEmpleado.OptionsColumn.AllowEdit = False
        Me.colCodigoEmpleado.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colCodigoEmpleado.Visible = True
        Me.colCodigoEmpleado.Width = 84
        '
        'colDepartamento
        '
        Me.colDepartamento.Caption = "Departamento"
        Me.colDepartamento.ColumnEdit = Me.lstDepartamentos
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Name = "colDepartamento"
        Me.colDepartamento.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colDepartamento.Visible = True
        Me.colDepartamento.Width = 142
        '
        'colPuesto
        '
        Me.colPuesto.Caption = "Puesto"
        Me.colPuesto.ColumnEdit = Me.lstPuestos
        Me.colPuesto.FieldName = "Puesto"
        Me.colPuesto.Name = "colPuesto"
        Me.colPuesto.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colPuesto.Visible = True
        Me.colPuesto.Width = 141
        '
        'colTipoContrato
        '
        Me.colTipoContrato.AppearanceCell.Options.UseTextOptions = True
        Me.colTipoContrato.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTipoContrato.AppearanceHeader.Options.UseTextOptions = True
        Me.colTipoContrato.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTipoContrato.Caption = "Contrato"
        Me.colTipoContrato.ColumnEdit = Me.lstTipoContrato
        Me.colTipoContrato.FieldName = "TipoContrato"
        Me.colTipoContrato.Name = "colTipoContrato"
        Me.colTipoContrato.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colTipoContrato.Visible = True
        Me.colTipoContrato.Width = 244
        '
        'lstTipoContrato
        '
        Me.lstTipoContrato.AutoHeight = False
        Me.lstTipoContrato.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstTipoContrato.ImmediatePopup = True
        Me.lstTipoContrato.Items.AddRange(New Object() {"01-Contrato trabajo tiempo indeterminado", "02-Contrato trabajo obra determinada", "03-Contrato trabajo tiempo determinado", "04-Contrato trabajo temporada", "05-Contrato trabajo sujeto a prueba", "06-Contrato trabajo capacitación inicial", "07-Contratación pago hora laborada", "08-Trabajo comisión laboral", "09-Contratación sin relación de trabajo", "99-Otro contrato"})
        Me.lstTipoContrato.Name = "lstTipoContrato"
        '
        'colTipoEmpleado
        '
        Me.colTipoEmpleado.AppearanceCell.Options.UseTextOptions = True
        Me.colTipoEmpleado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTipoEmpleado.AppearanceHeader.Options.UseTextOptions = True
        Me.colTipoEmpleado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTipoEmpleado.Caption = "Tipo"
        Me.colTipoEmpleado.ColumnEdit = Me.lstTipoEmpleado
        Me.colTipoEmpleado.FieldName = "TipoEmpleado"
        Me.colTipoEmpleado.Name = "colTipoEmpleado"
        Me.colTipoEmpleado.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colTipoEmpleado.Visible = True
        Me.colTipoEmpleado.Width = 121
        '
        'lstTipoEmpleado
        '
        Me.lstTipoEmpleado.AutoHeight = False
        Me.lstTipoEmpleado.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstTipoEmpleado.ImmediatePopup = True
        Me.lstTipoEmpleado.Items.AddRange(New Object() {"Confianza", "Sindicalizado"})
        Me.lstTipoEmpleado.Name = "lstTipoEmpleado"
        '
        'colRegimen
        '
        Me.colRegimen.Caption = "Régimen"
        Me.colRegimen.ColumnEdit = Me.lstRegimen
        Me.colRegimen.FieldName = "Regimen"
        Me.colRegimen.Name = "colRegimen"
        Me.colRegimen.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colRegimen.Visible = True
        Me.colRegimen.Width = 95
        '
        'lstRegimen
        '
        Me.lstRegimen.AutoHeight = False
        Me.lstRegimen.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstRegimen.ImmediatePopup = True
        Me.lstRegimen.Items.AddRange(New Object() {"02-Sueldos", "03-Jubilados", "04-Pensionados", "05-Asimilados Miembros Sociedades Cooperativas Produccion", "06-Asimilados Integrantes Sociedades Asociaciones Civiles", "07-Asimilados Miembros consejos", "08-Asimilados comisionistas", "09-Asimilados Honorarios", "10-Asimilados acciones", "11-Asimilados otros", "12-Jubilados o Pensionados", "99-Otro Regimen"})
        Me.lstRegimen.Name = "lstRegimen"
        '
        'gridBand8
        '
        Me.gridBand8.Caption = "Pago"
        Me.gridBand8.Columns.Add(Me.colBasePago)
        Me.gridBand8.Columns.Add(Me.colBaseCotizacionImss)
        Me.gridBand8.Columns.Add(Me.colFormaPago)
        Me.gridBand8.Columns.Add(Me.colZonaSalario)
        Me.gridBand8.Columns.Add(Me.colSueldoDiario)
        Me.gridBand8.Name = "gridBand8"
        Me.gridBand8.VisibleIndex = 4
        Me.gridBand8.Width = 550
        '
        'colBasePago
        '
        Me.colBasePago.AppearanceCell.Options.UseTextOptions = True
        Me.colBasePago.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBasePago.AppearanceHeader.Options.UseTextOptions = True
        Me.colBasePago.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBasePago.Caption = "Base"
        Me.colBasePago.ColumnEdit = Me.lstBasePago
        Me.colBasePago.FieldName = "BasePago"
        Me.colBasePago.Name = "colBasePago"
        Me.colBasePago.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colBasePago.Visible = True
        Me.colBasePago.Width = 88
        '
        'lstBasePago
        '
        Me.lstBasePago.AutoHeight = False
        Me.lstBasePago.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstBasePago.ImmediatePopup = True
        Me.lstBasePago.Items.AddRange(New Object() {"Comision", "Destajo", "Sueldo-Destajo", "Sueldo-Comisión", "Sueldo"})
        Me.lstBasePago.Name = "lstBasePago"
        '
        'colBaseCotizacionImss
        '
        Me.colBaseCotizacionImss.AppearanceCell.Options.UseTextOptions = True
        Me.colBaseCotizacionImss.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBaseCotizacionImss.AppearanceHeader.Options.UseTextOptions = True
        Me.colBaseCotizacionImss.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBaseCotizacionImss.Caption = "Cotización"
        Me.colBaseCotizacionImss.ColumnEdit = Me.lstCotizacion
        Me.colBaseCotizacionImss.FieldName = "BaseCotizacionImss"
        Me.colBaseCotizacionImss.Name = "colBaseCotizacionImss"
        Me.colBaseCotizacionImss.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colBaseCotizacionImss.Visible = True
        Me.colBaseCotizacionImss.Width = 92
        '
        'lstCotizacion
        '
        Me.lstCotizacion.AutoHeight = False
        Me.lstCotizacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstCotizacion.ImmediatePopup = True
        Me.lstCotizacion.Items.AddRange(New Object() {"Fijo", "Mixto", "Variable"})
        Me.lstCotizacion.Name = "lstCotizacion"
        '
        'colFormaPago
        '
        Me.colFormaPago.AppearanceCell.Options.UseTextOptions = True
        Me.colFormaPago.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFormaPago.AppearanceHeader.Options.UseTextOptions = True
        Me.colFormaPago.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFormaPago.Caption = "Forma"
        Me.colFormaPago.ColumnEdit = Me.lstFormaPago
        Me.colFormaPago.FieldName = "FormaPago"
        Me.colFormaPago.Name = "colFormaPago"
        Me.colFormaPago.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colFormaPago.Visible = True
        Me.colFormaPago.Width = 225
        '
        'lstFormaPago
        '
        Me.lstFormaPago.AutoHeight = False
        Me.lstFormaPago.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstFormaPago.ImmediatePopup = True
        Me.lstFormaPago.Items.AddRange(New Object() {"01-Efectivo", "02-Cheque nominativo", "03-Transferencia electrónica de fondos", "04-Tarjeta de crédito", "05-Monedero electrónico", "06-Dinero electrónico", "08-Vales de despensa", "12-Dación en pago", "13-Pago por subrogación", "14-Pago por consignación", "15-Condonación", "17-Compensación", "23-Novación", "24-Confusión", "25-Remisión de deuda", "26-Prescripción o caducidad", "27-A satisfacción del acreedor", "28-Tarjeta de débito", "29-Tarjeta de servicios", "99-Por definir"})
        Me.lstFormaPago.Name = "lstFormaPago"
        '
        'colZonaSalario
        '
        Me.colZonaSalario.AppearanceCell.Options.UseTextOptions = True
        Me.colZonaSalario.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colZonaSalario.AppearanceHeader.Options.UseTextOptions = True
        Me.colZonaSalario.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colZonaSalario.Caption = "Zona"
        Me.colZonaSalario.ColumnEdit = Me.lstZonaSalario
        Me.colZonaSalario.FieldName = "ZonaSalario"
        Me.colZonaSalario.Name = "colZonaSalario"
        Me.colZonaSalario.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colZonaSalario.Visible = True
        Me.colZonaSalario.Width = 69
        '
        'lstZonaSalario
        '
        Me.lstZonaSalario.AutoHeight = False
        Me.lstZonaSalario.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstZonaSalario.ImmediatePopup = True
        Me.lstZonaSalario.Items.AddRange(New Object() {"Zona A", "Zona B", "Zona C"})
        Me.lstZonaSalario.Name = "lstZonaSalario"
        '
        'colSueldoDiario
        '
        Me.colSueldoDiario.AppearanceCell.Options.UseTextOptions = True
        Me.colSueldoDiario.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSueldoDiario.AppearanceHeader.Options.UseTextOptions = True
        Me.colSueldoDiario.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSueldoDiario.Caption = "S.D."
        Me.colSueldoDiario.DisplayFormat.FormatString = "{0:C2}"
        Me.colSueldoDiario.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSueldoDiario.FieldName = "SueldoDiario"
        Me.colSueldoDiario.Name = "colSueldoDiario"
        Me.colSueldoDiario.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colSueldoDiario.Visible = True
        Me.colSueldoDiario.Width = 76
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "Información bancária"
        Me.gridBand3.Columns.Add(Me.colCuentaPagoElectronico)
        Me.gridBand3.Columns.Add(Me.colClabeInterbancaria)
        Me.gridBand3.Columns.Add(Me.colBancoPagoElectronico)
        Me.gridBand3.Columns.Add(Me.colSucursalPagoElectronico)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 5
        Me.gridBand3.Width = 472
        '
        'colCuentaPagoElectronico
        '
        Me.colCuentaPagoElectronico.AppearanceCell.Options.UseTextOptions = True
        Me.colCuentaPagoElectronico.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCuentaPagoElectronico.AppearanceHeader.Options.UseTextOptions = True
        Me.colCuentaPagoElectronico.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCuentaPagoElectronico.Caption = "Cuenta"
        Me.colCuentaPagoElectronico.FieldName = "CuentaPagoElectronico"
        Me.colCuentaPagoElectronico.Name = "colCuentaPagoElectronico"
        Me.colCuentaPagoElectronico.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colCuentaPagoElectronico.Visible = True
        Me.colCuentaPagoElectronico.Width = 139
        '
        'colClabeInterbancaria
        '
        Me.colClabeInterbancaria.AppearanceCell.Options.UseTextOptions = True
        Me.colClabeInterbancaria.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClabeInterbancaria.AppearanceHeader.Options.UseTextOptions = True
        Me.colClabeInterbancaria.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClabeInterbancaria.Caption = "CLABE"
        Me.colClabeInterbancaria.FieldName = "ClabeInterbancaria"
        Me.colClabeInterbancaria.Name = "colClabeInterbancaria"
        Me.colClabeInterbancaria.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colClabeInterbancaria.Visible = True
        Me.colClabeInterbancaria.Width = 142
        '
        'colBancoPagoElectronico
        '
        Me.colBancoPagoElectronico.AppearanceCell.Options.UseTextOptions = True
        Me.colBancoPagoElectronico.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBancoPagoElectronico.AppearanceHeader.Options.UseTextOptions = True
        Me.colBancoPagoElectronico.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBancoPagoElectronico.Caption = "Banco"
        Me.colBancoPagoElectronico.ColumnEdit = Me.lstBancos
        Me.colBancoPagoElectronico.FieldName = "BancoPagoElectronico"
        Me.colBancoPagoElectronico.Name = "colBancoPagoElectronico"
        Me.colBancoPagoElectronico.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colBancoPagoElectronico.Visible = True
        Me.colBancoPagoElectronico.Width = 108
        '
        'lstBancos
        '
        Me.lstBancos.AutoHeight = False
        Me.lstBancos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstBancos.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ValorCampo", "Clave"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ValorUsuario", "Banco")})
        Me.lstBancos.DataSource = Me.bBancos
        Me.lstBancos.DisplayMember = "ValorUsuario"
        Me.lstBancos.Name = "lstBancos"
        Me.lstBancos.ValueMember = "ValorUsuario"
        '
        'bBancos
        '
        Me.bBancos.DataMember = "ValoresListas"
        Me.bBancos.DataSource = Me.AdminNETDataSet
        Me.bBancos.Filter = "Listado='Bancos'"
        '
        'colSucursalPagoElectronico
        '
        Me.colSucursalPagoElectronico.AppearanceCell.Options.UseTextOptions = True
        Me.colSucursalPagoElectronico.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSucursalPagoElectronico.AppearanceHeader.Options.UseTextOptions = True
        Me.colSucursalPagoElectronico.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSucursalPagoElectronico.Caption = "Sucursal"
        Me.colSucursalPagoElectronico.FieldName = "SucursalPagoElectronico"
        Me.colSucursalPagoElectronico.Name = "colSucursalPagoElectronico"
        Me.colSucursalPagoElectronico.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colSucursalPagoElectronico.Visible = True
        Me.colSucursalPagoElectronico.Width = 83
        '
        'gridBand4
        '
        Me.gridBand4.Caption = "Domicilio"
        Me.gridBand4.Columns.Add(Me.colCalle)
        Me.gridBand4.Columns.Add(Me.colNumExt)
        Me.gridBand4.Columns.Add(Me.colNumInt)
        Me.gridBand4.Columns.Add(Me.colColonia)
        Me.gridBand4.Columns.Add(Me.colCodigoPostal)
        Me.gridBand4.Columns.Add(Me.colCiudad)
        Me.gridBand4.Columns.Add(Me.colEstado)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 6
        Me.gridBand4.Width = 765
        '
        'colCalle
        '
        Me.colCalle.Caption = "Calle"
        Me.colCalle.FieldName = "Calle"
        Me.colCalle.Name = "colCalle"
        Me.colCalle.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colCalle.Visible = True
        Me.colCalle.Width = 148
        '
        'colNumExt
        '
        Me.colNumExt.AppearanceCell.Options.UseTextOptions = True
        Me.colNumExt.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumExt.AppearanceHeader.Options.UseTextOptions = True
        Me.colNumExt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumExt.Caption = "Núm"
        Me.colNumExt.FieldName = "NumExt"
        Me.colNumExt.Name = "colNumExt"
        Me.colNumExt.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNumExt.Visible = True
        Me.colNumExt.Width = 77
        '
        'colNumInt
        '
        Me.colNumInt.AppearanceCell.Options.UseTextOptions = True
        Me.colNumInt.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumInt.AppearanceHeader.Options.UseTextOptions = True
        Me.colNumInt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNumInt.Caption = "Int"
        Me.colNumInt.FieldName = "NumInt"
        Me.colNumInt.Name = "colNumInt"
        Me.colNumInt.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNumInt.Visible = True
        Me.colNumInt.Width = 51
        '
        'colColonia
        '
        Me.colColonia.Caption = "Colonia"
        Me.colColonia.FieldName = "Colonia"
        Me.colColonia.Name = "colColonia"
        Me.colColonia.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colColonia.Visible = True
        Me.colColonia.Width = 143
        '
        'colCodigoPostal
        '
        Me.colCodigoPostal.AppearanceCell.Options.UseTextOptions = True
        Me.colCodigoPostal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoPostal.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodigoPostal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoPostal.Caption = "C.P."
        Me.colCodigoPostal.FieldName = "CodigoPostal"
        Me.colCodigoPostal.Name = "colCodigoPostal"
        Me.colCodigoPostal.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        Me.colCodigoPostal.Visible = True
        Me.colCodigoPostal.Width = 94
        '
        'colCiudad
        '
        Me.colCiudad.Caption = "Municipio"
        Me.colCiudad.FieldName = "Ciudad"
        Me.colCiudad.Name = "colCiudad"
        Me.colCiudad.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colCiudad.Visible = True
        Me.colCiudad.Width = 126
        '
        'colEstado
        '
        Me.colEstado.Caption = "Estado"
        Me.colEstado.ColumnEdit = Me.lstEstados
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colEstado.Visible = True
        Me.colEstado.Width = 126
        '
        'lstEstados
        '
        Me.lstEstados.AutoHeight = False
        Me.lstEstados.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstEstados.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ClaveEstado2", "Clave"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Estado", "Estado")})
        Me.lstEstados.DataSource = Me.bEntidades
        Me.lstEstados.DisplayMember = "Estado"
        Me.lstEstados.Name = "lstEstados"
        Me.lstEstados.ValueMember = "Estado"
        '
        'bEntidades
        '
        Me.bEntidades.DataMember = "EntidadesFederativas"
        Me.bEntidades.DataSource = Me.AdminNETDataSet
        Me.bEntidades.Filter = ""
        '
        'gridBand6
        '
        Me.gridBand6.Caption = "Contacto"
        Me.gridBand6.Columns.Add(Me.colTelefono)
        Me.gridBand6.Columns.Add(Me.colCorreoElectronico)
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.VisibleIndex = 7
        Me.gridBand6.Width = 362
        '
        'colTelefono
        '
        Me.colTelefono.AppearanceCell.Options.UseTextOptions = True
        Me.colTelefono.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTelefono.AppearanceHeader.Options.UseTextOptions = True
        Me.colTelefono.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTelefono.Caption = "Teléfono"
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Name = "colTelefono"
        Me.colTelefono.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colTelefono.Visible = True
        Me.colTelefono.Width = 111
        '
        'colCorreoElectronico
        '
        Me.colCorreoElectronico.Caption = "Correo electrónico"
        Me.colCorreoElectronico.FieldName = "CorreoElectronico"
        Me.colCorreoElectronico.Name = "colCorreoElectronico"
        Me.colCorreoElectronico.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colCorreoElectronico.Visible = True
        Me.colCorreoElectronico.Width = 251
        '
        'gridBand5
        '
        Me.gridBand5.Caption = "Familiares"
        Me.gridBand5.Columns.Add(Me.colNombrePadre)
        Me.gridBand5.Columns.Add(Me.colNombreMadre)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.VisibleIndex = 8
        Me.gridBand5.Width = 400
        '
        'colNombrePadre
        '
        Me.colNombrePadre.Caption = "Padre"
        Me.colNombrePadre.FieldName = "NombrePadre"
        Me.colNombrePadre.Name = "colNombrePadre"
        Me.colNombrePadre.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNombrePadre.Visible = True
        Me.colNombrePadre.Width = 200
        '
        'colNombreMadre
        '
        Me.colNombreMadre.Caption = "Madre"
        Me.colNombreMadre.FieldName = "NombreMadre"
        Me.colNombreMadre.Name = "colNombreMadre"
        Me.colNombreMadre.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colNombreMadre.Visible = True
        Me.colNombreMadre.Width = 200
        '
        'gridBand10
        '
        Me.gridBand10.Caption = " "
        Me.gridBand10.Columns.Add(Me.colObservaciones)
        Me.gridBand10.Name = "gridBand10"
        Me.gridBand10.VisibleIndex = 9
        Me.gridBand10.Width = 300
        '
        'lstMunicipios
        '
        Me.lstMunicipios.AutoHeight = False
        Me.lstMunicipios.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstMunicipios.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Municipio", "Municipio"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Estado", "Estado")})
        Me.lstMunicipios.DataSource = Me.bMunicipios
        Me.lstMunicipios.DisplayMember = "Municipio"
        Me.lstMunicipios.Name = "lstMunicipios"
        Me.lstMunicipios.ValueMember = "Municipio"
        '
        'bMunicipios
        '
        Me.bMunicipios.DataMember = "vMunicipios"
        Me.bMunicipios.DataSource = Me.AdminNETDataSet
        '
        'VDepartamentosTableAdapter
        '
        Me.VDepartamentosTableAdapter.ClearBeforeFill = True
        '
        'PuestosTableAdapter
        '
        Me.PuestosTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ValoresListasTableAdapter
        '
        Me.ValoresListasTableAdapter.ClearBeforeFill = True
        '
        'EntidadesFederativasTableAdapter
        '
        Me.EntidadesFederativasTableAdapter.ClearBeforeFill = True
        '
        'VMunicipiosTableAdapter
        '
        Me.VMunicipiosTableAdapter.ClearBeforeFill = True
        '
        'frmImportarEmpleados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1195, 655)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmImportarEmpleados"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "+"
        CType(Me.lstDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstPuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bPuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstCivil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstSexo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstTipoContrato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstTipoEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstRegimen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstBasePago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstCotizacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstZonaSalario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEstados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bEntidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstMunicipios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bMunicipios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
