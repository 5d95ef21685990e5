Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: Cualquier procedimiento es necesario para el Diseñador de Windows Forms.
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim SuperToolTip82 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem82 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem82 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim SuperToolTip85 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem85 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'colEstatus
        '
        Me.colEstatus.Name = "colEstatus"
        Me.colEstatus.OptionsColumn.AllowEdit = False
        Me.colEstatus.Width = 112
        '
        'colEnviado
        '
        Me.colEnviado.FieldName = "Enviado"
        Me.colEnviado.MinWidth = 30
        Me.colEnviado.Name = "colEnviado"
        Me.colEnviado.OptionsColumn.AllowEdit = False
        Me.colEnviado.Width = 112
        '
        'RecentStackPanel4
        '
        Me.RecentStackPanel4.Name = "RecentStackPanel4"
        '
        'RecentStackPanel3
        '
        Me.RecentStackPanel3.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentTabItem1, Me.RecentPinItem5})
        Me.RecentStackPanel3.Name = "RecentStackPanel3"
        Me.RecentStackPanel3.PanelPadding = New System.Windows.Forms.Padding(20, 20, -2, 20)
        Me.RecentStackPanel3.SelectedItem = Me.RecentTabItem1
        '
        'RecentTabItem1
        '
        Me.RecentTabItem1.Caption = "Recientes"
        Me.RecentTabItem1.Name = "RecentTabItem1"
        Me.RecentTabItem1.TabPanel = Me.RecentStackPanel5
        '
        'RecentStackPanel5
        '
        Me.RecentStackPanel5.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentControlContainerItem1})
        Me.RecentStackPanel5.Name = "RecentStackPanel5"
        '
        'RecentControlContainerItem1
        '
        Me.RecentControlContainerItem1.ClientHeight = 505
        Me.RecentControlContainerItem1.ControlContainer = Me.RecentControlItemControlContainer1
        Me.RecentControlContainerItem1.FillSpace = True
        Me.RecentControlContainerItem1.Name = "RecentControlContainerItem1"
        '
        'RecentPinItem5
        '
        Me.RecentPinItem5.Caption = "Nuevo calculo"
        Me.RecentPinItem5.Description = Nothing
        Me.RecentPinItem5.Name = "RecentPinItem5"
        '
        'BackstageViewClientControl3
        '
        Me.BackstageViewClientControl3.Controls.Add(Me.RecentItemControl3)
        Me.BackstageViewClientControl3.Location = New System.Drawing.Point(245, 62)
        Me.BackstageViewClientControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.BackstageViewClientControl3.Name = "BackstageViewClientControl3"
        Me.BackstageViewClientControl3.Size = New System.Drawing.Size(1297, 591)
        Me.BackstageViewClientControl3.TabIndex = 3
        '
        'RecentItemControl3
        '
        Me.RecentItemControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RecentItemControl3.Controls.Add(Me.RecentControlItemControlContainer2)
        Me.RecentItemControl3.DefaultContentPanel = Me.RecentStackPanel8
        Me.RecentItemControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentItemControl3.Location = New System.Drawing.Point(0, 0)
        Me.RecentItemControl3.MainPanel = Me.RecentStackPanel7
        Me.RecentItemControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentItemControl3.MinimumSize = New System.Drawing.Size(634, 146)
        Me.RecentItemControl3.Name = "RecentItemControl3"
        Me.RecentItemControl3.SelectedTab = Nothing
        Me.RecentItemControl3.Size = New System.Drawing.Size(1297, 591)
        Me.RecentItemControl3.SplitterPosition = 480
        Me.RecentItemControl3.TabIndex = 0
        Me.RecentItemControl3.Title = "Usuarios"
        '
        'RecentControlItemControlContainer2
        '
        Me.RecentControlItemControlContainer2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.RecentControlItemControlContainer2.Appearance.Options.UseBackColor = True
        Me.RecentControlItemControlContainer2.Controls.Add(Me.GridControl5)
        Me.RecentControlItemControlContainer2.Margin = New System.Windows.Forms.Padding(4)
        Me.RecentControlItemControlContainer2.Name = "RecentControlItemControlContainer2"
        Me.RecentControlItemControlContainer2.Size = New System.Drawing.Size(742, 365)
        Me.RecentControlItemControlContainer2.TabIndex = 1
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.UsuariosPerfilesBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView4
        Me.GridControl5.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl5.MenuManager = Me.RibbonControl
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(742, 365)
        Me.GridControl5.TabIndex = 0
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'UsuariosPerfilesBindingSource
        '
        Me.UsuariosPerfilesBindingSource.DataMember = "UsuariosPerfiles"
        Me.UsuariosPerfilesBindingSource.DataSource = Me.AdminNETDataSet
        '
        'GridView4
        '
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUsuario, Me.colPerfil})
        Me.GridView4.DetailHeight = 512
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView4.GridControl = Me.GridControl5
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView4.OptionsView.ShowIndicator = False
        Me.GridView4.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView4.RowHeight = 44
        '
        'colUsuario
        '
        Me.colUsuario.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.colUsuario.AppearanceCell.Options.UseFont = True
        Me.colUsuario.FieldName = "Usuario"
        Me.colUsuario.MinWidth = 30
        Me.colUsuario.Name = "colUsuario"
        Me.colUsuario.OptionsColumn.AllowEdit = False
        Me.colUsuario.Visible = True
        Me.colUsuario.VisibleIndex = 0
        Me.colUsuario.Width = 112
        '
        'colPerfil
        '
        Me.colPerfil.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.colPerfil.AppearanceCell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.colPerfil.AppearanceCell.Options.UseFont = True
        Me.colPerfil.AppearanceCell.Options.UseForeColor = True
        Me.colPerfil.FieldName = "Perfil"
        Me.colPerfil.MinWidth = 30
        Me.colPerfil.Name = "colPerfil"
        Me.colPerfil.OptionsColumn.AllowEdit = False
        Me.colPerfil.Visible = True
        Me.colPerfil.VisibleIndex = 1
        Me.colPerfil.Width = 112
        '
        'RecentStackPanel8
        '
        Me.RecentStackPanel8.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentControlContainerItem2})
        Me.RecentStackPanel8.Name = "RecentStackPanel8"
        '
        'RecentControlContainerItem2
        '
        Me.RecentControlContainerItem2.ClientHeight = 619
        Me.RecentControlContainerItem2.ControlContainer = Me.RecentControlItemControlContainer2
        Me.RecentControlContainerItem2.FillSpace = True
        Me.RecentControlContainerItem2.Name = "RecentControlContainerItem2"
        '
        'RecentStackPanel7
        '
        Me.RecentStackPanel7.Items.AddRange(New DevExpress.XtraBars.Ribbon.RecentItemBase() {Me.RecentPinItem1})
        Me.RecentStackPanel7.Name = "RecentStackPanel7"
        '
        'RecentPinItem1
        '
        Me.RecentPinItem1.Caption = "Nuevo"
        Me.RecentPinItem1.Description = Nothing
        Me.RecentPinItem1.Name = "RecentPinItem1"
        '
        'BackstageViewButtonItem1
        '
        Me.BackstageViewButtonItem1.Caption = "Tablero de indicadores"
        Me.BackstageViewButtonItem1.Name = "BackstageViewButtonItem1"
        ToolTipTitleItem82.Text = "Tablero"
        ToolTipItem82.LeftIndent = 6
        ToolTipItem82.Text = "Abre el tablero con los indicadores. Esta opcion solo esta disponible para el pe" &
    "rfil de administrador del sistema"
        SuperToolTip82.Items.Add(ToolTipTitleItem82)
        SuperToolTip82.Items.Add(ToolTipItem82)
        Me.BackstageViewButtonItem1.SuperTip = SuperToolTip82
        '
        'BackstageViewItemSeparator1
        '
        Me.BackstageViewItemSeparator1.Name = "BackstageViewItemSeparator1"
        '
        'BackstageViewTabItem1
        '
        Me.BackstageViewTabItem1.Caption = "Importar"
        Me.BackstageViewTabItem1.ContentControl = Me.BackstageViewClientControl1
        Me.BackstageViewTabItem1.Name = "BackstageViewTabItem1"
        '
        'BackstageViewItemSeparator2
        '
        Me.BackstageViewItemSeparator2.Name = "BackstageViewItemSeparator2"
        '
        'BackstageViewTabItem4
        '
        Me.BackstageViewTabItem4.Caption = "Catálogo de bonos"
        Me.BackstageViewTabItem4.ContentControl = Me.BackstageViewClientControl4
        Me.BackstageViewTabItem4.Name = "BackstageViewTabItem4"
        Me.BackstageViewTabItem4.Selected = True
        '
        'BackstageViewTabItem2
        '
        Me.BackstageViewTabItem2.Caption = "Lista de asistencia"
        Me.BackstageViewTabItem2.ContentControl = Me.BackstageViewClientControl2
        Me.BackstageViewTabItem2.Name = "BackstageViewTabItem2"
        '
        'BackstageViewItemSeparator3
        '
        Me.BackstageViewItemSeparator3.Name = "BackstageViewItemSeparator3"
        '
        'BackstageViewTabItem3
        '
        Me.BackstageViewTabItem3.Caption = "Usuarios"
        Me.BackstageViewTabItem3.ContentControl = Me.BackstageViewClientControl3
        Me.BackstageViewTabItem3.Name = "BackstageViewTabItem3"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Actualizar"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Descargar vista actual"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "Solo activos"
        Me.BarCheckItem1.Id = 3
        Me.BarCheckItem1.ImageOptions.Image = CType(resources.GetObject("BarCheckItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarCheckItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarCheckItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'btnNuevoDepto
        '
        Me.btnNuevoDepto.Caption = "Nuevo departamento"
        Me.btnNuevoDepto.Id = 6
        Me.btnNuevoDepto.ImageOptions.Image = CType(resources.GetObject("btnNuevoDepto.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNuevoDepto.ImageOptions.LargeImage = CType(resources.GetObject("btnNuevoDepto.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNuevoDepto.Name = "btnNuevoDepto"
        '
        'btnGuardarDepto
        '
        Me.btnGuardarDepto.Caption = "Guardar"
        Me.btnGuardarDepto.Enabled = False
        Me.btnGuardarDepto.Id = 7
        Me.btnGuardarDepto.ImageOptions.Image = CType(resources.GetObject("btnGuardarDepto.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuardarDepto.ImageOptions.LargeImage = CType(resources.GetObject("btnGuardarDepto.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuardarDepto.Name = "btnGuardarDepto"
        '
        'btnDescartarDepto
        '
        Me.btnDescartarDepto.Caption = "Descartar"
        Me.btnDescartarDepto.Enabled = False
        Me.btnDescartarDepto.Id = 8
        Me.btnDescartarDepto.ImageOptions.Image = CType(resources.GetObject("btnDescartarDepto.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescartarDepto.ImageOptions.LargeImage = CType(resources.GetObject("btnDescartarDepto.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescartarDepto.Name = "btnDescartarDepto"
        '
        'btnActualizaDepto
        '
        Me.btnActualizaDepto.Caption = "Actualizar"
        Me.btnActualizaDepto.Id = 9
        Me.btnActualizaDepto.ImageOptions.Image = CType(resources.GetObject("btnActualizaDepto.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizaDepto.ImageOptions.LargeImage = CType(resources.GetObject("btnActualizaDepto.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnActualizaDepto.Name = "btnActualizaDepto"
        '
        'btnDescargaDepto
        '
        Me.btnDescargaDepto.Caption = "Descargar"
        Me.btnDescargaDepto.Id = 10
        Me.btnDescargaDepto.ImageOptions.Image = CType(resources.GetObject("btnDescargaDepto.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescargaDepto.ImageOptions.LargeImage = CType(resources.GetObject("btnDescargaDepto.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescargaDepto.Name = "btnDescargaDepto"
        '
        'btnConectar
        '
        Me.btnConectar.Caption = "Conectar"
        Me.btnConectar.Id = 12
        Me.btnConectar.ImageOptions.Image = CType(resources.GetObject("btnConectar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnConectar.ImageOptions.LargeImage = CType(resources.GetObject("btnConectar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnConectar.Name = "btnConectar"
        '
        'btnReiniciar
        '
        Me.btnReiniciar.Caption = "Reiniciar"
        Me.btnReiniciar.Enabled = False
        Me.btnReiniciar.Id = 13
        Me.btnReiniciar.ImageOptions.Image = CType(resources.GetObject("btnReiniciar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReiniciar.ImageOptions.LargeImage = CType(resources.GetObject("btnReiniciar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReiniciar.Name = "btnReiniciar"
        '
        'btnApagar
        '
        Me.btnApagar.Caption = "Apagar"
        Me.btnApagar.Enabled = False
        Me.btnApagar.Id = 16
        Me.btnApagar.ImageOptions.Image = CType(resources.GetObject("btnApagar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnApagar.ImageOptions.LargeImage = CType(resources.GetObject("btnApagar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnApagar.Name = "btnApagar"
        '
        'btnActualizarFirm
        '
        Me.btnActualizarFirm.Caption = "Actualizar firmware"
        Me.btnActualizarFirm.Enabled = False
        Me.btnActualizarFirm.Id = 17
        Me.btnActualizarFirm.ImageOptions.Image = CType(resources.GetObject("btnActualizarFirm.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizarFirm.ImageOptions.LargeImage = CType(resources.GetObject("btnActualizarFirm.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnActualizarFirm.Name = "btnActualizarFirm"
        '
        'btnEliminaHuellas
        '
        Me.btnEliminaHuellas.Caption = "Eliminar huellas"
        Me.btnEliminaHuellas.Enabled = False
        Me.btnEliminaHuellas.Id = 19
        Me.btnEliminaHuellas.Name = "btnEliminaHuellas"
        '
        'btnEliminaLog
        '
        Me.btnEliminaLog.Caption = "Eliminar checadas"
        Me.btnEliminaLog.Enabled = False
        Me.btnEliminaLog.Id = 20
        Me.btnEliminaLog.Name = "btnEliminaLog"
        '
        'btnEliminaUsuarios
        '
        Me.btnEliminaUsuarios.Caption = "Eliminar usuarios"
        Me.btnEliminaUsuarios.Enabled = False
        Me.btnEliminaUsuarios.Id = 21
        Me.btnEliminaUsuarios.Name = "btnEliminaUsuarios"
        '
        'btnNuevoHorario
        '
        Me.btnNuevoHorario.Caption = "Nuevo horario"
        Me.btnNuevoHorario.Id = 23
        Me.btnNuevoHorario.ImageOptions.Image = CType(resources.GetObject("btnNuevoHorario.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNuevoHorario.ImageOptions.LargeImage = CType(resources.GetObject("btnNuevoHorario.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNuevoHorario.Name = "btnNuevoHorario"
        '
        'btnGuardarHorario
        '
        Me.btnGuardarHorario.Caption = "Guardar"
        Me.btnGuardarHorario.Enabled = False
        Me.btnGuardarHorario.Id = 24
        Me.btnGuardarHorario.ImageOptions.Image = CType(resources.GetObject("btnGuardarHorario.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuardarHorario.ImageOptions.LargeImage = CType(resources.GetObject("btnGuardarHorario.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuardarHorario.Name = "btnGuardarHorario"
        '
        'btnDescartarHorario
        '
        Me.btnDescartarHorario.Caption = "Descartar"
        Me.btnDescartarHorario.Enabled = False
        Me.btnDescartarHorario.Id = 25
        Me.btnDescartarHorario.ImageOptions.Image = CType(resources.GetObject("btnDescartarHorario.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescartarHorario.ImageOptions.LargeImage = CType(resources.GetObject("btnDescartarHorario.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescartarHorario.Name = "btnDescartarHorario"
        '
        'btnActualizarhorarios
        '
        Me.btnActualizarhorarios.Caption = "Actualizar"
        Me.btnActualizarhorarios.Id = 26
        Me.btnActualizarhorarios.ImageOptions.Image = CType(resources.GetObject("btnActualizarhorarios.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizarhorarios.ImageOptions.LargeImage = CType(resources.GetObject("btnActualizarhorarios.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnActualizarhorarios.Name = "btnActualizarhorarios"
        '
        'btnDescargarHorarios
        '
        Me.btnDescargarHorarios.Caption = "Descargar"
        Me.btnDescargarHorarios.Id = 27
        Me.btnDescargarHorarios.ImageOptions.Image = CType(resources.GetObject("btnDescargarHorarios.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescargarHorarios.ImageOptions.LargeImage = CType(resources.GetObject("btnDescargarHorarios.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescargarHorarios.Name = "btnDescargarHorarios"
        '
        'btnEliminaHorario
        '
        Me.btnEliminaHorario.Caption = "Eliminar horario"
        Me.btnEliminaHorario.Enabled = False
        Me.btnEliminaHorario.Id = 28
        Me.btnEliminaHorario.ImageOptions.Image = CType(resources.GetObject("btnEliminaHorario.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEliminaHorario.ImageOptions.LargeImage = CType(resources.GetObject("btnEliminaHorario.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEliminaHorario.Name = "btnEliminaHorario"
        '
        'btnAsignarHorario
        '
        Me.btnAsignarHorario.Caption = "Asignar"
        Me.btnAsignarHorario.Enabled = False
        Me.btnAsignarHorario.Id = 29
        Me.btnAsignarHorario.ImageOptions.Image = CType(resources.GetObject("btnAsignarHorario.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAsignarHorario.ImageOptions.LargeImage = CType(resources.GetObject("btnAsignarHorario.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAsignarHorario.Name = "btnAsignarHorario"
        '
        'SkinDropDownButtonItem1
        '
        Me.SkinDropDownButtonItem1.Id = 30
        Me.SkinDropDownButtonItem1.Name = "SkinDropDownButtonItem1"
        '
        'SkinPaletteRibbonGalleryBarItem1
        '
        Me.SkinPaletteRibbonGalleryBarItem1.Caption = "SkinPaletteRibbonGalleryBarItem1"
        Me.SkinPaletteRibbonGalleryBarItem1.Id = 31
        Me.SkinPaletteRibbonGalleryBarItem1.Name = "SkinPaletteRibbonGalleryBarItem1"
        '
        'btnColorMixer
        '
        Me.btnColorMixer.Caption = "Color de énfasis"
        Me.btnColorMixer.Id = 32
        Me.btnColorMixer.ImageOptions.Image = CType(resources.GetObject("btnColorMixer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnColorMixer.ImageOptions.LargeImage = CType(resources.GetObject("btnColorMixer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnColorMixer.Name = "btnColorMixer"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Abrir expediente"
        Me.BarButtonItem5.Id = 33
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Asignar horario"
        Me.BarButtonItem6.Id = 34
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Eliminar horario"
        Me.BarButtonItem7.Id = 35
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Programar horario"
        Me.BarButtonItem8.Id = 36
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Registrar permiso"
        Me.BarButtonItem9.Id = 37
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Programar vacaciones"
        Me.BarButtonItem19.Id = 38
        Me.BarButtonItem19.ImageOptions.Image = CType(resources.GetObject("BarButtonItem19.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem19.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem19.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Obtener"
        Me.BarButtonItem20.Id = 39
        Me.BarButtonItem20.ImageOptions.Image = CType(resources.GetObject("BarButtonItem20.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem20.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem20.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem20.Name = "BarButtonItem20"
        ToolTipItem85.Text = "Obtiene los registros faltantes desde ContPAQi Nominas"
        SuperToolTip85.Items.Add(ToolTipItem85)
        Me.BarButtonItem20.SuperTip = SuperToolTip85
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Editar"
        Me.BarButtonItem22.Id = 41
        Me.BarButtonItem22.ImageOptions.Image = CType(resources.GetObject("BarButtonItem22.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem22.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem22.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'lblStatus
        '
        Me.lblStatus.Caption = " "
        Me.lblStatus.Id = 44
        Me.lblStatus.Name = "lblStatus"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Guardar"
        Me.BarButtonItem23.Enabled = False
        Me.BarButtonItem23.Id = 51
        Me.BarButtonItem23.ImageOptions.Image = CType(resources.GetObject("BarButtonItem23.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem23.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem23.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'chAsignados
        '
        Me.chAsignados.Caption = "Sin horario asignado"
        Me.chAsignados.Id = 53
        Me.chAsignados.ImageOptions.Image = CType(resources.GetObject("chAsignados.ImageOptions.Image"), System.Drawing.Image)
        Me.chAsignados.ImageOptions.LargeImage = CType(resources.GetObject("chAsignados.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.chAsignados.Name = "chAsignados"
        '
        'btnEliminaTodo
        '
        Me.btnEliminaTodo.Caption = "Eliminar todos los datos"
        Me.btnEliminaTodo.Enabled = False
        Me.btnEliminaTodo.Id = 54
        Me.btnEliminaTodo.ImageOptions.Image = CType(resources.GetObject("btnEliminaTodo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEliminaTodo.ImageOptions.LargeImage = CType(resources.GetObject("btnEliminaTodo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEliminaTodo.Name = "btnEliminaTodo"
        '
        'lblHoraActual
        '
        Me.lblHoraActual.Caption = "Hora del dispositivo:"
        Me.lblHoraActual.Id = 55
        Me.lblHoraActual.Name = "lblHoraActual"
        '
        'dateHoraActual
        '
        Me.dateHoraActual.Caption = "Hora actual"
        Me.dateHoraActual.Edit = Me.rHoraActual
        Me.dateHoraActual.Id = 57
        Me.dateHoraActual.Name = "dateHoraActual"
        '
        'rHoraActual
        '
        Me.rHoraActual.AutoHeight = False
        Me.rHoraActual.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rHoraActual.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.rHoraActual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.rHoraActual.Name = "rHoraActual"
        '
        'btnEstablecerTiempo
        '
        Me.btnEstablecerTiempo.Caption = "Establecer hora"
        Me.btnEstablecerTiempo.Enabled = False
        Me.btnEstablecerTiempo.Id = 58
        Me.btnEstablecerTiempo.ImageOptions.Image = CType(resources.GetObject("btnEstablecerTiempo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEstablecerTiempo.ImageOptions.LargeImage = CType(resources.GetObject("btnEstablecerTiempo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEstablecerTiempo.Name = "btnEstablecerTiempo"
        '
        'btnSincTime
        '
        Me.btnSincTime.Caption = "Sincronizar tiempo"
        Me.btnSincTime.Enabled = False
        Me.btnSincTime.Id = 59
        Me.btnSincTime.ImageOptions.Image = CType(resources.GetObject("btnSincTime.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSincTime.ImageOptions.LargeImage = CType(resources.GetObject("btnSincTime.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSincTime.Name = "btnSincTime"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Asignar horarios"
        Me.BarButtonItem3.Id = 60
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 61
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Asignar"
        Me.BarButtonItem10.Id = 63
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Registro de bonos"
        Me.BarButtonItem11.Id = 64
        Me.BarButtonItem11.ImageOptions.Image = CType(resources.GetObject("BarButtonItem11.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem11.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Asignación de bonos"
        Me.BarButtonItem12.Id = 65
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'btnDescargaBonos
        '
        Me.btnDescargaBonos.Caption = "Descargar bonos"
        Me.btnDescargaBonos.Id = 66
        Me.btnDescargaBonos.ImageOptions.Image = CType(resources.GetObject("btnDescargaBonos.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescargaBonos.ImageOptions.LargeImage = CType(resources.GetObject("btnDescargaBonos.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescargaBonos.Name = "btnDescargaBonos"
        '
        'btnHorasExtra
        '
        Me.btnHorasExtra.Caption = "Historial de horas extra"
        Me.btnHorasExtra.Id = 67
        Me.btnHorasExtra.ImageOptions.SvgImage = CType(resources.GetObject("btnHorasExtra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnHorasExtra.Name = "btnHorasExtra"
        '
        'btnComparativoHE
        '
        Me.btnComparativoHE.Caption = "Comparativo"
        Me.btnComparativoHE.Id = 68
        Me.btnComparativoHE.ImageOptions.SvgImage = CType(resources.GetObject("btnComparativoHE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnComparativoHE.Name = "btnComparativoHE"
        '
        'btnComparativo
        '
        Me.btnComparativo.Caption = "Comparativo de horas extra"
        Me.btnComparativo.Id = 69
        Me.btnComparativo.ImageOptions.SvgImage = CType(resources.GetObject("btnComparativo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnComparativo.Name = "btnComparativo"
        '
        'btnCerrarPeriodo
        '
        Me.btnCerrarPeriodo.Caption = "Periodos"
        Me.btnCerrarPeriodo.Id = 70
        Me.btnCerrarPeriodo.ImageOptions.SvgImage = CType(resources.GetObject("btnCerrarPeriodo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCerrarPeriodo.Name = "btnCerrarPeriodo"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Administrar Vacaciones"
        Me.BarButtonItem13.Id = 71
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'RibbonPageCategory1
        '
        Me.RibbonPageCategory1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RibbonPageCategory1.Appearance.Options.UseBackColor = True
        Me.RibbonPageCategory1.Name = "RibbonPageCategory1"
        Me.RibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage5})
        Me.RibbonPageCategory1.Text = "Reloj"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup8, Me.RibbonPageGroup14})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Herramientas"
        Me.RibbonPage5.Visible = False
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnConectar)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnReiniciar, True)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnApagar)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnActualizarFirm, True)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Dispositivo"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnEliminaHuellas)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnEliminaLog)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnEliminaUsuarios)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnEliminaTodo, True)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Avanzado"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.lblHoraActual)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.dateHoraActual)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnEstablecerTiempo)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnSincTime)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Fecha / Hora"
        '
        'RibbonPageCategory2
        '
        Me.RibbonPageCategory2.Name = "RibbonPageCategory2"
        Me.RibbonPageCategory2.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage6})
        Me.RibbonPageCategory2.Text = "Opciones"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup11, Me.RibbonPageGroup12})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Adicionales"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = " "
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Horarios"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Opciones de horarios"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup6, Me.RibbonPageGroup13, Me.RibbonPageGroup7, Me.RibbonPageGroup15})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Plantilla"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Registros"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Reportes"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarCheckItem1)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.chAsignados)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Filtros rapidos"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Acciones"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnDescargaBonos, True)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnHorasExtra, True)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnComparativo)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnCerrarPeriodo, True)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Bonos y tiempo extra"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Departamentos"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNuevoDepto, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnGuardarDepto)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDescartarDepto)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnActualizaDepto, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDescargaDepto, True)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Registros"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup9})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Horarios"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnNuevoHorario)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDescartarHorario)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnActualizarhorarios, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDescargarHorarios, True)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Registros"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnEliminaHorario)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnAsignarHorario)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Opciones"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Apariencia"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.SkinDropDownButtonItem1)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.SkinPaletteRibbonGalleryBarItem1)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnColorMixer)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Estilo visual"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblStatus)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 1018)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1642, 33)
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.navPlantilla)
        Me.NavigationFrame1.Controls.Add(Me.navDepartamentos)
        Me.NavigationFrame1.Controls.Add(Me.navHorarios)
        Me.NavigationFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame1.Location = New System.Drawing.Point(0, 210)
        Me.NavigationFrame1.Margin = New System.Windows.Forms.Padding(4)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.navPlantilla, Me.navDepartamentos, Me.navHorarios})
        Me.NavigationFrame1.SelectedPage = Me.navDepartamentos
        Me.NavigationFrame1.Size = New System.Drawing.Size(1642, 808)
        Me.NavigationFrame1.TabIndex = 2
        Me.NavigationFrame1.Text = "NavigationFrame1"
        Me.NavigationFrame1.TransitionAnimationProperties.FrameCount = 500
        '
        'navPlantilla
        '
        Me.navPlantilla.Controls.Add(Me.GridControl1)
        Me.navPlantilla.Margin = New System.Windows.Forms.Padding(4)
        Me.navPlantilla.Name = "navPlantilla"
        Me.navPlantilla.Size = New System.Drawing.Size(1642, 808)
        '
        'navDepartamentos
        '
        Me.navDepartamentos.Controls.Add(Me.GridControl2)
        Me.navDepartamentos.Margin = New System.Windows.Forms.Padding(4)
        Me.navDepartamentos.Name = "navDepartamentos"
        Me.navDepartamentos.Size = New System.Drawing.Size(1642, 808)
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = "vDepartamentos"
        Me.GridControl2.DataSource = Me.AdminNETDataSet
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.viewDepartamentos
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl2.MenuManager = Me.RibbonControl
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit2, Me.RepositoryItemSpinEdit3, Me.RepositoryItemSpinEdit4, Me.RepositoryItemSpinEdit5, Me.RepositoryItemSpinEdit6, Me.RepositoryItemSpinEdit7, Me.RepositoryItemSpinEdit8, Me.RepositoryItemSpinEdit9, Me.RepositoryItemSpinEdit10, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3})
        Me.GridControl2.Size = New System.Drawing.Size(1642, 808)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewDepartamentos})
        '
        'viewDepartamentos
        '
        Me.viewDepartamentos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.viewDepartamentos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.viewDepartamentos.Appearance.HeaderPanel.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.viewDepartamentos.Appearance.HeaderPanel.Options.UseFont = True
        Me.viewDepartamentos.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.viewDepartamentos.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.viewDepartamentos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coliddepartamento, Me.colnumerodepartamento, Me.colDepartamento1, Me.colCentroCostos, Me.colGerente, Me.colGerenteZona, Me.colReloj, Me.colPersonal, Me.colTotalSueldoDiario, Me.colTotalSueldoVariable, Me.colTotalSueldo, Me.colSueldoPromDiario, Me.colSueldoPromVariable, Me.colSueldoProm, Me.colSueldoMax, Me.colSueldoMin, Me.colPromNoMax, Me.colOpciones})
        Me.viewDepartamentos.CustomizationFormBounds = New System.Drawing.Rectangle(437, 255, 391, 263)
        Me.viewDepartamentos.DetailHeight = 443
        Me.viewDepartamentos.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewDepartamentos.GridControl = Me.GridControl2
        Me.viewDepartamentos.Name = "viewDepartamentos"
        Me.viewDepartamentos.OptionsView.ShowFooter = True
        Me.viewDepartamentos.OptionsView.ShowGroupPanel = False
        Me.viewDepartamentos.OptionsView.ShowViewCaption = True
        Me.viewDepartamentos.RowHeight = 32
        Me.viewDepartamentos.ViewCaption = "Catálogo de departamentos"
        '
        'coliddepartamento
        '
        Me.coliddepartamento.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.coliddepartamento.AppearanceCell.Options.UseForeColor = True
        Me.coliddepartamento.FieldName = "iddepartamento"
        Me.coliddepartamento.MinWidth = 26
        Me.coliddepartamento.Name = "coliddepartamento"
        Me.coliddepartamento.Width = 96
        '
        'colnumerodepartamento
        '
        Me.colnumerodepartamento.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.colnumerodepartamento.AppearanceCell.Options.UseForeColor = True
        Me.colnumerodepartamento.FieldName = "numerodepartamento"
        Me.colnumerodepartamento.MinWidth = 26
        Me.colnumerodepartamento.Name = "colnumerodepartamento"
        Me.colnumerodepartamento.Width = 96
        '
        'colDepartamento1
        '
        Me.colDepartamento1.FieldName = "Departamento"
        Me.colDepartamento1.MinWidth = 26
        Me.colDepartamento1.Name = "colDepartamento1"
        Me.colDepartamento1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Departamento", "Departamentos: {0}")})
        Me.colDepartamento1.Visible = True
        Me.colDepartamento1.VisibleIndex = 0
        Me.colDepartamento1.Width = 211
        '
        'colCentroCostos
        '
        Me.colCentroCostos.Caption = "Centro Costos "
        Me.colCentroCostos.FieldName = "CCostos"
        Me.colCentroCostos.MinWidth = 26
        Me.colCentroCostos.Name = "colCentroCostos"
        Me.colCentroCostos.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "C. Costos", "C. Costos: {0}")})
        Me.colCentroCostos.Visible = True
        Me.colCentroCostos.VisibleIndex = 1
        Me.colCentroCostos.Width = 211
        '
        'colGerente
        '
        Me.colGerente.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colGerente.FieldName = "Gerente"
        Me.colGerente.MinWidth = 26
        Me.colGerente.Name = "colGerente"
        Me.colGerente.Visible = True
        Me.colGerente.VisibleIndex = 2
        Me.colGerente.Width = 211
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nombre", "Nombre", 219, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Puesto", "Puesto", 167, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.BindingSourcePersonas
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Nombre"
        Me.RepositoryItemLookUpEdit1.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.RepositoryItemLookUpEdit1.ImmediatePopup = True
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "[Seleccionar...]"
        Me.RepositoryItemLookUpEdit1.PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.ContentWidth
        Me.RepositoryItemLookUpEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemLookUpEdit1.ValidateOnEnterKey = True
        Me.RepositoryItemLookUpEdit1.ValueMember = "Nombre"
        '
        'BindingSourcePersonas
        '
        Me.BindingSourcePersonas.DataMember = "Personas"
        Me.BindingSourcePersonas.DataSource = Me.AdminNETDataSet
        '
    End Sub


End Class
