Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.colGerenteZona.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colGerenteZona.FieldName = "GerenteZona"
        Me.colGerenteZona.MinWidth = 26
        Me.colGerenteZona.Name = "colGerenteZona"
        Me.colGerenteZona.Visible = True
        Me.colGerenteZona.VisibleIndex = 3
        Me.colGerenteZona.Width = 211
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nombre", "Nombre", 219, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Puesto", "Puesto", 167, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.BindingSourcePersonas
        Me.RepositoryItemLookUpEdit3.DisplayMember = "Nombre"
        Me.RepositoryItemLookUpEdit3.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.RepositoryItemLookUpEdit3.ImmediatePopup = True
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = "[Seleccionar...]"
        Me.RepositoryItemLookUpEdit3.PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.ContentWidth
        Me.RepositoryItemLookUpEdit3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemLookUpEdit3.ValidateOnEnterKey = True
        Me.RepositoryItemLookUpEdit3.ValueMember = "Nombre"
        '
        'colReloj
        '
        Me.colReloj.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colReloj.FieldName = "Reloj"
        Me.colReloj.MinWidth = 26
        Me.colReloj.Name = "colReloj"
        Me.colReloj.Visible = True
        Me.colReloj.VisibleIndex = 4
        Me.colReloj.Width = 265
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Reloj", 193, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IP", "Dirección IP", 154, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.BindingSourceRelojes
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Descripcion"
        Me.RepositoryItemLookUpEdit2.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.RepositoryItemLookUpEdit2.ImmediatePopup = True
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = "[Seleccionar]"
        Me.RepositoryItemLookUpEdit2.PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.ContentWidth
        Me.RepositoryItemLookUpEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemLookUpEdit2.ValidateOnEnterKey = True
        Me.RepositoryItemLookUpEdit2.ValueMember = "Descripcion"
        '
        'BindingSourceRelojes
        '
        Me.BindingSourceRelojes.DataMember = "RelojesChecadores"
        Me.BindingSourceRelojes.DataSource = Me.AdminNETDataSet
        '
        'colPersonal
        '
        Me.colPersonal.FieldName = "Personal"
        Me.colPersonal.MinWidth = 26
        Me.colPersonal.Name = "colPersonal"
        Me.colPersonal.OptionsColumn.AllowEdit = False
        Me.colPersonal.OptionsColumn.AllowSize = False
        Me.colPersonal.OptionsColumn.FixedWidth = True
        Me.colPersonal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Personal", "{0:N0}")})
        Me.colPersonal.Visible = True
        Me.colPersonal.VisibleIndex = 5
        Me.colPersonal.Width = 90
        '
        'colTotalSueldoDiario
        '
        Me.colTotalSueldoDiario.Caption = "Sueldo F."
        Me.colTotalSueldoDiario.ColumnEdit = Me.RepositoryItemSpinEdit2
        Me.colTotalSueldoDiario.DisplayFormat.FormatString = "N1"
        Me.colTotalSueldoDiario.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalSueldoDiario.FieldName = "TotalSueldoDiario"
        Me.colTotalSueldoDiario.MinWidth = 26
        Me.colTotalSueldoDiario.Name = "colTotalSueldoDiario"
        Me.colTotalSueldoDiario.OptionsColumn.AllowEdit = False
        Me.colTotalSueldoDiario.OptionsColumn.AllowSize = False
        Me.colTotalSueldoDiario.OptionsColumn.FixedWidth = True
        Me.colTotalSueldoDiario.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotalSueldoDiario", "{0:N1}")})
        Me.colTotalSueldoDiario.Visible = True
        Me.colTotalSueldoDiario.VisibleIndex = 6
        Me.colTotalSueldoDiario.Width = 109
        '
        'RepositoryItemSpinEdit2
        '
        Me.RepositoryItemSpinEdit2.AutoHeight = False
        Me.RepositoryItemSpinEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit2.Name = "RepositoryItemSpinEdit2"
        '
        'colTotalSueldoVariable
        '
        Me.colTotalSueldoVariable.Caption = "Sueldo V."
        Me.colTotalSueldoVariable.ColumnEdit = Me.RepositoryItemSpinEdit3
        Me.colTotalSueldoVariable.DisplayFormat.FormatString = "N1"
        Me.colTotalSueldoVariable.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalSueldoVariable.FieldName = "TotalSueldoVariable"
        Me.colTotalSueldoVariable.MinWidth = 26
        Me.colTotalSueldoVariable.Name = "colTotalSueldoVariable"
        Me.colTotalSueldoVariable.OptionsColumn.AllowEdit = False
        Me.colTotalSueldoVariable.OptionsColumn.AllowSize = False
        Me.colTotalSueldoVariable.OptionsColumn.FixedWidth = True
        Me.colTotalSueldoVariable.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotalSueldoVariable", "{0:N1}")})
        Me.colTotalSueldoVariable.Visible = True
        Me.colTotalSueldoVariable.VisibleIndex = 7
        Me.colTotalSueldoVariable.Width = 109
        '
        'RepositoryItemSpinEdit3
        '
        Me.RepositoryItemSpinEdit3.AutoHeight = False
        Me.RepositoryItemSpinEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit3.Name = "RepositoryItemSpinEdit3"
        '
        'colTotalSueldo
        '
        Me.colTotalSueldo.Caption = "Sueldo"
        Me.colTotalSueldo.ColumnEdit = Me.RepositoryItemSpinEdit4
        Me.colTotalSueldo.DisplayFormat.FormatString = "N1"
        Me.colTotalSueldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalSueldo.FieldName = "TotalSueldo"
        Me.colTotalSueldo.MinWidth = 26
        Me.colTotalSueldo.Name = "colTotalSueldo"
        Me.colTotalSueldo.OptionsColumn.AllowEdit = False
        Me.colTotalSueldo.OptionsColumn.AllowSize = False
        Me.colTotalSueldo.OptionsColumn.FixedWidth = True
        Me.colTotalSueldo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotalSueldo", "{0:N1}")})
        Me.colTotalSueldo.Visible = True
        Me.colTotalSueldo.VisibleIndex = 8
        Me.colTotalSueldo.Width = 109
        '
        'RepositoryItemSpinEdit4
        '
        Me.RepositoryItemSpinEdit4.AutoHeight = False
        Me.RepositoryItemSpinEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit4.Name = "RepositoryItemSpinEdit4"
        '
        'colSueldoPromDiario
        '
        Me.colSueldoPromDiario.Caption = "Prom. F."
        Me.colSueldoPromDiario.ColumnEdit = Me.RepositoryItemSpinEdit5
        Me.colSueldoPromDiario.DisplayFormat.FormatString = "N1"
        Me.colSueldoPromDiario.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSueldoPromDiario.FieldName = "SueldoPromDiario"
        Me.colSueldoPromDiario.MinWidth = 26
        Me.colSueldoPromDiario.Name = "colSueldoPromDiario"
        Me.colSueldoPromDiario.OptionsColumn.AllowEdit = False
        Me.colSueldoPromDiario.OptionsColumn.AllowSize = False
        Me.colSueldoPromDiario.OptionsColumn.FixedWidth = True
        Me.colSueldoPromDiario.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "SueldoPromDiario", "{0:N1}")})
        Me.colSueldoPromDiario.Visible = True
        Me.colSueldoPromDiario.VisibleIndex = 9
        Me.colSueldoPromDiario.Width = 90
        '
        'RepositoryItemSpinEdit5
        '
        Me.RepositoryItemSpinEdit5.AutoHeight = False
        Me.RepositoryItemSpinEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit5.Name = "RepositoryItemSpinEdit5"
        '
        'colSueldoPromVariable
        '
        Me.colSueldoPromVariable.Caption = "Prom. V."
        Me.colSueldoPromVariable.ColumnEdit = Me.RepositoryItemSpinEdit6
        Me.colSueldoPromVariable.DisplayFormat.FormatString = "N1"
        Me.colSueldoPromVariable.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSueldoPromVariable.FieldName = "SueldoPromVariable"
        Me.colSueldoPromVariable.MinWidth = 26
        Me.colSueldoPromVariable.Name = "colSueldoPromVariable"
        Me.colSueldoPromVariable.OptionsColumn.AllowEdit = False
        Me.colSueldoPromVariable.OptionsColumn.AllowSize = False
        Me.colSueldoPromVariable.OptionsColumn.FixedWidth = True
        Me.colSueldoPromVariable.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "SueldoPromVariable", "{0:N1}")})
        Me.colSueldoPromVariable.Visible = True
        Me.colSueldoPromVariable.VisibleIndex = 10
        Me.colSueldoPromVariable.Width = 90
        '
        'RepositoryItemSpinEdit6
        '
        Me.RepositoryItemSpinEdit6.AutoHeight = False
        Me.RepositoryItemSpinEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit6.Name = "RepositoryItemSpinEdit6"
        '
        'colSueldoProm
        '
        Me.colSueldoProm.Caption = "Promedio"
        Me.colSueldoProm.ColumnEdit = Me.RepositoryItemSpinEdit7
        Me.colSueldoProm.DisplayFormat.FormatString = "N1"
        Me.colSueldoProm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSueldoProm.FieldName = "SueldoProm"
        Me.colSueldoProm.MinWidth = 26
        Me.colSueldoProm.Name = "colSueldoProm"
        Me.colSueldoProm.OptionsColumn.AllowEdit = False
        Me.colSueldoProm.OptionsColumn.AllowSize = False
        Me.colSueldoProm.OptionsColumn.FixedWidth = True
        Me.colSueldoProm.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "SueldoProm", "{0:N1}")})
        Me.colSueldoProm.Visible = True
        Me.colSueldoProm.VisibleIndex = 11
        Me.colSueldoProm.Width = 90
        '
        'RepositoryItemSpinEdit7
        '
        Me.RepositoryItemSpinEdit7.AutoHeight = False
        Me.RepositoryItemSpinEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit7.Name = "RepositoryItemSpinEdit7"
        '
        'colSueldoMax
        '
        Me.colSueldoMax.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colSueldoMax.AppearanceCell.Options.UseFont = True
        Me.colSueldoMax.Caption = "Máximo"
        Me.colSueldoMax.ColumnEdit = Me.RepositoryItemSpinEdit8
        Me.colSueldoMax.DisplayFormat.FormatString = "N1"
        Me.colSueldoMax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSueldoMax.FieldName = "SueldoMax"
        Me.colSueldoMax.MinWidth = 26
        Me.colSueldoMax.Name = "colSueldoMax"
        Me.colSueldoMax.OptionsColumn.AllowEdit = False
        Me.colSueldoMax.OptionsColumn.AllowSize = False
        Me.colSueldoMax.OptionsColumn.FixedWidth = True
        Me.colSueldoMax.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max, "SueldoMax", "{0:N1}")})
        Me.colSueldoMax.Visible = True
        Me.colSueldoMax.VisibleIndex = 12
        Me.colSueldoMax.Width = 90
        '
        'RepositoryItemSpinEdit8
        '
        Me.RepositoryItemSpinEdit8.AutoHeight = False
        Me.RepositoryItemSpinEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit8.Name = "RepositoryItemSpinEdit8"
        '
        'colSueldoMin
        '
        Me.colSueldoMin.AppearanceCell.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colSueldoMin.AppearanceCell.Options.UseFont = True
        Me.colSueldoMin.Caption = "Mínimo"
        Me.colSueldoMin.ColumnEdit = Me.RepositoryItemSpinEdit9
        Me.colSueldoMin.DisplayFormat.FormatString = "N1"
        Me.colSueldoMin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSueldoMin.FieldName = "SueldoMin"
        Me.colSueldoMin.MinWidth = 26
        Me.colSueldoMin.Name = "colSueldoMin"
        Me.colSueldoMin.OptionsColumn.AllowEdit = False
        Me.colSueldoMin.OptionsColumn.AllowSize = False
        Me.colSueldoMin.OptionsColumn.FixedWidth = True
        Me.colSueldoMin.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "SueldoMin", "{0:N1}")})
        Me.colSueldoMin.Visible = True
        Me.colSueldoMin.VisibleIndex = 13
        Me.colSueldoMin.Width = 90
        '
        'RepositoryItemSpinEdit9
        '
        Me.RepositoryItemSpinEdit9.AutoHeight = False
        Me.RepositoryItemSpinEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit9.Name = "RepositoryItemSpinEdit9"
        '
        'colPromNoMax
        '
        Me.colPromNoMax.Caption = "Prom. S/M"
        Me.colPromNoMax.ColumnEdit = Me.RepositoryItemSpinEdit10
        Me.colPromNoMax.DisplayFormat.FormatString = "N1"
        Me.colPromNoMax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPromNoMax.FieldName = "PromNoMax"
        Me.colPromNoMax.MinWidth = 26
        Me.colPromNoMax.Name = "colPromNoMax"
        Me.colPromNoMax.OptionsColumn.AllowEdit = False
        Me.colPromNoMax.OptionsColumn.AllowSize = False
        Me.colPromNoMax.OptionsColumn.FixedWidth = True
        Me.colPromNoMax.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "PromNoMax", "{0:N1}")})
        Me.colPromNoMax.Visible = True
        Me.colPromNoMax.VisibleIndex = 14
        Me.colPromNoMax.Width = 90
        '
        'RepositoryItemSpinEdit10
        '
        Me.RepositoryItemSpinEdit10.AutoHeight = False
        Me.RepositoryItemSpinEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit10.Name = "RepositoryItemSpinEdit10"
        '
        'colOpciones
        '
        Me.colOpciones.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.colOpciones.AppearanceCell.Options.UseForeColor = True
        Me.colOpciones.FieldName = "Opciones"
        Me.colOpciones.MinWidth = 26
        Me.colOpciones.Name = "colOpciones"
        Me.colOpciones.Width = 148
        '
        'navHorarios
        '
        Me.navHorarios.Controls.Add(Me.GridControl3)
        Me.navHorarios.Margin = New System.Windows.Forms.Padding(4)
        Me.navHorarios.Name = "navHorarios"
        Me.navHorarios.Size = New System.Drawing.Size(1642, 808)
        '
        'GridControl3
        '
        Me.GridControl3.DataMember = "vListaHorarios"
        Me.GridControl3.DataSource = Me.AdminNETDataSet
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.viewHorarios
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl3.MenuManager = Me.RibbonControl
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemTimeEdit2, Me.RepositoryItemComboBox1, Me.RepositoryItemTimeSpanEdit1, Me.RepositoryItemTimeSpanEdit2, Me.RepositoryItemTimeEdit3, Me.RepositoryItemTimeEdit4})
        Me.GridControl3.Size = New System.Drawing.Size(1642, 808)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewHorarios})
        '
        'viewHorarios
        '
        Me.viewHorarios.Appearance.HeaderPanel.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.viewHorarios.Appearance.HeaderPanel.Options.UseFont = True
        Me.viewHorarios.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.viewHorarios.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.viewHorarios.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdHorario, Me.colEditado, Me.colCodigoHorario, Me.colDescripcion, Me.colTipoHorario, Me.colTiempo, Me.colAsignaciones, Me.colHoraFinal1, Me.colHoraInicial1})
        Me.viewHorarios.DetailHeight = 443
        Me.viewHorarios.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewHorarios.GridControl = Me.GridControl3
        Me.viewHorarios.Name = "viewHorarios"
        Me.viewHorarios.OptionsView.ShowAutoFilterRow = True
        Me.viewHorarios.OptionsView.ShowViewCaption = True
        Me.viewHorarios.RowHeight = 32
        Me.viewHorarios.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colHoraFinal1, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.viewHorarios.ViewCaption = "Listado de horários"
        '
        'colIdHorario
        '
        Me.colIdHorario.FieldName = "IdHorario"
        Me.colIdHorario.MinWidth = 26
        Me.colIdHorario.Name = "colIdHorario"
        Me.colIdHorario.Width = 96
        '
        'colEditado
        '
        Me.colEditado.Caption = "Editado"
        Me.colEditado.FieldName = "Editado"
        Me.colEditado.MinWidth = 26
        Me.colEditado.Name = "colEditado"
        Me.colEditado.OptionsColumn.AllowSize = False
        Me.colEditado.OptionsColumn.FixedWidth = True
        Me.colEditado.Visible = True
        Me.colEditado.VisibleIndex = 7
        Me.colEditado.Width = 130
        '
        'colCodigoHorario
        '
        Me.colCodigoHorario.Caption = "Código"
        Me.colCodigoHorario.FieldName = "CodigoHorario"
        Me.colCodigoHorario.MinWidth = 26
        Me.colCodigoHorario.Name = "colCodigoHorario"
        Me.colCodigoHorario.OptionsColumn.AllowSize = False
        Me.colCodigoHorario.OptionsColumn.FixedWidth = True
        Me.colCodigoHorario.Visible = True
        Me.colCodigoHorario.VisibleIndex = 0
        Me.colCodigoHorario.Width = 130
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripción"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.MinWidth = 26
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Descripcion", "Horarios: {0}")})
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 532
        '
        'colTipoHorario
        '
        Me.colTipoHorario.Caption = "Tipo"
        Me.colTipoHorario.ColumnEdit = Me.RepositoryItemComboBox1
        Me.colTipoHorario.FieldName = "TipoHorario"
        Me.colTipoHorario.MinWidth = 26
        Me.colTipoHorario.Name = "colTipoHorario"
        Me.colTipoHorario.OptionsColumn.AllowSize = False
        Me.colTipoHorario.OptionsColumn.FixedWidth = True
        Me.colTipoHorario.Visible = True
        Me.colTipoHorario.VisibleIndex = 2
        Me.colTipoHorario.Width = 154
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.ImmediatePopup = True
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"Labores", "Alimentos"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.NullText = "Seleccionar tipo"
        Me.RepositoryItemComboBox1.ValidateOnEnterKey = True
        '
        'colTiempo
        '
        Me.colTiempo.FieldName = "Tiempo"
        Me.colTiempo.MinWidth = 26
        Me.colTiempo.Name = "colTiempo"
        Me.colTiempo.OptionsColumn.AllowEdit = False
        Me.colTiempo.OptionsColumn.AllowSize = False
        Me.colTiempo.OptionsColumn.FixedWidth = True
        Me.colTiempo.Visible = True
        Me.colTiempo.VisibleIndex = 5
        Me.colTiempo.Width = 120
        '
        'colAsignaciones
        '
        Me.colAsignaciones.FieldName = "Asignaciones"
        Me.colAsignaciones.MinWidth = 26
        Me.colAsignaciones.Name = "colAsignaciones"
        Me.colAsignaciones.OptionsColumn.AllowEdit = False
        Me.colAsignaciones.OptionsColumn.AllowSize = False
        Me.colAsignaciones.OptionsColumn.FixedWidth = True
        Me.colAsignaciones.Visible = True
        Me.colAsignaciones.VisibleIndex = 6
        Me.colAsignaciones.Width = 141
        '
        'colHoraFinal1
        '
        Me.colHoraFinal1.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal1.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal1.ColumnEdit = Me.RepositoryItemTimeEdit3
        Me.colHoraFinal1.FieldName = "HoraFinal"
        Me.colHoraFinal1.MinWidth = 30
        Me.colHoraFinal1.Name = "colHoraFinal1"
        Me.colHoraFinal1.OptionsColumn.AllowSize = False
        Me.colHoraFinal1.OptionsColumn.FixedWidth = True
        Me.colHoraFinal1.Visible = True
        Me.colHoraFinal1.VisibleIndex = 4
        Me.colHoraFinal1.Width = 120
        '
        'RepositoryItemTimeEdit3
        '
        Me.RepositoryItemTimeEdit3.AutoHeight = False
        Me.RepositoryItemTimeEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit3.DisplayFormat.FormatString = "HH:mm"
        Me.RepositoryItemTimeEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit3.EditFormat.FormatString = "HH:mm"
        Me.RepositoryItemTimeEdit3.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit3.Name = "RepositoryItemTimeEdit3"
        '
        'colHoraInicial1
        '
        Me.colHoraInicial1.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial1.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial1.ColumnEdit = Me.RepositoryItemTimeEdit4
        Me.colHoraInicial1.FieldName = "HoraInicial"
        Me.colHoraInicial1.MinWidth = 30
        Me.colHoraInicial1.Name = "colHoraInicial1"
        Me.colHoraInicial1.OptionsColumn.AllowSize = False
        Me.colHoraInicial1.OptionsColumn.FixedWidth = True
        Me.colHoraInicial1.Visible = True
        Me.colHoraInicial1.VisibleIndex = 3
        Me.colHoraInicial1.Width = 120
        '
        'RepositoryItemTimeEdit4
        '
        Me.RepositoryItemTimeEdit4.AutoHeight = False
        Me.RepositoryItemTimeEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit4.DisplayFormat.FormatString = "HH:mm"
        Me.RepositoryItemTimeEdit4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit4.EditFormat.FormatString = "HH:mm"
        Me.RepositoryItemTimeEdit4.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit4.Name = "RepositoryItemTimeEdit4"
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.DisplayFormat.FormatString = "HH:mm:ss"
        Me.RepositoryItemTimeEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'RepositoryItemTimeEdit2
        '
        Me.RepositoryItemTimeEdit2.AutoHeight = False
        Me.RepositoryItemTimeEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit2.DisplayFormat.FormatString = "HH:mm:ss"
        Me.RepositoryItemTimeEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit2.Name = "RepositoryItemTimeEdit2"
        '
        'RepositoryItemTimeSpanEdit1
        '
        Me.RepositoryItemTimeSpanEdit1.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit1.Name = "RepositoryItemTimeSpanEdit1"
        '
        'RepositoryItemTimeSpanEdit2
        '
        Me.RepositoryItemTimeSpanEdit2.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit2.Name = "RepositoryItemTimeSpanEdit2"
        '
        'PlantillaTableAdapter1
        '
        Me.PlantillaTableAdapter1.ClearBeforeFill = True
        '
        'VDepartamentosTableAdapter1
        '
        Me.VDepartamentosTableAdapter1.ClearBeforeFill = True
        '
        'PersonasTableAdapter
        '
        Me.PersonasTableAdapter.ClearBeforeFill = True
        '
        'RelojesChecadoresTableAdapter
        '
        Me.RelojesChecadoresTableAdapter.ClearBeforeFill = True
        '
        'RecentStackPanel6
        '
        Me.RecentStackPanel6.Caption = "RecentTabItem2"
        Me.RecentStackPanel6.Name = "RecentStackPanel6"
        '
        'ListaAsistenciaPeriodosTableAdapter1
        '
        Me.ListaAsistenciaPeriodosTableAdapter1.ClearBeforeFill = True
        '
        'VListaHorariosTableAdapter1
        '
        Me.VListaHorariosTableAdapter1.ClearBeforeFill = True
        '
        'VHorariosAsignadosTableAdapter1
        '
        Me.VHorariosAsignadosTableAdapter1.ClearBeforeFill = True
        '
        'UsuariosPerfilesTableAdapter
        '
        Me.UsuariosPerfilesTableAdapter.ClearBeforeFill = True
        '
        'XtraOpenFileDialog1
        '
        Me.XtraOpenFileDialog1.FileName = "XtraOpenFileDialog1"
        '
        'ToastNotificationsManager1
        '
        Me.ToastNotificationsManager1.ApplicationId = "ad18678e-d2a5-438c-a973-8eb861d6a000"
        Me.ToastNotificationsManager1.ApplicationName = "DX_AdminRelojes"
        Me.ToastNotificationsManager1.Notifications.AddRange(New DevExpress.XtraBars.ToastNotifications.IToastNotificationProperties() {New DevExpress.XtraBars.ToastNotifications.ToastNotification("e97bbfa8-8f7c-4516-8592-37713c4ff14b", Nothing, "Pellentesque lacinia tellus eget volutpat", "Lorem ipsum dolor sit amet, consectetur adipisicing elit, sed do eiusmod tempor inc" &
        "ididunt ut labore et dolore magna aliqua.", "Lorem ipsum dolor sit amet, consectetur adipisicing elit, sed do eiusmod tempor inc" &
        "ididunt ut labore et dolore magna aliqua.", DevExpress.XtraBars.ToastNotifications.ToastNotificationTemplate.ImageAndText01)})
        '
        'BonosCatalogoTableAdapter
        '
        Me.BonosCatalogoTableAdapter.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1642, 1051)
        Me.Controls.Add(Me.BackstageViewControl1)
        Me.Controls.Add(Me.NavigationFrame1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "AdminNET"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewControl1.ResumeLayout(False)
        Me.BackstageViewClientControl4.ResumeLayout(False)
        CType(Me.RecentItemControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecentItemControl4.ResumeLayout(False)
        Me.RecentControlItemControlContainer4.ResumeLayout(False)
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BonosCatalogoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl1.ResumeLayout(False)
        CType(Me.RecentItemControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecentItemControl1.ResumeLayout(False)
        Me.RecentControlItemControlContainer3.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl2.ResumeLayout(False)
        CType(Me.RecentItemControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecentItemControl2.ResumeLayout(False)
        Me.RecentControlItemControlContainer1.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl3.ResumeLayout(False)
        CType(Me.RecentItemControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecentItemControl3.ResumeLayout(False)
        Me.RecentControlItemControlContainer2.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosPerfilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rHoraActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.navPlantilla.ResumeLayout(False)
        Me.navDepartamentos.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePersonas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceRelojes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navHorarios.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewHorarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToastNotificationsManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
