<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNMain))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.colEstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BackstageViewControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewControl()
        Me.BackstageViewClientControl3 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.AdminNETDataSetBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnviado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RecentItemControl3 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentStackPanel6 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentStackPanel5 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentPinItem8 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem9 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewClientControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl1 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentStackPanel2 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentStackPanel1 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentPinItem1 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem2 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewClientControl2 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl2 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentStackPanel4 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentStackPanel3 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentPinItem4 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem5 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem6 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem7 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewClientControl4 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl4 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentStackPanel8 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentStackPanel7 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentPinItem10 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem11 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentSeparatorItem1 = New DevExpress.XtraBars.Ribbon.RecentSeparatorItem()
        Me.RecentPinItem12 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem13 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentSeparatorItem2 = New DevExpress.XtraBars.Ribbon.RecentSeparatorItem()
        Me.RecentPinItem14 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewClientControl5 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.RecentItemControl5 = New DevExpress.XtraBars.Ribbon.RecentItemControl()
        Me.RecentStackPanel10 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentStackPanel9 = New DevExpress.XtraBars.Ribbon.RecentStackPanel()
        Me.RecentPinItem15 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.RecentPinItem16 = New DevExpress.XtraBars.Ribbon.RecentPinItem()
        Me.BackstageViewButtonItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator1 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BackstageViewTabItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem2 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator2 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BackstageViewTabItem3 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem4 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem5 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator3 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.lblStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.SkinDropDownButtonItem1 = New DevExpress.XtraBars.SkinDropDownButtonItem()
        Me.SkinPaletteDropDownButtonItem1 = New DevExpress.XtraBars.SkinPaletteDropDownButtonItem()
        Me.SkinRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.SkinPaletteRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.AdminNETDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewControl1.SuspendLayout()
        Me.BackstageViewClientControl3.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSetBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecentItemControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl1.SuspendLayout()
        CType(Me.RecentItemControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl2.SuspendLayout()
        CType(Me.RecentItemControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl4.SuspendLayout()
        CType(Me.RecentItemControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl5.SuspendLayout()
        CType(Me.RecentItemControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colEstatus
        '
        Me.colEstatus.FieldName = "Estatus"
        Me.colEstatus.Name = "colEstatus"
        Me.colEstatus.OptionsColumn.AllowEdit = False
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.BackstageViewControl1
        Me.RibbonControl.CaptionBarItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.lblStatus, Me.SkinDropDownButtonItem1, Me.SkinPaletteDropDownButtonItem1, Me.SkinRibbonGalleryBarItem1, Me.SkinPaletteRibbonGalleryBarItem1})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 7
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl.Size = New System.Drawing.Size(1056, 147)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BackstageViewControl1
        '
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl3)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl2)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl4)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl5)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewButtonItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem2)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator2)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem3)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem4)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem5)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator3)
        Me.BackstageViewControl1.Location = New System.Drawing.Point(0, 153)
        Me.BackstageViewControl1.Name = "BackstageViewControl1"
        Me.BackstageViewControl1.OwnerControl = Me.RibbonControl
        Me.BackstageViewControl1.SelectedTab = Me.BackstageViewTabItem3
        Me.BackstageViewControl1.SelectedTabIndex = 5
        Me.BackstageViewControl1.Size = New System.Drawing.Size(1044, 508)
        Me.BackstageViewControl1.TabIndex = 2
        '
        'BackstageViewClientControl3
        '
        Me.BackstageViewClientControl3.Controls.Add(Me.GridControl4)
        Me.BackstageViewClientControl3.Controls.Add(Me.RecentItemControl3)
        Me.BackstageViewClientControl3.Location = New System.Drawing.Point(202, 63)
        Me.BackstageViewClientControl3.Name = "BackstageViewClientControl3"
        Me.BackstageViewClientControl3.Size = New System.Drawing.Size(841, 444)
        Me.BackstageViewClientControl3.TabIndex = 3
        '
        'GridControl4
        '
        Me.GridControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl4.DataMember = "ListaAsistenciaPeriodos"
        Me.GridControl4.DataSource = Me.AdminNETDataSetBindingSource1
        Me.GridControl4.Location = New System.Drawing.Point(331, 117)
        Me.GridControl4.MainView = Me.GridView2
        Me.GridControl4.MenuManager = Me.RibbonControl
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(506, 340)
        Me.GridControl4.TabIndex = 5
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'AdminNETDataSetBindingSource1
        '
        Me.AdminNETDataSetBindingSource1.DataSource = Me.AdminNETDataSet
        Me.AdminNETDataSetBindingSource1.Position = 0
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdPeriodo, Me.colFechaInicial, Me.colFechaFinal, Me.colEstatus, Me.colEnviado})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colEstatus
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "0"
        GridFormatRule2.Rule = FormatConditionRuleValue1
        Me.GridView2.FormatRules.Add(GridFormatRule2)
        Me.GridView2.GridControl = Me.GridControl4
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.RowHeight = 30
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colIdPeriodo, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colIdPeriodo
        '
        Me.colIdPeriodo.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colIdPeriodo.AppearanceHeader.Options.UseFont = True
        Me.colIdPeriodo.AppearanceHeader.Options.UseTextOptions = True
        Me.colIdPeriodo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIdPeriodo.Caption = "Folio"
        Me.colIdPeriodo.FieldName = "IdPeriodo"
        Me.colIdPeriodo.Name = "colIdPeriodo"
        Me.colIdPeriodo.OptionsColumn.AllowEdit = False
        Me.colIdPeriodo.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colIdPeriodo.Visible = True
        Me.colIdPeriodo.VisibleIndex = 0
        '
        'colFechaInicial
        '
        Me.colFechaInicial.AppearanceCell.Options.UseTextOptions = True
        Me.colFechaInicial.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaInicial.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colFechaInicial.AppearanceHeader.Options.UseFont = True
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
        Me.colFechaFinal.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colFechaFinal.AppearanceHeader.Options.UseFont = True
        Me.colFechaFinal.AppearanceHeader.Options.UseTextOptions = True
        Me.colFechaFinal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFechaFinal.FieldName = "FechaFinal"
        Me.colFechaFinal.Name = "colFechaFinal"
        Me.colFechaFinal.OptionsColumn.AllowEdit = False
        Me.colFechaFinal.Visible = True
        Me.colFechaFinal.VisibleIndex = 2
        '
        'colEnviado
        '
        Me.colEnviado.FieldName = "Enviado"
        Me.colEnviado.Name = "colEnviado"
        Me.colEnviado.OptionsColumn.AllowEdit = False
        '
        'RecentItemControl3
        '
        Me.RecentItemControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl3.DefaultContentPanel = Me.RecentStackPanel6
        Me.RecentItemControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl3.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl3.MainPanel = Me.RecentStackPanel5
        Me.RecentItemControl3.MinimumSize = New System.Drawing.Size(420, 100)
        Me.RecentItemControl3.Name = "RecentItemControl3"
        Me.RecentItemControl3.SelectedTab = Nothing
        Me.RecentItemControl3.Size = New System.Drawing.Size(841, 444)
        Me.RecentItemControl3.SplitterPosition = 317
        Me.RecentItemControl3.TabIndex = 0
        Me.RecentItemControl3.Title = "Lista de asistencia"
        '
        'RecentStackPanel6
        '
        Me.RecentStackPanel6.Name = "RecentStackPanel6"
        '
        'RecentStackPanel5
        '
        Me.RecentStackPanel5.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentPinItem8, Me.RecentPinItem9})
        Me.RecentStackPanel5.Name = "RecentStackPanel5"
        '
        'RecentPinItem8
        '
        Me.RecentPinItem8.Caption = "Historial"
        Me.RecentPinItem8.Description = Nothing
        Me.RecentPinItem8.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem8.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem8.Name = "RecentPinItem8"
        '
        'RecentPinItem9
        '
        Me.RecentPinItem9.Caption = "Semana activa"
        Me.RecentPinItem9.Description = Nothing
        Me.RecentPinItem9.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem9.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem9.Name = "RecentPinItem9"
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.Controls.Add(Me.RecentItemControl1)
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(202, 62)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(842, 446)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'RecentItemControl1
        '
        Me.RecentItemControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl1.DefaultContentPanel = Me.RecentStackPanel2
        Me.RecentItemControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl1.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl1.MainPanel = Me.RecentStackPanel1
        Me.RecentItemControl1.MinimumSize = New System.Drawing.Size(410, 100)
        Me.RecentItemControl1.Name = "RecentItemControl1"
        Me.RecentItemControl1.SelectedTab = Nothing
        Me.RecentItemControl1.Size = New System.Drawing.Size(842, 446)
        Me.RecentItemControl1.SplitterPosition = 309
        Me.RecentItemControl1.TabIndex = 0
        Me.RecentItemControl1.Title = "Plantilla de personal"
        '
        'RecentStackPanel2
        '
        Me.RecentStackPanel2.Name = "RecentStackPanel2"
        '
        'RecentStackPanel1
        '
        Me.RecentStackPanel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentPinItem1, Me.RecentPinItem2})
        Me.RecentStackPanel1.Name = "RecentStackPanel1"
        '
        'RecentPinItem1
        '
        Me.RecentPinItem1.Caption = "Abrir"
        Me.RecentPinItem1.Description = Nothing
        Me.RecentPinItem1.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem1.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem1.Name = "RecentPinItem1"
        '
        'RecentPinItem2
        '
        Me.RecentPinItem2.Caption = "Sincronizar con Nominas"
        Me.RecentPinItem2.Description = Nothing
        Me.RecentPinItem2.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem2.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem2.Name = "RecentPinItem2"
        '
        'BackstageViewClientControl2
        '
        Me.BackstageViewClientControl2.Controls.Add(Me.RecentItemControl2)
        Me.BackstageViewClientControl2.Location = New System.Drawing.Point(202, 62)
        Me.BackstageViewClientControl2.Name = "BackstageViewClientControl2"
        Me.BackstageViewClientControl2.Size = New System.Drawing.Size(842, 446)
        Me.BackstageViewClientControl2.TabIndex = 2
        '
        'RecentItemControl2
        '
        Me.RecentItemControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl2.DefaultContentPanel = Me.RecentStackPanel4
        Me.RecentItemControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl2.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl2.MainPanel = Me.RecentStackPanel3
        Me.RecentItemControl2.MinimumSize = New System.Drawing.Size(410, 100)
        Me.RecentItemControl2.Name = "RecentItemControl2"
        Me.RecentItemControl2.SelectedTab = Nothing
        Me.RecentItemControl2.Size = New System.Drawing.Size(842, 446)
        Me.RecentItemControl2.SplitterPosition = 309
        Me.RecentItemControl2.TabIndex = 0
        Me.RecentItemControl2.Title = "Catálogos"
        '
        'RecentStackPanel4
        '
        Me.RecentStackPanel4.Name = "RecentStackPanel4"
        '
        'RecentStackPanel3
        '
        Me.RecentStackPanel3.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentPinItem4, Me.RecentPinItem5, Me.RecentPinItem6, Me.RecentPinItem7})
        Me.RecentStackPanel3.Name = "RecentStackPanel3"
        '
        'RecentPinItem4
        '
        Me.RecentPinItem4.Caption = "Departamentos"
        Me.RecentPinItem4.Description = Nothing
        Me.RecentPinItem4.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem4.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem4.Name = "RecentPinItem4"
        '
        'RecentPinItem5
        '
        Me.RecentPinItem5.Caption = "Horarios"
        Me.RecentPinItem5.Description = Nothing
        Me.RecentPinItem5.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem5.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem5.Name = "RecentPinItem5"
        '
        'RecentPinItem6
        '
        Me.RecentPinItem6.Caption = "Bonos"
        Me.RecentPinItem6.Description = Nothing
        Me.RecentPinItem6.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem6.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem6.Name = "RecentPinItem6"
        '
        'RecentPinItem7
        '
        Me.RecentPinItem7.Caption = "Relojes"
        Me.RecentPinItem7.Description = Nothing
        Me.RecentPinItem7.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem7.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem7.Name = "RecentPinItem7"
        '
        'BackstageViewClientControl4
        '
        Me.BackstageViewClientControl4.Controls.Add(Me.RecentItemControl4)
        Me.BackstageViewClientControl4.Location = New System.Drawing.Point(202, 62)
        Me.BackstageViewClientControl4.Name = "BackstageViewClientControl4"
        Me.BackstageViewClientControl4.Size = New System.Drawing.Size(842, 446)
        Me.BackstageViewClientControl4.TabIndex = 4
        '
        'RecentItemControl4
        '
        Me.RecentItemControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl4.DefaultContentPanel = Me.RecentStackPanel8
        Me.RecentItemControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl4.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl4.MainPanel = Me.RecentStackPanel7
        Me.RecentItemControl4.MinimumSize = New System.Drawing.Size(420, 100)
        Me.RecentItemControl4.Name = "RecentItemControl4"
        Me.RecentItemControl4.SelectedTab = Nothing
        Me.RecentItemControl4.Size = New System.Drawing.Size(842, 446)
        Me.RecentItemControl4.SplitterPosition = 317
        Me.RecentItemControl4.TabIndex = 0
        Me.RecentItemControl4.Title = "Bonos y tiempo extra"
        '
        'RecentStackPanel8
        '
        Me.RecentStackPanel8.Name = "RecentStackPanel8"
        '
        'RecentStackPanel7
        '
        Me.RecentStackPanel7.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentPinItem10, Me.RecentPinItem11, Me.RecentSeparatorItem1, Me.RecentPinItem12, Me.RecentPinItem13, Me.RecentSeparatorItem2, Me.RecentPinItem14})
        Me.RecentStackPanel7.Name = "RecentStackPanel7"
        '
        'RecentPinItem10
        '
        Me.RecentPinItem10.Caption = "Asignación de bonos"
        Me.RecentPinItem10.Description = Nothing
        Me.RecentPinItem10.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem10.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem10.Name = "RecentPinItem10"
        '
        'RecentPinItem11
        '
        Me.RecentPinItem11.Caption = "Registro de bonos"
        Me.RecentPinItem11.Description = Nothing
        Me.RecentPinItem11.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem11.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem11.Name = "RecentPinItem11"
        '
        'RecentSeparatorItem1
        '
        Me.RecentSeparatorItem1.Name = "RecentSeparatorItem1"
        '
        'RecentPinItem12
        '
        Me.RecentPinItem12.Caption = "Registro de tiempo extra"
        Me.RecentPinItem12.Description = Nothing
        Me.RecentPinItem12.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem12.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem12.Name = "RecentPinItem12"
        '
        'RecentPinItem13
        '
        Me.RecentPinItem13.Caption = "Comparativo de tiempo extra"
        Me.RecentPinItem13.Description = Nothing
        Me.RecentPinItem13.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem13.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem13.Name = "RecentPinItem13"
        '
        'RecentSeparatorItem2
        '
        Me.RecentSeparatorItem2.Name = "RecentSeparatorItem2"
        '
        'RecentPinItem14
        '
        Me.RecentPinItem14.Caption = "Periodos"
        Me.RecentPinItem14.Description = Nothing
        Me.RecentPinItem14.ImageOptions.ItemNormal.Image = CType(resources.GetObject("RecentPinItem14.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.RecentPinItem14.Name = "RecentPinItem14"
        '
        'BackstageViewClientControl5
        '
        Me.BackstageViewClientControl5.Controls.Add(Me.RecentItemControl5)
        Me.BackstageViewClientControl5.Location = New System.Drawing.Point(202, 62)
        Me.BackstageViewClientControl5.Name = "BackstageViewClientControl5"
        Me.BackstageViewClientControl5.Size = New System.Drawing.Size(842, 446)
        Me.BackstageViewClientControl5.TabIndex = 5
        '
        'RecentItemControl5
        '
        Me.RecentItemControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl5.DefaultContentPanel = Me.RecentStackPanel10
        Me.RecentItemControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl5.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl5.MainPanel = Me.RecentStackPanel9
        Me.RecentItemControl5.MinimumSize = New System.Drawing.Size(420, 100)
        Me.RecentItemControl5.Name = "RecentItemControl5"
        Me.RecentItemControl5.SelectedTab = Nothing
        Me.RecentItemControl5.Size = New System.Drawing.Size(842, 446)
        Me.RecentItemControl5.SplitterPosition = 317
        Me.RecentItemControl5.TabIndex = 0
        Me.RecentItemControl5.Title = "Ausencias"
        '
        'RecentStackPanel10
        '
        Me.RecentStackPanel10.Name = "RecentStackPanel10"
        '
        'RecentStackPanel9
        '
        Me.RecentStackPanel9.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentPinItem15, Me.RecentPinItem16})
        Me.RecentStackPanel9.Name = "RecentStackPanel9"
        '
        'RecentPinItem15
        '
        Me.RecentPinItem15.Caption = "Historial"
        Me.RecentPinItem15.Description = Nothing
        Me.RecentPinItem15.Name = "RecentPinItem15"
        '
        'RecentPinItem16
        '
        Me.RecentPinItem16.Caption = "Nuevo"
        Me.RecentPinItem16.Description = Nothing
        Me.RecentPinItem16.Name = "RecentPinItem16"
        '
        'BackstageViewButtonItem1
        '
        Me.BackstageViewButtonItem1.Caption = "Inicio"
        Me.BackstageViewButtonItem1.ImageOptions.ItemNormal.Image = CType(resources.GetObject("BackstageViewButtonItem1.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.BackstageViewButtonItem1.Name = "BackstageViewButtonItem1"
        '
        'BackstageViewItemSeparator1
        '
        Me.BackstageViewItemSeparator1.Name = "BackstageViewItemSeparator1"
        '
        'BackstageViewTabItem1
        '
        Me.BackstageViewTabItem1.Caption = "Plantilla"
        Me.BackstageViewTabItem1.ContentControl = Me.BackstageViewClientControl1
        Me.BackstageViewTabItem1.ImageOptions.ItemNormal.Image = CType(resources.GetObject("BackstageViewTabItem1.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.BackstageViewTabItem1.Name = "BackstageViewTabItem1"
        '
        'BackstageViewTabItem2
        '
        Me.BackstageViewTabItem2.Caption = "Catálogos"
        Me.BackstageViewTabItem2.ContentControl = Me.BackstageViewClientControl2
        Me.BackstageViewTabItem2.ImageOptions.ItemNormal.Image = CType(resources.GetObject("BackstageViewTabItem2.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.BackstageViewTabItem2.Name = "BackstageViewTabItem2"
        '
        'BackstageViewItemSeparator2
        '
        Me.BackstageViewItemSeparator2.Name = "BackstageViewItemSeparator2"
        '
        'BackstageViewTabItem3
        '
        Me.BackstageViewTabItem3.Caption = "Lista de asistencia"
        Me.BackstageViewTabItem3.ContentControl = Me.BackstageViewClientControl3
        Me.BackstageViewTabItem3.ImageOptions.ItemNormal.Image = CType(resources.GetObject("BackstageViewTabItem3.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.BackstageViewTabItem3.Name = "BackstageViewTabItem3"
        Me.BackstageViewTabItem3.Selected = True
        '
        'BackstageViewTabItem4
        '
        Me.BackstageViewTabItem4.Caption = "Bonos y Tiempo extra"
        Me.BackstageViewTabItem4.ContentControl = Me.BackstageViewClientControl4
        Me.BackstageViewTabItem4.ImageOptions.ItemNormal.Image = CType(resources.GetObject("BackstageViewTabItem4.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.BackstageViewTabItem4.Name = "BackstageViewTabItem4"
        '
        'BackstageViewTabItem5
        '
        Me.BackstageViewTabItem5.Caption = "Ausencias"
        Me.BackstageViewTabItem5.ContentControl = Me.BackstageViewClientControl5
        Me.BackstageViewTabItem5.ImageOptions.ItemNormal.Image = CType(resources.GetObject("BackstageViewTabItem5.ImageOptions.ItemNormal.Image"), System.Drawing.Image)
        Me.BackstageViewTabItem5.Name = "BackstageViewTabItem5"
        '
        'BackstageViewItemSeparator3
        '
        Me.BackstageViewItemSeparator3.Name = "BackstageViewItemSeparator3"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Bloquear"
        Me.BarButtonItem1.Id = 6
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        ToolTipItem1.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        ToolTipItem1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bloquear sesión"
        ToolTipTitleItem1.Text = "Seguridad de usuario"
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        Me.BarButtonItem1.SuperTip = SuperToolTip1
        '
        'lblStatus
        '
        Me.lblStatus.Caption = "BarStaticItem1"
        Me.lblStatus.Id = 1
        Me.lblStatus.Name = "lblStatus"
        '
        'SkinDropDownButtonItem1
        '
        Me.SkinDropDownButtonItem1.Id = 2
        Me.SkinDropDownButtonItem1.Name = "SkinDropDownButtonItem1"
        '
        'SkinPaletteDropDownButtonItem1
        '
        Me.SkinPaletteDropDownButtonItem1.Enabled = False
        Me.SkinPaletteDropDownButtonItem1.Id = 3
        Me.SkinPaletteDropDownButtonItem1.Name = "SkinPaletteDropDownButtonItem1"
        '
        'SkinRibbonGalleryBarItem1
        '
        Me.SkinRibbonGalleryBarItem1.Caption = "SkinRibbonGalleryBarItem1"
        Me.SkinRibbonGalleryBarItem1.Id = 4
        Me.SkinRibbonGalleryBarItem1.Name = "SkinRibbonGalleryBarItem1"
        '
        'SkinPaletteRibbonGalleryBarItem1
        '
        Me.SkinPaletteRibbonGalleryBarItem1.Caption = "SkinPaletteRibbonGalleryBarItem1"
        Me.SkinPaletteRibbonGalleryBarItem1.Id = 5
        Me.SkinPaletteRibbonGalleryBarItem1.Name = "SkinPaletteRibbonGalleryBarItem1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Inicio"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reportes"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Descargas"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Apariencia"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.SkinDropDownButtonItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.SkinPaletteDropDownButtonItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.SkinRibbonGalleryBarItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.SkinPaletteRibbonGalleryBarItem1)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Estilo visual"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblStatus)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 667)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1056, 23)
        '
        'AdminNETDataSetBindingSource
        '
        Me.AdminNETDataSetBindingSource.DataSource = Me.AdminNETDataSet
        Me.AdminNETDataSetBindingSource.Position = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'frmNMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1056, 690)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.BackstageViewControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmNMain"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "AdminNET - Industrias Ejemplo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewControl1.ResumeLayout(False)
        Me.BackstageViewClientControl3.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSetBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecentItemControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl1.ResumeLayout(False)
        CType(Me.RecentItemControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl2.ResumeLayout(False)
        CType(Me.RecentItemControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl4.ResumeLayout(False)
        CType(Me.RecentItemControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl5.ResumeLayout(False)
        CType(Me.RecentItemControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BackstageViewControl1 As DevExpress.XtraBars.Ribbon.BackstageViewControl
    Friend WithEvents BackstageViewClientControl1 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents RecentItemControl1 As DevExpress.XtraBars.Ribbon.RecentItemControl
    Friend WithEvents RecentStackPanel2 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentStackPanel1 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentPinItem1 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem2 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents BackstageViewClientControl2 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents RecentItemControl2 As DevExpress.XtraBars.Ribbon.RecentItemControl
    Friend WithEvents RecentStackPanel4 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentStackPanel3 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentPinItem4 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem5 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem6 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem7 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents BackstageViewClientControl5 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewClientControl4 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewClientControl3 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewButtonItem1 As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator1 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents BackstageViewTabItem1 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem2 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewItemSeparator2 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents BackstageViewTabItem3 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem4 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem5 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewItemSeparator3 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RecentItemControl5 As DevExpress.XtraBars.Ribbon.RecentItemControl
    Friend WithEvents RecentStackPanel10 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentStackPanel9 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentPinItem15 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem16 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentItemControl4 As DevExpress.XtraBars.Ribbon.RecentItemControl
    Friend WithEvents RecentStackPanel8 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentStackPanel7 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentPinItem10 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem11 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentSeparatorItem1 As DevExpress.XtraBars.Ribbon.RecentSeparatorItem
    Friend WithEvents RecentPinItem12 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem13 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentSeparatorItem2 As DevExpress.XtraBars.Ribbon.RecentSeparatorItem
    Friend WithEvents RecentPinItem14 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentItemControl3 As DevExpress.XtraBars.Ribbon.RecentItemControl
    Friend WithEvents RecentStackPanel6 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentStackPanel5 As DevExpress.XtraBars.Ribbon.RecentStackPanel
    Friend WithEvents RecentPinItem8 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents RecentPinItem9 As DevExpress.XtraBars.Ribbon.RecentPinItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents SkinDropDownButtonItem1 As DevExpress.XtraBars.SkinDropDownButtonItem
    Friend WithEvents SkinPaletteDropDownButtonItem1 As DevExpress.XtraBars.SkinPaletteDropDownButtonItem
    Friend WithEvents SkinRibbonGalleryBarItem1 As DevExpress.XtraBars.SkinRibbonGalleryBarItem
    Friend WithEvents SkinPaletteRibbonGalleryBarItem1 As DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AdminNETDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdminNETDataSet As DX_AdminRelojes.AdminNETDataSet
    Friend WithEvents ListaAsistenciaPeriodosTableAdapter1 As DX_AdminRelojes.AdminNETDataSetTableAdapters.ListaAsistenciaPeriodosTableAdapter
    Friend WithEvents AdminNETDataSetBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIdPeriodo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaInicial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEnviado As DevExpress.XtraGrid.Columns.GridColumn
End Class
