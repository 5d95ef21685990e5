Imports DevExpress.XtraBars
Partial Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue7 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue9 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue10 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule11 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleContains1 As DevExpress.XtraEditors.FormatConditionRuleContains = New DevExpress.XtraEditors.FormatConditionRuleContains()
        Dim GridFormatRule12 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleContains2 As DevExpress.XtraEditors.FormatConditionRuleContains = New DevExpress.XtraEditors.FormatConditionRuleContains()
        Dim GridFormatRule13 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue11 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule14 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue12 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule15 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue13 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule16 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue14 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule17 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaAsistencia))
        Me.colMinutosRetardo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTiempoExtra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMotivoAusencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.AdvBandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colidempleado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoIncidente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHoraInicial_LaboresFija = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHoraInicial_LaboresMarcada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHoraInicial_LaboresDiferencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHoraInicial_ComidaFija = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHoraFinal_ComidaFija = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHoraInicial_ComidaMarcada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHoraFinal_ComidaMarcada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHoraFinal_LaboresFija = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHoraFinal_LaboresMarcada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colMinutosLaboresFijo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinutosLaboresMarcado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinutosLaboresDiferencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VListaAsistenciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colcodigoempleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colnombrelargo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOpciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.btnMasOpciones = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldepartamento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstDepartamentos = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bindDepartamentos = New System.Windows.Forms.BindingSource(Me.components)
        Me.colpuesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.lstPuestos = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bindPuestos = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldia1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldia2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldia3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldia4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldia5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldia6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colidempleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.coldia7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnActualizar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalcular = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCerrar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHoja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescarga = New DevExpress.XtraBars.BarButtonItem()
        Me.chRetardos = New DevExpress.XtraBars.BarCheckItem()
        Me.chVacaciones = New DevExpress.XtraBars.BarCheckItem()
        Me.chSinRegistro = New DevExpress.XtraBars.BarCheckItem()
        Me.chRetAcum = New DevExpress.XtraBars.BarCheckItem()
        Me.chDescansos = New DevExpress.XtraBars.BarCheckItem()
        Me.chSinIncidentes = New DevExpress.XtraBars.BarCheckItem()
        Me.chFaltas = New DevExpress.XtraBars.BarCheckItem()
        Me.chOtros = New DevExpress.XtraBars.BarCheckItem()
        Me.chTiempo = New DevExpress.XtraBars.BarCheckItem()
        Me.chIncapacidades = New DevExpress.XtraBars.BarCheckItem()
        Me.chPermisos = New DevExpress.XtraBars.BarCheckItem()
        Me.btnMarcaPermiso = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMarcaDescanso = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRevierte = New DevExpress.XtraBars.BarButtonItem()
        Me.txtSalidaReportes = New DevExpress.XtraBars.BarEditItem()
        Me.txtSalida = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.lblStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.chCastigo = New DevExpress.XtraBars.BarCheckItem()
        Me.chMostrarTodo = New DevExpress.XtraBars.BarCheckItem()
        Me.chNoIncidentes = New DevExpress.XtraBars.BarCheckItem()
        Me.btnAutorizaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReporteIncidencias = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTExtra = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.backRefrescar = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.backExcel = New System.ComponentModel.BackgroundWorker()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.XtraFolderBrowserDialog1 = New DevExpress.XtraEditors.XtraFolderBrowserDialog(Me.components)
        Me.VListaAsistenciaTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vListaAsistenciaTableAdapter()
        Me.VListaAsitenciaDetalleTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vListaAsitenciaDetalleTableAdapter()
        Me.VDepartamentosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vDepartamentosTableAdapter()
        Me.PuestosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PuestosTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VListaAsistenciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMasOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bindDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstPuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bindPuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colMinutosRetardo
        '
        Me.colMinutosRetardo.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutosRetardo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosRetardo.AppearanceHeader.Options.UseTextOptions = True
        Me.colMinutosRetardo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosRetardo.Caption = "Retardo"
        Me.colMinutosRetardo.FieldName = "MinutosRetardo"
        Me.colMinutosRetardo.MinWidth = 30
        Me.colMinutosRetardo.Name = "colMinutosRetardo"
        Me.colMinutosRetardo.OptionsColumn.AllowSize = False
        Me.colMinutosRetardo.OptionsColumn.FixedWidth = True
        Me.colMinutosRetardo.Visible = True
        Me.colMinutosRetardo.Width = 90
        '
        'colTiempoExtra
        '
        Me.colTiempoExtra.AppearanceCell.Options.UseTextOptions = True
        Me.colTiempoExtra.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTiempoExtra.AppearanceHeader.Options.UseTextOptions = True
        Me.colTiempoExtra.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTiempoExtra.Caption = "T. Extra"
        Me.colTiempoExtra.FieldName = "TiempoExtra"
        Me.colTiempoExtra.MinWidth = 30
        Me.colTiempoExtra.Name = "colTiempoExtra"
        Me.colTiempoExtra.OptionsColumn.AllowSize = False
        Me.colTiempoExtra.OptionsColumn.FixedWidth = True
        Me.colTiempoExtra.Visible = True
        Me.colTiempoExtra.Width = 90
        '
        'colMotivoAusencia
        '
        Me.colMotivoAusencia.Caption = "Observaciones"
        Me.colMotivoAusencia.FieldName = "MotivoAusencia"
        Me.colMotivoAusencia.MinWidth = 30
        Me.colMotivoAusencia.Name = "colMotivoAusencia"
        Me.colMotivoAusencia.OptionsColumn.AllowSize = False
        Me.colMotivoAusencia.OptionsColumn.FixedWidth = True
        Me.colMotivoAusencia.Visible = True
        Me.colMotivoAusencia.Width = 225
        '
        'AdvBandedGridView2
        '
        Me.AdvBandedGridView2.Appearance.BandPanel.Options.UseTextOptions = True
        Me.AdvBandedGridView2.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AdvBandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand2, Me.gridBand11, Me.gridBand12, Me.gridBand15, Me.gridBand16, Me.gridBand17})
        Me.AdvBandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colidempleado1, Me.colFecha, Me.colHoraInicial_LaboresFija, Me.colHoraInicial_ComidaFija, Me.colHoraFinal_ComidaFija, Me.colHoraFinal_LaboresFija, Me.colHoraInicial_LaboresMarcada, Me.colHoraInicial_ComidaMarcada, Me.colHoraFinal_ComidaMarcada, Me.colHoraFinal_LaboresMarcada, Me.colMinutosLaboresFijo, Me.colMinutosLaboresMarcado, Me.colMinutosLaboresDiferencia, Me.colHoraInicial_LaboresDiferencia, Me.colMinutosRetardo, Me.colTiempoExtra, Me.colMotivoAusencia, Me.colTipoIncidente})
        Me.AdvBandedGridView2.DetailHeight = 512
        Me.AdvBandedGridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue1.Value1 = 0
        GridFormatRule1.Column = Me.colMinutosRetardo
        GridFormatRule1.Name = "fRetardo"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue2.Value1 = 0
        GridFormatRule2.Column = Me.colTiempoExtra
        GridFormatRule2.Name = "fHoras"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        FormatConditionRuleValue3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Options.UseFont = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = "S"
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.colMotivoAusencia
        GridFormatRule3.Name = "fRetAcum"
        GridFormatRule3.Rule = FormatConditionRuleValue3
        FormatConditionRuleValue4.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue4.Appearance.Options.UseFont = True
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = "F"
        GridFormatRule4.ApplyToRow = True
        GridFormatRule4.Column = Me.colMotivoAusencia
        GridFormatRule4.Name = "fFalta"
        GridFormatRule4.Rule = FormatConditionRuleValue4
        FormatConditionRuleValue5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue5.Appearance.Options.UseFont = True
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue5.Value1 = "C"
        GridFormatRule5.Column = Me.colMotivoAusencia
        GridFormatRule5.Name = "fCastigo"
        GridFormatRule5.Rule = FormatConditionRuleValue5
        FormatConditionRuleValue6.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleValue6.Appearance.ForeColor = System.Drawing.Color.LightSteelBlue
        FormatConditionRuleValue6.Appearance.Options.UseFont = True
        FormatConditionRuleValue6.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue6.Value1 = "E"
        FormatConditionRuleValue6.Value2 = "P"
        GridFormatRule6.ApplyToRow = True
        GridFormatRule6.Column = Me.colMotivoAusencia
        GridFormatRule6.Name = "fDescanso"
        GridFormatRule6.Rule = FormatConditionRuleValue6
        FormatConditionRuleValue7.Appearance.FontStyleDelta = System.Drawing.FontStyle.Italic
        FormatConditionRuleValue7.Appearance.ForeColor = System.Drawing.Color.MediumTurquoise
        FormatConditionRuleValue7.Appearance.Options.UseFont = True
        FormatConditionRuleValue7.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue7.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue7.Value1 = "I"
        FormatConditionRuleValue7.Value2 = "V"
        GridFormatRule7.ApplyToRow = True
        GridFormatRule7.Column = Me.colMotivoAusencia
        GridFormatRule7.Name = "fIncapacidad"
        GridFormatRule7.Rule = FormatConditionRuleValue7
        Me.AdvBandedGridView2.FormatRules.Add(GridFormatRule1)
        Me.AdvBandedGridView2.FormatRules.Add(GridFormatRule2)
        Me.AdvBandedGridView2.FormatRules.Add(GridFormatRule3)
        Me.AdvBandedGridView2.FormatRules.Add(GridFormatRule4)
        Me.AdvBandedGridView2.FormatRules.Add(GridFormatRule5)
        Me.AdvBandedGridView2.FormatRules.Add(GridFormatRule6)
        Me.AdvBandedGridView2.FormatRules.Add(GridFormatRule7)
        Me.AdvBandedGridView2.GridControl = Me.GridControl1
        Me.AdvBandedGridView2.Name = "AdvBandedGridView2"
        Me.AdvBandedGridView2.OptionsCustomization.AllowFilter = False
        Me.AdvBandedGridView2.OptionsCustomization.AllowGroup = False
        Me.AdvBandedGridView2.OptionsView.ShowGroupPanel = False
        '
        'GridBand2
        '
        Me.GridBand2.Columns.Add(Me.colidempleado1)
        Me.GridBand2.Columns.Add(Me.colFecha)
        Me.GridBand2.Columns.Add(Me.colTipoIncidente)
        Me.GridBand2.MinWidth = 15
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.VisibleIndex = 0
        Me.GridBand2.Width = 135
        '
        'colidempleado1
        '
        Me.colidempleado1.FieldName = "idempleado"
        Me.colidempleado1.MinWidth = 30
        Me.colidempleado1.Name = "colidempleado1"
        Me.colidempleado1.Width = 112
        '
        'colFecha
        '
        Me.colFecha.AppearanceCell.Options.UseTextOptions = True
        Me.colFecha.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFecha.AppearanceHeader.Options.UseTextOptions = True
        Me.colFecha.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFecha.Caption = "Fecha"
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.MinWidth = 30
        Me.colFecha.Name = "colFecha"
        Me.colFecha.OptionsColumn.AllowSize = False
        Me.colFecha.OptionsColumn.FixedWidth = True
        Me.colFecha.Visible = True
        Me.colFecha.Width = 135
        '
        'colTipoIncidente
        '
        Me.colTipoIncidente.FieldName = "TipoIncidente"
        Me.colTipoIncidente.MinWidth = 30
        Me.colTipoIncidente.Name = "colTipoIncidente"
        Me.colTipoIncidente.Width = 112
        '
        'gridBand11
        '
        Me.gridBand11.Caption = "Hora de entrada"
        Me.gridBand11.Columns.Add(Me.colHoraInicial_LaboresFija)
        Me.gridBand11.Columns.Add(Me.colHoraInicial_LaboresMarcada)
        Me.gridBand11.Columns.Add(Me.colHoraInicial_LaboresDiferencia)
        Me.gridBand11.Columns.Add(Me.colMinutosRetardo)
        Me.gridBand11.MinWidth = 15
        Me.gridBand11.Name = "gridBand11"
        Me.gridBand11.VisibleIndex = 1
        Me.gridBand11.Width = 420
        '
        'colHoraInicial_LaboresFija
        '
        Me.colHoraInicial_LaboresFija.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresFija.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresFija.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresFija.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresFija.Caption = "Establecido"
        Me.colHoraInicial_LaboresFija.FieldName = "HoraInicial_LaboresFija"
        Me.colHoraInicial_LaboresFija.MinWidth = 30
        Me.colHoraInicial_LaboresFija.Name = "colHoraInicial_LaboresFija"
        Me.colHoraInicial_LaboresFija.OptionsColumn.AllowSize = False
        Me.colHoraInicial_LaboresFija.OptionsColumn.FixedWidth = True
        Me.colHoraInicial_LaboresFija.Visible = True
        Me.colHoraInicial_LaboresFija.Width = 120
        '
        'colHoraInicial_LaboresMarcada
        '
        Me.colHoraInicial_LaboresMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresMarcada.Caption = "Marcada"
        Me.colHoraInicial_LaboresMarcada.FieldName = "HoraInicial_LaboresMarcada"
        Me.colHoraInicial_LaboresMarcada.MinWidth = 30
        Me.colHoraInicial_LaboresMarcada.Name = "colHoraInicial_LaboresMarcada"
        Me.colHoraInicial_LaboresMarcada.OptionsColumn.AllowSize = False
        Me.colHoraInicial_LaboresMarcada.OptionsColumn.FixedWidth = True
        Me.colHoraInicial_LaboresMarcada.Visible = True
        Me.colHoraInicial_LaboresMarcada.Width = 120
        '
        'colHoraInicial_LaboresDiferencia
        '
        Me.colHoraInicial_LaboresDiferencia.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresDiferencia.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresDiferencia.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresDiferencia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresDiferencia.Caption = "Min.Dif."
        Me.colHoraInicial_LaboresDiferencia.FieldName = "HoraInicial_LaboresDiferencia"
        Me.colHoraInicial_LaboresDiferencia.MinWidth = 30
        Me.colHoraInicial_LaboresDiferencia.Name = "colHoraInicial_LaboresDiferencia"
        Me.colHoraInicial_LaboresDiferencia.OptionsColumn.AllowSize = False
        Me.colHoraInicial_LaboresDiferencia.OptionsColumn.FixedWidth = True
        Me.colHoraInicial_LaboresDiferencia.Visible = True
        Me.colHoraInicial_LaboresDiferencia.Width = 90
        '
        'gridBand12
        '
        Me.gridBand12.Caption = "Horario de alimentos"
        Me.gridBand12.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand13, Me.gridBand14})
        Me.gridBand12.MinWidth = 15
        Me.gridBand12.Name = "gridBand12"
        Me.gridBand12.VisibleIndex = 2
        Me.gridBand12.Width = 480
        '
        'gridBand13
        '
        Me.gridBand13.Caption = "Establecido"
        Me.gridBand13.Columns.Add(Me.colHoraInicial_ComidaFija)
        Me.gridBand13.Columns.Add(Me.colHoraFinal_ComidaFija)
        Me.gridBand13.Name = "gridBand13"
        Me.gridBand13.VisibleIndex = 0
        Me.gridBand13.Width = 160
        '
        'colHoraInicial_ComidaFija
        '
        Me.colHoraInicial_ComidaFija.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial_ComidaFija.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_ComidaFija.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial_ComidaFija.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_ComidaFija.Caption = "Inicia"
        Me.colHoraInicial_ComidaFija.FieldName = "HoraInicial_ComidaFija"
        Me.colHoraInicial_ComidaFija.MinWidth = 30
        Me.colHoraInicial_ComidaFija.Name = "colHoraInicial_ComidaFija"
        Me.colHoraInicial_ComidaFija.OptionsColumn.AllowSize = False
        Me.colHoraInicial_ComidaFija.OptionsColumn.FixedWidth = True
        Me.colHoraInicial_ComidaFija.Visible = True
        Me.colHoraInicial_ComidaFija.Width = 120
        '
        'colHoraFinal_ComidaFija
        '
        Me.colHoraFinal_ComidaFija.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal_ComidaFija.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_ComidaFija.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal_ComidaFija.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_ComidaFija.Caption = "Termina"
        Me.colHoraFinal_ComidaFija.FieldName = "HoraFinal_ComidaFija"
        Me.colHoraFinal_ComidaFija.MinWidth = 30
        Me.colHoraFinal_ComidaFija.Name = "colHoraFinal_ComidaFija"
        Me.colHoraFinal_ComidaFija.OptionsColumn.AllowSize = False
        Me.colHoraFinal_ComidaFija.OptionsColumn.FixedWidth = True
        Me.colHoraFinal_ComidaFija.Visible = True
        Me.colHoraFinal_ComidaFija.Width = 120
        '
        'gridBand14
        '
        Me.gridBand14.Caption = "Marcado"
        Me.gridBand14.Columns.Add(Me.colHoraInicial_ComidaMarcada)
        Me.gridBand14.Columns.Add(Me.colHoraFinal_ComidaMarcada)
        Me.gridBand14.Name = "gridBand14"
        Me.gridBand14.VisibleIndex = 1
        Me.gridBand14.Width = 160
        '
        'colHoraInicial_ComidaMarcada
        '
        Me.colHoraInicial_ComidaMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial_ComidaMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_ComidaMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial_ComidaMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_ComidaMarcada.Caption = "Inicia"
        Me.colHoraInicial_ComidaMarcada.FieldName = "HoraInicial_ComidaMarcada"
        Me.colHoraInicial_ComidaMarcada.MinWidth = 30
        Me.colHoraInicial_ComidaMarcada.Name = "colHoraInicial_ComidaMarcada"
        Me.colHoraInicial_ComidaMarcada.OptionsColumn.AllowSize = False
        Me.colHoraInicial_ComidaMarcada.OptionsColumn.FixedWidth = True
        Me.colHoraInicial_ComidaMarcada.Visible = True
        Me.colHoraInicial_ComidaMarcada.Width = 120
        '
        'colHoraFinal_ComidaMarcada
        '
        Me.colHoraFinal_ComidaMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal_ComidaMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_ComidaMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal_ComidaMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_ComidaMarcada.Caption = "Termina"
        Me.colHoraFinal_ComidaMarcada.FieldName = "HoraFinal_ComidaMarcada"
        Me.colHoraFinal_ComidaMarcada.MinWidth = 30
        Me.colHoraFinal_ComidaMarcada.Name = "colHoraFinal_ComidaMarcada"
        Me.colHoraFinal_ComidaMarcada.OptionsColumn.AllowSize = False
        Me.colHoraFinal_ComidaMarcada.OptionsColumn.FixedWidth = True
        Me.colHoraFinal_ComidaMarcada.Visible = True
        Me.colHoraFinal_ComidaMarcada.Width = 120
        '
        'gridBand15
        '
        Me.gridBand15.Caption = "Hora de salida"
        Me.gridBand15.Columns.Add(Me.colHoraFinal_LaboresFija)
        Me.gridBand15.Columns.Add(Me.colHoraFinal_LaboresMarcada)
        Me.gridBand15.Columns.Add(Me.colTiempoExtra)
        Me.gridBand15.MinWidth = 15
        Me.gridBand15.Name = "gridBand15"
        Me.gridBand15.VisibleIndex = 3
        Me.gridBand15.Width = 330
        '
        'colHoraFinal_LaboresFija
        '
        Me.colHoraFinal_LaboresFija.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal_LaboresFija.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_LaboresFija.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal_LaboresFija.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_LaboresFija.Caption = "Establecido"
        Me.colHoraFinal_LaboresFija.FieldName = "HoraFinal_LaboresFija"
        Me.colHoraFinal_LaboresFija.MinWidth = 30
        Me.colHoraFinal_LaboresFija.Name = "colHoraFinal_LaboresFija"
        Me.colHoraFinal_LaboresFija.OptionsColumn.AllowSize = False
        Me.colHoraFinal_LaboresFija.OptionsColumn.FixedWidth = True
        Me.colHoraFinal_LaboresFija.Visible = True
        Me.colHoraFinal_LaboresFija.Width = 120
        '
        'colHoraFinal_LaboresMarcada
        '
        Me.colHoraFinal_LaboresMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal_LaboresMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_LaboresMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal_LaboresMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_LaboresMarcada.Caption = "Marcada"
        Me.colHoraFinal_LaboresMarcada.FieldName = "HoraFinal_LaboresMarcada"
        Me.colHoraFinal_LaboresMarcada.MinWidth = 30
        Me.colHoraFinal_LaboresMarcada.Name = "colHoraFinal_LaboresMarcada"
        Me.colHoraFinal_LaboresMarcada.OptionsColumn.AllowSize = False
        Me.colHoraFinal_LaboresMarcada.OptionsColumn.FixedWidth = True
        Me.colHoraFinal_LaboresMarcada.Visible = True
        Me.colHoraFinal_LaboresMarcada.Width = 120
        '
        'gridBand16
        '
        Me.gridBand16.Caption = "Tiempo total"
        Me.gridBand16.Columns.Add(Me.colMinutosLaboresFijo)
        Me.gridBand16.Columns.Add(Me.colMinutosLaboresMarcado)
        Me.gridBand16.Columns.Add(Me.colMinutosLaboresDiferencia)
        Me.gridBand16.MinWidth = 15
        Me.gridBand16.Name = "gridBand16"
        Me.gridBand16.VisibleIndex = 4
        Me.gridBand16.Width = 300
        '
        'colMinutosLaboresFijo
        '
        Me.colMinutosLaboresFijo.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutosLaboresFijo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosLaboresFijo.AppearanceHeader.Options.UseTextOptions = True
        Me.colMinutosLaboresFijo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosLaboresFijo.Caption = "Establecido"
        Me.colMinutosLaboresFijo.FieldName = "MinutosLaboresFijo"
        Me.colMinutosLaboresFijo.MinWidth = 30
        Me.colMinutosLaboresFijo.Name = "colMinutosLaboresFijo"
        Me.colMinutosLaboresFijo.OptionsColumn.AllowSize = False
        Me.colMinutosLaboresFijo.OptionsColumn.FixedWidth = True
        Me.colMinutosLaboresFijo.Visible = True
        Me.colMinutosLaboresFijo.Width = 105
        '
        'colMinutosLaboresMarcado
        '
        Me.colMinutosLaboresMarcado.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutosLaboresMarcado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosLaboresMarcado.AppearanceHeader.Options.UseTextOptions = True
        Me.colMinutosLaboresMarcado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosLaboresMarcado.Caption = "Marcado"
        Me.colMinutosLaboresMarcado.FieldName = "MinutosLaboresMarcado"
        Me.colMinutosLaboresMarcado.MinWidth = 30
        Me.colMinutosLaboresMarcado.Name = "colMinutosLaboresMarcado"
        Me.colMinutosLaboresMarcado.OptionsColumn.AllowSize = False
        Me.colMinutosLaboresMarcado.OptionsColumn.FixedWidth = True
        Me.colMinutosLaboresMarcado.Visible = True
        Me.colMinutosLaboresMarcado.Width = 105
        '
        'colMinutosLaboresDiferencia
        '
        Me.colMinutosLaboresDiferencia.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutosLaboresDiferencia.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosLaboresDiferencia.AppearanceHeader.Options.UseTextOptions = True
        Me.colMinutosLaboresDiferencia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMinutosLaboresDiferencia.Caption = "Diferencia"
        Me.colMinutosLaboresDiferencia.FieldName = "MinutosLaboresDiferencia"
        Me.colMinutosLaboresDiferencia.MinWidth = 30
        Me.colMinutosLaboresDiferencia.Name = "colMinutosLaboresDiferencia"
        Me.colMinutosLaboresDiferencia.OptionsColumn.AllowSize = False
        Me.colMinutosLaboresDiferencia.OptionsColumn.FixedWidth = True
        Me.colMinutosLaboresDiferencia.Visible = True
        Me.colMinutosLaboresDiferencia.Width = 90
        '
        'gridBand17
        '
        Me.gridBand17.Columns.Add(Me.colMotivoAusencia)
        Me.gridBand17.MinWidth = 15
        Me.gridBand17.Name = "gridBand17"
        Me.gridBand17.VisibleIndex = 5
        Me.gridBand17.Width = 225
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VListaAsistenciaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GridLevelNode1.LevelTemplate = Me.AdvBandedGridView2
        GridLevelNode1.RelationName = "vListaAsistencia_vListaAsitenciaDetalle"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 210)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lstDepartamentos, Me.lstPuestos, Me.btnMasOpciones})
        Me.GridControl1.Size = New System.Drawing.Size(1922, 685)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1, Me.AdvBandedGridView2})
        '
        'VListaAsistenciaBindingSource
        '
        Me.VListaAsistenciaBindingSource.DataMember = "vListaAsistencia"
        Me.VListaAsistenciaBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.AdvBandedGridView1.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.AdvBandedGridView1.BandPanelRowHeight = 37
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand3, Me.gridBand4, Me.gridBand5, Me.gridBand6, Me.gridBand7, Me.gridBand8, Me.gridBand9, Me.gridBand10, Me.GridBand1})
        Me.AdvBandedGridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdvBandedGridView1.ColumnPanelRowHeight = 51
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colidempleado, Me.colcodigoempleado, Me.colnombrelargo, Me.coldepartamento, Me.colpuesto, Me.coldia1, Me.coldia2, Me.coldia3, Me.coldia4, Me.coldia5, Me.coldia6, Me.coldia7, Me.colOpciones})
        Me.AdvBandedGridView1.DetailHeight = 512
        Me.AdvBandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        FormatConditionRuleValue8.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        GridFormatRule8.Name = "fDescansos"
        GridFormatRule8.Rule = FormatConditionRuleValue8
        GridFormatRule9.Name = "fFalta"
        GridFormatRule9.Rule = FormatConditionRuleValue9
        GridFormatRule10.Name = "fRetardo"
        GridFormatRule10.Rule = FormatConditionRuleValue10
        GridFormatRule11.Name = "fRetAcumulado"
        FormatConditionRuleContains1.Values = Nothing
        GridFormatRule11.Rule = FormatConditionRuleContains1
        GridFormatRule12.Name = "fHoraEx"
        FormatConditionRuleContains2.Values = Nothing
        GridFormatRule12.Rule = FormatConditionRuleContains2
        GridFormatRule13.Name = "fPermiso"
        GridFormatRule13.Rule = FormatConditionRuleValue11
        GridFormatRule14.Name = "fIncapacidad"
        GridFormatRule14.Rule = FormatConditionRuleValue12
        GridFormatRule15.Name = "fVacaciones"
        GridFormatRule15.Rule = FormatConditionRuleValue13
        GridFormatRule16.Name = "fSinHorario"
        GridFormatRule16.Rule = FormatConditionRuleValue14
        GridFormatRule17.Name = "Format0"
        GridFormatRule17.Rule = Nothing
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule8)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule9)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule10)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule11)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule12)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule13)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule14)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule15)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule16)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule17)
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.GroupCount = 1
        Me.AdvBandedGridView1.GroupFormat = "[#image]{1} {2}"
        Me.AdvBandedGridView1.GroupRowHeight = 44
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.AdvBandedGridView1.OptionsBehavior.Editable = False
        Me.AdvBandedGridView1.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[True]
        Me.AdvBandedGridView1.OptionsView.ShowAutoFilterRow = True
        Me.AdvBandedGridView1.OptionsView.ShowFooter = True
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.AdvBandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.AdvBandedGridView1.OptionsView.ShowViewCaption = True
        Me.AdvBandedGridView1.RowHeight = 37
        Me.AdvBandedGridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coldepartamento, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.AdvBandedGridView1.ViewCaption = "Periodo"
        Me.AdvBandedGridView1.ViewCaptionHeight = 51
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "Trabajador"
        Me.gridBand3.Columns.Add(Me.colcodigoempleado)
        Me.gridBand3.Columns.Add(Me.colnombrelargo)
        Me.gridBand3.Columns.Add(Me.colOpciones)
        Me.gridBand3.MinWidth = 15
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 0
        Me.gridBand3.Width = 450
        '
        'colcodigoempleado
        '
        Me.colcodigoempleado.AppearanceCell.Options.UseTextOptions = True
        Me.colcodigoempleado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodigoempleado.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodigoempleado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodigoempleado.Caption = "Clave"
        Me.colcodigoempleado.FieldName = "codigoempleado"
        Me.colcodigoempleado.MinWidth = 30
        Me.colcodigoempleado.Name = "colcodigoempleado"
        Me.colcodigoempleado.OptionsColumn.AllowSize = False
        Me.colcodigoempleado.OptionsColumn.FixedWidth = True
        Me.colcodigoempleado.Visible = True
        Me.colcodigoempleado.Width = 120
        '
        'colnombrelargo
        '
        Me.colnombrelargo.Caption = "Nombre"
        Me.colnombrelargo.FieldName = "nombrelargo"
        Me.colnombrelargo.MinWidth = 30
        Me.colnombrelargo.Name = "colnombrelargo"
        Me.colnombrelargo.OptionsColumn.AllowSize = False
        Me.colnombrelargo.OptionsColumn.FixedWidth = True
        Me.colnombrelargo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nombrelargo", "Empleados: {0}")})
        Me.colnombrelargo.Visible = True
        Me.colnombrelargo.Width = 300
        '
        'colOpciones
        '
        Me.colOpciones.ColumnEdit = Me.btnMasOpciones
        Me.colOpciones.FieldName = "Opciones"
        Me.colOpciones.MinWidth = 30
        Me.colOpciones.Name = "colOpciones"
        Me.colOpciones.OptionsColumn.AllowSize = False
        Me.colOpciones.OptionsColumn.FixedWidth = True
        Me.colOpciones.OptionsColumn.ShowCaption = False
        Me.colOpciones.OptionsFilter.AllowAutoFilter = False
        Me.colOpciones.OptionsFilter.AllowFilter = False
        Me.colOpciones.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[False]
        Me.colOpciones.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colOpciones.Visible = True
        Me.colOpciones.Width = 30
        '
        'btnMasOpciones
        '
        Me.btnMasOpciones.AutoHeight = False
        Me.btnMasOpciones.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnMasOpciones.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnMasOpciones.Name = "btnMasOpciones"
        '
        'gridBand4
        '
        Me.gridBand4.Caption = "Cargo"
        Me.gridBand4.Columns.Add(Me.coldepartamento)
        Me.gridBand4.Columns.Add(Me.colpuesto)
        Me.gridBand4.MinWidth = 15
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 1
        Me.gridBand4.Width = 585
        '
        'coldepartamento
        '
        Me.coldepartamento.Caption = "Departamento / Sucursal"
        Me.coldepartamento.ColumnEdit = Me.lstDepartamentos
        Me.coldepartamento.FieldName = "departamento"
        Me.coldepartamento.MinWidth = 30
        Me.coldepartamento.Name = "coldepartamento"
        Me.coldepartamento.OptionsColumn.AllowSize = False
        Me.coldepartamento.OptionsColumn.FixedWidth = True
        Me.coldepartamento.Visible = True
        Me.coldepartamento.Width = 255
        '
        'lstDepartamentos
        '
        Me.lstDepartamentos.AutoHeight = False
        Me.lstDepartamentos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstDepartamentos.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Departamento", "Departamento", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.lstDepartamentos.DataSource = Me.bindDepartamentos
        Me.lstDepartamentos.DisplayMember = "Departamento"
        Me.lstDepartamentos.Name = "lstDepartamentos"
        Me.lstDepartamentos.ValueMember = "Departamento"
        '
        'bindDepartamentos
        '
        Me.bindDepartamentos.DataMember = "vDepartamentos"
        Me.bindDepartamentos.DataSource = Me.AdminNETDataSet
        '
        'colpuesto
        '
        Me.colpuesto.Caption = "Puesto"
        Me.colpuesto.ColumnEdit = Me.lstPuestos
        Me.colpuesto.FieldName = "puesto"
        Me.colpuesto.MinWidth = 30
        Me.colpuesto.Name = "colpuesto"
        Me.colpuesto.OptionsColumn.AllowSize = False
        Me.colpuesto.OptionsColumn.FixedWidth = True
        Me.colpuesto.Visible = True
        Me.colpuesto.Width = 330
        '
        'lstPuestos
        '
        Me.lstPuestos.AutoHeight = False
        Me.lstPuestos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstPuestos.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "Puesto", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.lstPuestos.DataSource = Me.bindPuestos
        Me.lstPuestos.DisplayMember = "descripcion"
        Me.lstPuestos.Name = "lstPuestos"
        Me.lstPuestos.ValueMember = "descripcion"
        '
        'bindPuestos
        '
        Me.bindPuestos.DataMember = "Puestos"
        Me.bindPuestos.DataSource = Me.AdminNETDataSet
        '
        'gridBand5
        '
        Me.gridBand5.Caption = "Sábado"
        Me.gridBand5.Columns.Add(Me.coldia1)
        Me.gridBand5.MinWidth = 15
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.VisibleIndex = 2
        Me.gridBand5.Width = 120
        '
        'coldia1
        '
        Me.coldia1.AppearanceCell.Options.UseTextOptions = True
        Me.coldia1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldia1.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldia1.AppearanceHeader.Options.UseFont = True
        Me.coldia1.FieldName = "dia1"
        Me.coldia1.MinWidth = 30
        Me.coldia1.Name = "coldia1"
        Me.coldia1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldia1.OptionsColumn.AllowSize = False
        Me.coldia1.OptionsColumn.FixedWidth = True
        Me.coldia1.Visible = True
        Me.coldia1.Width = 120
        '
        'gridBand6
        '
        Me.gridBand6.Caption = "Domingo"
        Me.gridBand6.Columns.Add(Me.coldia2)
        Me.gridBand6.MinWidth = 15
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.VisibleIndex = 3
        Me.gridBand6.Width = 120
        '
        'coldia2
        '
        Me.coldia2.AppearanceCell.Options.UseTextOptions = True
        Me.coldia2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldia2.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldia2.AppearanceHeader.Options.UseFont = True
        Me.coldia2.FieldName = "dia2"
        Me.coldia2.MinWidth = 30
        Me.coldia2.Name = "coldia2"
        Me.coldia2.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldia2.OptionsColumn.AllowSize = False
        Me.coldia2.OptionsColumn.FixedWidth = True
        Me.coldia2.Visible = True
        Me.coldia2.Width = 120
        '
        'gridBand7
        '
        Me.gridBand7.Caption = "Lunes"
        Me.gridBand7.Columns.Add(Me.coldia3)
        Me.gridBand7.MinWidth = 15
        Me.gridBand7.Name = "gridBand7"
        Me.gridBand7.VisibleIndex = 4
        Me.gridBand7.Width = 120
        '
        'coldia3
        '
        Me.coldia3.AppearanceCell.Options.UseTextOptions = True
        Me.coldia3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldia3.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldia3.AppearanceHeader.Options.UseFont = True
        Me.coldia3.FieldName = "dia3"
        Me.coldia3.MinWidth = 30
        Me.coldia3.Name = "coldia3"
        Me.coldia3.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldia3.OptionsColumn.AllowSize = False
        Me.coldia3.OptionsColumn.FixedWidth = True
        Me.coldia3.Visible = True
        Me.coldia3.Width = 120
        '
        'gridBand8
        '
        Me.gridBand8.Caption = "Martes"
        Me.gridBand8.Columns.Add(Me.coldia4)
        Me.gridBand8.MinWidth = 15
        Me.gridBand8.Name = "gridBand8"
        Me.gridBand8.VisibleIndex = 5
        Me.gridBand8.Width = 120
        '
        'coldia4
        '
        Me.coldia4.AppearanceCell.Options.UseTextOptions = True
        Me.coldia4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldia4.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldia4.AppearanceHeader.Options.UseFont = True
        Me.coldia4.FieldName = "dia4"
        Me.coldia4.MinWidth = 30
        Me.coldia4.Name = "coldia4"
        Me.coldia4.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldia4.OptionsColumn.AllowSize = False
        Me.coldia4.OptionsColumn.FixedWidth = True
        Me.coldia4.Visible = True
        Me.coldia4.Width = 120
        '
        'gridBand9
        '
        Me.gridBand9.Caption = "Miércoles"
        Me.gridBand9.Columns.Add(Me.coldia5)
        Me.gridBand9.MinWidth = 15
        Me.gridBand9.Name = "gridBand9"
        Me.gridBand9.VisibleIndex = 6
        Me.gridBand9.Width = 120
        '
        'coldia5
        '
        Me.coldia5.AppearanceCell.Options.UseTextOptions = True
        Me.coldia5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldia5.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldia5.AppearanceHeader.Options.UseFont = True
        Me.coldia5.FieldName = "dia5"
        Me.coldia5.MinWidth = 30
        Me.coldia5.Name = "coldia5"
        Me.coldia5.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldia5.OptionsColumn.AllowSize = False
        Me.coldia5.OptionsColumn.FixedWidth = True
        Me.coldia5.Visible = True
        Me.coldia5.Width = 120
        '
        'gridBand10
        '
        Me.gridBand10.Caption = "Jueves"
        Me.gridBand10.Columns.Add(Me.coldia6)
        Me.gridBand10.MinWidth = 15
        Me.gridBand10.Name = "gridBand10"
        Me.gridBand10.VisibleIndex = 7
        Me.gridBand10.Width = 120
        '
        'coldia6
        '
        Me.coldia6.AppearanceCell.Options.UseTextOptions = True
        Me.coldia6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldia6.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldia6.AppearanceHeader.Options.UseFont = True
        Me.coldia6.FieldName = "dia6"
        Me.coldia6.MinWidth = 30
        Me.coldia6.Name = "coldia6"
        Me.coldia6.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldia6.OptionsColumn.AllowSize = False
        Me.coldia6.OptionsColumn.FixedWidth = True
        Me.coldia6.Visible = True
        Me.coldia6.Width = 120
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Viernes"
        Me.GridBand1.Columns.Add(Me.colidempleado)
        Me.GridBand1.Columns.Add(Me.coldia7)
        Me.GridBand1.MinWidth = 15
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 8
        Me.GridBand1.Width = 120
        '
        'colidempleado
        '
        Me.colidempleado.FieldName = "idempleado"
        Me.colidempleado.MinWidth = 30
        Me.colidempleado.Name = "colidempleado"
        Me.colidempleado.Width = 112
        '
        'coldia7
        '
        Me.coldia7.AppearanceCell.Options.UseTextOptions = True
        Me.coldia7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldia7.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldia7.AppearanceHeader.Options.UseFont = True
        Me.coldia7.FieldName = "dia7"
        Me.coldia7.MinWidth = 30
        Me.coldia7.Name = "coldia7"
        Me.coldia7.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldia7.OptionsColumn.AllowSize = False
        Me.coldia7.OptionsColumn.FixedWidth = True
        Me.coldia7.Visible = True
        Me.coldia7.Width = 120
        '
        'RibbonControl
        '
        Me.RibbonControl.EmptyAreaImageOptions.ImagePadding = New System.Windows.Forms.Padding(45, 44, 45, 44)
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnActualizar, Me.btnCalcular, Me.btnCerrar, Me.btnExportar, Me.btnHoja, Me.btnDescarga, Me.chRetardos, Me.chVacaciones, Me.chSinRegistro, Me.chRetAcum, Me.chDescansos, Me.chSinIncidentes, Me.chFaltas, Me.chOtros, Me.chTiempo, Me.chIncapacidades, Me.chPermisos, Me.btnMarcaPermiso, Me.btnMarcaDescanso, Me.btnRevierte, Me.txtSalidaReportes, Me.BarButtonItem1, Me.lblStatus, Me.chCastigo, Me.chMostrarTodo, Me.chNoIncidentes, Me.btnAutorizaciones, Me.btnReporteIncidencias, Me.btnTExtra})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RibbonControl.MaxItemId = 37
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.OptionsMenuMinWidth = 495
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtSalida})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl.Size = New System.Drawing.Size(1922, 210)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar"
        Me.btnActualizar.Id = 1
        Me.btnActualizar.ImageOptions.Image = CType(resources.GetObject("btnActualizar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageOptions.LargeImage = CType(resources.GetObject("btnActualizar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnCalcular
        '
        Me.btnCalcular.Caption = "Calcular"
        Me.btnCalcular.Id = 2
        Me.btnCalcular.ImageOptions.Image = CType(resources.GetObject("btnCalcular.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCalcular.ImageOptions.LargeImage = CType(resources.GetObject("btnCalcular.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCalcular.Name = "btnCalcular"
        '
        'btnCerrar
        '
        Me.btnCerrar.Caption = "Cerrar"
        Me.btnCerrar.Id = 3
        Me.btnCerrar.ImageOptions.Image = CType(resources.GetObject("btnCerrar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageOptions.LargeImage = CType(resources.GetObject("btnCerrar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCerrar.Name = "btnCerrar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Descargar a excel"
        Me.btnExportar.Id = 4
        Me.btnExportar.ImageOptions.Image = CType(resources.GetObject("btnExportar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportar.ImageOptions.LargeImage = CType(resources.GetObject("btnExportar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnHoja
        '
        Me.btnHoja.Caption = "Hoja de tiempo"
        Me.btnHoja.Id = 5
        Me.btnHoja.ImageOptions.Image = CType(resources.GetObject("btnHoja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHoja.ImageOptions.LargeImage = CType(resources.GetObject("btnHoja.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnHoja.Name = "btnHoja"
        '
        'btnDescarga
        '
        Me.btnDescarga.Caption = "Descargar"
        Me.btnDescarga.Id = 6
        Me.btnDescarga.ImageOptions.Image = CType(resources.GetObject("btnDescarga.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescarga.ImageOptions.LargeImage = CType(resources.GetObject("btnDescarga.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescarga.Name = "btnDescarga"
        '
        'chRetardos
        '
        Me.chRetardos.Caption = "Retardos"
        Me.chRetardos.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chRetardos.Id = 9
        Me.chRetardos.Name = "chRetardos"
        '
        'chVacaciones
        '
        Me.chVacaciones.Caption = "Vacaciones"
        Me.chVacaciones.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chVacaciones.Id = 10
        Me.chVacaciones.Name = "chVacaciones"
        '
        'chSinRegistro
        '
        Me.chSinRegistro.Caption = "Sin horario"
        Me.chSinRegistro.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chSinRegistro.Id = 11
        Me.chSinRegistro.Name = "chSinRegistro"
        '
        'chRetAcum
        '
        Me.chRetAcum.Caption = "Ret. acumulados"
        Me.chRetAcum.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chRetAcum.Id = 12
        Me.chRetAcum.Name = "chRetAcum"
        '
        'chDescansos
        '
        Me.chDescansos.Caption = "Descansos"
        Me.chDescansos.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chDescansos.Id = 13
        Me.chDescansos.Name = "chDescansos"
        '
        'chSinIncidentes
        '
        Me.chSinIncidentes.Caption = "Sin incidentes"
        Me.chSinIncidentes.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chSinIncidentes.Id = 14
        Me.chSinIncidentes.Name = "chSinIncidentes"
        '
        'chFaltas
        '
        Me.chFaltas.Caption = "Inasistencias"
        Me.chFaltas.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chFaltas.Id = 15
        Me.chFaltas.Name = "chFaltas"
        '
        'chOtros
        '
        Me.chOtros.Caption = "Sin usuario"
        Me.chOtros.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chOtros.Id = 16
        Me.chOtros.Name = "chOtros"
        '
        'chTiempo
        '
        Me.chTiempo.Caption = "Tiempo extra"
        Me.chTiempo.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chTiempo.Id = 17
        Me.chTiempo.Name = "chTiempo"
        '
        'chIncapacidades
        '
        Me.chIncapacidades.Caption = "Incapacidades"
        Me.chIncapacidades.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chIncapacidades.Id = 18
        Me.chIncapacidades.Name = "chIncapacidades"
        '
        'chPermisos
        '
        Me.chPermisos.Caption = "Permisos"
        Me.chPermisos.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chPermisos.Id = 19
        Me.chPermisos.Name = "chPermisos"
        '
        'btnMarcaPermiso
        '
        Me.btnMarcaPermiso.Caption = "Marcar como permiso"
        Me.btnMarcaPermiso.Id = 24
        Me.btnMarcaPermiso.Name = "btnMarcaPermiso"
        '
        'btnMarcaDescanso
        '
        Me.btnMarcaDescanso.Caption = "Marcar como descanso"
        Me.btnMarcaDescanso.Id = 25
        Me.btnMarcaDescanso.Name = "btnMarcaDescanso"
        '
        'btnRevierte
        '
        Me.btnRevierte.Caption = "Revierte"
        Me.btnRevierte.Id = 26
        Me.btnRevierte.Name = "btnRevierte"
        '
        'txtSalidaReportes
        '
        Me.txtSalidaReportes.Caption = "Salida"
        Me.txtSalidaReportes.Edit = Me.txtSalida
        Me.txtSalidaReportes.EditWidth = 150
        Me.txtSalidaReportes.Id = 27
        Me.txtSalidaReportes.ImageOptions.Image = CType(resources.GetObject("txtSalidaReportes.ImageOptions.Image"), System.Drawing.Image)
        Me.txtSalidaReportes.Name = "txtSalidaReportes"
        '
        'txtSalida
        '
        Me.txtSalida.AutoHeight = False
        Me.txtSalida.Name = "txtSalida"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Establecer directorio de salida"
        Me.BarButtonItem1.Id = 28
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'lblStatus
        '
        Me.lblStatus.Caption = " "
        Me.lblStatus.Id = 30
        Me.lblStatus.Name = "lblStatus"
        '
        'chCastigo
        '
        Me.chCastigo.Caption = "Sanciones"
        Me.chCastigo.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chCastigo.Id = 31
        Me.chCastigo.Name = "chCastigo"
        '
        'chMostrarTodo
        '
        Me.chMostrarTodo.BindableChecked = True
        Me.chMostrarTodo.Caption = "Mostrar todo"
        Me.chMostrarTodo.Checked = True
        Me.chMostrarTodo.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Standard
        Me.chMostrarTodo.Id = 32
        Me.chMostrarTodo.ImageOptions.Image = CType(resources.GetObject("chMostrarTodo.ImageOptions.Image"), System.Drawing.Image)
        Me.chMostrarTodo.ImageOptions.LargeImage = CType(resources.GetObject("chMostrarTodo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.chMostrarTodo.Name = "chMostrarTodo"
        '
        'chNoIncidentes
        '
        Me.chNoIncidentes.Caption = "Sin incidentes"
        Me.chNoIncidentes.Id = 33
        Me.chNoIncidentes.Name = "chNoIncidentes"
        '
        'btnAutorizaciones
        '
        Me.btnAutorizaciones.Caption = "Autorizaciones pendientes"
        Me.btnAutorizaciones.Id = 34
        Me.btnAutorizaciones.ImageOptions.Image = CType(resources.GetObject("btnAutorizaciones.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAutorizaciones.ImageOptions.LargeImage = CType(resources.GetObject("btnAutorizaciones.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAutorizaciones.Name = "btnAutorizaciones"
        '
        'btnReporteIncidencias
        '
        Me.btnReporteIncidencias.Caption = "Incidencias"
        Me.btnReporteIncidencias.Id = 35
        Me.btnReporteIncidencias.ImageOptions.SvgImage = CType(resources.GetObject("btnReporteIncidencias.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReporteIncidencias.Name = "btnReporteIncidencias"
        '
        'btnTExtra
        '
        Me.btnTExtra.Caption = "Tiempo Extra"
        Me.btnTExtra.Id = 36
        Me.btnTExtra.ImageOptions.SvgImage = CType(resources.GetObject("btnTExtra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTExtra.Name = "btnTExtra"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Acciones"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnActualizar)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCalcular, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCerrar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Periodo"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnExportar)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnHoja)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDescarga)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.txtSalidaReportes, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnReporteIncidencias, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTExtra)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Reportes"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chRetardos, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chVacaciones)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chSinRegistro)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chRetAcum)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chDescansos)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chFaltas)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chOtros)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chTiempo)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chIncapacidades)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chPermisos)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chCastigo)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chNoIncidentes)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.chMostrarTodo, True)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Filtros"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnAutorizaciones)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Autorizaciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblStatus)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 895)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1922, 33)
        '
        'backRefrescar
        '
        Me.backRefrescar.WorkerReportsProgress = True
        Me.backRefrescar.WorkerSupportsCancellation = True
        '
        'PopupMenu1
        '
        Me.PopupMenu1.ItemLinks.Add(Me.btnMarcaPermiso)
        Me.PopupMenu1.ItemLinks.Add(Me.btnMarcaDescanso)
        Me.PopupMenu1.ItemLinks.Add(Me.btnRevierte)
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl
        '
        'XtraFolderBrowserDialog1
        '
        Me.XtraFolderBrowserDialog1.SelectedPath = "XtraFolderBrowserDialog1"
        '
        'VListaAsistenciaTableAdapter
        '
        Me.VListaAsistenciaTableAdapter.ClearBeforeFill = True
        '
        'VListaAsitenciaDetalleTableAdapter1
        '
        Me.VListaAsitenciaDetalleTableAdapter1.ClearBeforeFill = True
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
        Me.Timer1.Interval = 60000
        '
        'frmListaAsistencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1922, 928)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmListaAsistencia"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Lista de asistencia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VListaAsistenciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMasOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bindDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstPuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bindPuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
