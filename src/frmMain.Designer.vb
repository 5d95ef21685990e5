Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdEmpleado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoHorario1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colHoraFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadoCivil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSexo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCURP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNSS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorreoElectronico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveReloj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colidempleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colapellidopaterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colapellidomaterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechanacimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collugarnacimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestadoempleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechaalta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BackstageViewControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewControl()
        Me.BackstageViewClientControl4 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl4 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentControlItemControlContainer4 = New DevExpress.XtraBars.Ribbon.RecentControlItemControlContainer()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.BonosCatalogoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdBono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEsFijo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RecentStackPanel10 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentControlContainerItem4 = New DevExpress.XtraBars.Ribbon.RecentControlContainerItem()
        Me.RecentStackPanel9 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentPinItem2 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewClientControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl1 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentControlItemControlContainer3 = New DevExpress.XtraBars.Ribbon.RecentControlItemControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnDescargaLayoutEmpleados = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCargaEmpleados = New DevExpress.XtraBars.BarButtonItem()
        Me.DropDownButton2 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnLayoutLista = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLayoutHorariosEmpleados = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCargaListado = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCargaHorarios = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SimpleLabelItem3 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem4 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleLabelItem5 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SimpleLabelItem6 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem7 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SimpleLabelItem8 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem9 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SimpleLabelItem10 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.RecentStackPanel2 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentStackPanel1 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentLabelItem1 = New DevExpress.XtraBars.Ribbon.RecentLabelItem()
        Me.RecentControlContainerItem3 = New DevExpress.XtraBars.Ribbon.RecentControlContainerItem()
        Me.BackstageViewClientControl2 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl2 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentControlItemControlContainer1 = New DevExpress.XtraBars.Ribbon.RecentControlItemControlContainer()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnviado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RecentStackPanel4 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentStackPanel3 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentTabItem1 = New DevExpress.XtraBars.Ribbon.RecentTabItem()
        Me.RecentStackPanel5 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentControlContainerItem1 = New DevExpress.XtraBars.Ribbon.RecentControlContainerItem()
        Me.RecentPinItem5 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewClientControl3 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl3 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentControlItemControlContainer2 = New DevExpress.XtraBars.Ribbon.RecentControlItemControlContainer()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.UsuariosPerfilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUsuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerfil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RecentStackPanel8 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentControlContainerItem2 = New DevExpress.XtraBars.Ribbon.RecentControlContainerItem()
        Me.RecentStackPanel7 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentPinItem1 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewButtonItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator1 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BackstageViewTabItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator2 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BackstageViewTabItem4 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem2 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator3 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BackstageViewTabItem3 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.btnNuevoDepto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuardarDepto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescartarDepto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizaDepto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescargaDepto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConectar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReiniciar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnApagar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizarFirm = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEliminaHuellas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEliminaLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEliminaUsuarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNuevoHorario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuardarHorario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescartarHorario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizarhorarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescargarHorarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEliminaHorario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAsignarHorario = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinDropDownButtonItem1 = New DevExpress.XtraBars.SkinDropDownButtonItem()
        Me.SkinPaletteRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem()
        Me.btnColorMixer = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.lblStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.chAsignados = New DevExpress.XtraBars.BarCheckItem()
        Me.btnEliminaTodo = New DevExpress.XtraBars.BarButtonItem()
        Me.lblHoraActual = New DevExpress.XtraBars.BarStaticItem()
        Me.dateHoraActual = New DevExpress.XtraBars.BarEditItem()
        Me.rHoraActual = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.btnEstablecerTiempo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSincTime = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescargaBonos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHorasExtra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnComparativoHE = New DevExpress.XtraBars.BarButtonItem()
        Me.btnComparativo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCerrarPeriodo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageCategory2 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.navPlantilla = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.navDepartamentos = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.viewDepartamentos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coliddepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnumerodepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartamento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCentroCostos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGerente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BindingSourcePersonas = New System.Windows.Forms.BindingSource(Me.components)
        Me.colGerenteZona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colReloj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BindingSourceRelojes = New System.Windows.Forms.BindingSource(Me.components)
        Me.colPersonal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalSueldoDiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colTotalSueldoVariable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colTotalSueldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colSueldoPromDiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colSueldoPromVariable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colSueldoProm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colSueldoMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colSueldoMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colPromNoMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colOpciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.navHorarios = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.viewHorarios = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdHorario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoHorario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoHorario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTiempo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAsignaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraFinal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colHoraInicial1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemTimeEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemTimeSpanEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.RepositoryItemTimeSpanEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.PlantillaTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PlantillaTableAdapter()
        Me.VDepartamentosTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vDepartamentosTableAdapter()
        Me.PersonasTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PersonasTableAdapter()
        Me.RelojesChecadoresTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.RelojesChecadoresTableAdapter()
        Me.RecentStackPanel6 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.ListaAsistenciaPeriodosTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.ListaAsistenciaPeriodosTableAdapter()
        Me.VListaHorariosTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vListaHorariosTableAdapter()
        Me.VHorariosAsignadosTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vHorariosAsignadosTableAdapter()
        Me.UsuariosPerfilesTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.UsuariosPerfilesTableAdapter()
        Me.XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        Me.ToastNotificationsManager1 = New DevExpress.XtraBars.ToastNotifications.ToastNotificationsManager(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BonosCatalogoTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.BonosCatalogoTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewControl1.SuspendLayout()
        Me.BackstageViewClientControl4.SuspendLayout()
        CType(Me.RecentItemControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecentItemControl4.SuspendLayout()
        Me.RecentControlItemControlContainer4.SuspendLayout()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BonosCatalogoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl1.SuspendLayout()
        CType(Me.RecentItemControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecentItemControl1.SuspendLayout()
        Me.RecentControlItemControlContainer3.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl2.SuspendLayout()
        CType(Me.RecentItemControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecentItemControl2.SuspendLayout()
        Me.RecentControlItemControlContainer1.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl3.SuspendLayout()
        CType(Me.RecentItemControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecentItemControl3.SuspendLayout()
        Me.RecentControlItemControlContainer2.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosPerfilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rHoraActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.navPlantilla.SuspendLayout()
        Me.navDepartamentos.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePersonas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceRelojes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navHorarios.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewHorarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToastNotificationsManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdEmpleado1, Me.colCodigoHorario1, Me.colDia, Me.colTipo, Me.colHoraInicial, Me.colHoraFinal})
        Me.GridView3.DetailHeight = 512
        Me.GridView3.GridControl = Me.GridControl1
        Me.GridView3.GroupCount = 1
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView3.OptionsView.ShowChildrenInGroupPanel = True
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTipo, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView3.ViewCaption = "Horarios asignados"
        '
        'colIdEmpleado1
        '
        Me.colIdEmpleado1.FieldName = "IdEmpleado"
        Me.colIdEmpleado1.MinWidth = 30
        Me.colIdEmpleado1.Name = "colIdEmpleado1"
        Me.colIdEmpleado1.Width = 112
        '
        'colCodigoHorario1
        '
        Me.colCodigoHorario1.AppearanceCell.Options.UseTextOptions = True
        Me.colCodigoHorario1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoHorario1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodigoHorario1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoHorario1.Caption = "Código Horario"
        Me.colCodigoHorario1.FieldName = "CodigoHorario"
        Me.colCodigoHorario1.MinWidth = 30
        Me.colCodigoHorario1.Name = "colCodigoHorario1"
        Me.colCodigoHorario1.Visible = True
        Me.colCodigoHorario1.VisibleIndex = 0
        Me.colCodigoHorario1.Width = 112
        '
        'colDia
        '
        Me.colDia.AppearanceCell.Options.UseTextOptions = True
        Me.colDia.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDia.AppearanceHeader.Options.UseTextOptions = True
        Me.colDia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDia.Caption = "Día"
        Me.colDia.FieldName = "Dia"
        Me.colDia.MinWidth = 30
        Me.colDia.Name = "colDia"
        Me.colDia.Visible = True
        Me.colDia.VisibleIndex = 1
        Me.colDia.Width = 112
        '
        'colTipo
        '
        Me.colTipo.AppearanceCell.Options.UseTextOptions = True
        Me.colTipo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTipo.AppearanceHeader.Options.UseTextOptions = True
        Me.colTipo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTipo.Caption = "Tipo"
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.MinWidth = 30
        Me.colTipo.Name = "colTipo"
        Me.colTipo.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 2
        Me.colTipo.Width = 112
        '
        'colHoraInicial
        '
        Me.colHoraInicial.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial.Caption = "Hora inicial"
        Me.colHoraInicial.ColumnEdit = Me.RepositoryItemTimeEdit5
        Me.colHoraInicial.FieldName = "HoraInicial"
        Me.colHoraInicial.MinWidth = 30
        Me.colHoraInicial.Name = "colHoraInicial"
        Me.colHoraInicial.Visible = True
        Me.colHoraInicial.VisibleIndex = 2
        Me.colHoraInicial.Width = 112
        '
        'RepositoryItemTimeEdit5
        '
        Me.RepositoryItemTimeEdit5.AutoHeight = False
        Me.RepositoryItemTimeEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit5.DisplayFormat.FormatString = "HH:mm"
        Me.RepositoryItemTimeEdit5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit5.Name = "RepositoryItemTimeEdit5"
        '
        'colHoraFinal
        '
        Me.colHoraFinal.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal.Caption = "Hora final"
        Me.colHoraFinal.ColumnEdit = Me.RepositoryItemTimeEdit6
        Me.colHoraFinal.FieldName = "HoraFinal"
        Me.colHoraFinal.MinWidth = 30
        Me.colHoraFinal.Name = "colHoraFinal"
        Me.colHoraFinal.Visible = True
        Me.colHoraFinal.VisibleIndex = 3
        Me.colHoraFinal.Width = 112
        '
        'RepositoryItemTimeEdit6
        '
        Me.RepositoryItemTimeEdit6.AutoHeight = False
        Me.RepositoryItemTimeEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit6.DisplayFormat.FormatString = "HH:mm"
        Me.RepositoryItemTimeEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit6.Name = "RepositoryItemTimeEdit6"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Plantilla"
        Me.GridControl1.DataSource = Me.AdminNETDataSet
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        GridLevelNode1.LevelTemplate = Me.GridView3
        GridLevelNode1.RelationName = "Plantilla_vHorariosAsignados"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemTimeEdit5, Me.RepositoryItemTimeEdit6})
        Me.GridControl1.ShowOnlyPredefinedDetails = True
        Me.GridControl1.Size = New System.Drawing.Size(1642, 808)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView3})
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView1.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDepartamento, Me.colPuesto, Me.colClave, Me.colEstadoCivil, Me.colSexo, Me.colCURP, Me.colNSS, Me.colRFC, Me.colCuentaPago, Me.colCorreoElectronico, Me.colClaveEmpresa, Me.colClaveReloj, Me.colidempleado, Me.colnombre, Me.colapellidopaterno, Me.colapellidomaterno, Me.colfechanacimiento, Me.collugarnacimiento, Me.colestadoempleado, Me.colfechaalta, Me.colSeleccionado})
        Me.GridView1.DetailHeight = 512
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colestadoempleado
        GridFormatRule1.Name = "EmpleadosInactivos"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Tomato
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[estadoempleado] = 'B'"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colClaveReloj
        GridFormatRule2.Name = "EmpleadosSinReloj"
        FormatConditionRuleValue2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "0"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "nombre", Me.colnombre, "Empleados: {0}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsDetail.AllowExpandEmptyDetails = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowChildrenInGroupPanel = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.RowHeight = 37
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDepartamento, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView1.ViewCaption = "Plantilla de personal"
        '
        'colDepartamento
        '
        Me.colDepartamento.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colDepartamento.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colDepartamento.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colDepartamento.AppearanceHeader.Options.UseBackColor = True
        Me.colDepartamento.AppearanceHeader.Options.UseBorderColor = True
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.MinWidth = 30
        Me.colDepartamento.Name = "colDepartamento"
        Me.colDepartamento.OptionsColumn.AllowEdit = False
        Me.colDepartamento.Visible = True
        Me.colDepartamento.VisibleIndex = 0
        Me.colDepartamento.Width = 112
        '
        'colPuesto
        '
        Me.colPuesto.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colPuesto.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colPuesto.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colPuesto.AppearanceHeader.Options.UseBackColor = True
        Me.colPuesto.AppearanceHeader.Options.UseBorderColor = True
        Me.colPuesto.FieldName = "Puesto"
        Me.colPuesto.MinWidth = 30
        Me.colPuesto.Name = "colPuesto"
        Me.colPuesto.OptionsColumn.AllowEdit = False
        Me.colPuesto.Visible = True
        Me.colPuesto.VisibleIndex = 5
        Me.colPuesto.Width = 162
        '
        'colClave
        '
        Me.colClave.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.colClave.AppearanceCell.Options.UseForeColor = True
        Me.colClave.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClave.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClave.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClave.AppearanceHeader.Options.UseBackColor = True
        Me.colClave.AppearanceHeader.Options.UseBorderColor = True
        Me.colClave.FieldName = "Clave"
        Me.colClave.MinWidth = 30
        Me.colClave.Name = "colClave"
        Me.colClave.OptionsColumn.AllowEdit = False
        Me.colClave.OptionsColumn.AllowSize = False
        Me.colClave.OptionsColumn.FixedWidth = True
        Me.colClave.Visible = True
        Me.colClave.VisibleIndex = 1
        Me.colClave.Width = 90
        '
        'colEstadoCivil
        '
        Me.colEstadoCivil.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colEstadoCivil.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colEstadoCivil.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colEstadoCivil.AppearanceHeader.Options.UseBackColor = True
        Me.colEstadoCivil.AppearanceHeader.Options.UseBorderColor = True
        Me.colEstadoCivil.FieldName = "EstadoCivil"
        Me.colEstadoCivil.MinWidth = 30
        Me.colEstadoCivil.Name = "colEstadoCivil"
        Me.colEstadoCivil.OptionsColumn.AllowEdit = False
        Me.colEstadoCivil.Width = 112
        '
        'colSexo
        '
        Me.colSexo.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colSexo.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colSexo.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colSexo.AppearanceHeader.Options.UseBackColor = True
        Me.colSexo.AppearanceHeader.Options.UseBorderColor = True
        Me.colSexo.FieldName = "Sexo"
        Me.colSexo.MinWidth = 30
        Me.colSexo.Name = "colSexo"
        Me.colSexo.OptionsColumn.AllowEdit = False
        Me.colSexo.Width = 112
        '
        'colCURP
        '
        Me.colCURP.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCURP.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCURP.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCURP.AppearanceHeader.Options.UseBackColor = True
        Me.colCURP.AppearanceHeader.Options.UseBorderColor = True
        Me.colCURP.FieldName = "CURP"
        Me.colCURP.MinWidth = 30
        Me.colCURP.Name = "colCURP"
        Me.colCURP.OptionsColumn.AllowEdit = False
        Me.colCURP.Visible = True
        Me.colCURP.VisibleIndex = 7
        Me.colCURP.Width = 144
        '
        'colNSS
        '
        Me.colNSS.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colNSS.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colNSS.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colNSS.AppearanceHeader.Options.UseBackColor = True
        Me.colNSS.AppearanceHeader.Options.UseBorderColor = True
        Me.colNSS.FieldName = "NSS"
        Me.colNSS.MinWidth = 30
        Me.colNSS.Name = "colNSS"
        Me.colNSS.OptionsColumn.AllowEdit = False
        Me.colNSS.Visible = True
        Me.colNSS.VisibleIndex = 9
        Me.colNSS.Width = 129
        '
        'colRFC
        '
        Me.colRFC.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colRFC.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colRFC.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colRFC.AppearanceHeader.Options.UseBackColor = True
        Me.colRFC.AppearanceHeader.Options.UseBorderColor = True
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.MinWidth = 30
        Me.colRFC.Name = "colRFC"
        Me.colRFC.OptionsColumn.AllowEdit = False
        Me.colRFC.Visible = True
        Me.colRFC.VisibleIndex = 8
        Me.colRFC.Width = 100
        '
        'colCuentaPago
        '
        Me.colCuentaPago.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.colCuentaPago.AppearanceCell.Options.UseForeColor = True
        Me.colCuentaPago.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCuentaPago.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCuentaPago.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCuentaPago.AppearanceHeader.Options.UseBackColor = True
        Me.colCuentaPago.AppearanceHeader.Options.UseBorderColor = True
        Me.colCuentaPago.FieldName = "CuentaPago"
        Me.colCuentaPago.MinWidth = 30
        Me.colCuentaPago.Name = "colCuentaPago"
        Me.colCuentaPago.OptionsColumn.AllowEdit = False
        Me.colCuentaPago.OptionsColumn.AllowShowHide = False
        Me.colCuentaPago.Width = 112
        '
        'colCorreoElectronico
        '
        Me.colCorreoElectronico.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCorreoElectronico.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCorreoElectronico.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colCorreoElectronico.AppearanceHeader.Options.UseBackColor = True
        Me.colCorreoElectronico.AppearanceHeader.Options.UseBorderColor = True
        Me.colCorreoElectronico.FieldName = "CorreoElectronico"
        Me.colCorreoElectronico.MinWidth = 30
        Me.colCorreoElectronico.Name = "colCorreoElectronico"
        Me.colCorreoElectronico.OptionsColumn.AllowEdit = False
        Me.colCorreoElectronico.Visible = True
        Me.colCorreoElectronico.VisibleIndex = 10
        Me.colCorreoElectronico.Width = 180
        '
        'colClaveEmpresa
        '
        Me.colClaveEmpresa.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClaveEmpresa.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClaveEmpresa.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClaveEmpresa.AppearanceHeader.Options.UseBackColor = True
        Me.colClaveEmpresa.AppearanceHeader.Options.UseBorderColor = True
        Me.colClaveEmpresa.Caption = "Empresa"
        Me.colClaveEmpresa.FieldName = "ClaveEmpresa"
        Me.colClaveEmpresa.MinWidth = 30
        Me.colClaveEmpresa.Name = "colClaveEmpresa"
        Me.colClaveEmpresa.OptionsColumn.AllowEdit = False
        Me.colClaveEmpresa.OptionsColumn.AllowSize = False
        Me.colClaveEmpresa.OptionsColumn.FixedWidth = True
        Me.colClaveEmpresa.Visible = True
        Me.colClaveEmpresa.VisibleIndex = 12
        Me.colClaveEmpresa.Width = 135
        '
        'colClaveReloj
        '
        Me.colClaveReloj.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClaveReloj.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClaveReloj.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colClaveReloj.AppearanceHeader.Options.UseBackColor = True
        Me.colClaveReloj.AppearanceHeader.Options.UseBorderColor = True
        Me.colClaveReloj.Caption = "No. Reloj"
        Me.colClaveReloj.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colClaveReloj.FieldName = "ClaveReloj"
        Me.colClaveReloj.MinWidth = 30
        Me.colClaveReloj.Name = "colClaveReloj"
        Me.colClaveReloj.OptionsColumn.AllowSize = False
        Me.colClaveReloj.OptionsColumn.FixedWidth = True
        Me.colClaveReloj.Visible = True
        Me.colClaveReloj.VisibleIndex = 11
        Me.colClaveReloj.Width = 90
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colidempleado
        '
        Me.colidempleado.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.colidempleado.AppearanceCell.Options.UseForeColor = True
        Me.colidempleado.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colidempleado.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colidempleado.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colidempleado.AppearanceHeader.Options.UseBackColor = True
        Me.colidempleado.AppearanceHeader.Options.UseBorderColor = True
        Me.colidempleado.FieldName = "idempleado"
        Me.colidempleado.MinWidth = 30
        Me.colidempleado.Name = "colidempleado"
        Me.colidempleado.OptionsColumn.AllowEdit = False
        Me.colidempleado.OptionsColumn.AllowShowHide = False
        Me.colidempleado.Width = 112
        '
        'colnombre
        '
        Me.colnombre.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colnombre.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colnombre.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colnombre.AppearanceHeader.Options.UseBackColor = True
        Me.colnombre.AppearanceHeader.Options.UseBorderColor = True
        Me.colnombre.Caption = "Nombre"
        Me.colnombre.FieldName = "nombre"
        Me.colnombre.MinWidth = 30
        Me.colnombre.Name = "colnombre"
        Me.colnombre.OptionsColumn.AllowEdit = False
        Me.colnombre.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nombre", "Empleados: {0}")})
        Me.colnombre.Visible = True
        Me.colnombre.VisibleIndex = 2
        Me.colnombre.Width = 120
        '
        'colapellidopaterno
        '
        Me.colapellidopaterno.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colapellidopaterno.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colapellidopaterno.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colapellidopaterno.AppearanceHeader.Options.UseBackColor = True
        Me.colapellidopaterno.AppearanceHeader.Options.UseBorderColor = True
        Me.colapellidopaterno.Caption = "Ap. Paterno"
        Me.colapellidopaterno.FieldName = "apellidopaterno"
        Me.colapellidopaterno.MinWidth = 30
        Me.colapellidopaterno.Name = "colapellidopaterno"
        Me.colapellidopaterno.OptionsColumn.AllowEdit = False
        Me.colapellidopaterno.Visible = True
        Me.colapellidopaterno.VisibleIndex = 3
        Me.colapellidopaterno.Width = 120
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub

End Class
