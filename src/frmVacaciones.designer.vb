<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVacaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVacaciones))
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem5 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarEditItem6 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PersonasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPuesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDepartamento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.RptDiasVacacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFechaInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdEmpleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombrecolaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FechAntig = New DevExpress.XtraEditors.DateEdit()
        Me.CheckAmp = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.grdPeriodos = New DevExpress.XtraGrid.GridControl()
        Me.grdPeriodosVacaciones = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblDiasF = New DevExpress.XtraEditors.LabelControl()
        Me.txtPuesto = New DevExpress.XtraEditors.TextEdit()
        Me.lblPuesto = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepto = New DevExpress.XtraEditors.TextEdit()
        Me.lblDepto = New DevExpress.XtraEditors.LabelControl()
        Me.txtAntiguedad = New DevExpress.XtraEditors.TextEdit()
        Me.lblAntiguedad = New DevExpress.XtraEditors.LabelControl()
        Me.txtFIngreso = New DevExpress.XtraEditors.TextEdit()
        Me.lblFIngreso = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.lblNombre = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomina = New DevExpress.XtraEditors.TextEdit()
        Me.lblNomina = New DevExpress.XtraEditors.LabelControl()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersonasTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PersonasTableAdapter()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptDiasVacacionesTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.rptDiasVacacionesTableAdapter()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.idEmpleadoNomina = New DevExpress.XtraEditors.TextEdit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit4.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit5.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptDiasVacacionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechAntig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechAntig.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPeriodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPeriodosVacaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAntiguedad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFIngreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idEmpleadoNomina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(1233, 688)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(12, 23)
        '
        'RibbonControl
        '
        Me.RibbonControl.EmptyAreaImageOptions.ImagePadding = New System.Windows.Forms.Padding(26, 25, 26, 25)
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.BarEditItem1, Me.BarButtonItem1, Me.BarEditItem2, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarEditItem3, Me.BarEditItem4, Me.BarButtonItem5, Me.BarEditItem5, Me.BarEditItem6})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 13
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.OptionsMenuMinWidth = 283
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit2, Me.RepositoryItemDateEdit3, Me.RepositoryItemDateEdit4, Me.RepositoryItemDateEdit5})
        Me.RibbonControl.Size = New System.Drawing.Size(1245, 147)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemCheckEdit2
        Me.BarEditItem1.Id = 3
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Guardar"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemDateEdit1
        Me.BarEditItem2.Id = 4
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 5
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Salir"
        Me.BarButtonItem3.Id = 6
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Reporte Vacaciones Capturadas"
        Me.BarButtonItem4.Id = 7
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "Inicio Reporte"
        Me.BarEditItem3.Edit = Me.RepositoryItemDateEdit3
        Me.BarEditItem3.Id = 8
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'RepositoryItemDateEdit3
        '
        Me.RepositoryItemDateEdit3.AutoHeight = False
        Me.RepositoryItemDateEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit3.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit3.Name = "RepositoryItemDateEdit3"
        '
        'BarEditItem4
        '
        Me.BarEditItem4.Caption = "Fin Reporte    "
        Me.BarEditItem4.Edit = Me.RepositoryItemDateEdit3
        Me.BarEditItem4.Id = 9
        Me.BarEditItem4.Name = "BarEditItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Reporte Vacaciones"
        Me.BarButtonItem5.Id = 10
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarEditItem5
        '
        Me.BarEditItem5.Caption = "Fecha inicial"
        Me.BarEditItem5.Edit = Me.RepositoryItemDateEdit4
        Me.BarEditItem5.Id = 11
        Me.BarEditItem5.Name = "BarEditItem5"
        '
        'RepositoryItemDateEdit4
        '
        Me.RepositoryItemDateEdit4.AutoHeight = False
        Me.RepositoryItemDateEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit4.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit4.Name = "RepositoryItemDateEdit4"
        '
        'BarEditItem6
        '
        Me.BarEditItem6.Caption = "Fecha Final "
        Me.BarEditItem6.Edit = Me.RepositoryItemDateEdit5
        Me.BarEditItem6.Id = 12
        Me.BarEditItem6.Name = "BarEditItem6"
        '
        'RepositoryItemDateEdit5
        '
        Me.RepositoryItemDateEdit5.AutoHeight = False
        Me.RepositoryItemDateEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit5.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit5.Name = "RepositoryItemDateEdit5"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "      "
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarEditItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarEditItem6)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PersonasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.Location = New System.Drawing.Point(0, 147)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1233, 564)
        Me.GridControl1.TabIndex = 4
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
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand2})
        Me.AdvBandedGridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colNombre, Me.colPuesto, Me.colDepartamento, Me.BandedGridColumn2, Me.BandedGridColumn3})
        Me.AdvBandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsEditForm.EditFormColumnCount = 4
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
        Me.GridBand1.Columns.Add(Me.colDepartamento)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 733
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
        Me.colNombre.Width = 733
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
        Me.colPuesto.Width = 211
        '
        'colDepartamento
        '
        Me.colDepartamento.AutoFillDown = True
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Name = "colDepartamento"
        Me.colDepartamento.OptionsColumn.AllowEdit = False
        Me.colDepartamento.OptionsColumn.ShowCaption = False
        Me.colDepartamento.RowIndex = 1
        Me.colDepartamento.Visible = True
        Me.colDepartamento.Width = 522
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "gridBand2"
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 1
        Me.gridBand2.Width = 144
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        '
        'btnAgregar
        '
        Me.btnAgregar.Enabled = False
        Me.btnAgregar.Location = New System.Drawing.Point(334, 100)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(118, 18)
        Me.btnAgregar.TabIndex = 82
        Me.btnAgregar.Text = "Actualizar Antigüedad"
        Me.btnAgregar.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GridControl2)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.FechAntig)
        Me.GroupControl1.Controls.Add(Me.btnAgregar)
        Me.GroupControl1.Controls.Add(Me.CheckAmp)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.grdPeriodos)
        Me.GroupControl1.Controls.Add(Me.lblDiasF)
        Me.GroupControl1.Controls.Add(Me.txtPuesto)
        Me.GroupControl1.Controls.Add(Me.lblPuesto)
        Me.GroupControl1.Controls.Add(Me.txtDepto)
        Me.GroupControl1.Controls.Add(Me.lblDepto)
        Me.GroupControl1.Controls.Add(Me.txtAntiguedad)
        Me.GroupControl1.Controls.Add(Me.lblAntiguedad)
        Me.GroupControl1.Controls.Add(Me.txtFIngreso)
        Me.GroupControl1.Controls.Add(Me.lblFIngreso)
        Me.GroupControl1.Controls.Add(Me.txtNombre)
        Me.GroupControl1.Controls.Add(Me.lblNombre)
        Me.GroupControl1.Controls.Add(Me.txtNomina)
        Me.GroupControl1.Controls.Add(Me.lblNomina)
        Me.GroupControl1.Location = New System.Drawing.Point(339, 173)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(964, 543)
        Me.GroupControl1.TabIndex = 7
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.RptDiasVacacionesBindingSource
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControl2.Location = New System.Drawing.Point(3, 151)
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControl2.MenuManager = Me.RibbonControl
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(905, 7)
        Me.GridControl2.TabIndex = 13
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'RptDiasVacacionesBindingSource
        '
        Me.RptDiasVacacionesBindingSource.DataMember = "rptDiasVacaciones"
        Me.RptDiasVacacionesBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFechaInicial, Me.colFechaFinal, Me.colIdEmpleado, Me.colnombrecolaborador})
        Me.GridView1.DetailHeight = 239
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colFechaInicial
        '
        Me.colFechaInicial.FieldName = "FechaInicial"
        Me.colFechaInicial.Name = "colFechaInicial"
        Me.colFechaInicial.Visible = True
        Me.colFechaInicial.VisibleIndex = 0
        '
        'colFechaFinal
        '
        Me.colFechaFinal.FieldName = "FechaFinal"
        Me.colFechaFinal.Name = "colFechaFinal"
        Me.colFechaFinal.Visible = True
        Me.colFechaFinal.VisibleIndex = 1
        '
        'colIdEmpleado
        '
        Me.colIdEmpleado.FieldName = "IdEmpleado"
        Me.colIdEmpleado.Name = "colIdEmpleado"
        Me.colIdEmpleado.Visible = True
        Me.colIdEmpleado.VisibleIndex = 2
        '
        'colnombrecolaborador
        '
        Me.colnombrecolaborador.FieldName = "NombreColaborador"
        Me.colnombrecolaborador.Name = "colnombrecolaborador"
        Me.colnombrecolaborador.Visible = True
        Me.colnombrecolaborador.VisibleIndex = 3
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(675, 103)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(111, 23)
        Me.SimpleButton1.TabIndex = 84
        Me.SimpleButton1.Text = "Agregar Vacaciones"
        Me.SimpleButton1.Visible = False
        '
        'FechAntig
        '
        Me.FechAntig.EditValue = New Date(2023, 3, 6, 0, 0, 0, 0)
        Me.FechAntig.Enabled = False
        Me.FechAntig.Location = New System.Drawing.Point(233, 100)
        Me.FechAntig.Name = "FechAntig"
        Me.FechAntig.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechAntig.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FechAntig.Size = New System.Drawing.Size(95, 20)
        Me.FechAntig.TabIndex = 83
        Me.FechAntig.Visible = False
        '
        'CheckAmp
        '
        Me.CheckAmp.Location = New System.Drawing.Point(212, 100)
        Me.CheckAmp.Name = "CheckAmp"
        Me.CheckAmp.Size = New System.Drawing.Size(17, 18)
        Me.CheckAmp.TabIndex = 80
        Me.CheckAmp.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(57, 103)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(143, 13)
        Me.LabelControl1.TabIndex = 39
        Me.LabelControl1.Text = "Cambiar Años de Antigüedad:"
        Me.LabelControl1.Visible = False
        '
        'grdPeriodos
        '
        Me.grdPeriodos.Location = New System.Drawing.Point(48, 164)
        Me.grdPeriodos.MainView = Me.grdPeriodosVacaciones
        Me.grdPeriodos.MenuManager = Me.RibbonControl
        Me.grdPeriodos.Name = "grdPeriodos"
        Me.grdPeriodos.Size = New System.Drawing.Size(857, 1595)
        Me.grdPeriodos.TabIndex = 38
        Me.grdPeriodos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPeriodosVacaciones})
        Me.grdPeriodos.Visible = False
        '
        'grdPeriodosVacaciones
        '
        Me.grdPeriodosVacaciones.GridControl = Me.grdPeriodos
        Me.grdPeriodosVacaciones.Name = "grdPeriodosVacaciones"
        Me.grdPeriodosVacaciones.OptionsView.ShowGroupPanel = False
        '
        'lblDiasF
        '
        Me.lblDiasF.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiasF.Appearance.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblDiasF.Appearance.Options.UseFont = True
        Me.lblDiasF.Appearance.Options.UseForeColor = True
        Me.lblDiasF.Location = New System.Drawing.Point(392, 131)
        Me.lblDiasF.Name = "lblDiasF"
        Me.lblDiasF.Size = New System.Drawing.Size(128, 13)
        Me.lblDiasF.TabIndex = 34
        Me.lblDiasF.Text = "Periodos Vacacionales:"
        Me.lblDiasF.Visible = False
        '
        'txtPuesto
        '
        Me.txtPuesto.EditValue = ""
        Me.txtPuesto.Location = New System.Drawing.Point(605, 65)
        Me.txtPuesto.MenuManager = Me.RibbonControl
        Me.txtPuesto.Name = "txtPuesto"
        Me.txtPuesto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuesto.Properties.Appearance.Options.UseFont = True
        Me.txtPuesto.Size = New System.Drawing.Size(218, 20)
        Me.txtPuesto.TabIndex = 11
        '
        'lblPuesto
        '
        Me.lblPuesto.Location = New System.Drawing.Point(563, 68)
        Me.lblPuesto.Name = "lblPuesto"
        Me.lblPuesto.Size = New System.Drawing.Size(37, 13)
        Me.lblPuesto.TabIndex = 10
        Me.lblPuesto.Text = "Puesto:"
        '
        'txtDepto
        '
        Me.txtDepto.EditValue = ""
        Me.txtDepto.Location = New System.Drawing.Point(643, 39)
        Me.txtDepto.MenuManager = Me.RibbonControl
        Me.txtDepto.Name = "txtDepto"
        Me.txtDepto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepto.Properties.Appearance.Options.UseFont = True
        Me.txtDepto.Size = New System.Drawing.Size(143, 20)
        Me.txtDepto.TabIndex = 9
        '
        'lblDepto
        '
        Me.lblDepto.Location = New System.Drawing.Point(563, 42)
        Me.lblDepto.Name = "lblDepto"
        Me.lblDepto.Size = New System.Drawing.Size(73, 13)
        Me.lblDepto.TabIndex = 8
        Me.lblDepto.Text = "Departamento:"
        '
        'txtAntiguedad
        '
        Me.txtAntiguedad.EditValue = ""
        Me.txtAntiguedad.Location = New System.Drawing.Point(461, 66)
        Me.txtAntiguedad.MenuManager = Me.RibbonControl
        Me.txtAntiguedad.Name = "txtAntiguedad"
        Me.txtAntiguedad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAntiguedad.Properties.Appearance.Options.UseFont = True
        Me.txtAntiguedad.Size = New System.Drawing.Size(86, 20)
        Me.txtAntiguedad.TabIndex = 7
        '
        'lblAntiguedad
        '
        Me.lblAntiguedad.Location = New System.Drawing.Point(364, 69)
        Me.lblAntiguedad.Name = "lblAntiguedad"
        Me.lblAntiguedad.Size = New System.Drawing.Size(95, 13)
        Me.lblAntiguedad.TabIndex = 6
        Me.lblAntiguedad.Text = "Tiempo en Pelletia:"
        '
        'txtFIngreso
        '
        Me.txtFIngreso.EditValue = ""
        Me.txtFIngreso.Location = New System.Drawing.Point(255, 66)
        Me.txtFIngreso.MenuManager = Me.RibbonControl
        Me.txtFIngreso.Name = "txtFIngreso"
        Me.txtFIngreso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFIngreso.Properties.Appearance.Options.UseFont = True
        Me.txtFIngreso.Size = New System.Drawing.Size(95, 20)
        Me.txtFIngreso.TabIndex = 5
        '
        'lblFIngreso
        '
        Me.lblFIngreso.Location = New System.Drawing.Point(178, 70)
        Me.lblFIngreso.Name = "lblFIngreso"
        Me.lblFIngreso.Size = New System.Drawing.Size(73, 13)
        Me.lblFIngreso.TabIndex = 4
        Me.lblFIngreso.Text = "Fecha Ingreso:"
        '
        'txtNombre
        '
        Me.txtNombre.EditValue = ""
        Me.txtNombre.Location = New System.Drawing.Point(104, 40)
        Me.txtNombre.MenuManager = Me.RibbonControl
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Properties.Appearance.Options.UseFont = True
        Me.txtNombre.Size = New System.Drawing.Size(443, 20)
        Me.txtNombre.TabIndex = 3
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(57, 43)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(41, 13)
        Me.lblNombre.TabIndex = 2
        Me.lblNombre.Text = "Nombre:"
        '
        'txtNomina
        '
        Me.txtNomina.EditValue = ""
        Me.txtNomina.Location = New System.Drawing.Point(122, 66)
        Me.txtNomina.MenuManager = Me.RibbonControl
        Me.txtNomina.Name = "txtNomina"
        Me.txtNomina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomina.Properties.Appearance.Options.UseFont = True
        Me.txtNomina.Size = New System.Drawing.Size(44, 20)
        Me.txtNomina.TabIndex = 1
        '
        'lblNomina
        '
        Me.lblNomina.Location = New System.Drawing.Point(57, 70)
        Me.lblNomina.Name = "lblNomina"
        Me.lblNomina.Size = New System.Drawing.Size(59, 13)
        Me.lblNomina.TabIndex = 0
        Me.lblNomina.Text = "No. Nomina:"
        '
        'colfecha
        '
        Me.colfecha.FieldName = "fecha"
        Me.colfecha.MinWidth = 30
        Me.colfecha.Name = "colfecha"
        Me.colfecha.Visible = True
        Me.colfecha.VisibleIndex = 4
        Me.colfecha.Width = 112
        '
        'colIdPeriodo
        '
        Me.colIdPeriodo.FieldName = "IdPeriodo"
        Me.colIdPeriodo.MinWidth = 30
        Me.colIdPeriodo.Name = "colIdPeriodo"
        Me.colIdPeriodo.Visible = True
        Me.colIdPeriodo.VisibleIndex = 5
        Me.colIdPeriodo.Width = 112
        '
        'PersonasTableAdapter
        '
        Me.PersonasTableAdapter.ClearBeforeFill = True
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Appearance.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblInfo.Appearance.Options.UseFont = True
        Me.lblInfo.Appearance.Options.UseForeColor = True
        Me.lblInfo.Location = New System.Drawing.Point(537, 170)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(126, 13)
        Me.lblInfo.TabIndex = 10
        Me.lblInfo.Text = "Información Detallada"
        '
        'RptDiasVacacionesTableAdapter
        '
        Me.RptDiasVacacionesTableAdapter.ClearBeforeFill = True
        '
        'idEmpleadoNomina
        '
        Me.idEmpleadoNomina.EditValue = ""
        Me.idEmpleadoNomina.Location = New System.Drawing.Point(122, 66)
        Me.idEmpleadoNomina.MenuManager = Me.RibbonControl
        Me.idEmpleadoNomina.Name = "idEmpleadoNomina"
        Me.idEmpleadoNomina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idEmpleadoNomina.Properties.Appearance.Options.UseFont = True
        Me.idEmpleadoNomina.Size = New System.Drawing.Size(44, 20)
        Me.idEmpleadoNomina.TabIndex = 1
        '
        'frmVacaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1245, 711)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmVacaciones"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Vacaciones por Periodo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit4.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit5.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptDiasVacacionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechAntig.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechAntig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPeriodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPeriodosVacaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAntiguedad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFIngreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idEmpleadoNomina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AdminNETDataSet As AdminNETDataSet
    Friend WithEvents PersonasBindingSource As BindingSource
    Friend WithEvents PersonasTableAdapter As AdminNETDataSetTableAdapters.PersonasTableAdapter
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents DataTable1BindingSource As BindingSource
    Friend WithEvents RptDiasVacacionesBindingSource As BindingSource
    Friend WithEvents RptDiasVacacionesTableAdapter As AdminNETDataSetTableAdapters.rptDiasVacacionesTableAdapter
    Private WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Private WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Private WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Private WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Private WithEvents colNombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colPuesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colDepartamento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Private WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Private WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Private WithEvents txtNomina As DevExpress.XtraEditors.TextEdit
    Private WithEvents lblNomina As DevExpress.XtraEditors.LabelControl
    Private WithEvents txtFIngreso As DevExpress.XtraEditors.TextEdit
    Private WithEvents lblFIngreso As DevExpress.XtraEditors.LabelControl
    Private WithEvents txtNombre As DevExpress.XtraEditors.TextEdit
    Private WithEvents lblNombre As DevExpress.XtraEditors.LabelControl
    Private WithEvents txtAntiguedad As DevExpress.XtraEditors.TextEdit
    Private WithEvents lblAntiguedad As DevExpress.XtraEditors.LabelControl
    Private WithEvents txtDepto As DevExpress.XtraEditors.TextEdit
    Private WithEvents lblDepto As DevExpress.XtraEditors.LabelControl
    Private WithEvents txtPuesto As DevExpress.XtraEditors.TextEdit
    Private WithEvents lblPuesto As DevExpress.XtraEditors.LabelControl
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents lblDiasF As DevExpress.XtraEditors.LabelControl
    Private WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
    Private WithEvents grdPeriodos As DevExpress.XtraGrid.GridControl
    Private WithEvents grdPeriodosVacaciones As DevExpress.XtraGrid.Views.Grid.GridView
    Private WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Private WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Private WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Private WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Private WithEvents FechAntig As DevExpress.XtraEditors.DateEdit
    Private WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Private WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Private WithEvents CheckAmp As DevExpress.XtraEditors.CheckButton
    Private WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Private WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Private WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Private WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Private WithEvents RepositoryItemDateEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Private WithEvents BarEditItem4 As DevExpress.XtraBars.BarEditItem
    Private WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Private WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Private WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Private WithEvents colFechaInicial As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colFechaFinal As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colIdEmpleado As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colnombrecolaborador As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colfecha As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colIdPeriodo As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Private WithEvents idEmpleadoNomina As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem5 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarEditItem6 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
End Class
