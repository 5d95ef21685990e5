<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdministracionHorarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministracionHorarios))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnNueva = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuardar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PersonasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPuesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.HorariosAsignacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet1 = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdHorarioAsignacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaTermino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFrecuencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.VDetalleAsignacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdvBandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIdHorarioAsignacion1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIdEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiaSemana = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHoraInicial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTimeSpanEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHoraFinal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTimeSpanEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHorasJornada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHoraInicialAlimentos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTimeSpanEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHoraFinalAlimentos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTimeSpanEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.colHorasAlimentos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemSpinEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHorasEfectivas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemSpinEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemTimeEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemTimeEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemTimeEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.lstFrecuencia = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lstEstatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.datFinal = New DevExpress.XtraEditors.DateEdit()
        Me.datInicial = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.PersonasTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PersonasTableAdapter()
        Me.HorariosAsignacionTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.HorariosAsignacionTableAdapter()
        Me.VDetalleAsignacionesTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vDetalleAsignacionesTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorariosAsignacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDetalleAsignacionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.lstFrecuencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEstatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnNueva, Me.BarButtonItem2, Me.btnGuardar, Me.btnEliminar})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 5
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New System.Drawing.Size(1037, 126)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnNueva
        '
        Me.btnNueva.Caption = "Nueva"
        Me.btnNueva.Id = 1
        Me.btnNueva.ImageOptions.Image = CType(resources.GetObject("btnNueva.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNueva.ImageOptions.LargeImage = CType(resources.GetObject("btnNueva.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNueva.Name = "btnNueva"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Eliminar"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.Enabled = False
        Me.btnGuardar.Id = 3
        Me.btnGuardar.ImageOptions.Image = CType(resources.GetObject("btnGuardar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuardar.ImageOptions.LargeImage = CType(resources.GetObject("btnGuardar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.Enabled = False
        Me.btnEliminar.Id = 4
        Me.btnEliminar.ImageOptions.Image = CType(resources.GetObject("btnEliminar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageOptions.LargeImage = CType(resources.GetObject("btnEliminar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNueva)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuardar)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEliminar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Asignaciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 600)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1037, 23)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PersonasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Location = New System.Drawing.Point(0, 126)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(282, 474)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'PersonasBindingSource
        '
        Me.PersonasBindingSource.DataMember = "Personas"
        Me.PersonasBindingSource.DataSource = Me.AdminNETDataSet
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
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
        Me.AdvBandedGridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colNombre, Me.colPuesto})
        Me.AdvBandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsView.ShowAutoFilterRow = True
        Me.AdvBandedGridView1.OptionsView.ShowBands = False
        Me.AdvBandedGridView1.OptionsView.ShowColumnHeaders = False
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.OptionsView.ShowIndicator = False
        Me.AdvBandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView1.OptionsView.ShowViewCaption = True
        Me.AdvBandedGridView1.ViewCaption = "Lista de colaboradores"
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "GridBand1"
        Me.GridBand1.Columns.Add(Me.colNombre)
        Me.GridBand1.Columns.Add(Me.colPuesto)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 279
        '
        'colNombre
        '
        Me.colNombre.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.colNombre.AppearanceCell.Options.UseFont = True
        Me.colNombre.AutoFillDown = True
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.OptionsColumn.AllowEdit = False
        Me.colNombre.Visible = True
        Me.colNombre.Width = 279
        '
        'colPuesto
        '
        Me.colPuesto.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colPuesto.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.colPuesto.AppearanceCell.Options.UseFont = True
        Me.colPuesto.AppearanceCell.Options.UseForeColor = True
        Me.colPuesto.AutoFillDown = True
        Me.colPuesto.FieldName = "Puesto"
        Me.colPuesto.Name = "colPuesto"
        Me.colPuesto.OptionsColumn.AllowEdit = False
        Me.colPuesto.OptionsColumn.ShowCaption = False
        Me.colPuesto.RowIndex = 1
        Me.colPuesto.Visible = True
        Me.colPuesto.Width = 279
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.HorariosAsignacionBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl2.Location = New System.Drawing.Point(282, 126)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.RibbonControl
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(755, 104)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'HorariosAsignacionBindingSource
        '
        Me.HorariosAsignacionBindingSource.DataMember = "HorariosAsignacion"
        Me.HorariosAsignacionBindingSource.DataSource = Me.AdminNETDataSet1
        '
        'AdminNETDataSet1
        '
        Me.AdminNETDataSet1.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView2.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdHorarioAsignacion, Me.colNo, Me.colFechaInicio, Me.colFechaTermino, Me.colEstatus, Me.colFrecuencia})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Gray
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[Estatus] = 'Inactivo'"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.Tomato
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[Estatus] = 'Vencido'"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.FormatRules.Add(GridFormatRule2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowViewCaption = True
        Me.GridView2.ViewCaption = "Horarios asignados"
        '
        'colIdHorarioAsignacion
        '
        Me.colIdHorarioAsignacion.FieldName = "IdHorarioAsignacion"
        Me.colIdHorarioAsignacion.Name = "colIdHorarioAsignacion"
        '
        'colNo
        '
        Me.colNo.Caption = "No."
        Me.colNo.FieldName = "No"
        Me.colNo.Name = "colNo"
        Me.colNo.OptionsColumn.AllowEdit = False
        Me.colNo.Visible = True
        Me.colNo.VisibleIndex = 0
        Me.colNo.Width = 50
        '
        'colFechaInicio
        '
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.Name = "colFechaInicio"
        Me.colFechaInicio.OptionsColumn.AllowEdit = False
        Me.colFechaInicio.Visible = True
        Me.colFechaInicio.VisibleIndex = 1
        Me.colFechaInicio.Width = 174
        '
        'colFechaTermino
        '
        Me.colFechaTermino.FieldName = "FechaTermino"
        Me.colFechaTermino.Name = "colFechaTermino"
        Me.colFechaTermino.OptionsColumn.AllowEdit = False
        Me.colFechaTermino.Visible = True
        Me.colFechaTermino.VisibleIndex = 2
        Me.colFechaTermino.Width = 174
        '
        'colEstatus
        '
        Me.colEstatus.FieldName = "Estatus"
        Me.colEstatus.Name = "colEstatus"
        Me.colEstatus.OptionsColumn.AllowEdit = False
        Me.colEstatus.Visible = True
        Me.colEstatus.VisibleIndex = 3
        Me.colEstatus.Width = 174
        '
        'colFrecuencia
        '
        Me.colFrecuencia.FieldName = "Frecuencia"
        Me.colFrecuencia.Name = "colFrecuencia"
        Me.colFrecuencia.OptionsColumn.AllowEdit = False
        Me.colFrecuencia.Visible = True
        Me.colFrecuencia.VisibleIndex = 4
        Me.colFrecuencia.Width = 180
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.VDetalleAsignacionesBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(282, 230)
        Me.GridControl3.MainView = Me.AdvBandedGridView2
        Me.GridControl3.MenuManager = Me.RibbonControl
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemTimeEdit2, Me.RepositoryItemTimeEdit3, Me.RepositoryItemTimeEdit4, Me.RepositoryItemTimeSpanEdit1, Me.RepositoryItemTimeSpanEdit2, Me.RepositoryItemTimeSpanEdit3, Me.RepositoryItemTimeSpanEdit4, Me.RepositoryItemSpinEdit1, Me.RepositoryItemSpinEdit2, Me.RepositoryItemSpinEdit3})
        Me.GridControl3.Size = New System.Drawing.Size(755, 250)
        Me.GridControl3.TabIndex = 4
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView2})
        '
        'VDetalleAsignacionesBindingSource
        '
        Me.VDetalleAsignacionesBindingSource.DataMember = "vDetalleAsignaciones"
        Me.VDetalleAsignacionesBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdvBandedGridView2
        '
        Me.AdvBandedGridView2.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.AdvBandedGridView2.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.AdvBandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand2, Me.gridBand3, Me.gridBand4, Me.gridBand5})
        Me.AdvBandedGridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdvBandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIdHorarioAsignacion1, Me.colIdEmpleado, Me.colDia, Me.colDiaSemana, Me.colHoraInicial, Me.colHoraFinal, Me.colHorasJornada, Me.colHoraInicialAlimentos, Me.colHoraFinalAlimentos, Me.colHorasAlimentos, Me.colHorasEfectivas})
        Me.AdvBandedGridView2.GridControl = Me.GridControl3
        Me.AdvBandedGridView2.Name = "AdvBandedGridView2"
        Me.AdvBandedGridView2.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView2.OptionsView.ShowViewCaption = True
        Me.AdvBandedGridView2.RowHeight = 25
        Me.AdvBandedGridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDia, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.AdvBandedGridView2.ViewCaption = "Detalle del horario"
        '
        'GridBand2
        '
        Me.GridBand2.Caption = " "
        Me.GridBand2.Columns.Add(Me.colIdHorarioAsignacion1)
        Me.GridBand2.Columns.Add(Me.colIdEmpleado)
        Me.GridBand2.Columns.Add(Me.colDia)
        Me.GridBand2.Columns.Add(Me.colDiaSemana)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.VisibleIndex = 0
        Me.GridBand2.Width = 128
        '
        'colIdHorarioAsignacion1
        '
        Me.colIdHorarioAsignacion1.FieldName = "IdHorarioAsignacion"
        Me.colIdHorarioAsignacion1.Name = "colIdHorarioAsignacion1"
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
        Me.colDia.OptionsColumn.ReadOnly = True
        Me.colDia.Visible = True
        Me.colDia.Width = 40
        '
        'colDiaSemana
        '
        Me.colDiaSemana.AppearanceCell.Options.UseTextOptions = True
        Me.colDiaSemana.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDiaSemana.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiaSemana.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDiaSemana.FieldName = "DiaSemana"
        Me.colDiaSemana.Name = "colDiaSemana"
        Me.colDiaSemana.OptionsColumn.ReadOnly = True
        Me.colDiaSemana.Visible = True
        Me.colDiaSemana.Width = 88
        '
        'gridBand3
        '
        Me.gridBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand3.Caption = "Horario laboral"
        Me.gridBand3.Columns.Add(Me.colHoraInicial)
        Me.gridBand3.Columns.Add(Me.colHoraFinal)
        Me.gridBand3.Columns.Add(Me.colHorasJornada)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 1
        Me.gridBand3.Width = 264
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
        Me.colHoraInicial.Width = 88
        '
        'RepositoryItemTimeSpanEdit1
        '
        Me.RepositoryItemTimeSpanEdit1.AllowEditDays = False
        Me.RepositoryItemTimeSpanEdit1.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit1.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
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
        Me.colHoraFinal.Width = 88
        '
        'RepositoryItemTimeSpanEdit2
        '
        Me.RepositoryItemTimeSpanEdit2.AllowEditDays = False
        Me.RepositoryItemTimeSpanEdit2.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit2.Name = "RepositoryItemTimeSpanEdit2"
        '
        'colHorasJornada
        '
        Me.colHorasJornada.AppearanceCell.Options.UseTextOptions = True
        Me.colHorasJornada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHorasJornada.AppearanceHeader.Options.UseTextOptions = True
        Me.colHorasJornada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHorasJornada.Caption = "Horas"
        Me.colHorasJornada.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colHorasJornada.FieldName = "HorasJornada"
        Me.colHorasJornada.Name = "colHorasJornada"
        Me.colHorasJornada.OptionsColumn.ReadOnly = True
        Me.colHorasJornada.Visible = True
        Me.colHorasJornada.Width = 88
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'gridBand4
        '
        Me.gridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand4.Caption = "Horario alimentos"
        Me.gridBand4.Columns.Add(Me.colHoraInicialAlimentos)
        Me.gridBand4.Columns.Add(Me.colHoraFinalAlimentos)
        Me.gridBand4.Columns.Add(Me.colHorasAlimentos)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 2
        Me.gridBand4.Width = 264
        '
        'colHoraInicialAlimentos
        '
        Me.colHoraInicialAlimentos.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicialAlimentos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicialAlimentos.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicialAlimentos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicialAlimentos.Caption = "Hora Inicial"
        Me.colHoraInicialAlimentos.ColumnEdit = Me.RepositoryItemTimeSpanEdit3
        Me.colHoraInicialAlimentos.FieldName = "HoraInicialAlimentos"
        Me.colHoraInicialAlimentos.Name = "colHoraInicialAlimentos"
        Me.colHoraInicialAlimentos.Visible = True
        Me.colHoraInicialAlimentos.Width = 88
        '
        'RepositoryItemTimeSpanEdit3
        '
        Me.RepositoryItemTimeSpanEdit3.AllowEditDays = False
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
        Me.colHoraFinalAlimentos.Caption = "Hora Final"
        Me.colHoraFinalAlimentos.ColumnEdit = Me.RepositoryItemTimeSpanEdit4
        Me.colHoraFinalAlimentos.FieldName = "HoraFinalAlimentos"
        Me.colHoraFinalAlimentos.Name = "colHoraFinalAlimentos"
        Me.colHoraFinalAlimentos.Visible = True
        Me.colHoraFinalAlimentos.Width = 88
        '
        'RepositoryItemTimeSpanEdit4
        '
        Me.RepositoryItemTimeSpanEdit4.AllowEditDays = False
        Me.RepositoryItemTimeSpanEdit4.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit4.Name = "RepositoryItemTimeSpanEdit4"
        '
        'colHorasAlimentos
        '
        Me.colHorasAlimentos.AppearanceCell.Options.UseTextOptions = True
        Me.colHorasAlimentos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHorasAlimentos.AppearanceHeader.Options.UseTextOptions = True
        Me.colHorasAlimentos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHorasAlimentos.Caption = "Horas"
        Me.colHorasAlimentos.ColumnEdit = Me.RepositoryItemSpinEdit2
        Me.colHorasAlimentos.FieldName = "HorasAlimentos"
        Me.colHorasAlimentos.Name = "colHorasAlimentos"
        Me.colHorasAlimentos.OptionsColumn.ReadOnly = True
        Me.colHorasAlimentos.Visible = True
        Me.colHorasAlimentos.Width = 88
        '
        'RepositoryItemSpinEdit2
        '
        Me.RepositoryItemSpinEdit2.AutoHeight = False
        Me.RepositoryItemSpinEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit2.Name = "RepositoryItemSpinEdit2"
        '
        'gridBand5
        '
        Me.gridBand5.Caption = " "
        Me.gridBand5.Columns.Add(Me.colHorasEfectivas)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.VisibleIndex = 3
        Me.gridBand5.Width = 96
        '
        'colHorasEfectivas
        '
        Me.colHorasEfectivas.AppearanceCell.Options.UseTextOptions = True
        Me.colHorasEfectivas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHorasEfectivas.AppearanceHeader.Options.UseTextOptions = True
        Me.colHorasEfectivas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHorasEfectivas.ColumnEdit = Me.RepositoryItemSpinEdit3
        Me.colHorasEfectivas.FieldName = "HorasEfectivas"
        Me.colHorasEfectivas.Name = "colHorasEfectivas"
        Me.colHorasEfectivas.OptionsColumn.ReadOnly = True
        Me.colHorasEfectivas.Visible = True
        Me.colHorasEfectivas.Width = 96
        '
        'RepositoryItemSpinEdit3
        '
        Me.RepositoryItemSpinEdit3.AutoHeight = False
        Me.RepositoryItemSpinEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit3.Name = "RepositoryItemSpinEdit3"
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'RepositoryItemTimeEdit2
        '
        Me.RepositoryItemTimeEdit2.AutoHeight = False
        Me.RepositoryItemTimeEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit2.Name = "RepositoryItemTimeEdit2"
        '
        'RepositoryItemTimeEdit3
        '
        Me.RepositoryItemTimeEdit3.AutoHeight = False
        Me.RepositoryItemTimeEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit3.Name = "RepositoryItemTimeEdit3"
        '
        'RepositoryItemTimeEdit4
        '
        Me.RepositoryItemTimeEdit4.AutoHeight = False
        Me.RepositoryItemTimeEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit4.Name = "RepositoryItemTimeEdit4"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.lstFrecuencia)
        Me.LayoutControl1.Controls.Add(Me.lstEstatus)
        Me.LayoutControl1.Controls.Add(Me.datFinal)
        Me.LayoutControl1.Controls.Add(Me.datInicial)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LayoutControl1.Location = New System.Drawing.Point(282, 480)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(755, 120)
        Me.LayoutControl1.TabIndex = 5
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'lstFrecuencia
        '
        Me.lstFrecuencia.Location = New System.Drawing.Point(12, 28)
        Me.lstFrecuencia.MenuManager = Me.RibbonControl
        Me.lstFrecuencia.Name = "lstFrecuencia"
        Me.lstFrecuencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstFrecuencia.Properties.Items.AddRange(New Object() {"Semanal", "Quincenal", "Mensual"})
        Me.lstFrecuencia.Properties.NullText = "Indefinido"
        Me.lstFrecuencia.Size = New System.Drawing.Size(134, 20)
        Me.lstFrecuencia.StyleController = Me.LayoutControl1
        Me.lstFrecuencia.TabIndex = 7
        '
        'lstEstatus
        '
        Me.lstEstatus.Location = New System.Drawing.Point(12, 68)
        Me.lstEstatus.MenuManager = Me.RibbonControl
        Me.lstEstatus.Name = "lstEstatus"
        Me.lstEstatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lstEstatus.Properties.Items.AddRange(New Object() {"Activo", "Inactivo", "Vencido"})
        Me.lstEstatus.Properties.NullText = "Indefinido"
        Me.lstEstatus.Size = New System.Drawing.Size(134, 20)
        Me.lstEstatus.StyleController = Me.LayoutControl1
        Me.lstEstatus.TabIndex = 6
        '
        'datFinal
        '
        Me.datFinal.EditValue = Nothing
        Me.datFinal.Location = New System.Drawing.Point(647, 28)
        Me.datFinal.MenuManager = Me.RibbonControl
        Me.datFinal.Name = "datFinal"
        Me.datFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFinal.Properties.NullText = "Indefinido"
        Me.datFinal.Size = New System.Drawing.Size(96, 20)
        Me.datFinal.StyleController = Me.LayoutControl1
        Me.datFinal.TabIndex = 5
        '
        'datInicial
        '
        Me.datInicial.EditValue = Nothing
        Me.datInicial.Location = New System.Drawing.Point(543, 28)
        Me.datInicial.MenuManager = Me.RibbonControl
        Me.datInicial.Name = "datInicial"
        Me.datInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Properties.NullText = "Indefinido"
        Me.datInicial.Size = New System.Drawing.Size(90, 20)
        Me.datInicial.StyleController = Me.LayoutControl1
        Me.datInicial.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.EmptySpaceItem2, Me.EmptySpaceItem4, Me.EmptySpaceItem3, Me.EmptySpaceItem5})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(755, 120)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.datInicial
        Me.LayoutControlItem1.Location = New System.Drawing.Point(531, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(94, 40)
        Me.LayoutControlItem1.Text = "Vigencia"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(52, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 80)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(138, 20)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.lstEstatus
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(138, 40)
        Me.LayoutControlItem3.Text = "Estatus"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(52, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.datFinal
        Me.LayoutControlItem2.Location = New System.Drawing.Point(635, 0)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(100, 40)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(100, 40)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = " "
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(52, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.lstFrecuencia
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(138, 40)
        Me.LayoutControlItem4.Text = "Frecuencia"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(52, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(138, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(393, 40)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(625, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(10, 40)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(138, 80)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(597, 20)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(138, 40)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(597, 40)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'PersonasTableAdapter
        '
        Me.PersonasTableAdapter.ClearBeforeFill = True
        '
        'HorariosAsignacionTableAdapter
        '
        Me.HorariosAsignacionTableAdapter.ClearBeforeFill = True
        '
        'VDetalleAsignacionesTableAdapter
        '
        Me.VDetalleAsignacionesTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'frmAdministracionHorarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1037, 623)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmAdministracionHorarios"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Administración de horarios"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorariosAsignacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDetalleAsignacionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.lstFrecuencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEstatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents AdminNETDataSet As DX_AdminRelojes.AdminNETDataSet
    Friend WithEvents PersonasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonasTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.PersonasTableAdapter
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPuesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents AdminNETDataSet1 As DX_AdminRelojes.AdminNETDataSet
    Friend WithEvents HorariosAsignacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HorariosAsignacionTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.HorariosAsignacionTableAdapter
    Friend WithEvents colIdHorarioAsignacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaTermino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFrecuencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents VDetalleAsignacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VDetalleAsignacionesTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vDetalleAsignacionesTableAdapter
    Friend WithEvents btnNueva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AdvBandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIdHorarioAsignacion1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIdEmpleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiaSemana As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHoraInicial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colHoraFinal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTimeEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colHorasJornada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHoraInicialAlimentos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTimeEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colHoraFinalAlimentos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTimeEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colHorasAlimentos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHorasEfectivas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents lstFrecuencia As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lstEstatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents datFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents datInicial As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTimeSpanEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit
    Friend WithEvents RepositoryItemTimeSpanEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit
    Friend WithEvents RepositoryItemTimeSpanEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit
    Friend WithEvents RepositoryItemTimeSpanEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
End Class
