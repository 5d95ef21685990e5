Partial Class frmExpediente
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpediente))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.viewDetVacaciones = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdControlDia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdPeriodo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdTControlVacaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicial1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiasVacaciones1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiasDescanso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.ControlVacacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet1 = New DX_AdminRelojes.AdminNETDataSet()
        Me.viewVacaciones = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdEmpleado2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoAnio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaVence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiasVacaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiasAnteriores = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiasTotales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiasDisfrutados = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoDias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnGuardarExpediente = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTeclear = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReingresaUsuarioNoHuellas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReingresaUsuarioSiHuellas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTecleaClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReingresa2 = New DevExpress.XtraBars.BarButtonItem()
        Me.tnGuardarHorarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizaDetalle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuardaBonos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPeriodosBonos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistraBonos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBonosRegistro = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBonosIngresa = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBonos_Reg = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNuevoBono = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNuevoBon = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistraVacaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistraTiempo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescargaHoras = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescargaVacaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnArchivoAdjunta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnArchivoAbrir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnArchivoAbre = New DevExpress.XtraBars.BarButtonItem()
        Me.btnArchivoOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnArchivoDescarga = New DevExpress.XtraBars.BarButtonItem()
        Me.btnArchivoEliminar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstatus1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblPuestoDepto = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.lblContacto = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.lblNombre = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.txtApPaterno = New DevExpress.XtraEditors.TextEdit()
        Me.txtApMaterno = New DevExpress.XtraEditors.TextEdit()
        Me.datFechaNacimiento = New DevExpress.XtraEditors.DateEdit()
        Me.txtLugarNacimiento = New DevExpress.XtraEditors.TextEdit()
        Me.txtRefc = New DevExpress.XtraEditors.TextEdit()
        Me.txtNSS = New DevExpress.XtraEditors.TextEdit()
        Me.txtCodigoPostal = New DevExpress.XtraEditors.SpinEdit()
        Me.txtTelfono = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtCalle = New DevExpress.XtraEditors.TextEdit()
        Me.datFechaAlta = New DevExpress.XtraEditors.DateEdit()
        Me.txtClave = New DevExpress.XtraEditors.TextEdit()
        Me.lstPuesto = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstDepartamento = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClaveReloj = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtSexo = New DevExpress.XtraEditors.TextEdit()
        Me.txtEstadoCivil = New DevExpress.XtraEditors.TextEdit()
        Me.txtCurp = New DevExpress.XtraEditors.TextEdit()
        Me.txtMunicipio = New DevExpress.XtraEditors.TextEdit()
        Me.txtEstado = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem14 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.VArchivoEmpleadosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdEmpleado3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExtension = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabNavigationPage3 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.VChecadasDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colidempleado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraInicial_LaboresMarcada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraInicial_ComidaMarcada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraFinal_ComidaMarcada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraFinal_LaboresMarcada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VDetalleAsignacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdHorarioAsignacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdEmpleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiaSemana = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeSpanEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHoraFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeSpanEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHorasJornada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colHoraInicialAlimentos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeSpanEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHoraFinalAlimentos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeSpanEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHorasAlimentos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colHorasEfectivas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.TabNavigationPage4 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.lstAsignados = New DevExpress.XtraEditors.ListBoxControl()
        Me.lstDisponibles = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnAsignar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAsignarTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesasignar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesasignarTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem13 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem15 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem16 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem17 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabNavigationPage5 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage6 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.VTiempoExtraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdHoraExtra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHorasExtraCap = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHorasExtraAuto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiferenciaHoras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinutosExcluidos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VDetalleAsignacionesTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vDetalleAsignacionesTableAdapter()
        Me.VChecadasDetalleTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vChecadasDetalleTableAdapter()
        Me.ControlVacacionesTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.ControlVacacionesTableAdapter()
        Me.ControlVacacionesDiasTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.ControlVacacionesDiasTableAdapter()
        Me.VTiempoExtraTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vTiempoExtraTableAdapter()
        Me.VArchivoEmpleadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VArchivoEmpleadosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vArchivoEmpleadosTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.viewDetVacaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlVacacionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewVacaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPuestoDepto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContacto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApPaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApMaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFechaNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFechaNacimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLugarNacimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNSS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelfono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFechaAlta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstPuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstDepartamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClaveReloj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstadoCivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMunicipio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VArchivoEmpleadosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VChecadasDetalleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDetalleAsignacionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage4.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.lstAsignados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstDisponibles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage5.SuspendLayout()
        Me.TabNavigationPage6.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTiempoExtraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VArchivoEmpleadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'viewDetVacaciones
        '
        Me.viewDetVacaciones.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.viewDetVacaciones.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.viewDetVacaciones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdControlDia, Me.colIdPeriodo1, Me.colIdTControlVacaciones, Me.colFechaInicial1, Me.colFechaFinal1, Me.colDiasVacaciones1, Me.colDiasDescanso})
        Me.viewDetVacaciones.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewDetVacaciones.GridControl = Me.GridControl3
        Me.viewDetVacaciones.Name = "viewDetVacaciones"
        Me.viewDetVacaciones.OptionsView.ShowGroupPanel = False
        Me.viewDetVacaciones.OptionsView.ShowViewCaption = True
        Me.viewDetVacaciones.ViewCaption = "Dias de vacaciones disfrutados"
        '
        'colIdControlDia
        '
        Me.colIdControlDia.FieldName = "IdControlDia"
        Me.colIdControlDia.Name = "colIdControlDia"
        '
        'colIdPeriodo1
        '
        Me.colIdPeriodo1.FieldName = "IdPeriodo"
        Me.colIdPeriodo1.Name = "colIdPeriodo1"
        '
        'colIdTControlVacaciones
        '
        Me.colIdTControlVacaciones.FieldName = "IdTControlVacaciones"
        Me.colIdTControlVacaciones.Name = "colIdTControlVacaciones"
        '
        'colFechaInicial1
        '
        Me.colFechaInicial1.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaInicial1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaInicial1.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaInicial1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaInicial1.FieldName = "FechaInicial"
        Me.colFechaInicial1.Name = "colFechaInicial1"
        Me.colFechaInicial1.OptionsColumn.AllowEdit = False
        Me.colFechaInicial1.OptionsColumn.AllowSize = False
        Me.colFechaInicial1.OptionsColumn.FixedWidth = True
        Me.colFechaInicial1.Visible = True
        Me.colFechaInicial1.VisibleIndex = 0
        Me.colFechaInicial1.Width = 100
        '
        'colFechaFinal1
        '
        Me.colFechaFinal1.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaFinal1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaFinal1.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaFinal1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaFinal1.FieldName = "FechaFinal"
        Me.colFechaFinal1.Name = "colFechaFinal1"
        Me.colFechaFinal1.OptionsColumn.AllowEdit = False
        Me.colFechaFinal1.OptionsColumn.AllowSize = False
        Me.colFechaFinal1.OptionsColumn.FixedWidth = True
        Me.colFechaFinal1.Visible = True
        Me.colFechaFinal1.VisibleIndex = 1
        Me.colFechaFinal1.Width = 100
        '
        'colDiasVacaciones1
        '
        Me.colDiasVacaciones1.AppearanceCell.Options.UseTextOptions = True
        Me.colDiasVacaciones1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasVacaciones1.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiasVacaciones1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasVacaciones1.FieldName = "DiasVacaciones"
        Me.colDiasVacaciones1.Name = "colDiasVacaciones1"
        Me.colDiasVacaciones1.OptionsColumn.AllowEdit = False
        Me.colDiasVacaciones1.OptionsColumn.AllowSize = False
        Me.colDiasVacaciones1.OptionsColumn.FixedWidth = True
        Me.colDiasVacaciones1.Visible = True
        Me.colDiasVacaciones1.VisibleIndex = 2
        Me.colDiasVacaciones1.Width = 100
        '
        'colDiasDescanso
        '
        Me.colDiasDescanso.AppearanceCell.Options.UseTextOptions = True
        Me.colDiasDescanso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasDescanso.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiasDescanso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasDescanso.FieldName = "DiasDescanso"
        Me.colDiasDescanso.Name = "colDiasDescanso"
        Me.colDiasDescanso.OptionsColumn.AllowEdit = False
        Me.colDiasDescanso.OptionsColumn.AllowSize = False
        Me.colDiasDescanso.OptionsColumn.FixedWidth = True
        Me.colDiasDescanso.Visible = True
        Me.colDiasDescanso.VisibleIndex = 3
        Me.colDiasDescanso.Width = 100
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ControlVacacionesBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.viewDetVacaciones
        GridLevelNode1.RelationName = "ControlVacaciones_ControlVacacionesDias"
        Me.GridControl3.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.viewVacaciones
        Me.GridControl3.MenuManager = Me.RibbonControl
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(1059, 378)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewVacaciones, Me.viewDetVacaciones})
        '
        'ControlVacacionesBindingSource
        '
        Me.ControlVacacionesBindingSource.DataMember = "ControlVacaciones"
        Me.ControlVacacionesBindingSource.DataSource = Me.AdminNETDataSet1
        '
        'AdminNETDataSet1
        '
        Me.AdminNETDataSet1.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'viewVacaciones
        '
        Me.viewVacaciones.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.viewVacaciones.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.viewVacaciones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdPeriodo, Me.colIdEmpleado2, Me.colNoAnio, Me.colFechaInicial, Me.colFechaFinal, Me.colFechaVence, Me.colDiasVacaciones, Me.colDiasAnteriores, Me.colDiasTotales, Me.colDiasDisfrutados, Me.colSaldoDias, Me.colEstatus})
        Me.viewVacaciones.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colEstatus
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Gray
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "0"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.viewVacaciones.FormatRules.Add(GridFormatRule1)
        Me.viewVacaciones.GridControl = Me.GridControl3
        Me.viewVacaciones.Name = "viewVacaciones"
        Me.viewVacaciones.OptionsView.ShowGroupPanel = False
        Me.viewVacaciones.OptionsView.ShowViewCaption = True
        Me.viewVacaciones.ViewCaption = "Historial de periodos vacacionales"
        '
        'colIdPeriodo
        '
        Me.colIdPeriodo.FieldName = "IdPeriodo"
        Me.colIdPeriodo.Name = "colIdPeriodo"
        Me.colIdPeriodo.OptionsColumn.AllowEdit = False
        '
        'colIdEmpleado2
        '
        Me.colIdEmpleado2.FieldName = "IdEmpleado"
        Me.colIdEmpleado2.Name = "colIdEmpleado2"
        Me.colIdEmpleado2.OptionsColumn.AllowEdit = False
        '
        'colNoAnio
        '
        Me.colNoAnio.AppearanceCell.Options.UseTextOptions = True
        Me.colNoAnio.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNoAnio.AppearanceHeader.Options.UseTextOptions = True
        Me.colNoAnio.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNoAnio.Caption = "No. Año"
        Me.colNoAnio.FieldName = "NoAnio"
        Me.colNoAnio.Name = "colNoAnio"
        Me.colNoAnio.OptionsColumn.AllowEdit = False
        Me.colNoAnio.Visible = True
        Me.colNoAnio.VisibleIndex = 0
        '
        'colFechaInicial
        '
        Me.colFechaInicial.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaInicial.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaInicial.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaInicial.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaInicial.FieldName = "FechaInicial"
        Me.colFechaInicial.Name = "colFechaInicial"
        Me.colFechaInicial.OptionsColumn.AllowEdit = False
        Me.colFechaInicial.Visible = True
        Me.colFechaInicial.VisibleIndex = 1
        '
        'colFechaFinal
        '
        Me.colFechaFinal.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaFinal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaFinal.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaFinal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaFinal.FieldName = "FechaFinal"
        Me.colFechaFinal.Name = "colFechaFinal"
        Me.colFechaFinal.OptionsColumn.AllowEdit = False
        Me.colFechaFinal.Visible = True
        Me.colFechaFinal.VisibleIndex = 2
        '
        'colFechaVence
        '
        Me.colFechaVence.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaVence.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaVence.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaVence.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaVence.FieldName = "FechaVence"
        Me.colFechaVence.Name = "colFechaVence"
        Me.colFechaVence.OptionsColumn.AllowEdit = False
        Me.colFechaVence.Visible = True
        Me.colFechaVence.VisibleIndex = 3
        '
        'colDiasVacaciones
        '
        Me.colDiasVacaciones.AppearanceCell.Options.UseTextOptions = True
        Me.colDiasVacaciones.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasVacaciones.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiasVacaciones.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasVacaciones.FieldName = "DiasVacaciones"
        Me.colDiasVacaciones.Name = "colDiasVacaciones"
        Me.colDiasVacaciones.OptionsColumn.AllowEdit = False
        Me.colDiasVacaciones.Visible = True
        Me.colDiasVacaciones.VisibleIndex = 4
        '
        'colDiasAnteriores
        '
        Me.colDiasAnteriores.AppearanceCell.Options.UseTextOptions = True
        Me.colDiasAnteriores.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasAnteriores.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiasAnteriores.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasAnteriores.FieldName = "DiasAnteriores"
        Me.colDiasAnteriores.Name = "colDiasAnteriores"
        Me.colDiasAnteriores.OptionsColumn.AllowEdit = False
        Me.colDiasAnteriores.Visible = True
        Me.colDiasAnteriores.VisibleIndex = 5
        '
        'colDiasTotales
        '
        Me.colDiasTotales.AppearanceCell.Options.UseTextOptions = True
        Me.colDiasTotales.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasTotales.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiasTotales.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasTotales.FieldName = "DiasTotales"
        Me.colDiasTotales.Name = "colDiasTotales"
        Me.colDiasTotales.OptionsColumn.AllowEdit = False
        Me.colDiasTotales.Visible = True
        Me.colDiasTotales.VisibleIndex = 6
        '
        'colDiasDisfrutados
        '
        Me.colDiasDisfrutados.AppearanceCell.Options.UseTextOptions = True
        Me.colDiasDisfrutados.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasDisfrutados.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiasDisfrutados.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiasDisfrutados.FieldName = "DiasDisfrutados"
        Me.colDiasDisfrutados.Name = "colDiasDisfrutados"
        Me.colDiasDisfrutados.OptionsColumn.AllowEdit = False
        Me.colDiasDisfrutados.Visible = True
        Me.colDiasDisfrutados.VisibleIndex = 7
        '
        'colSaldoDias
        '
        Me.colSaldoDias.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colSaldoDias.AppearanceCell.ForeColor = System.Drawing.SystemColors.Highlight
        Me.colSaldoDias.AppearanceCell.Options.UseFont = True
        Me.colSaldoDias.AppearanceCell.Options.UseForeColor = True
        Me.colSaldoDias.AppearanceCell.Options.UseTextOptions = True
        Me.colSaldoDias.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSaldoDias.AppearanceHeader.Options.UseTextOptions = True
        Me.colSaldoDias.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSaldoDias.FieldName = "SaldoDias"
        Me.colSaldoDias.Name = "colSaldoDias"
        Me.colSaldoDias.OptionsColumn.AllowEdit = False
        Me.colSaldoDias.Visible = True
        Me.colSaldoDias.VisibleIndex = 8
        '
        'colEstatus
        '
        Me.colEstatus.FieldName = "Estatus"
        Me.colEstatus.Name = "colEstatus"
        Me.colEstatus.OptionsColumn.AllowEdit = False
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnGuardarExpediente, Me.btnTeclear, Me.btnReingresaUsuarioNoHuellas, Me.btnReingresaUsuarioSiHuellas, Me.btnTecleaClave, Me.btnReingresa2, Me.tnGuardarHorarios, Me.btnActualizaDetalle, Me.btnGuardaBonos, Me.btnPeriodosBonos, Me.btnRegistraBonos, Me.btnBonosRegistro, Me.btnBonosIngresa, Me.btnBonos_Reg, Me.btnNuevoBono, Me.btnNuevoBon, Me.btnRegistraVacaciones, Me.btnRegistraTiempo, Me.btnDescargaHoras, Me.btnDescargaVacaciones, Me.btnArchivoAdjunta, Me.btnArchivoAbrir, Me.btnArchivoAbre, Me.btnArchivoOpen, Me.btnArchivoDescarga, Me.btnArchivoEliminar})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 28
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage6})
        Me.RibbonControl.Size = New System.Drawing.Size(1059, 155)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnGuardarExpediente
        '
        Me.btnGuardarExpediente.Caption = "Guardar"
        Me.btnGuardarExpediente.Id = 1
        Me.btnGuardarExpediente.ImageOptions.Image = CType(resources.GetObject("btnGuardarExpediente.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuardarExpediente.ImageOptions.LargeImage = CType(resources.GetObject("btnGuardarExpediente.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuardarExpediente.Name = "btnGuardarExpediente"
        '
        'btnTeclear
        '
        Me.btnTeclear.Caption = "Teclear clave"
        Me.btnTeclear.Id = 2
        Me.btnTeclear.Name = "btnTeclear"
        '
        'btnReingresaUsuarioNoHuellas
        '
        Me.btnReingresaUsuarioNoHuellas.Caption = "Reingresar usuario (Eliminar huellas)"
        Me.btnReingresaUsuarioNoHuellas.Id = 3
        Me.btnReingresaUsuarioNoHuellas.ImageOptions.SvgImage = CType(resources.GetObject("btnReingresaUsuarioNoHuellas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReingresaUsuarioNoHuellas.Name = "btnReingresaUsuarioNoHuellas"
        '
        'btnReingresaUsuarioSiHuellas
        '
        Me.btnReingresaUsuarioSiHuellas.Caption = "Reingresar usuario (conservar huellas)"
        Me.btnReingresaUsuarioSiHuellas.Id = 4
        Me.btnReingresaUsuarioSiHuellas.ImageOptions.SvgImage = CType(resources.GetObject("btnReingresaUsuarioSiHuellas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReingresaUsuarioSiHuellas.Name = "btnReingresaUsuarioSiHuellas"
        '
        'btnTecleaClave
        '
        Me.btnTecleaClave.Caption = "Teclear clave"
        Me.btnTecleaClave.Id = 5
        Me.btnTecleaClave.ImageOptions.SvgImage = CType(resources.GetObject("btnTecleaClave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTecleaClave.Name = "btnTecleaClave"
        '
        'btnReingresa2
        '
        Me.btnReingresa2.Caption = "Reingresa usuario (eliminar huellas)"
        Me.btnReingresa2.Id = 6
        Me.btnReingresa2.ImageOptions.SvgImage = CType(resources.GetObject("btnReingresa2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReingresa2.Name = "btnReingresa2"
        '
        'tnGuardarHorarios
        '
        Me.tnGuardarHorarios.Caption = "Guardar cambios al horario"
        Me.tnGuardarHorarios.Enabled = False
        Me.tnGuardarHorarios.Id = 7
        Me.tnGuardarHorarios.ImageOptions.SvgImage = CType(resources.GetObject("tnGuardarHorarios.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tnGuardarHorarios.Name = "tnGuardarHorarios"
        '
        'btnActualizaDetalle
        '
        Me.btnActualizaDetalle.Caption = "Actualiza detalle incidentes"
        Me.btnActualizaDetalle.Id = 8
        Me.btnActualizaDetalle.ImageOptions.Image = CType(resources.GetObject("btnActualizaDetalle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizaDetalle.ImageOptions.LargeImage = CType(resources.GetObject("btnActualizaDetalle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnActualizaDetalle.Name = "btnActualizaDetalle"
        '
        'btnGuardaBonos
        '
        Me.btnGuardaBonos.Caption = "Guarda relación de bonos"
        Me.btnGuardaBonos.Enabled = False
        Me.btnGuardaBonos.Id = 9
        Me.btnGuardaBonos.ImageOptions.Image = CType(resources.GetObject("btnGuardaBonos.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuardaBonos.ImageOptions.LargeImage = CType(resources.GetObject("btnGuardaBonos.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuardaBonos.Name = "btnGuardaBonos"
        '
        'btnPeriodosBonos
        '
        Me.btnPeriodosBonos.Caption = "BarButtonItem1"
        Me.btnPeriodosBonos.Id = 10
        Me.btnPeriodosBonos.Name = "btnPeriodosBonos"
        '
        'btnRegistraBonos
        '
        Me.btnRegistraBonos.Caption = "BarButtonItem1"
        Me.btnRegistraBonos.Id = 12
        Me.btnRegistraBonos.Name = "btnRegistraBonos"
        '
        'btnBonosRegistro
        '
        Me.btnBonosRegistro.Caption = "BarButtonItem1"
        Me.btnBonosRegistro.Id = 13
        Me.btnBonosRegistro.Name = "btnBonosRegistro"
        '
        'btnBonosIngresa
        '
        Me.btnBonosIngresa.Caption = "BarButtonItem1"
        Me.btnBonosIngresa.Id = 14
        Me.btnBonosIngresa.Name = "btnBonosIngresa"
        '
        'btnBonos_Reg
        '
        Me.btnBonos_Reg.Caption = "BarButtonItem1"
        Me.btnBonos_Reg.Id = 15
        Me.btnBonos_Reg.Name = "btnBonos_Reg"
        '
        'btnNuevoBono
        '
        Me.btnNuevoBono.Caption = "BarButtonItem1"
        Me.btnNuevoBono.Id = 16
        Me.btnNuevoBono.Name = "btnNuevoBono"
        '
        'btnNuevoBon
        '
        Me.btnNuevoBon.Caption = "Registro de bonos"
        Me.btnNuevoBon.Id = 17
        Me.btnNuevoBon.ImageOptions.Image = CType(resources.GetObject("btnNuevoBon.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNuevoBon.ImageOptions.LargeImage = CType(resources.GetObject("btnNuevoBon.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNuevoBon.Name = "btnNuevoBon"
        '
        'btnRegistraVacaciones
        '
        Me.btnRegistraVacaciones.Caption = "Registrar dias"
        Me.btnRegistraVacaciones.Id = 18
        Me.btnRegistraVacaciones.ImageOptions.Image = CType(resources.GetObject("btnRegistraVacaciones.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRegistraVacaciones.ImageOptions.LargeImage = CType(resources.GetObject("btnRegistraVacaciones.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRegistraVacaciones.Name = "btnRegistraVacaciones"
        '
        'btnRegistraTiempo
        '
        Me.btnRegistraTiempo.Caption = "Registra tiempo extra"
        Me.btnRegistraTiempo.Id = 19
        Me.btnRegistraTiempo.ImageOptions.Image = CType(resources.GetObject("btnRegistraTiempo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRegistraTiempo.ImageOptions.LargeImage = CType(resources.GetObject("btnRegistraTiempo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRegistraTiempo.Name = "btnRegistraTiempo"
        '
        'btnDescargaHoras
        '
        Me.btnDescargaHoras.Caption = "Descargar a excel"
        Me.btnDescargaHoras.Id = 20
        Me.btnDescargaHoras.ImageOptions.Image = CType(resources.GetObject("btnDescargaHoras.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescargaHoras.ImageOptions.LargeImage = CType(resources.GetObject("btnDescargaHoras.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescargaHoras.Name = "btnDescargaHoras"
        '
        'btnDescargaVacaciones
        '
        Me.btnDescargaVacaciones.Caption = "Descargar a excel"
        Me.btnDescargaVacaciones.Id = 21
        Me.btnDescargaVacaciones.ImageOptions.Image = CType(resources.GetObject("btnDescargaVacaciones.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescargaVacaciones.ImageOptions.LargeImage = CType(resources.GetObject("btnDescargaVacaciones.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescargaVacaciones.Name = "btnDescargaVacaciones"
        '
        'btnArchivoAdjunta
        '
        Me.btnArchivoAdjunta.Caption = "Adjuntar nuevo archivo"
        Me.btnArchivoAdjunta.Id = 22
        Me.btnArchivoAdjunta.ImageOptions.Image = CType(resources.GetObject("btnArchivoAdjunta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnArchivoAdjunta.ImageOptions.LargeImage = CType(resources.GetObject("btnArchivoAdjunta.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnArchivoAdjunta.Name = "btnArchivoAdjunta"
        '
        'btnArchivoAbrir
        '
        Me.btnArchivoAbrir.Caption = "Abrir archivo"
        Me.btnArchivoAbrir.Enabled = False
        Me.btnArchivoAbrir.Id = 23
        Me.btnArchivoAbrir.ImageOptions.Image = CType(resources.GetObject("btnArchivoAbrir.ImageOptions.Image"), System.Drawing.Image)
        Me.btnArchivoAbrir.ImageOptions.LargeImage = CType(resources.GetObject("btnArchivoAbrir.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnArchivoAbrir.Name = "btnArchivoAbrir"
        '
        'btnArchivoAbre
        '
        Me.btnArchivoAbre.Caption = "BarButtonItem1"
        Me.btnArchivoAbre.Id = 24
        Me.btnArchivoAbre.Name = "btnArchivoAbre"
        '
        'btnArchivoOpen
        '
        Me.btnArchivoOpen.Caption = "BarButtonItem1"
        Me.btnArchivoOpen.Id = 25
        Me.btnArchivoOpen.Name = "btnArchivoOpen"
        '
        'btnArchivoDescarga
        '
        Me.btnArchivoDescarga.Caption = "Descargar todo"
        Me.btnArchivoDescarga.Id = 26
        Me.btnArchivoDescarga.ImageOptions.Image = CType(resources.GetObject("btnArchivoDescarga.ImageOptions.Image"), System.Drawing.Image)
        Me.btnArchivoDescarga.ImageOptions.LargeImage = CType(resources.GetObject("btnArchivoDescarga.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnArchivoDescarga.Name = "btnArchivoDescarga"
        '
        'btnArchivoEliminar
        '
        Me.btnArchivoEliminar.Caption = "Eliminar archivo"
        Me.btnArchivoEliminar.Enabled = False
        Me.btnArchivoEliminar.Id = 27
        Me.btnArchivoEliminar.ImageOptions.Image = CType(resources.GetObject("btnArchivoEliminar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnArchivoEliminar.ImageOptions.LargeImage = CType(resources.GetObject("btnArchivoEliminar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnArchivoEliminar.Name = "btnArchivoEliminar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Inicio"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuardarExpediente)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTecleaClave)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnReingresaUsuarioSiHuellas)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnReingresa2)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Enlace a relojes"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Horarios"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.tnGuardarHorarios)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnActualizaDetalle)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Acciones"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Bonos"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnGuardaBonos)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnNuevoBon, True)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Acciones"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Vacaciones"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnRegistraVacaciones)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnDescargaVacaciones)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Acciones"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Tiempo extra"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnRegistraTiempo)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnDescargaHoras)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Acciones"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Archivos"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnArchivoAdjunta)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnArchivoAbrir, True)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnArchivoDescarga)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnArchivoEliminar, True)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 662)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1059, 23)
        Me.RibbonStatusBar.Visible = False
        '
        'colTipo
        '
        Me.colTipo.Caption = "Incidente"
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.OptionsColumn.AllowEdit = False
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 5
        '
        'colEstatus1
        '
        Me.colEstatus1.FieldName = "Estatus"
        Me.colEstatus1.Name = "colEstatus1"
        Me.colEstatus1.OptionsColumn.AllowEdit = False
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 155)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(1059, 100)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPuestoDepto, Me.lblContacto, Me.lblNombre, Me.EmptySpaceItem1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(1059, 100)
        Me.Root.TextVisible = False
        '
        'lblPuestoDepto
        '
        Me.lblPuestoDepto.AllowHotTrack = False
        Me.lblPuestoDepto.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPuestoDepto.AppearanceItemCaption.Options.UseFont = True
        Me.lblPuestoDepto.Location = New System.Drawing.Point(0, 44)
        Me.lblPuestoDepto.Name = "lblPuestoDepto"
        Me.lblPuestoDepto.Size = New System.Drawing.Size(1039, 17)
        Me.lblPuestoDepto.TextSize = New System.Drawing.Size(159, 13)
        '
        'lblContacto
        '
        Me.lblContacto.AllowHotTrack = False
        Me.lblContacto.AppearanceItemCaption.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblContacto.AppearanceItemCaption.Options.UseForeColor = True
        Me.lblContacto.Location = New System.Drawing.Point(0, 61)
        Me.lblContacto.Name = "lblContacto"
        Me.lblContacto.Size = New System.Drawing.Size(1039, 19)
        Me.lblContacto.TextSize = New System.Drawing.Size(159, 15)
        '
        'lblNombre
        '
        Me.lblNombre.AllowHotTrack = False
        Me.lblNombre.AppearanceItemCaption.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.lblNombre.AppearanceItemCaption.Options.UseFont = True
        Me.lblNombre.Location = New System.Drawing.Point(0, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(1039, 29)
        Me.lblNombre.TextSize = New System.Drawing.Size(159, 25)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 29)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1039, 15)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage3)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage4)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage5)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage6)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(0, 255)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage3, Me.TabNavigationPage4, Me.TabNavigationPage5, Me.TabNavigationPage6, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(1059, 407)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage2
        Me.TabPane1.Size = New System.Drawing.Size(1059, 407)
        Me.TabPane1.TabIndex = 3
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "Información"
        Me.TabNavigationPage1.Controls.Add(Me.LayoutControl2)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(1059, 378)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.txtNombre)
        Me.LayoutControl2.Controls.Add(Me.txtApPaterno)
        Me.LayoutControl2.Controls.Add(Me.txtApMaterno)
        Me.LayoutControl2.Controls.Add(Me.datFechaNacimiento)
        Me.LayoutControl2.Controls.Add(Me.txtLugarNacimiento)
        Me.LayoutControl2.Controls.Add(Me.txtRefc)
        Me.LayoutControl2.Controls.Add(Me.txtNSS)
        Me.LayoutControl2.Controls.Add(Me.txtCodigoPostal)
        Me.LayoutControl2.Controls.Add(Me.txtTelfono)
        Me.LayoutControl2.Controls.Add(Me.txtEmail)
        Me.LayoutControl2.Controls.Add(Me.txtCalle)
        Me.LayoutControl2.Controls.Add(Me.datFechaAlta)
        Me.LayoutControl2.Controls.Add(Me.txtClave)
        Me.LayoutControl2.Controls.Add(Me.lstPuesto)
        Me.LayoutControl2.Controls.Add(Me.lstDepartamento)
        Me.LayoutControl2.Controls.Add(Me.btnClaveReloj)
        Me.LayoutControl2.Controls.Add(Me.txtSexo)
        Me.LayoutControl2.Controls.Add(Me.txtEstadoCivil)
        Me.LayoutControl2.Controls.Add(Me.txtCurp)
        Me.LayoutControl2.Controls.Add(Me.txtMunicipio)
        Me.LayoutControl2.Controls.Add(Me.txtEstado)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup1
        Me.LayoutControl2.Size = New System.Drawing.Size(1059, 378)
        Me.LayoutControl2.TabIndex = 2
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'txtNombre
        '
        Me.txtNombre.Enabled = False
        Me.txtNombre.Location = New System.Drawing.Point(121, 43)
        Me.txtNombre.MenuManager = Me.RibbonControl
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(170, 22)
        Me.txtNombre.StyleController = Me.LayoutControl2
        Me.txtNombre.TabIndex = 5
        '
        'txtApPaterno
        '
        Me.txtApPaterno.Enabled = False
        Me.txtApPaterno.Location = New System.Drawing.Point(121, 69)
        Me.txtApPaterno.MenuManager = Me.RibbonControl
        Me.txtApPaterno.Name = "txtApPaterno"
        Me.txtApPaterno.Size = New System.Drawing.Size(170, 22)
        Me.txtApPaterno.StyleController = Me.LayoutControl2
        Me.txtApPaterno.TabIndex = 6
        '
        'txtApMaterno
        '
        Me.txtApMaterno.Enabled = False
        Me.txtApMaterno.Location = New System.Drawing.Point(392, 69)
        Me.txtApMaterno.MenuManager = Me.RibbonControl
        Me.txtApMaterno.Name = "txtApMaterno"
        Me.txtApMaterno.Size = New System.Drawing.Size(159, 22)
        Me.txtApMaterno.StyleController = Me.LayoutControl2
        Me.txtApMaterno.TabIndex = 7
        '
        'datFechaNacimiento
        '
        Me.datFechaNacimiento.EditValue = Nothing
        Me.datFechaNacimiento.Enabled = False
        Me.datFechaNacimiento.Location = New System.Drawing.Point(121, 95)
        Me.datFechaNacimiento.MenuManager = Me.RibbonControl
        Me.datFechaNacimiento.Name = "datFechaNacimiento"
        Me.datFechaNacimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaNacimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaNacimiento.Size = New System.Drawing.Size(170, 22)
        Me.datFechaNacimiento.StyleController = Me.LayoutControl2
        Me.datFechaNacimiento.TabIndex = 8
        '
        'txtLugarNacimiento
        '
        Me.txtLugarNacimiento.Enabled = False
        Me.txtLugarNacimiento.Location = New System.Drawing.Point(392, 95)
        Me.txtLugarNacimiento.MenuManager = Me.RibbonControl
        Me.txtLugarNacimiento.Name = "txtLugarNacimiento"
        Me.txtLugarNacimiento.Size = New System.Drawing.Size(159, 22)
        Me.txtLugarNacimiento.StyleController = Me.LayoutControl2
        Me.txtLugarNacimiento.TabIndex = 9
        '
        'txtRefc
        '
        Me.txtRefc.Enabled = False
        Me.txtRefc.Location = New System.Drawing.Point(392, 147)
        Me.txtRefc.MenuManager = Me.RibbonControl
        Me.txtRefc.Name = "txtRefc"
        Me.txtRefc.Size = New System.Drawing.Size(159, 22)
        Me.txtRefc.StyleController = Me.LayoutControl2
        Me.txtRefc.TabIndex = 11
        '
        'txtNSS
        '
        Me.txtNSS.Enabled = False
        Me.txtNSS.Location = New System.Drawing.Point(121, 173)
        Me.txtNSS.MenuManager = Me.RibbonControl
        Me.txtNSS.Name = "txtNSS"
        Me.txtNSS.Size = New System.Drawing.Size(170, 22)
        Me.txtNSS.StyleController = Me.LayoutControl2
        Me.txtNSS.TabIndex = 13
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCodigoPostal.Enabled = False
        Me.txtCodigoPostal.Location = New System.Drawing.Point(676, 121)
        Me.txtCodigoPostal.MenuManager = Me.RibbonControl
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCodigoPostal.Size = New System.Drawing.Size(143, 22)
        Me.txtCodigoPostal.StyleController = Me.LayoutControl2
        Me.txtCodigoPostal.TabIndex = 16
        '
        'txtTelfono
        '
        Me.txtTelfono.Location = New System.Drawing.Point(676, 186)
        Me.txtTelfono.MenuManager = Me.RibbonControl
        Me.txtTelfono.Name = "txtTelfono"
        Me.txtTelfono.Size = New System.Drawing.Size(143, 22)
        Me.txtTelfono.StyleController = Me.LayoutControl2
        Me.txtTelfono.TabIndex = 20
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(676, 160)
        Me.txtEmail.MenuManager = Me.RibbonControl
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(359, 22)
        Me.txtEmail.StyleController = Me.LayoutControl2
        Me.txtEmail.TabIndex = 21
        '
        'txtCalle
        '
        Me.txtCalle.Enabled = False
        Me.txtCalle.Location = New System.Drawing.Point(676, 43)
        Me.txtCalle.MenuManager = Me.RibbonControl
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.Size = New System.Drawing.Size(359, 22)
        Me.txtCalle.StyleController = Me.LayoutControl2
        Me.txtCalle.TabIndex = 24
        '
        'datFechaAlta
        '
        Me.datFechaAlta.EditValue = Nothing
        Me.datFechaAlta.Enabled = False
        Me.datFechaAlta.Location = New System.Drawing.Point(121, 242)
        Me.datFechaAlta.MenuManager = Me.RibbonControl
        Me.datFechaAlta.Name = "datFechaAlta"
        Me.datFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaAlta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaAlta.Size = New System.Drawing.Size(169, 22)
        Me.datFechaAlta.StyleController = Me.LayoutControl2
        Me.datFechaAlta.TabIndex = 25
        '
        'txtClave
        '
        Me.txtClave.Enabled = False
        Me.txtClave.Location = New System.Drawing.Point(121, 268)
        Me.txtClave.MenuManager = Me.RibbonControl
        Me.txtClave.Name = "txtClave"
        Me.txtClave.Size = New System.Drawing.Size(169, 22)
        Me.txtClave.StyleController = Me.LayoutControl2
        Me.txtClave.TabIndex = 26
        '
        'lstPuesto
        '
        Me.lstPuesto.Location = New System.Drawing.Point(391, 294)
        Me.lstPuesto.MenuManager = Me.RibbonControl
        Me.lstPuesto.Name = "lstPuesto"
        Me.lstPuesto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstPuesto.Size = New System.Drawing.Size(160, 22)
        Me.lstPuesto.StyleController = Me.LayoutControl2
        Me.lstPuesto.TabIndex = 30
        '
        'lstDepartamento
        '
        Me.lstDepartamento.Location = New System.Drawing.Point(121, 294)
        Me.lstDepartamento.MenuManager = Me.RibbonControl
        Me.lstDepartamento.Name = "lstDepartamento"
        Me.lstDepartamento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstDepartamento.Size = New System.Drawing.Size(169, 22)
        Me.lstDepartamento.StyleController = Me.LayoutControl2
        Me.lstDepartamento.TabIndex = 31
        '
        'btnClaveReloj
        '
        Me.btnClaveReloj.Location = New System.Drawing.Point(121, 320)
        Me.btnClaveReloj.MenuManager = Me.RibbonControl
        Me.btnClaveReloj.Name = "btnClaveReloj"
        Me.btnClaveReloj.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnClaveReloj.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.btnClaveReloj.Size = New System.Drawing.Size(169, 22)
        Me.btnClaveReloj.StyleController = Me.LayoutControl2
        Me.btnClaveReloj.TabIndex = 32
        '
        'txtSexo
        '
        Me.txtSexo.Enabled = False
        Me.txtSexo.Location = New System.Drawing.Point(121, 121)
        Me.txtSexo.MenuManager = Me.RibbonControl
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New System.Drawing.Size(170, 22)
        Me.txtSexo.StyleController = Me.LayoutControl2
        Me.txtSexo.TabIndex = 10
        '
        'txtEstadoCivil
        '
        Me.txtEstadoCivil.Enabled = False
        Me.txtEstadoCivil.Location = New System.Drawing.Point(392, 121)
        Me.txtEstadoCivil.MenuManager = Me.RibbonControl
        Me.txtEstadoCivil.Name = "txtEstadoCivil"
        Me.txtEstadoCivil.Size = New System.Drawing.Size(159, 22)
        Me.txtEstadoCivil.StyleController = Me.LayoutControl2
        Me.txtEstadoCivil.TabIndex = 15
        '
        'txtCurp
        '
        Me.txtCurp.Enabled = False
        Me.txtCurp.Location = New System.Drawing.Point(121, 147)
        Me.txtCurp.MenuManager = Me.RibbonControl
        Me.txtCurp.Name = "txtCurp"
        Me.txtCurp.Size = New System.Drawing.Size(170, 22)
        Me.txtCurp.StyleController = Me.LayoutControl2
        Me.txtCurp.TabIndex = 4
        '
        'txtMunicipio
        '
        Me.txtMunicipio.Enabled = False
        Me.txtMunicipio.Location = New System.Drawing.Point(676, 69)
        Me.txtMunicipio.MenuManager = Me.RibbonControl
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(143, 22)
        Me.txtMunicipio.StyleController = Me.LayoutControl2
        Me.txtMunicipio.TabIndex = 18
        '
        'txtEstado
        '
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(676, 95)
        Me.txtEstado.MenuManager = Me.RibbonControl
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(143, 22)
        Me.txtEstado.StyleController = Me.LayoutControl2
        Me.txtEstado.TabIndex = 17
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup4, Me.LayoutControlGroup3})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1059, 378)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.ExpandButtonVisible = True
        Me.LayoutControlGroup2.ExpandOnDoubleClick = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem10, Me.LayoutControlItem4, Me.LayoutControlItem7, Me.LayoutControlItem12, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.LayoutControlItem8, Me.EmptySpaceItem11, Me.LayoutControlItem6})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(555, 199)
        Me.LayoutControlGroup2.Text = "Personal"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtNombre
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem2.Text = "Nombre"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtApPaterno
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem3.Text = "Ap. Paterno"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.datFechaNacimiento
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem5.Text = "Fecha nacimiento"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.txtNSS
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem10.Text = "N.S.S."
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtApMaterno
        Me.LayoutControlItem4.Location = New System.Drawing.Point(271, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(260, 26)
        Me.LayoutControlItem4.Text = "Ap. Materno"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtSexo
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem7.Text = "Sexo"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtEstadoCivil
        Me.LayoutControlItem12.Location = New System.Drawing.Point(271, 78)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(260, 26)
        Me.LayoutControlItem12.Text = "Estado civil"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(94, 15)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(271, 130)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(260, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtCurp
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem1.Text = "C.U.R.P."
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtRefc
        Me.LayoutControlItem8.Location = New System.Drawing.Point(271, 104)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(260, 26)
        Me.LayoutControlItem8.Text = "R.F.C."
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(94, 15)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(271, 0)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(260, 26)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtLugarNacimiento
        Me.LayoutControlItem6.Location = New System.Drawing.Point(271, 52)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(260, 26)
        Me.LayoutControlItem6.Text = "Lugar nacimiento"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.ExpandButtonVisible = True
        Me.LayoutControlGroup4.ExpandOnDoubleClick = True
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem28, Me.EmptySpaceItem6, Me.EmptySpaceItem7, Me.LayoutControlItem27, Me.LayoutControlItem9, Me.EmptySpaceItem10})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 199)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(555, 159)
        Me.LayoutControlGroup4.Text = "Laboral"
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.datFechaAlta
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(270, 26)
        Me.LayoutControlItem22.Text = "Fecha de alta"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.txtClave
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(270, 26)
        Me.LayoutControlItem23.Text = "Clave "
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.lstDepartamento
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(270, 26)
        Me.LayoutControlItem28.Text = "Departamento"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(94, 15)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(270, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(261, 26)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(270, 26)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(261, 26)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.lstPuesto
        Me.LayoutControlItem27.Location = New System.Drawing.Point(270, 52)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem27.Text = "Puesto"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnClaveReloj
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(270, 38)
        Me.LayoutControlItem9.Text = "Clave reloj"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(94, 15)
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(270, 78)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(261, 38)
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.ExpandButtonVisible = True
        Me.LayoutControlGroup3.ExpandOnDoubleClick = True
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem18, Me.LayoutControlItem17, Me.LayoutControlItem21, Me.LayoutControlItem15, Me.LayoutControlItem14, Me.EmptySpaceItem4, Me.LayoutControlItem13, Me.EmptySpaceItem14, Me.EmptySpaceItem3, Me.EmptySpaceItem5, Me.EmptySpaceItem8})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(555, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(484, 358)
        Me.LayoutControlGroup3.Text = "Contacto y domicilio"
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.txtEmail
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 117)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(460, 26)
        Me.LayoutControlItem18.Text = "Email"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.txtTelfono
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 143)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(244, 26)
        Me.LayoutControlItem17.Text = "Telefono"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.txtCalle
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(460, 26)
        Me.LayoutControlItem21.Text = "Calle"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.txtMunicipio
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(244, 26)
        Me.LayoutControlItem15.Text = "Municipio"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(94, 15)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtEstado
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(244, 26)
        Me.LayoutControlItem14.Text = "Estado"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(94, 15)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(244, 26)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(216, 52)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.txtCodigoPostal
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(244, 26)
        Me.LayoutControlItem13.Text = "Codigo postal"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(94, 15)
        '
        'EmptySpaceItem14
        '
        Me.EmptySpaceItem14.AllowHotTrack = False
        Me.EmptySpaceItem14.Location = New System.Drawing.Point(244, 78)
        Me.EmptySpaceItem14.Name = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Size = New System.Drawing.Size(216, 26)
        Me.EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(460, 13)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 169)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(460, 146)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(244, 143)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(216, 26)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "Archivos"
        Me.TabNavigationPage2.Controls.Add(Me.GridControl5)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(1059, 378)
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.VArchivoEmpleadosBindingSource1
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView4
        Me.GridControl5.MenuManager = Me.RibbonControl
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(1059, 378)
        Me.GridControl5.TabIndex = 0
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'VArchivoEmpleadosBindingSource1
        '
        Me.VArchivoEmpleadosBindingSource1.DataMember = "vArchivoEmpleados"
        Me.VArchivoEmpleadosBindingSource1.DataSource = Me.AdminNETDataSet1
        '
        'GridView4
        '
        Me.GridView4.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView4.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdEmpleado3, Me.colExtension, Me.colDescripcion})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.GridControl = Me.GridControl5
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        Me.GridView4.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowViewCaption = True
        Me.GridView4.ViewCaption = "Listado de documentos"
        '
        'colIdEmpleado3
        '
        Me.colIdEmpleado3.FieldName = "IdEmpleado"
        Me.colIdEmpleado3.Name = "colIdEmpleado3"
        '
        'colExtension
        '
        Me.colExtension.FieldName = "Extension"
        Me.colExtension.Name = "colExtension"
        Me.colExtension.OptionsColumn.AllowEdit = False
        Me.colExtension.OptionsColumn.AllowSize = False
        Me.colExtension.OptionsColumn.FixedWidth = True
        Me.colExtension.Visible = True
        Me.colExtension.VisibleIndex = 1
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 0
        '
        'TabNavigationPage3
        '
        Me.TabNavigationPage3.Caption = "Horario"
        Me.TabNavigationPage3.Controls.Add(Me.GridControl2)
        Me.TabNavigationPage3.Controls.Add(Me.LabelControl1)
        Me.TabNavigationPage3.Controls.Add(Me.GridControl1)
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.Size = New System.Drawing.Size(1059, 378)
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.VChecadasDetalleBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 192)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.RibbonControl
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1059, 186)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'VChecadasDetalleBindingSource
        '
        Me.VChecadasDetalleBindingSource.DataMember = "vChecadasDetalle"
        Me.VChecadasDetalleBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView2.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colidempleado1, Me.colfecha, Me.colHoraInicial_LaboresMarcada, Me.colHoraInicial_ComidaMarcada, Me.colHoraFinal_ComidaMarcada, Me.colHoraFinal_LaboresMarcada, Me.colTipo})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colTipo
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Expression = "[Tipo] = 'Falta'"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.colTipo
        GridFormatRule3.Name = "Format1"
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Expression = "[Tipo] = 'Retardo'"
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.GridView2.FormatRules.Add(GridFormatRule2)
        Me.GridView2.FormatRules.Add(GridFormatRule3)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowViewCaption = True
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colfecha, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView2.ViewCaption = "Detalle de incidentes en el horario"
        '
        'colidempleado1
        '
        Me.colidempleado1.FieldName = "idempleado"
        Me.colidempleado1.Name = "colidempleado1"
        Me.colidempleado1.OptionsColumn.AllowEdit = False
        '
        'colfecha
        '
        Me.colfecha.AppearanceCell.Options.UseTextOptions = True
        Me.colfecha.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colfecha.AppearanceHeader.Options.UseTextOptions = True
        Me.colfecha.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colfecha.FieldName = "fecha"
        Me.colfecha.Name = "colfecha"
        Me.colfecha.OptionsColumn.AllowEdit = False
        Me.colfecha.Visible = True
        Me.colfecha.VisibleIndex = 0
        '
        'colHoraInicial_LaboresMarcada
        '
        Me.colHoraInicial_LaboresMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial_LaboresMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_LaboresMarcada.Caption = "Inicia labores"
        Me.colHoraInicial_LaboresMarcada.FieldName = "HoraInicial_LaboresMarcada"
        Me.colHoraInicial_LaboresMarcada.Name = "colHoraInicial_LaboresMarcada"
        Me.colHoraInicial_LaboresMarcada.OptionsColumn.AllowEdit = False
        Me.colHoraInicial_LaboresMarcada.Visible = True
        Me.colHoraInicial_LaboresMarcada.VisibleIndex = 1
        '
        'colHoraInicial_ComidaMarcada
        '
        Me.colHoraInicial_ComidaMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial_ComidaMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_ComidaMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial_ComidaMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial_ComidaMarcada.Caption = "Inicia alimentos"
        Me.colHoraInicial_ComidaMarcada.FieldName = "HoraInicial_ComidaMarcada"
        Me.colHoraInicial_ComidaMarcada.Name = "colHoraInicial_ComidaMarcada"
        Me.colHoraInicial_ComidaMarcada.OptionsColumn.AllowEdit = False
        Me.colHoraInicial_ComidaMarcada.Visible = True
        Me.colHoraInicial_ComidaMarcada.VisibleIndex = 2
        '
        'colHoraFinal_ComidaMarcada
        '
        Me.colHoraFinal_ComidaMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal_ComidaMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_ComidaMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal_ComidaMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_ComidaMarcada.Caption = "Termina alimentos"
        Me.colHoraFinal_ComidaMarcada.FieldName = "HoraFinal_ComidaMarcada"
        Me.colHoraFinal_ComidaMarcada.Name = "colHoraFinal_ComidaMarcada"
        Me.colHoraFinal_ComidaMarcada.OptionsColumn.AllowEdit = False
        Me.colHoraFinal_ComidaMarcada.Visible = True
        Me.colHoraFinal_ComidaMarcada.VisibleIndex = 3
        '
        'colHoraFinal_LaboresMarcada
        '
        Me.colHoraFinal_LaboresMarcada.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal_LaboresMarcada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_LaboresMarcada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal_LaboresMarcada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal_LaboresMarcada.Caption = "Termina labores"
        Me.colHoraFinal_LaboresMarcada.FieldName = "HoraFinal_LaboresMarcada"
        Me.colHoraFinal_LaboresMarcada.Name = "colHoraFinal_LaboresMarcada"
        Me.colHoraFinal_LaboresMarcada.OptionsColumn.AllowEdit = False
        Me.colHoraFinal_LaboresMarcada.Visible = True
        Me.colHoraFinal_LaboresMarcada.VisibleIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(0, 179)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(703, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Edite el horario en las celdas correspondientes, o use el boton de cada columna d" & _
            "e total para ver y seleccionar el horario correspondiente al dia"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VDetalleAsignacionesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemTimeSpanEdit1, Me.RepositoryItemTimeSpanEdit2, Me.RepositoryItemTimeSpanEdit3, Me.RepositoryItemTimeSpanEdit4, Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(1059, 179)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VDetalleAsignacionesBindingSource
        '
        Me.VDetalleAsignacionesBindingSource.DataMember = "vDetalleAsignaciones"
        Me.VDetalleAsignacionesBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView1
        '
        Me.GridView1.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView1.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdHorarioAsignacion, Me.colIdEmpleado, Me.colDia, Me.colDiaSemana, Me.colHoraInicial, Me.colHoraFinal, Me.colHorasJornada, Me.colHoraInicialAlimentos, Me.colHoraFinalAlimentos, Me.colHorasAlimentos, Me.colHorasEfectivas})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.ViewCaption = "Horario asignado"
        '
        'colIdHorarioAsignacion
        '
        Me.colIdHorarioAsignacion.FieldName = "IdHorarioAsignacion"
        Me.colIdHorarioAsignacion.Name = "colIdHorarioAsignacion"
        '
        'colIdEmpleado
        '
        Me.colIdEmpleado.FieldName = "IdEmpleado"
        Me.colIdEmpleado.Name = "colIdEmpleado"
        '
        'colDia
        '
        Me.colDia.AppearanceCell.Options.UseTextOptions = True
        Me.colDia.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDia.AppearanceHeader.Options.UseTextOptions = True
        Me.colDia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDia.FieldName = "Dia"
        Me.colDia.Name = "colDia"
        Me.colDia.OptionsColumn.AllowEdit = False
        Me.colDia.Visible = True
        Me.colDia.VisibleIndex = 0
        '
        'colDiaSemana
        '
        Me.colDiaSemana.FieldName = "DiaSemana"
        Me.colDiaSemana.Name = "colDiaSemana"
        Me.colDiaSemana.OptionsColumn.AllowEdit = False
        Me.colDiaSemana.Visible = True
        Me.colDiaSemana.VisibleIndex = 1
        Me.colDiaSemana.Width = 156
        '
        'colHoraInicial
        '
        Me.colHoraInicial.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial.ColumnEdit = Me.RepositoryItemTimeSpanEdit1
        Me.colHoraInicial.FieldName = "HoraInicial"
        Me.colHoraInicial.Name = "colHoraInicial"
        Me.colHoraInicial.Visible = True
        Me.colHoraInicial.VisibleIndex = 2
        Me.colHoraInicial.Width = 156
        '
        'RepositoryItemTimeSpanEdit1
        '
        Me.RepositoryItemTimeSpanEdit1.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit1.Name = "RepositoryItemTimeSpanEdit1"
        '
        'colHoraFinal
        '
        Me.colHoraFinal.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal.ColumnEdit = Me.RepositoryItemTimeSpanEdit2
        Me.colHoraFinal.FieldName = "HoraFinal"
        Me.colHoraFinal.Name = "colHoraFinal"
        Me.colHoraFinal.Visible = True
        Me.colHoraFinal.VisibleIndex = 3
        Me.colHoraFinal.Width = 156
        '
        'RepositoryItemTimeSpanEdit2
        '
        Me.RepositoryItemTimeSpanEdit2.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit2.Name = "RepositoryItemTimeSpanEdit2"
        '
        'colHorasJornada
        '
        Me.colHorasJornada.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colHorasJornada.AppearanceCell.Options.UseFont = True
        Me.colHorasJornada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHorasJornada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colHorasJornada.Caption = "Total"
        Me.colHorasJornada.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colHorasJornada.FieldName = "HorasJornada"
        Me.colHorasJornada.Name = "colHorasJornada"
        Me.colHorasJornada.OptionsColumn.AllowEdit = False
        Me.colHorasJornada.OptionsColumn.AllowSize = False
        Me.colHorasJornada.OptionsColumn.FixedWidth = True
        Me.colHorasJornada.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colHorasJornada.Visible = True
        Me.colHorasJornada.VisibleIndex = 4
        Me.colHorasJornada.Width = 90
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'colHoraInicialAlimentos
        '
        Me.colHoraInicialAlimentos.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicialAlimentos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicialAlimentos.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicialAlimentos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicialAlimentos.ColumnEdit = Me.RepositoryItemTimeSpanEdit3
        Me.colHoraInicialAlimentos.FieldName = "HoraInicialAlimentos"
        Me.colHoraInicialAlimentos.Name = "colHoraInicialAlimentos"
        Me.colHoraInicialAlimentos.Visible = True
        Me.colHoraInicialAlimentos.VisibleIndex = 5
        Me.colHoraInicialAlimentos.Width = 150
        '
        'RepositoryItemTimeSpanEdit3
        '
        Me.RepositoryItemTimeSpanEdit3.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit3.Name = "RepositoryItemTimeSpanEdit3"
        '
        'colHoraFinalAlimentos
        '
        Me.colHoraFinalAlimentos.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinalAlimentos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinalAlimentos.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinalAlimentos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinalAlimentos.ColumnEdit = Me.RepositoryItemTimeSpanEdit4
        Me.colHoraFinalAlimentos.FieldName = "HoraFinalAlimentos"
        Me.colHoraFinalAlimentos.Name = "colHoraFinalAlimentos"
        Me.colHoraFinalAlimentos.Visible = True
        Me.colHoraFinalAlimentos.VisibleIndex = 6
        Me.colHoraFinalAlimentos.Width = 160
        '
        'RepositoryItemTimeSpanEdit4
        '
        Me.RepositoryItemTimeSpanEdit4.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit4.Name = "RepositoryItemTimeSpanEdit4"
        '
        'colHorasAlimentos
        '
        Me.colHorasAlimentos.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colHorasAlimentos.AppearanceCell.Options.UseFont = True
        Me.colHorasAlimentos.AppearanceHeader.Options.UseTextOptions = True
        Me.colHorasAlimentos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colHorasAlimentos.Caption = "Total"
        Me.colHorasAlimentos.ColumnEdit = Me.RepositoryItemButtonEdit2
        Me.colHorasAlimentos.FieldName = "HorasAlimentos"
        Me.colHorasAlimentos.Name = "colHorasAlimentos"
        Me.colHorasAlimentos.OptionsColumn.AllowEdit = False
        Me.colHorasAlimentos.OptionsColumn.AllowSize = False
        Me.colHorasAlimentos.OptionsColumn.FixedWidth = True
        Me.colHorasAlimentos.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colHorasAlimentos.Visible = True
        Me.colHorasAlimentos.VisibleIndex = 7
        Me.colHorasAlimentos.Width = 90
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        '
        'colHorasEfectivas
        '
        Me.colHorasEfectivas.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colHorasEfectivas.AppearanceCell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.colHorasEfectivas.AppearanceCell.Options.UseFont = True
        Me.colHorasEfectivas.AppearanceCell.Options.UseForeColor = True
        Me.colHorasEfectivas.AppearanceHeader.Options.UseTextOptions = True
        Me.colHorasEfectivas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colHorasEfectivas.FieldName = "HorasEfectivas"
        Me.colHorasEfectivas.Name = "colHorasEfectivas"
        Me.colHorasEfectivas.OptionsColumn.AllowEdit = False
        Me.colHorasEfectivas.OptionsColumn.AllowSize = False
        Me.colHorasEfectivas.OptionsColumn.FixedWidth = True
        Me.colHorasEfectivas.Visible = True
        Me.colHorasEfectivas.VisibleIndex = 8
        Me.colHorasEfectivas.Width = 90
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'TabNavigationPage4
        '
        Me.TabNavigationPage4.Caption = "Bonos"
        Me.TabNavigationPage4.Controls.Add(Me.LayoutControl3)
        Me.TabNavigationPage4.Name = "TabNavigationPage4"
        Me.TabNavigationPage4.Size = New System.Drawing.Size(1059, 378)
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.lstAsignados)
        Me.LayoutControl3.Controls.Add(Me.lstDisponibles)
        Me.LayoutControl3.Controls.Add(Me.btnAsignar)
        Me.LayoutControl3.Controls.Add(Me.btnAsignarTodos)
        Me.LayoutControl3.Controls.Add(Me.btnDesasignar)
        Me.LayoutControl3.Controls.Add(Me.btnDesasignarTodos)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup5
        Me.LayoutControl3.Size = New System.Drawing.Size(1059, 378)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'lstAsignados
        '
        Me.lstAsignados.Location = New System.Drawing.Point(577, 43)
        Me.lstAsignados.Name = "lstAsignados"
        Me.lstAsignados.Size = New System.Drawing.Size(458, 311)
        Me.lstAsignados.StyleController = Me.LayoutControl3
        Me.lstAsignados.TabIndex = 9
        '
        'lstDisponibles
        '
        Me.lstDisponibles.Location = New System.Drawing.Point(24, 43)
        Me.lstDisponibles.Name = "lstDisponibles"
        Me.lstDisponibles.Size = New System.Drawing.Size(474, 311)
        Me.lstDisponibles.StyleController = Me.LayoutControl3
        Me.lstDisponibles.TabIndex = 4
        '
        'btnAsignar
        '
        Me.btnAsignar.Location = New System.Drawing.Point(526, 140)
        Me.btnAsignar.Name = "btnAsignar"
        Me.btnAsignar.Size = New System.Drawing.Size(23, 22)
        Me.btnAsignar.StyleController = Me.LayoutControl3
        Me.btnAsignar.TabIndex = 5
        Me.btnAsignar.Text = ">"
        '
        'btnAsignarTodos
        '
        Me.btnAsignarTodos.Location = New System.Drawing.Point(526, 176)
        Me.btnAsignarTodos.Name = "btnAsignarTodos"
        Me.btnAsignarTodos.Size = New System.Drawing.Size(23, 22)
        Me.btnAsignarTodos.StyleController = Me.LayoutControl3
        Me.btnAsignarTodos.TabIndex = 6
        Me.btnAsignarTodos.Text = ">>"
        '
        'btnDesasignar
        '
        Me.btnDesasignar.Location = New System.Drawing.Point(526, 222)
        Me.btnDesasignar.Name = "btnDesasignar"
        Me.btnDesasignar.Size = New System.Drawing.Size(23, 22)
        Me.btnDesasignar.StyleController = Me.LayoutControl3
        Me.btnDesasignar.TabIndex = 7
        Me.btnDesasignar.Text = "<"
        '
        'btnDesasignarTodos
        '
        Me.btnDesasignarTodos.Location = New System.Drawing.Point(526, 258)
        Me.btnDesasignarTodos.Name = "btnDesasignarTodos"
        Me.btnDesasignarTodos.Size = New System.Drawing.Size(23, 22)
        Me.btnDesasignarTodos.StyleController = Me.LayoutControl3
        Me.btnDesasignarTodos.TabIndex = 8
        Me.btnDesasignarTodos.Text = "<<"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup6, Me.LayoutControlGroup7, Me.LayoutControlGroup8})
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(1059, 378)
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem24, Me.EmptySpaceItem9, Me.EmptySpaceItem12, Me.EmptySpaceItem13, Me.EmptySpaceItem15, Me.EmptySpaceItem16, Me.EmptySpaceItem17})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(502, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(51, 358)
        Me.LayoutControlGroup6.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnAsignar
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 116)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(27, 26)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnAsignarTodos
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 152)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(27, 26)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnDesasignar
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 198)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(27, 26)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.btnDesasignarTodos
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 234)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(27, 26)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(27, 116)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(0, 260)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(27, 74)
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem13
        '
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(0, 142)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(27, 10)
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(0, 178)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(27, 10)
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem16
        '
        Me.EmptySpaceItem16.AllowHotTrack = False
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(0, 188)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(27, 10)
        Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem17
        '
        Me.EmptySpaceItem17.AllowHotTrack = False
        Me.EmptySpaceItem17.Location = New System.Drawing.Point(0, 224)
        Me.EmptySpaceItem17.Name = "EmptySpaceItem17"
        Me.EmptySpaceItem17.Size = New System.Drawing.Size(27, 10)
        Me.EmptySpaceItem17.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(502, 358)
        Me.LayoutControlGroup7.Text = "Bonos disponibles"
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.lstDisponibles
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(478, 315)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem25})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(553, 0)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(486, 358)
        Me.LayoutControlGroup8.Text = "Bonos asignados"
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.lstAsignados
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(462, 315)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'TabNavigationPage5
        '
        Me.TabNavigationPage5.Caption = "Vacaciones"
        Me.TabNavigationPage5.Controls.Add(Me.GridControl3)
        Me.TabNavigationPage5.Name = "TabNavigationPage5"
        Me.TabNavigationPage5.Size = New System.Drawing.Size(1059, 378)
        '
        'TabNavigationPage6
        '
        Me.TabNavigationPage6.Caption = "Tiempo extra"
        Me.TabNavigationPage6.Controls.Add(Me.GridControl4)
        Me.TabNavigationPage6.Name = "TabNavigationPage6"
        Me.TabNavigationPage6.Size = New System.Drawing.Size(1059, 378)
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.VTiempoExtraBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView3
        Me.GridControl4.MenuManager = Me.RibbonControl
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(1059, 378)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'VTiempoExtraBindingSource
        '
        Me.VTiempoExtraBindingSource.DataMember = "vTiempoExtra"
        Me.VTiempoExtraBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView3
        '
        Me.GridView3.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView3.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdHoraExtra, Me.colIdDepartamento, Me.colDepartamento, Me.colPuesto, Me.colNombre, Me.colPeriodo, Me.colFecha1, Me.colHorasExtraCap, Me.colHorasExtraAuto, Me.colDiferenciaHoras, Me.colMinutosExcluidos, Me.colObservaciones, Me.colEstatus1})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule4.ApplyToRow = True
        GridFormatRule4.Column = Me.colEstatus1
        GridFormatRule4.Name = "Format0"
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.Gray
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = "1"
        GridFormatRule4.Rule = FormatConditionRuleValue4
        Me.GridView3.FormatRules.Add(GridFormatRule4)
        Me.GridView3.GridControl = Me.GridControl4
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowAutoFilterRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowViewCaption = True
        Me.GridView3.ViewCaption = "Historial de horas extra"
        '
        'colIdHoraExtra
        '
        Me.colIdHoraExtra.FieldName = "IdHoraExtra"
        Me.colIdHoraExtra.Name = "colIdHoraExtra"
        Me.colIdHoraExtra.OptionsColumn.AllowEdit = False
        '
        'colIdDepartamento
        '
        Me.colIdDepartamento.FieldName = "IdDepartamento"
        Me.colIdDepartamento.Name = "colIdDepartamento"
        '
        'colDepartamento
        '
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Name = "colDepartamento"
        '
        'colPuesto
        '
        Me.colPuesto.FieldName = "Puesto"
        Me.colPuesto.Name = "colPuesto"
        '
        'colNombre
        '
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        '
        'colPeriodo
        '
        Me.colPeriodo.FieldName = "Periodo"
        Me.colPeriodo.Name = "colPeriodo"
        '
        'colFecha1
        '
        Me.colFecha1.AppearanceCell.Options.UseTextOptions = True
        Me.colFecha1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFecha1.AppearanceHeader.Options.UseTextOptions = True
        Me.colFecha1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Name = "colFecha1"
        Me.colFecha1.OptionsColumn.AllowSize = False
        Me.colFecha1.OptionsColumn.FixedWidth = True
        Me.colFecha1.Visible = True
        Me.colFecha1.VisibleIndex = 0
        Me.colFecha1.Width = 100
        '
        'colHorasExtraCap
        '
        Me.colHorasExtraCap.AppearanceCell.Options.UseTextOptions = True
        Me.colHorasExtraCap.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colHorasExtraCap.AppearanceHeader.Options.UseTextOptions = True
        Me.colHorasExtraCap.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colHorasExtraCap.Caption = "Horas extra"
        Me.colHorasExtraCap.FieldName = "HorasExtraCap"
        Me.colHorasExtraCap.Name = "colHorasExtraCap"
        Me.colHorasExtraCap.OptionsColumn.AllowSize = False
        Me.colHorasExtraCap.OptionsColumn.FixedWidth = True
        Me.colHorasExtraCap.Visible = True
        Me.colHorasExtraCap.VisibleIndex = 1
        Me.colHorasExtraCap.Width = 100
        '
        'colHorasExtraAuto
        '
        Me.colHorasExtraAuto.FieldName = "HorasExtraAuto"
        Me.colHorasExtraAuto.Name = "colHorasExtraAuto"
        '
        'colDiferenciaHoras
        '
        Me.colDiferenciaHoras.FieldName = "DiferenciaHoras"
        Me.colDiferenciaHoras.Name = "colDiferenciaHoras"
        '
        'colMinutosExcluidos
        '
        Me.colMinutosExcluidos.FieldName = "MinutosExcluidos"
        Me.colMinutosExcluidos.Name = "colMinutosExcluidos"
        '
        'colObservaciones
        '
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 2
        Me.colObservaciones.Width = 838
        '
        'VDetalleAsignacionesTableAdapter
        '
        Me.VDetalleAsignacionesTableAdapter.ClearBeforeFill = True
        '
        'VChecadasDetalleTableAdapter
        '
        Me.VChecadasDetalleTableAdapter.ClearBeforeFill = True
        '
        'ControlVacacionesTableAdapter
        '
        Me.ControlVacacionesTableAdapter.ClearBeforeFill = True
        '
        'ControlVacacionesDiasTableAdapter1
        '
        Me.ControlVacacionesDiasTableAdapter1.ClearBeforeFill = True
        '
        'VTiempoExtraTableAdapter
        '
        Me.VTiempoExtraTableAdapter.ClearBeforeFill = True
        '
        'VArchivoEmpleadosBindingSource
        '
        Me.VArchivoEmpleadosBindingSource.DataMember = "vArchivoEmpleados"
        Me.VArchivoEmpleadosBindingSource.DataSource = Me.AdminNETDataSet1
        '
        'VArchivoEmpleadosTableAdapter
        '
        Me.VArchivoEmpleadosTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmExpediente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 685)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmExpediente"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Expediente"
        CType(Me.viewDetVacaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlVacacionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewVacaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPuestoDepto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContacto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApPaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApMaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFechaNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFechaNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLugarNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNSS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelfono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFechaAlta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstPuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstDepartamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClaveReloj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstadoCivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMunicipio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VArchivoEmpleadosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage3.ResumeLayout(False)
        Me.TabNavigationPage3.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VChecadasDetalleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDetalleAsignacionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage4.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.lstAsignados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstDisponibles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage5.ResumeLayout(False)
        Me.TabNavigationPage6.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTiempoExtraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VArchivoEmpleadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
