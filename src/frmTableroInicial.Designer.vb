<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTableroInicial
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTableroInicial))
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.VVacacionesPorVencerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coliddepartamento4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidempleado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombrelargo4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechavence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoDias1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.VVacacionesPendientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coliddepartamento3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidempleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombrelargo3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoDias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.VCumpleaniosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coliddepartamento2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombrelargo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCumpleanios = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.VEmpleadosSinHuellaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coliddepartamento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombrelargo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.VIncidentesDiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coliddepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombrelargo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.TileBar1 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup2 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.tileNoEmpleados = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tileIncidentesDia = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tileListaAsistencia = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tilesNoHorarios = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.VIncidentesDiaTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vIncidentesDiaTableAdapter()
        Me.VEmpleadosSinHuellaTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vEmpleadosSinHuellaTableAdapter()
        Me.VCumpleaniosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vCumpleaniosTableAdapter()
        Me.VVacacionesPendientesTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vVacacionesPendientesTableAdapter()
        Me.VVacacionesPorVencerTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vVacacionesPorVencerTableAdapter()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VVacacionesPorVencerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VVacacionesPendientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCumpleaniosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VEmpleadosSinHuellaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VIncidentesDiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1262, 155)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Actualizar tablero"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Actualizar"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Refrescar"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Inicio"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 777)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1262, 28)
        Me.RibbonStatusBar.Visible = False
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.GridControl6)
        Me.LayoutControl1.Controls.Add(Me.GridControl5)
        Me.LayoutControl1.Controls.Add(Me.GridControl4)
        Me.LayoutControl1.Controls.Add(Me.GridControl3)
        Me.LayoutControl1.Controls.Add(Me.GridControl2)
        Me.LayoutControl1.Controls.Add(Me.TileBar1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 155)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(1262, 622)
        Me.LayoutControl1.TabIndex = 3
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'GridControl6
        '
        Me.GridControl6.DataSource = Me.VVacacionesPorVencerBindingSource
        Me.GridControl6.Location = New System.Drawing.Point(780, 382)
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.MenuManager = Me.RibbonControl
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New System.Drawing.Size(458, 216)
        Me.GridControl6.TabIndex = 10
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'VVacacionesPorVencerBindingSource
        '
        Me.VVacacionesPorVencerBindingSource.DataMember = "vVacacionesPorVencer"
        Me.VVacacionesPorVencerBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView6
        '
        Me.GridView6.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView6.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coliddepartamento4, Me.colidempleado1, Me.colnombrelargo4, Me.colfechavence, Me.colSaldoDias1})
        Me.GridView6.DetailHeight = 404
        Me.GridView6.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView6.GridControl = Me.GridControl6
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.OptionsView.ShowViewCaption = True
        Me.GridView6.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colfechavence, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView6.ViewCaption = "Vacaciones por vencer"
        '
        'coliddepartamento4
        '
        Me.coliddepartamento4.FieldName = "iddepartamento"
        Me.coliddepartamento4.Name = "coliddepartamento4"
        '
        'colidempleado1
        '
        Me.colidempleado1.FieldName = "idempleado"
        Me.colidempleado1.Name = "colidempleado1"
        '
        'colnombrelargo4
        '
        Me.colnombrelargo4.Caption = "Nombre"
        Me.colnombrelargo4.FieldName = "nombrelargo"
        Me.colnombrelargo4.Name = "colnombrelargo4"
        Me.colnombrelargo4.OptionsColumn.AllowEdit = False
        Me.colnombrelargo4.Visible = True
        Me.colnombrelargo4.VisibleIndex = 0
        Me.colnombrelargo4.Width = 218
        '
        'colfechavence
        '
        Me.colfechavence.Caption = "Vencimiento"
        Me.colfechavence.FieldName = "fechavence"
        Me.colfechavence.Name = "colfechavence"
        Me.colfechavence.OptionsColumn.AllowEdit = False
        Me.colfechavence.OptionsColumn.AllowSize = False
        Me.colfechavence.OptionsColumn.FixedWidth = True
        Me.colfechavence.Visible = True
        Me.colfechavence.VisibleIndex = 1
        Me.colfechavence.Width = 100
        '
        'colSaldoDias1
        '
        Me.colSaldoDias1.FieldName = "SaldoDias"
        Me.colSaldoDias1.Name = "colSaldoDias1"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.VVacacionesPendientesBindingSource
        Me.GridControl5.Location = New System.Drawing.Point(780, 202)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.MenuManager = Me.RibbonControl
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(458, 176)
        Me.GridControl5.TabIndex = 9
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'VVacacionesPendientesBindingSource
        '
        Me.VVacacionesPendientesBindingSource.DataMember = "vVacacionesPendientes"
        Me.VVacacionesPendientesBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView5
        '
        Me.GridView5.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView5.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coliddepartamento3, Me.colidempleado, Me.colnombrelargo3, Me.colSaldoDias})
        Me.GridView5.DetailHeight = 404
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowViewCaption = True
        Me.GridView5.ViewCaption = "Dias de vacaciones disponibles"
        '
        'coliddepartamento3
        '
        Me.coliddepartamento3.FieldName = "iddepartamento"
        Me.coliddepartamento3.Name = "coliddepartamento3"
        '
        'colidempleado
        '
        Me.colidempleado.FieldName = "idempleado"
        Me.colidempleado.Name = "colidempleado"
        '
        'colnombrelargo3
        '
        Me.colnombrelargo3.Caption = "Nombre"
        Me.colnombrelargo3.FieldName = "nombrelargo"
        Me.colnombrelargo3.Name = "colnombrelargo3"
        Me.colnombrelargo3.OptionsColumn.AllowEdit = False
        Me.colnombrelargo3.Visible = True
        Me.colnombrelargo3.VisibleIndex = 0
        Me.colnombrelargo3.Width = 218
        '
        'colSaldoDias
        '
        Me.colSaldoDias.Caption = "Dias"
        Me.colSaldoDias.FieldName = "SaldoDias"
        Me.colSaldoDias.Name = "colSaldoDias"
        Me.colSaldoDias.OptionsColumn.AllowEdit = False
        Me.colSaldoDias.OptionsColumn.AllowSize = False
        Me.colSaldoDias.OptionsColumn.FixedWidth = True
        Me.colSaldoDias.Visible = True
        Me.colSaldoDias.VisibleIndex = 1
        Me.colSaldoDias.Width = 70
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.VCumpleaniosBindingSource
        Me.GridControl4.Location = New System.Drawing.Point(780, 24)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.MenuManager = Me.RibbonControl
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(458, 174)
        Me.GridControl4.TabIndex = 8
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'VCumpleaniosBindingSource
        '
        Me.VCumpleaniosBindingSource.DataMember = "vCumpleanios"
        Me.VCumpleaniosBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView4
        '
        Me.GridView4.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView4.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coliddepartamento2, Me.colnombrelargo2, Me.colCumpleanios})
        Me.GridView4.DetailHeight = 404
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowViewCaption = True
        Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCumpleanios, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView4.ViewCaption = "Proximos cumpleaños"
        '
        'coliddepartamento2
        '
        Me.coliddepartamento2.FieldName = "iddepartamento"
        Me.coliddepartamento2.Name = "coliddepartamento2"
        '
        'colnombrelargo2
        '
        Me.colnombrelargo2.Caption = "Nombre"
        Me.colnombrelargo2.FieldName = "nombrelargo"
        Me.colnombrelargo2.Name = "colnombrelargo2"
        Me.colnombrelargo2.Visible = True
        Me.colnombrelargo2.VisibleIndex = 0
        Me.colnombrelargo2.Width = 218
        '
        'colCumpleanios
        '
        Me.colCumpleanios.Caption = "Fecha"
        Me.colCumpleanios.FieldName = "Cumpleanios"
        Me.colCumpleanios.Name = "colCumpleanios"
        Me.colCumpleanios.OptionsColumn.AllowEdit = False
        Me.colCumpleanios.OptionsColumn.AllowSize = False
        Me.colCumpleanios.OptionsColumn.FixedWidth = True
        Me.colCumpleanios.Visible = True
        Me.colCumpleanios.VisibleIndex = 1
        Me.colCumpleanios.Width = 100
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.VEmpleadosSinHuellaBindingSource
        Me.GridControl3.Location = New System.Drawing.Point(12, 397)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.MenuManager = Me.RibbonControl
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(752, 213)
        Me.GridControl3.TabIndex = 7
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'VEmpleadosSinHuellaBindingSource
        '
        Me.VEmpleadosSinHuellaBindingSource.DataMember = "vEmpleadosSinHuella"
        Me.VEmpleadosSinHuellaBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView3
        '
        Me.GridView3.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView3.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coliddepartamento1, Me.colnombrelargo1})
        Me.GridView3.DetailHeight = 404
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowViewCaption = True
        Me.GridView3.ViewCaption = "Empleados sin huella registrada"
        '
        'coliddepartamento1
        '
        Me.coliddepartamento1.FieldName = "iddepartamento"
        Me.coliddepartamento1.Name = "coliddepartamento1"
        '
        'colnombrelargo1
        '
        Me.colnombrelargo1.Caption = "Nombre"
        Me.colnombrelargo1.FieldName = "nombrelargo"
        Me.colnombrelargo1.Name = "colnombrelargo1"
        Me.colnombrelargo1.Visible = True
        Me.colnombrelargo1.VisibleIndex = 0
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.VIncidentesDiaBindingSource
        Me.GridControl2.Location = New System.Drawing.Point(12, 203)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.RibbonControl
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(752, 190)
        Me.GridControl2.TabIndex = 6
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'VIncidentesDiaBindingSource
        '
        Me.VIncidentesDiaBindingSource.DataMember = "vIncidentesDia"
        Me.VIncidentesDiaBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView2
        '
        Me.GridView2.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView2.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coliddepartamento, Me.colnombrelargo, Me.colTipo, Me.colAcciones})
        Me.GridView2.DetailHeight = 404
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowViewCaption = True
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTipo, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView2.ViewCaption = "Incidentes del dia"
        '
        'coliddepartamento
        '
        Me.coliddepartamento.FieldName = "iddepartamento"
        Me.coliddepartamento.Name = "coliddepartamento"
        Me.coliddepartamento.Width = 87
        '
        'colnombrelargo
        '
        Me.colnombrelargo.Caption = "Nombre"
        Me.colnombrelargo.FieldName = "nombrelargo"
        Me.colnombrelargo.Name = "colnombrelargo"
        Me.colnombrelargo.OptionsColumn.AllowEdit = False
        Me.colnombrelargo.Visible = True
        Me.colnombrelargo.VisibleIndex = 0
        Me.colnombrelargo.Width = 426
        '
        'colTipo
        '
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.OptionsColumn.AllowEdit = False
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 1
        Me.colTipo.Width = 87
        '
        'colAcciones
        '
        Me.colAcciones.Caption = "..."
        Me.colAcciones.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colAcciones.FieldName = "Acciones"
        Me.colAcciones.Name = "colAcciones"
        Me.colAcciones.OptionsColumn.AllowEdit = False
        Me.colAcciones.OptionsColumn.AllowSize = False
        Me.colAcciones.OptionsColumn.FixedWidth = True
        Me.colAcciones.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colAcciones.Visible = True
        Me.colAcciones.VisibleIndex = 1
        Me.colAcciones.Width = 50
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'TileBar1
        '
        Me.TileBar1.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar1.Groups.Add(Me.TileBarGroup2)
        Me.TileBar1.Location = New System.Drawing.Point(24, 42)
        Me.TileBar1.MaxId = 6
        Me.TileBar1.Name = "TileBar1"
        Me.TileBar1.Padding = New System.Windows.Forms.Padding(26, 8, 26, 8)
        Me.TileBar1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar1.Size = New System.Drawing.Size(728, 145)
        Me.TileBar1.TabIndex = 4
        Me.TileBar1.Text = "TileBar1"
        '
        'TileBarGroup2
        '
        Me.TileBarGroup2.Items.Add(Me.tileNoEmpleados)
        Me.TileBarGroup2.Items.Add(Me.tileIncidentesDia)
        Me.TileBarGroup2.Items.Add(Me.tileListaAsistencia)
        Me.TileBarGroup2.Items.Add(Me.tilesNoHorarios)
        Me.TileBarGroup2.Name = "TileBarGroup2"
        '
        'tileNoEmpleados
        '
        Me.tileNoEmpleados.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Text = "TileBarItem1"
        Me.tileNoEmpleados.Elements.Add(TileItemElement1)
        Me.tileNoEmpleados.Id = 4
        Me.tileNoEmpleados.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.tileNoEmpleados.Name = "tileNoEmpleados"
        '
        'tileIncidentesDia
        '
        Me.tileIncidentesDia.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement2.Text = "TileBarItem3"
        Me.tileIncidentesDia.Elements.Add(TileItemElement2)
        Me.tileIncidentesDia.Id = 2
        Me.tileIncidentesDia.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.tileIncidentesDia.Name = "tileIncidentesDia"
        '
        'tileListaAsistencia
        '
        Me.tileListaAsistencia.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement3.Text = "TileBarItem4"
        Me.tileListaAsistencia.Elements.Add(TileItemElement3)
        Me.tileListaAsistencia.Id = 3
        Me.tileListaAsistencia.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.tileListaAsistencia.Name = "tileListaAsistencia"
        '
        'tilesNoHorarios
        '
        Me.tilesNoHorarios.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement4.Text = "TileBarItem2"
        Me.tilesNoHorarios.Elements.Add(TileItemElement4)
        Me.tilesNoHorarios.Id = 5
        Me.tilesNoHorarios.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.tilesNoHorarios.Name = "tilesNoHorarios"
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup1, Me.LayoutControlItem4, Me.LayoutControlItem3, Me.LayoutControlGroup2})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(1262, 622)
        Me.Root.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(756, 191)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TileBar1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(732, 167)
        Me.LayoutControlItem1.Text = " "
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(3, 15)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.GridControl3
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 385)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(756, 217)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControl2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 191)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(756, 194)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem7, Me.LayoutControlItem6})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(756, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(486, 602)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.GridControl4
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(462, 178)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.GridControl6
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 358)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(462, 220)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.GridControl5
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 178)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(462, 180)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'VIncidentesDiaTableAdapter
        '
        Me.VIncidentesDiaTableAdapter.ClearBeforeFill = True
        '
        'VEmpleadosSinHuellaTableAdapter
        '
        Me.VEmpleadosSinHuellaTableAdapter.ClearBeforeFill = True
        '
        'VCumpleaniosTableAdapter
        '
        Me.VCumpleaniosTableAdapter.ClearBeforeFill = True
        '
        'VVacacionesPendientesTableAdapter
        '
        Me.VVacacionesPendientesTableAdapter.ClearBeforeFill = True
        '
        'VVacacionesPorVencerTableAdapter
        '
        Me.VVacacionesPorVencerTableAdapter.ClearBeforeFill = True
        '
        'frmTableroInicial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 805)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTableroInicial"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Inicio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VVacacionesPorVencerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VVacacionesPendientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCumpleaniosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEmpleadosSinHuellaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VIncidentesDiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TileBar1 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup2 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents tileIncidentesDia As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents tileListaAsistencia As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AdminNETDataSet As DX_AdminRelojes.AdminNETDataSet
    Friend WithEvents VIncidentesDiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VIncidentesDiaTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vIncidentesDiaTableAdapter
    Friend WithEvents coliddepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombrelargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents VEmpleadosSinHuellaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VEmpleadosSinHuellaTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vEmpleadosSinHuellaTableAdapter
    Friend WithEvents coliddepartamento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombrelargo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tileNoEmpleados As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents tilesNoHorarios As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents VCumpleaniosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VCumpleaniosTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vCumpleaniosTableAdapter
    Friend WithEvents coliddepartamento2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombrelargo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCumpleanios As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents VVacacionesPendientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VVacacionesPendientesTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vVacacionesPendientesTableAdapter
    Friend WithEvents coliddepartamento3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidempleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombrelargo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoDias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents VVacacionesPorVencerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VVacacionesPorVencerTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vVacacionesPorVencerTableAdapter
    Friend WithEvents coliddepartamento4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidempleado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombrelargo4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechavence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoDias1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
End Class
