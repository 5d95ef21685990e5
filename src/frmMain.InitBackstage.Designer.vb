Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colapellidomaterno.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colapellidomaterno.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colapellidomaterno.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colapellidomaterno.AppearanceHeader.Options.UseBackColor = True
        Me.colapellidomaterno.AppearanceHeader.Options.UseBorderColor = True
        Me.colapellidomaterno.Caption = "Ap. Materno"
        Me.colapellidomaterno.FieldName = "apellidomaterno"
        Me.colapellidomaterno.MinWidth = 30
        Me.colapellidomaterno.Name = "colapellidomaterno"
        Me.colapellidomaterno.OptionsColumn.AllowEdit = False
        Me.colapellidomaterno.Visible = True
        Me.colapellidomaterno.VisibleIndex = 4
        Me.colapellidomaterno.Width = 120
        Me.colfechanacimiento.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.colfechanacimiento.AppearanceCell.Options.UseForeColor = True
        Me.colfechanacimiento.AppearanceCell.Options.UseTextOptions = True
        Me.colfechanacimiento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colfechanacimiento.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colfechanacimiento.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colfechanacimiento.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colfechanacimiento.AppearanceHeader.Options.UseBackColor = True
        Me.colfechanacimiento.AppearanceHeader.Options.UseBorderColor = True
        Me.colfechanacimiento.AppearanceHeader.Options.UseTextOptions = True
        Me.colfechanacimiento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colfechanacimiento.Caption = "F. Nacimiento"
        Me.colfechanacimiento.FieldName = "fechanacimiento"
        Me.colfechanacimiento.MinWidth = 30
        Me.colfechanacimiento.Name = "colfechanacimiento"
        Me.colfechanacimiento.OptionsColumn.AllowEdit = False
        Me.colfechanacimiento.Width = 112
        Me.collugarnacimiento.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.collugarnacimiento.AppearanceCell.Options.UseForeColor = True
        Me.collugarnacimiento.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.collugarnacimiento.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.collugarnacimiento.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.collugarnacimiento.AppearanceHeader.Options.UseBackColor = True
        Me.collugarnacimiento.AppearanceHeader.Options.UseBorderColor = True
        Me.collugarnacimiento.Caption = "Lugar Nacimiento"
        Me.collugarnacimiento.FieldName = "lugarnacimiento"
        Me.collugarnacimiento.MinWidth = 30
        Me.collugarnacimiento.Name = "collugarnacimiento"
        Me.collugarnacimiento.OptionsColumn.AllowEdit = False
        Me.collugarnacimiento.Width = 112
        Me.colestadoempleado.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.colestadoempleado.AppearanceCell.Options.UseForeColor = True
        Me.colestadoempleado.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colestadoempleado.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colestadoempleado.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colestadoempleado.AppearanceHeader.Options.UseBackColor = True
        Me.colestadoempleado.AppearanceHeader.Options.UseBorderColor = True
        Me.colestadoempleado.FieldName = "estadoempleado"
        Me.colestadoempleado.MinWidth = 30
        Me.colestadoempleado.Name = "colestadoempleado"
        Me.colestadoempleado.OptionsColumn.AllowEdit = False
        Me.colestadoempleado.Width = 112
        Me.colfechaalta.AppearanceCell.Options.UseTextOptions = True
        Me.colfechaalta.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colfechaalta.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colfechaalta.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colfechaalta.AppearanceHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.colfechaalta.AppearanceHeader.Options.UseBackColor = True
        Me.colfechaalta.AppearanceHeader.Options.UseBorderColor = True
        Me.colfechaalta.AppearanceHeader.Options.UseTextOptions = True
        Me.colfechaalta.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colfechaalta.Caption = "Fecha alta"
        Me.colfechaalta.FieldName = "fechaalta"
        Me.colfechaalta.MinWidth = 30
        Me.colfechaalta.Name = "colfechaalta"
        Me.colfechaalta.OptionsColumn.AllowEdit = False
        Me.colfechaalta.OptionsColumn.AllowSize = False
        Me.colfechaalta.OptionsColumn.FixedWidth = True
        Me.colfechaalta.Visible = True
        Me.colfechaalta.VisibleIndex = 6
        Me.colfechaalta.Width = 150
        '
        'colSeleccionado
        '
        Me.colSeleccionado.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colSeleccionado.FieldName = "Seleccionado"
        Me.colSeleccionado.MinWidth = 30
        Me.colSeleccionado.Name = "colSeleccionado"
        Me.colSeleccionado.OptionsColumn.AllowEdit = False
        Me.colSeleccionado.OptionsColumn.ShowCaption = False
        Me.colSeleccionado.Visible = True
        Me.colSeleccionado.VisibleIndex = 0
        Me.colSeleccionado.Width = 66
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.BackstageViewControl1
        Me.RibbonControl.EmptyAreaImageOptions.ImagePadding = New System.Windows.Forms.Padding(39, 38, 39, 38)
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarCheckItem1, Me.btnNuevoDepto, Me.btnGuardarDepto, Me.btnDescartarDepto, Me.btnActualizaDepto, Me.btnDescargaDepto, Me.btnConectar, Me.btnReiniciar, Me.btnApagar, Me.btnActualizarFirm, Me.btnEliminaHuellas, Me.btnEliminaLog, Me.btnEliminaUsuarios, Me.btnNuevoHorario, Me.btnGuardarHorario, Me.btnDescartarHorario, Me.btnActualizarhorarios, Me.btnDescargarHorarios, Me.btnEliminaHorario, Me.btnAsignarHorario, Me.SkinDropDownButtonItem1, Me.SkinPaletteRibbonGalleryBarItem1, Me.btnColorMixer, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem22, Me.lblStatus, Me.btnDescargaLayoutEmpleados, Me.btnCargaEmpleados, Me.btnLayoutLista, Me.btnLayoutHorariosEmpleados, Me.btnCargaListado, Me.btnCargaHorarios, Me.BarButtonItem23, Me.chAsignados, Me.btnEliminaTodo, Me.lblHoraActual, Me.dateHoraActual, Me.btnEstablecerTiempo, Me.btnSincTime, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.btnDescargaBonos, Me.btnHorasExtra, Me.btnComparativoHE, Me.btnComparativo, Me.btnCerrarPeriodo, Me.BarButtonItem13})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4)
        Me.RibbonControl.MaxItemId = 72
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.OptionsMenuMinWidth = 424
        Me.RibbonControl.OptionsTouch.TouchUI = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.RibbonPageCategory1, Me.RibbonPageCategory2})
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.rHoraActual})
        Me.RibbonControl.Size = New System.Drawing.Size(1642, 210)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BackstageViewControl1
        '
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl4)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl2)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl3)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewButtonItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator2)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem4)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem2)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator3)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem3)
        Me.BackstageViewControl1.Location = New System.Drawing.Point(0, 357)
        Me.BackstageViewControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.BackstageViewControl1.Name = "BackstageViewControl1"
        Me.BackstageViewControl1.OwnerControl = Me.RibbonControl
        Me.BackstageViewControl1.PaintStyle = DevExpress.XtraBars.Ribbon.BackstageViewPaintStyle.Flat
        Me.BackstageViewControl1.SelectedTab = Me.BackstageViewTabItem4
        Me.BackstageViewControl1.SelectedTabIndex = 4
        Me.BackstageViewControl1.Size = New System.Drawing.Size(1542, 653)
        Me.BackstageViewControl1.Style = DevExpress.XtraBars.Ribbon.BackstageViewStyle.Office2013
        Me.BackstageViewControl1.TabIndex = 8
        Me.BackstageViewControl1.VisibleInDesignTime = True
        '
        'BackstageViewClientControl4
        '
        Me.BackstageViewClientControl4.Controls.Add(Me.RecentItemControl4)
        Me.BackstageViewClientControl4.Location = New System.Drawing.Point(245, 94)
        Me.BackstageViewClientControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.BackstageViewClientControl4.Name = "BackstageViewClientControl4"
        Me.BackstageViewClientControl4.Size = New System.Drawing.Size(1296, 558)
        Me.BackstageViewClientControl4.TabIndex = 4
        '
        'RecentItemControl4
        '
        Me.RecentItemControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl4.Controls.Add(Me.RecentControlItemControlContainer4)
        Me.RecentItemControl4.DefaultContentPanel = Me.RecentStackPanel10
        Me.RecentItemControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl4.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl4.MainPanel = Me.RecentStackPanel9
        Me.RecentItemControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentItemControl4.MinimumSize = New System.Drawing.Size(634, 146)
        Me.RecentItemControl4.Name = "RecentItemControl4"
        Me.RecentItemControl4.SelectedTab = Nothing
        Me.RecentItemControl4.Size = New System.Drawing.Size(1296, 558)
        Me.RecentItemControl4.SplitterPosition = 480
        Me.RecentItemControl4.TabIndex = 0
        Me.RecentItemControl4.Title = "Catálogo de bonos"
        '
        'RecentControlItemControlContainer4
        '
        Me.RecentControlItemControlContainer4.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.RecentControlItemControlContainer4.Appearance.Options.UseBackColor = True
        Me.RecentControlItemControlContainer4.Controls.Add(Me.GridControl6)
        Me.RecentControlItemControlContainer4.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentControlItemControlContainer4.Name = "RecentControlItemControlContainer4"
        Me.RecentControlItemControlContainer4.Size = New System.Drawing.Size(741, 363)
        Me.RecentControlItemControlContainer4.TabIndex = 1
        '
        'GridControl6
        '
        Me.GridControl6.DataSource = Me.BonosCatalogoBindingSource
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl6.Location = New System.Drawing.Point(0, 0)
        Me.GridControl6.MainView = Me.GridView5
        Me.GridControl6.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl6.MenuManager = Me.RibbonControl
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.GridControl6.Size = New System.Drawing.Size(741, 363)
        Me.GridControl6.TabIndex = 0
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'BonosCatalogoBindingSource
        '
        Me.BonosCatalogoBindingSource.DataMember = "BonosCatalogo"
        Me.BonosCatalogoBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdBono, Me.colDescripcion1, Me.colMonto, Me.colEsFijo})
        Me.GridView5.DetailHeight = 512
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView5.GridControl = Me.GridControl6
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.RowHeight = 44
        '
        'colIdBono
        '
        Me.colIdBono.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.colIdBono.AppearanceCell.Options.UseFont = True
        Me.colIdBono.AppearanceCell.Options.UseTextOptions = True
        Me.colIdBono.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIdBono.AppearanceHeader.Options.UseTextOptions = True
        Me.colIdBono.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIdBono.Caption = "Clave"
        Me.colIdBono.FieldName = "IdBono"
        Me.colIdBono.MinWidth = 30
        Me.colIdBono.Name = "colIdBono"
        Me.colIdBono.OptionsColumn.AllowEdit = False
        Me.colIdBono.OptionsColumn.AllowSize = False
        Me.colIdBono.OptionsColumn.FixedWidth = True
        Me.colIdBono.Visible = True
        Me.colIdBono.VisibleIndex = 0
        '
        'colDescripcion1
        '
        Me.colDescripcion1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.colDescripcion1.AppearanceCell.Options.UseFont = True
        Me.colDescripcion1.Caption = "Descripción"
        Me.colDescripcion1.FieldName = "Descripcion"
        Me.colDescripcion1.MinWidth = 30
        Me.colDescripcion1.Name = "colDescripcion1"
        Me.colDescripcion1.OptionsColumn.AllowEdit = False
        Me.colDescripcion1.Visible = True
        Me.colDescripcion1.VisibleIndex = 1
        Me.colDescripcion1.Width = 352
        '
        'colMonto
        '
        Me.colMonto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.colMonto.AppearanceCell.Options.UseFont = True
        Me.colMonto.AppearanceHeader.Options.UseTextOptions = True
        Me.colMonto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMonto.Caption = "Monto"
        Me.colMonto.FieldName = "Monto"
        Me.colMonto.MinWidth = 30
        Me.colMonto.Name = "colMonto"
        Me.colMonto.OptionsColumn.AllowEdit = False
        Me.colMonto.Visible = True
        Me.colMonto.VisibleIndex = 2
        Me.colMonto.Width = 163
        '
        'colEsFijo
        '
        Me.colEsFijo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.colEsFijo.AppearanceCell.Options.UseFont = True
        Me.colEsFijo.AppearanceHeader.Options.UseTextOptions = True
        Me.colEsFijo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEsFijo.Caption = "Es fijo"
        Me.colEsFijo.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.colEsFijo.FieldName = "EsFijo"
        Me.colEsFijo.MinWidth = 30
        Me.colEsFijo.Name = "colEsFijo"
        Me.colEsFijo.OptionsColumn.AllowEdit = False
        Me.colEsFijo.OptionsColumn.AllowSize = False
        Me.colEsFijo.OptionsColumn.FixedWidth = True
        Me.colEsFijo.Visible = True
        Me.colEsFijo.VisibleIndex = 3
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = 1
        Me.RepositoryItemCheckEdit2.ValueUnchecked = 0
        '
        'RecentStackPanel10
        '
        Me.RecentStackPanel10.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentControlContainerItem4})
        Me.RecentStackPanel10.Name = "RecentStackPanel10"
        '
        'RecentControlContainerItem4
        '
        Me.RecentControlContainerItem4.ClientHeight = 505
        Me.RecentControlContainerItem4.ControlContainer = Me.RecentControlItemControlContainer4
        Me.RecentControlContainerItem4.FillSpace = True
        Me.RecentControlContainerItem4.Name = "RecentControlContainerItem4"
        '
        'RecentStackPanel9
        '
        Me.RecentStackPanel9.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentPinItem2})
        Me.RecentStackPanel9.Name = "RecentStackPanel9"
        '
        'RecentPinItem2
        '
        Me.RecentPinItem2.Caption = "Nuevo"
        Me.RecentPinItem2.Description = Nothing
        Me.RecentPinItem2.Name = "RecentPinItem2"
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.Controls.Add(Me.RecentItemControl1)
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(245, 62)
        Me.BackstageViewClientControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(1297, 591)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'RecentItemControl1
        '
        Me.RecentItemControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl1.Controls.Add(Me.RecentControlItemControlContainer3)
        Me.RecentItemControl1.DefaultContentPanel = Me.RecentStackPanel2
        Me.RecentItemControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl1.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl1.MainPanel = Me.RecentStackPanel1
        Me.RecentItemControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentItemControl1.MinimumSize = New System.Drawing.Size(675, 146)
        Me.RecentItemControl1.Name = "RecentItemControl1"
        Me.RecentItemControl1.SelectedTab = Nothing
        Me.RecentItemControl1.ShowSplitter = False
        Me.RecentItemControl1.Size = New System.Drawing.Size(1297, 591)
        Me.RecentItemControl1.SplitterPosition = 900
        Me.RecentItemControl1.TabIndex = 0
        Me.RecentItemControl1.Title = "Importar"
        '
        'RecentControlItemControlContainer3
        '
        Me.RecentControlItemControlContainer3.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.RecentControlItemControlContainer3.Appearance.Options.UseBackColor = True
        Me.RecentControlItemControlContainer3.Controls.Add(Me.LayoutControl2)
        Me.RecentControlItemControlContainer3.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentControlItemControlContainer3.Name = "RecentControlItemControlContainer3"
        Me.RecentControlItemControlContainer3.Size = New System.Drawing.Size(824, 468)
        Me.RecentControlItemControlContainer3.TabIndex = 2
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl2.Controls.Add(Me.DropDownButton1)
        Me.LayoutControl2.Controls.Add(Me.DropDownButton2)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2383, -426, 650, 400)
        Me.LayoutControl2.Root = Me.LayoutControlGroup4
        Me.LayoutControl2.Size = New System.Drawing.Size(824, 468)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 12)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(173, 130)
        Me.SimpleButton2.StyleController = Me.LayoutControl2
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Obtener"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.DropDownButton1.Location = New System.Drawing.Point(12, 161)
        Me.DropDownButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.DropDownButton1.MenuManager = Me.RibbonControl
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(173, 129)
        Me.DropDownButton1.StyleController = Me.LayoutControl2
        Me.DropDownButton1.TabIndex = 8
        Me.DropDownButton1.Text = "Empleados"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.ItemLinks.Add(Me.btnDescargaLayoutEmpleados)
        Me.PopupMenu1.ItemLinks.Add(Me.btnCargaEmpleados)
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl
        '
        'btnDescargaLayoutEmpleados
        '
        Me.btnDescargaLayoutEmpleados.Caption = "Descargar layout"
        Me.btnDescargaLayoutEmpleados.Id = 45
        Me.btnDescargaLayoutEmpleados.Name = "btnDescargaLayoutEmpleados"
        '
        'btnCargaEmpleados
        '
        Me.btnCargaEmpleados.Caption = "Cargar archivo"
        Me.btnCargaEmpleados.Id = 46
        Me.btnCargaEmpleados.Name = "btnCargaEmpleados"
        '
        'DropDownButton2
        '
        Me.DropDownButton2.DropDownControl = Me.PopupMenu2
        Me.DropDownButton2.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.DropDownButton2.Location = New System.Drawing.Point(12, 309)
        Me.DropDownButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.DropDownButton2.MenuManager = Me.RibbonControl
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(173, 147)
        Me.DropDownButton2.StyleController = Me.LayoutControl2
        Me.DropDownButton2.TabIndex = 9
        Me.DropDownButton2.Text = "Horarios"
        '
        'PopupMenu2
        '
        Me.PopupMenu2.ItemLinks.Add(Me.btnLayoutLista)
        Me.PopupMenu2.ItemLinks.Add(Me.btnLayoutHorariosEmpleados)
        Me.PopupMenu2.ItemLinks.Add(Me.btnCargaListado)
        Me.PopupMenu2.ItemLinks.Add(Me.btnCargaHorarios)
        Me.PopupMenu2.Name = "PopupMenu2"
        Me.PopupMenu2.Ribbon = Me.RibbonControl
        '
        'btnLayoutLista
        '
        Me.btnLayoutLista.Caption = "Descargar layout de listado de horarios"
        Me.btnLayoutLista.Id = 47
        Me.btnLayoutLista.Name = "btnLayoutLista"
        '
        'btnLayoutHorariosEmpleados
        '
        Me.btnLayoutHorariosEmpleados.Caption = "Descargar layout de horarios de empleados"
        Me.btnLayoutHorariosEmpleados.Id = 48
        Me.btnLayoutHorariosEmpleados.Name = "btnLayoutHorariosEmpleados"
        '
        'btnCargaListado
        '
        Me.btnCargaListado.Caption = "Cargar listado de horarios"
        Me.btnCargaListado.Id = 49
        Me.btnCargaListado.Name = "btnCargaListado"
        '
        'btnCargaHorarios
        '
        Me.btnCargaHorarios.Caption = "Cargar horarios de empleados"
        Me.btnCargaHorarios.Id = 50
        Me.btnCargaHorarios.Name = "btnCargaHorarios"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlGroup5, Me.EmptySpaceItem4, Me.LayoutControlGroup6, Me.LayoutControlItem1, Me.LayoutControlItem3, Me.EmptySpaceItem5, Me.LayoutControlGroup1})
        Me.LayoutControlGroup4.Name = "Root"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(824, 468)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.SimpleButton2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(118, 38)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(177, 134)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.AppearanceGroup.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutControlGroup5.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem3, Me.SimpleLabelItem4, Me.EmptySpaceItem3, Me.SimpleLabelItem5})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(177, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(627, 134)
        Me.LayoutControlGroup5.TextVisible = False
        '
        'SimpleLabelItem3
        '
        Me.SimpleLabelItem3.AllowHotTrack = False
        Me.SimpleLabelItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.SimpleLabelItem3.AppearanceItemCaption.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SimpleLabelItem3.AppearanceItemCaption.Options.UseFont = True
        Me.SimpleLabelItem3.AppearanceItemCaption.Options.UseForeColor = True
        Me.SimpleLabelItem3.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem3.Name = "SimpleLabelItem3"
        Me.SimpleLabelItem3.Size = New System.Drawing.Size(603, 29)
        Me.SimpleLabelItem3.Text = "Importar desde Nóminas"
        Me.SimpleLabelItem3.TextSize = New System.Drawing.Size(554, 25)
        '
        'SimpleLabelItem4
        '
        Me.SimpleLabelItem4.AllowHotTrack = False
        Me.SimpleLabelItem4.Location = New System.Drawing.Point(0, 87)
        Me.SimpleLabelItem4.Name = "SimpleLabelItem4"
        Me.SimpleLabelItem4.Size = New System.Drawing.Size(603, 23)
        Me.SimpleLabelItem4.Text = "Actualiza registros existentes"
        Me.SimpleLabelItem4.TextSize = New System.Drawing.Size(554, 19)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 29)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(603, 35)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleLabelItem5
        '
        Me.SimpleLabelItem5.AllowHotTrack = False
        Me.SimpleLabelItem5.Location = New System.Drawing.Point(0, 64)
        Me.SimpleLabelItem5.Name = "SimpleLabelItem5"
        Me.SimpleLabelItem5.Size = New System.Drawing.Size(603, 23)
        Me.SimpleLabelItem5.Text = "Obtiene nuevas altas"
        Me.SimpleLabelItem5.TextSize = New System.Drawing.Size(554, 19)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 134)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(804, 15)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup6.GroupBordersVisible = False
        Me.LayoutControlGroup6.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem6, Me.SimpleLabelItem7, Me.EmptySpaceItem1, Me.SimpleLabelItem1})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(177, 149)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(627, 133)
        Me.LayoutControlGroup6.TextVisible = False
        '
        'SimpleLabelItem6
        '
        Me.SimpleLabelItem6.AllowHotTrack = False
        Me.SimpleLabelItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.SimpleLabelItem6.AppearanceItemCaption.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SimpleLabelItem6.AppearanceItemCaption.Options.UseFont = True
        Me.SimpleLabelItem6.AppearanceItemCaption.Options.UseForeColor = True
        Me.SimpleLabelItem6.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem6.Name = "SimpleLabelItem6"
        Me.SimpleLabelItem6.Size = New System.Drawing.Size(603, 29)
        Me.SimpleLabelItem6.Text = "Empleados desde excel"
        Me.SimpleLabelItem6.TextSize = New System.Drawing.Size(554, 25)
        '
        'SimpleLabelItem7
        '
        Me.SimpleLabelItem7.AllowHotTrack = False
        Me.SimpleLabelItem7.AllowHtmlStringInCaption = True
        Me.SimpleLabelItem7.Location = New System.Drawing.Point(0, 86)
        Me.SimpleLabelItem7.Name = "SimpleLabelItem7"
        Me.SimpleLabelItem7.Size = New System.Drawing.Size(603, 23)
        Me.SimpleLabelItem7.StartNewLine = True
        Me.SimpleLabelItem7.Text = "Registra altas. Las bajas y los cambios de empresa no son tomados en cuenta."
        Me.SimpleLabelItem7.TextSize = New System.Drawing.Size(554, 19)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 29)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(603, 34)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 63)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(603, 23)
        Me.SimpleLabelItem1.Text = "Actualiza la información de los empleados existentes"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(554, 19)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.DropDownButton1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 149)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(174, 38)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(177, 133)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.DropDownButton2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 297)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(174, 38)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(177, 151)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 282)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(804, 15)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem8, Me.SimpleLabelItem9, Me.SimpleLabelItem10, Me.EmptySpaceItem6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(177, 297)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(627, 151)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'SimpleLabelItem8
        '
        Me.SimpleLabelItem8.AllowHotTrack = False
        Me.SimpleLabelItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.SimpleLabelItem8.AppearanceItemCaption.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SimpleLabelItem8.AppearanceItemCaption.Options.UseFont = True
        Me.SimpleLabelItem8.AppearanceItemCaption.Options.UseForeColor = True
        Me.SimpleLabelItem8.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem8.Name = "SimpleLabelItem8"
        Me.SimpleLabelItem8.Size = New System.Drawing.Size(603, 29)
        Me.SimpleLabelItem8.Text = "Horarios"
        Me.SimpleLabelItem8.TextSize = New System.Drawing.Size(554, 25)
        '
        'SimpleLabelItem9
        '
        Me.SimpleLabelItem9.AllowHotTrack = False
        Me.SimpleLabelItem9.Location = New System.Drawing.Point(0, 81)
        Me.SimpleLabelItem9.Name = "SimpleLabelItem9"
        Me.SimpleLabelItem9.Size = New System.Drawing.Size(603, 23)
        Me.SimpleLabelItem9.Text = "Actualiza horarios de empleados"
        Me.SimpleLabelItem9.TextSize = New System.Drawing.Size(554, 19)
        '
        'SimpleLabelItem10
        '
        Me.SimpleLabelItem10.AllowHotTrack = False
        Me.SimpleLabelItem10.Location = New System.Drawing.Point(0, 104)
        Me.SimpleLabelItem10.Name = "SimpleLabelItem10"
        Me.SimpleLabelItem10.Size = New System.Drawing.Size(603, 23)
        Me.SimpleLabelItem10.Text = "Asigna nuevos horarios a empleados"
        Me.SimpleLabelItem10.TextSize = New System.Drawing.Size(554, 19)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 29)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(603, 52)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'RecentStackPanel2
        '
        Me.RecentStackPanel2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.RecentStackPanel2.Appearance.Options.UseFont = True
        Me.RecentStackPanel2.Name = "RecentStackPanel2"
        '
        'RecentStackPanel1
        '
        Me.RecentStackPanel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentLabelItem1, Me.RecentControlContainerItem3})
        Me.RecentStackPanel1.Name = "RecentStackPanel1"
        '
        'RecentLabelItem1
        '
        Me.RecentLabelItem1.Appearances.ItemNormal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.RecentLabelItem1.Appearances.ItemNormal.Options.UseForeColor = True
        Me.RecentLabelItem1.Caption = "Opciones de importación"
        Me.RecentLabelItem1.Name = "RecentLabelItem1"
        '
        'RecentControlContainerItem3
        '
        Me.RecentControlContainerItem3.ClientHeight = 468
        Me.RecentControlContainerItem3.ControlContainer = Me.RecentControlItemControlContainer3
        Me.RecentControlContainerItem3.Name = "RecentControlContainerItem3"
        '
        'BackstageViewClientControl2
        '
        Me.BackstageViewClientControl2.Controls.Add(Me.RecentItemControl2)
        Me.BackstageViewClientControl2.Location = New System.Drawing.Point(245, 62)
        Me.BackstageViewClientControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.BackstageViewClientControl2.Name = "BackstageViewClientControl2"
        Me.BackstageViewClientControl2.Size = New System.Drawing.Size(1297, 591)
        Me.BackstageViewClientControl2.TabIndex = 2
        '
        'RecentItemControl2
        '
        Me.RecentItemControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl2.Controls.Add(Me.RecentControlItemControlContainer1)
        Me.RecentItemControl2.DefaultContentPanel = Me.RecentStackPanel4
        Me.RecentItemControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl2.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl2.MainPanel = Me.RecentStackPanel3
        Me.RecentItemControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentItemControl2.MinimumSize = New System.Drawing.Size(600, 146)
        Me.RecentItemControl2.Name = "RecentItemControl2"
        Me.RecentItemControl2.SelectedTab = Me.RecentTabItem1
        Me.RecentItemControl2.Size = New System.Drawing.Size(1297, 591)
        Me.RecentItemControl2.SplitterPosition = 450
        Me.RecentItemControl2.TabIndex = 0
        Me.RecentItemControl2.Title = "Lista de asistencia"
        '
        'RecentControlItemControlContainer1
        '
        Me.RecentControlItemControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.RecentControlItemControlContainer1.Appearance.Options.UseBackColor = True
        Me.RecentControlItemControlContainer1.Controls.Add(Me.GridControl4)
        Me.RecentControlItemControlContainer1.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentControlItemControlContainer1.Name = "RecentControlItemControlContainer1"
        Me.RecentControlItemControlContainer1.Size = New System.Drawing.Size(772, 365)
        Me.RecentControlItemControlContainer1.TabIndex = 1
        '
        'GridControl4
        '
        Me.GridControl4.DataMember = "ListaAsistenciaPeriodos"
        Me.GridControl4.DataSource = Me.AdminNETDataSet
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView2
        Me.GridControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl4.MenuManager = Me.RibbonControl
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(772, 365)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdPeriodo, Me.colFechaInicial, Me.colFechaFinal, Me.colEstatus, Me.colEnviado})
        Me.GridView2.DetailHeight = 512
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colEstatus
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "0"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.GridControl = Me.GridControl4
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.RowHeight = 44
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
        Me.colIdPeriodo.MinWidth = 30
        Me.colIdPeriodo.Name = "colIdPeriodo"
        Me.colIdPeriodo.OptionsColumn.AllowEdit = False
        Me.colIdPeriodo.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colIdPeriodo.Visible = True
        Me.colIdPeriodo.VisibleIndex = 0
        Me.colIdPeriodo.Width = 112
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
        Me.colFechaInicial.MinWidth = 30
        Me.colFechaInicial.Name = "colFechaInicial"
        Me.colFechaInicial.OptionsColumn.AllowEdit = False
        Me.colFechaInicial.Visible = True
        Me.colFechaInicial.VisibleIndex = 1
        Me.colFechaInicial.Width = 112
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
        Me.colFechaFinal.MinWidth = 30
        Me.colFechaFinal.Name = "colFechaFinal"
        Me.colFechaFinal.OptionsColumn.AllowEdit = False
        Me.colFechaFinal.Visible = True
        Me.colFechaFinal.VisibleIndex = 2
        Me.colFechaFinal.Width = 112
        '
        'colEstatus
        '
        Me.colEstatus.FieldName = "Estatus"
        Me.colEstatus.MinWidth = 30
    End Sub

End Class
