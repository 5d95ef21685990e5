Partial Class frmAdministracionVacaciones
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministracionVacaciones))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.grbVacacionesPeriodo = New System.Windows.Forms.GroupBox()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTakenDays = New DevExpress.XtraEditors.LabelControl()
        Me.grdVacationsLeft = New DevExpress.XtraGrid.GridControl()
        Me.grdPeriodLeft = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtDiasFestivos = New DevExpress.XtraEditors.TextEdit()
        Me.lblDiasFeriados = New DevExpress.XtraEditors.LabelControl()
        Me.txtDomingos = New DevExpress.XtraEditors.TextEdit()
        Me.lblDomingos = New DevExpress.XtraEditors.LabelControl()
        Me.lblDiasRestantes = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiasRestantes = New DevExpress.XtraEditors.TextEdit()
        Me.btnClean = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTotalRequerido = New DevExpress.XtraEditors.TextEdit()
        Me.grdVacationDays = New DevExpress.XtraGrid.GridControl()
        Me.grdVacationsPeriod = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblTotalDias = New DevExpress.XtraEditors.LabelControl()
        Me.datFinal = New DevExpress.XtraEditors.DateEdit()
        Me.lblFFDia = New DevExpress.XtraEditors.LabelControl()
        Me.datInicial = New DevExpress.XtraEditors.DateEdit()
        Me.lblFIDia = New DevExpress.XtraEditors.LabelControl()
        Me.lblDaysApart = New DevExpress.XtraEditors.LabelControl()
        Me.TextSabDesc = New DevExpress.XtraEditors.SpinEdit()
        Me.grbGenerales = New System.Windows.Forms.GroupBox()
        Me.txtDiasSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.lblDiasSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiasDisfrutados = New DevExpress.XtraEditors.TextEdit()
        Me.lblDiasDisfrutados = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiasVacaciones = New DevExpress.XtraEditors.TextEdit()
        Me.lblDiasVacaciones = New DevExpress.XtraEditors.LabelControl()
        Me.txtFPVence = New DevExpress.XtraEditors.TextEdit()
        Me.lblFPVence = New DevExpress.XtraEditors.LabelControl()
        Me.txtFTPeriodo = New DevExpress.XtraEditors.TextEdit()
        Me.lblFTPeriodo = New DevExpress.XtraEditors.LabelControl()
        Me.txtFIPeriodo = New DevExpress.XtraEditors.TextEdit()
        Me.lblFIPeriodo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.lblNombre = New DevExpress.XtraEditors.LabelControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.grbVacacionesPeriodo.SuspendLayout()
        CType(Me.grdVacationsLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPeriodLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasFestivos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomingos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasRestantes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRequerido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdVacationDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdVacationsPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextSabDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbGenerales.SuspendLayout()
        CType(Me.txtDiasSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasDisfrutados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasVacaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFPVence.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFIPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.grbVacacionesPeriodo)
        Me.GroupControl1.Controls.Add(Me.grbGenerales)
        Me.GroupControl1.Location = New System.Drawing.Point(18, 18)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1339, 976)
        Me.GroupControl1.TabIndex = 9
        '
        'grbVacacionesPeriodo
        '
        Me.grbVacacionesPeriodo.Controls.Add(Me.CheckButton1)
        Me.grbVacacionesPeriodo.Controls.Add(Me.LabelControl2)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblTakenDays)
        Me.grbVacacionesPeriodo.Controls.Add(Me.grdVacationsLeft)
        Me.grbVacacionesPeriodo.Controls.Add(Me.txtDiasFestivos)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblDiasFeriados)
        Me.grbVacacionesPeriodo.Controls.Add(Me.txtDomingos)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblDomingos)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblDiasRestantes)
        Me.grbVacacionesPeriodo.Controls.Add(Me.txtDiasRestantes)
        Me.grbVacacionesPeriodo.Controls.Add(Me.btnClean)
        Me.grbVacacionesPeriodo.Controls.Add(Me.btnEliminar)
        Me.grbVacacionesPeriodo.Controls.Add(Me.btnAgregar)
        Me.grbVacacionesPeriodo.Controls.Add(Me.txtTotalRequerido)
        Me.grbVacacionesPeriodo.Controls.Add(Me.grdVacationDays)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblTotalDias)
        Me.grbVacacionesPeriodo.Controls.Add(Me.datFinal)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblFFDia)
        Me.grbVacacionesPeriodo.Controls.Add(Me.datInicial)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblFIDia)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblDaysApart)
        Me.grbVacacionesPeriodo.Controls.Add(Me.TextSabDesc)
        Me.grbVacacionesPeriodo.ForeColor = System.Drawing.Color.Gray
        Me.grbVacacionesPeriodo.Location = New System.Drawing.Point(36, 348)
        Me.grbVacacionesPeriodo.Margin = New System.Windows.Forms.Padding(5)
        Me.grbVacacionesPeriodo.Name = "grbVacacionesPeriodo"
        Me.grbVacacionesPeriodo.Padding = New System.Windows.Forms.Padding(5)
        Me.grbVacacionesPeriodo.Size = New System.Drawing.Size(1263, 602)
        Me.grbVacacionesPeriodo.TabIndex = 58
        Me.grbVacacionesPeriodo.TabStop = False
        Me.grbVacacionesPeriodo.Text = "Vacaciones del  Periodo"
        '
        'CheckButton1
        '
        Me.CheckButton1.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.CheckButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButton1.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.AliceBlue
        Me.CheckButton1.Appearance.Options.UseBackColor = True
        Me.CheckButton1.Appearance.Options.UseBorderColor = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.AppearanceDisabled.BackColor = System.Drawing.Color.Red
        Me.CheckButton1.AppearanceDisabled.Options.UseBackColor = True
        Me.CheckButton1.AppearanceHovered.BackColor = System.Drawing.Color.PaleTurquoise
        Me.CheckButton1.AppearanceHovered.BorderColor = System.Drawing.Color.Lavender
        Me.CheckButton1.AppearanceHovered.Options.UseBackColor = True
        Me.CheckButton1.AppearanceHovered.Options.UseBorderColor = True
        Me.CheckButton1.AppearancePressed.BackColor = System.Drawing.Color.Lime
        Me.CheckButton1.AppearancePressed.BorderColor = System.Drawing.Color.Lime
        Me.CheckButton1.AppearancePressed.ForeColor = System.Drawing.Color.Lime
        Me.CheckButton1.AppearancePressed.Options.UseBackColor = True
        Me.CheckButton1.AppearancePressed.Options.UseBorderColor = True
        Me.CheckButton1.AppearancePressed.Options.UseForeColor = True
        Me.CheckButton1.Location = New System.Drawing.Point(366, 81)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(25, 26)
        Me.CheckButton1.TabIndex = 78
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.AppearanceDisabled.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(33, 84)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(288, 19)
        Me.LabelControl2.TabIndex = 76
        Me.LabelControl2.Text = "Quitar Sabados del rango de vacaciones:"
        '
        'lblTakenDays
        '
        Me.lblTakenDays.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTakenDays.Appearance.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblTakenDays.Appearance.Options.UseFont = True
        Me.lblTakenDays.Appearance.Options.UseForeColor = True
        Me.lblTakenDays.Location = New System.Drawing.Point(33, 367)
        Me.lblTakenDays.Margin = New System.Windows.Forms.Padding(5)
        Me.lblTakenDays.Name = "lblTakenDays"
        Me.lblTakenDays.Size = New System.Drawing.Size(120, 21)
        Me.lblTakenDays.TabIndex = 75
        Me.lblTakenDays.Text = "Días Tomados"
        Me.lblTakenDays.Visible = False
        '
        'grdVacationsLeft
        '
        '
        'grdVacationsLeft.EmbeddedNavigator
        '
        Me.grdVacationsLeft.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5)
        Me.grdVacationsLeft.Location = New System.Drawing.Point(33, 394)
        Me.grdVacationsLeft.MainView = Me.grdPeriodLeft
        Me.grdVacationsLeft.Margin = New System.Windows.Forms.Padding(5)
        Me.grdVacationsLeft.Name = "grdVacationsLeft"
        Me.grdVacationsLeft.Size = New System.Drawing.Size(991, 198)
        Me.grdVacationsLeft.TabIndex = 74
        Me.grdVacationsLeft.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPeriodLeft})
        Me.grdVacationsLeft.Visible = False
        '
        'grdPeriodLeft
        '
        Me.grdPeriodLeft.DetailHeight = 512
        Me.grdPeriodLeft.GridControl = Me.grdVacationsLeft
        Me.grdPeriodLeft.Name = "grdPeriodLeft"
        Me.grdPeriodLeft.OptionsView.ShowGroupPanel = False
        '
        'txtDiasFestivos
        '
        Me.txtDiasFestivos.EditValue = ""
        Me.txtDiasFestivos.Location = New System.Drawing.Point(719, 78)
        Me.txtDiasFestivos.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDiasFestivos.Name = "txtDiasFestivos"
        Me.txtDiasFestivos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiasFestivos.Properties.Appearance.Options.UseFont = True
        Me.txtDiasFestivos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiasFestivos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiasFestivos.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDiasFestivos.Size = New System.Drawing.Size(143, 28)
        Me.txtDiasFestivos.TabIndex = 73
        '
        'lblDiasFeriados
        '
        Me.lblDiasFeriados.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDiasFeriados.Appearance.Options.UseForeColor = True
        Me.lblDiasFeriados.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblDiasFeriados.AppearanceDisabled.Options.UseForeColor = True
        Me.lblDiasFeriados.Location = New System.Drawing.Point(609, 84)
        Me.lblDiasFeriados.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDiasFeriados.Name = "lblDiasFeriados"
        Me.lblDiasFeriados.Size = New System.Drawing.Size(97, 19)
        Me.lblDiasFeriados.TabIndex = 72
        Me.lblDiasFeriados.Text = "Días Festivos:"
        '
        'txtDomingos
        '
        Me.txtDomingos.EditValue = ""
        Me.txtDomingos.Location = New System.Drawing.Point(1032, 19)
        Me.txtDomingos.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDomingos.Name = "txtDomingos"
        Me.txtDomingos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomingos.Properties.Appearance.Options.UseFont = True
        Me.txtDomingos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDomingos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDomingos.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDomingos.Size = New System.Drawing.Size(143, 28)
        Me.txtDomingos.TabIndex = 71
        '
        'lblDomingos
        '
        Me.lblDomingos.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDomingos.Appearance.Options.UseForeColor = True
        Me.lblDomingos.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblDomingos.AppearanceDisabled.Options.UseForeColor = True
        Me.lblDomingos.Location = New System.Drawing.Point(919, 28)
        Me.lblDomingos.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDomingos.Name = "lblDomingos"
        Me.lblDomingos.Size = New System.Drawing.Size(78, 19)
        Me.lblDomingos.TabIndex = 70
        Me.lblDomingos.Text = "Domingos:"
        '
        'lblDiasRestantes
        '
        Me.lblDiasRestantes.Location = New System.Drawing.Point(1065, 537)
        Me.lblDiasRestantes.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDiasRestantes.Name = "lblDiasRestantes"
        Me.lblDiasRestantes.Size = New System.Drawing.Size(145, 19)
        Me.lblDiasRestantes.TabIndex = 69
        Me.lblDiasRestantes.Text = "Saldo Total Restante"
        Me.lblDiasRestantes.Visible = False
        '
        'txtDiasRestantes
        '
        Me.txtDiasRestantes.Location = New System.Drawing.Point(1062, 564)
        Me.txtDiasRestantes.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDiasRestantes.Name = "txtDiasRestantes"
        Me.txtDiasRestantes.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiasRestantes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiasRestantes.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDiasRestantes.Properties.ReadOnly = True
        Me.txtDiasRestantes.Size = New System.Drawing.Size(156, 26)
        Me.txtDiasRestantes.TabIndex = 68
        Me.txtDiasRestantes.Visible = False
        '
        'btnClean
        '
        Me.btnClean.Location = New System.Drawing.Point(1062, 77)
        Me.btnClean.Margin = New System.Windows.Forms.Padding(5)
        Me.btnClean.Name = "btnClean"
        Me.btnClean.Size = New System.Drawing.Size(113, 33)
        Me.btnClean.TabIndex = 67
        Me.btnClean.Text = "Limpiar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(1065, 162)
        Me.btnEliminar.Margin = New System.Windows.Forms.Padding(5)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(113, 33)
        Me.btnEliminar.TabIndex = 66
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.Visible = False
        '
        'btnAgregar
        '
        Me.btnAgregar.Enabled = False
        Me.btnAgregar.Location = New System.Drawing.Point(912, 77)
        Me.btnAgregar.Margin = New System.Windows.Forms.Padding(5)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(113, 33)
        Me.btnAgregar.TabIndex = 64
        Me.btnAgregar.Text = "Agregar"
        '
        'txtTotalRequerido
        '
        Me.txtTotalRequerido.EditValue = ""
        Me.txtTotalRequerido.Location = New System.Drawing.Point(719, 25)
        Me.txtTotalRequerido.Margin = New System.Windows.Forms.Padding(5)
        Me.txtTotalRequerido.Name = "txtTotalRequerido"
        Me.txtTotalRequerido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalRequerido.Properties.Appearance.Options.UseFont = True
        Me.txtTotalRequerido.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalRequerido.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTotalRequerido.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTotalRequerido.Size = New System.Drawing.Size(143, 28)
        Me.txtTotalRequerido.TabIndex = 63
        '
        'grdVacationDays
        '
        '
        'grdVacationDays.EmbeddedNavigator
        '
        Me.grdVacationDays.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5)
        Me.grdVacationDays.Location = New System.Drawing.Point(33, 147)
        Me.grdVacationDays.MainView = Me.grdVacationsPeriod
        Me.grdVacationDays.Margin = New System.Windows.Forms.Padding(5)
        Me.grdVacationDays.Name = "grdVacationDays"
        Me.grdVacationDays.Size = New System.Drawing.Size(991, 202)
        Me.grdVacationDays.TabIndex = 39
        Me.grdVacationDays.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdVacationsPeriod})
        Me.grdVacationDays.Visible = False
        '
        'grdVacationsPeriod
        '
        Me.grdVacationsPeriod.DetailHeight = 512
        Me.grdVacationsPeriod.GridControl = Me.grdVacationDays
        Me.grdVacationsPeriod.Name = "grdVacationsPeriod"
        Me.grdVacationsPeriod.OptionsView.ShowGroupPanel = False
        '
        'lblTotalDias
        '
        Me.lblTotalDias.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblTotalDias.Appearance.Options.UseForeColor = True
        Me.lblTotalDias.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblTotalDias.AppearanceDisabled.Options.UseForeColor = True
        Me.lblTotalDias.Location = New System.Drawing.Point(588, 28)
        Me.lblTotalDias.Margin = New System.Windows.Forms.Padding(5)
        Me.lblTotalDias.Name = "lblTotalDias"
        Me.lblTotalDias.Size = New System.Drawing.Size(120, 19)
        Me.lblTotalDias.TabIndex = 62
        Me.lblTotalDias.Text = "Días Requeridos:"
        '
        'datFinal
        '
        Me.datFinal.EditValue = New Date(2023, 3, 6, 0, 0, 0, 0)
        Me.datFinal.Location = New System.Drawing.Point(419, 26)
        Me.datFinal.Margin = New System.Windows.Forms.Padding(5)
        Me.datFinal.Name = "datFinal"
        Me.datFinal.Properties.Appearance.Options.UseTextOptions = True
        Me.datFinal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.datFinal.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.datFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFinal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.datFinal.Size = New System.Drawing.Size(143, 26)
        Me.datFinal.TabIndex = 61
        '
        'lblFFDia
        '
        Me.lblFFDia.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblFFDia.Appearance.Options.UseForeColor = True
        Me.lblFFDia.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblFFDia.AppearanceDisabled.Options.UseForeColor = True
        Me.lblFFDia.Location = New System.Drawing.Point(298, 31)
        Me.lblFFDia.Margin = New System.Windows.Forms.Padding(5)
        Me.lblFFDia.Name = "lblFFDia"
        Me.lblFFDia.Size = New System.Drawing.Size(111, 19)
        Me.lblFFDia.TabIndex = 60
        Me.lblFFDia.Text = "Fecha Termino:"
        '
        'datInicial
        '
        Me.datInicial.EditValue = New Date(2023, 3, 6, 0, 0, 0, 0)
        Me.datInicial.Location = New System.Drawing.Point(134, 26)
        Me.datInicial.Margin = New System.Windows.Forms.Padding(5)
        Me.datInicial.Name = "datInicial"
        Me.datInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.datInicial.Size = New System.Drawing.Size(143, 26)
        Me.datInicial.TabIndex = 59
        '
        'lblFIDia
        '
        Me.lblFIDia.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblFIDia.Appearance.Options.UseForeColor = True
        Me.lblFIDia.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblFIDia.AppearanceDisabled.Options.UseForeColor = True
        Me.lblFIDia.Location = New System.Drawing.Point(33, 28)
        Me.lblFIDia.Margin = New System.Windows.Forms.Padding(5)
        Me.lblFIDia.Name = "lblFIDia"
        Me.lblFIDia.Size = New System.Drawing.Size(90, 19)
        Me.lblFIDia.TabIndex = 58
        Me.lblFIDia.Text = "Fecha Inicio:"
        '
        'lblDaysApart
        '
        Me.lblDaysApart.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysApart.Appearance.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblDaysApart.Appearance.Options.UseFont = True
        Me.lblDaysApart.Appearance.Options.UseForeColor = True
        Me.lblDaysApart.Location = New System.Drawing.Point(33, 120)
        Me.lblDaysApart.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDaysApart.Name = "lblDaysApart"
        Me.lblDaysApart.Size = New System.Drawing.Size(281, 21)
        Me.lblDaysApart.TabIndex = 57
        Me.lblDaysApart.Text = "Días de Vacaciones Programadas"
        Me.lblDaysApart.Visible = False
        '
        'TextSabDesc
        '
        Me.TextSabDesc.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TextSabDesc.Location = New System.Drawing.Point(419, 78)
        Me.TextSabDesc.Margin = New System.Windows.Forms.Padding(5)
        Me.TextSabDesc.Name = "TextSabDesc"
        Me.TextSabDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSabDesc.Properties.Appearance.Options.UseFont = True
        Me.TextSabDesc.Properties.Appearance.Options.UseTextOptions = True
        Me.TextSabDesc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextSabDesc.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextSabDesc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextSabDesc.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.TextSabDesc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.TextSabDesc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TextSabDesc.Size = New System.Drawing.Size(143, 28)
        Me.TextSabDesc.TabIndex = 77
        '
        'grbGenerales
        '
        Me.grbGenerales.Controls.Add(Me.txtDiasSaldo)
        Me.grbGenerales.Controls.Add(Me.lblDiasSaldo)
        Me.grbGenerales.Controls.Add(Me.txtDiasDisfrutados)
        Me.grbGenerales.Controls.Add(Me.lblDiasDisfrutados)
        Me.grbGenerales.Controls.Add(Me.txtDiasVacaciones)
        Me.grbGenerales.Controls.Add(Me.lblDiasVacaciones)
        Me.grbGenerales.Controls.Add(Me.txtFPVence)
        Me.grbGenerales.Controls.Add(Me.lblFPVence)
        Me.grbGenerales.Controls.Add(Me.txtFTPeriodo)
        Me.grbGenerales.Controls.Add(Me.lblFTPeriodo)
        Me.grbGenerales.Controls.Add(Me.txtFIPeriodo)
        Me.grbGenerales.Controls.Add(Me.lblFIPeriodo)
        Me.grbGenerales.Controls.Add(Me.LabelControl1)
        Me.grbGenerales.Controls.Add(Me.txtNombre)
        Me.grbGenerales.Controls.Add(Me.lblNombre)
        Me.grbGenerales.ForeColor = System.Drawing.Color.Gray
        Me.grbGenerales.Location = New System.Drawing.Point(36, 96)
        Me.grbGenerales.Margin = New System.Windows.Forms.Padding(5)
        Me.grbGenerales.Name = "grbGenerales"
        Me.grbGenerales.Padding = New System.Windows.Forms.Padding(5)
        Me.grbGenerales.Size = New System.Drawing.Size(1263, 233)
        Me.grbGenerales.TabIndex = 39
        Me.grbGenerales.TabStop = False
        Me.grbGenerales.Text = "Generales"
        '
        'txtDiasSaldo
        '
        Me.txtDiasSaldo.EditValue = ""
        Me.txtDiasSaldo.Location = New System.Drawing.Point(910, 179)
        Me.txtDiasSaldo.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDiasSaldo.Name = "txtDiasSaldo"
        Me.txtDiasSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiasSaldo.Properties.Appearance.Options.UseFont = True
        Me.txtDiasSaldo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiasSaldo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiasSaldo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDiasSaldo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtDiasSaldo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtDiasSaldo.Size = New System.Drawing.Size(143, 28)
        Me.txtDiasSaldo.TabIndex = 49
        '
        'lblDiasSaldo
        '
        Me.lblDiasSaldo.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDiasSaldo.Appearance.Options.UseForeColor = True
        Me.lblDiasSaldo.Location = New System.Drawing.Point(787, 184)
        Me.lblDiasSaldo.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDiasSaldo.Name = "lblDiasSaldo"
        Me.lblDiasSaldo.Size = New System.Drawing.Size(108, 19)
        Me.lblDiasSaldo.TabIndex = 48
        Me.lblDiasSaldo.Text = "Días Restantes:"
        '
        'txtDiasDisfrutados
        '
        Me.txtDiasDisfrutados.EditValue = ""
        Me.txtDiasDisfrutados.Location = New System.Drawing.Point(589, 184)
        Me.txtDiasDisfrutados.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDiasDisfrutados.Name = "txtDiasDisfrutados"
        Me.txtDiasDisfrutados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiasDisfrutados.Properties.Appearance.Options.UseFont = True
        Me.txtDiasDisfrutados.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiasDisfrutados.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiasDisfrutados.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDiasDisfrutados.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtDiasDisfrutados.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtDiasDisfrutados.Size = New System.Drawing.Size(143, 28)
        Me.txtDiasDisfrutados.TabIndex = 47
        '
        'lblDiasDisfrutados
        '
        Me.lblDiasDisfrutados.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDiasDisfrutados.Appearance.Options.UseForeColor = True
        Me.lblDiasDisfrutados.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblDiasDisfrutados.AppearanceDisabled.Options.UseForeColor = True
        Me.lblDiasDisfrutados.Location = New System.Drawing.Point(459, 189)
        Me.lblDiasDisfrutados.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDiasDisfrutados.Name = "lblDiasDisfrutados"
        Me.lblDiasDisfrutados.Size = New System.Drawing.Size(116, 19)
        Me.lblDiasDisfrutados.TabIndex = 46
        Me.lblDiasDisfrutados.Text = "Días Solicitados:"
        '
        'txtDiasVacaciones
        '
        Me.txtDiasVacaciones.EditValue = ""
        Me.txtDiasVacaciones.Location = New System.Drawing.Point(296, 184)
        Me.txtDiasVacaciones.Margin = New System.Windows.Forms.Padding(5)
        Me.txtDiasVacaciones.Name = "txtDiasVacaciones"
        Me.txtDiasVacaciones.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiasVacaciones.Properties.Appearance.Options.UseFont = True
        Me.txtDiasVacaciones.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiasVacaciones.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiasVacaciones.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDiasVacaciones.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtDiasVacaciones.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtDiasVacaciones.Size = New System.Drawing.Size(143, 28)
        Me.txtDiasVacaciones.TabIndex = 45
        '
        'lblDiasVacaciones
        '
        Me.lblDiasVacaciones.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDiasVacaciones.Appearance.Options.UseForeColor = True
        Me.lblDiasVacaciones.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblDiasVacaciones.AppearanceDisabled.Options.UseForeColor = True
        Me.lblDiasVacaciones.Location = New System.Drawing.Point(144, 189)
        Me.lblDiasVacaciones.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDiasVacaciones.Name = "lblDiasVacaciones"
        Me.lblDiasVacaciones.Size = New System.Drawing.Size(140, 19)
        Me.lblDiasVacaciones.TabIndex = 44
        Me.lblDiasVacaciones.Text = "Días de Vacaciones:"
        '
        'txtFPVence
        '
        Me.txtFPVence.EditValue = ""
        Me.txtFPVence.Location = New System.Drawing.Point(910, 133)
        Me.txtFPVence.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFPVence.Name = "txtFPVence"
        Me.txtFPVence.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFPVence.Properties.Appearance.Options.UseFont = True
        Me.txtFPVence.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFPVence.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtFPVence.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFPVence.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtFPVence.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFPVence.Size = New System.Drawing.Size(143, 28)
        Me.txtFPVence.TabIndex = 43
        '
        'lblFPVence
        '
        Me.lblFPVence.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblFPVence.Appearance.Options.UseForeColor = True
        Me.lblFPVence.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblFPVence.AppearanceDisabled.Options.UseForeColor = True
        Me.lblFPVence.AppearanceHovered.ForeColor = System.Drawing.Color.Blue
        Me.lblFPVence.AppearanceHovered.Options.UseForeColor = True
        Me.lblFPVence.AppearancePressed.ForeColor = System.Drawing.Color.Blue
        Me.lblFPVence.AppearancePressed.Options.UseForeColor = True
        Me.lblFPVence.Location = New System.Drawing.Point(761, 138)
        Me.lblFPVence.Margin = New System.Windows.Forms.Padding(5)
        Me.lblFPVence.Name = "lblFPVence"
        Me.lblFPVence.Size = New System.Drawing.Size(138, 19)
        Me.lblFPVence.TabIndex = 42
        Me.lblFPVence.Text = "Fecha Vencimiento:"
        '
        'txtFTPeriodo
        '
        Me.txtFTPeriodo.EditValue = ""
        Me.txtFTPeriodo.Location = New System.Drawing.Point(589, 133)
        Me.txtFTPeriodo.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFTPeriodo.Name = "txtFTPeriodo"
        Me.txtFTPeriodo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTPeriodo.Properties.Appearance.Options.UseFont = True
        Me.txtFTPeriodo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFTPeriodo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtFTPeriodo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFTPeriodo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtFTPeriodo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFTPeriodo.Size = New System.Drawing.Size(143, 28)
        Me.txtFTPeriodo.TabIndex = 41
        '
        'lblFTPeriodo
        '
        Me.lblFTPeriodo.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblFTPeriodo.Appearance.Options.UseForeColor = True
        Me.lblFTPeriodo.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblFTPeriodo.AppearanceDisabled.Options.UseForeColor = True
        Me.lblFTPeriodo.Location = New System.Drawing.Point(471, 138)
        Me.lblFTPeriodo.Margin = New System.Windows.Forms.Padding(5)
        Me.lblFTPeriodo.Name = "lblFTPeriodo"
        Me.lblFTPeriodo.Size = New System.Drawing.Size(111, 19)
        Me.lblFTPeriodo.TabIndex = 40
        Me.lblFTPeriodo.Text = "Fecha Termino:"
        '
        'txtFIPeriodo
        '
        Me.txtFIPeriodo.EditValue = ""
        Me.txtFIPeriodo.Location = New System.Drawing.Point(296, 133)
        Me.txtFIPeriodo.Margin = New System.Windows.Forms.Padding(5)
        Me.txtFIPeriodo.Name = "txtFIPeriodo"
        Me.txtFIPeriodo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFIPeriodo.Properties.Appearance.Options.UseFont = True
        Me.txtFIPeriodo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFIPeriodo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtFIPeriodo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFIPeriodo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtFIPeriodo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFIPeriodo.Size = New System.Drawing.Size(143, 28)
        Me.txtFIPeriodo.TabIndex = 39
        '
        'lblFIPeriodo
        '
        Me.lblFIPeriodo.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblFIPeriodo.Appearance.Options.UseForeColor = True
        Me.lblFIPeriodo.AppearanceDisabled.ForeColor = System.Drawing.Color.Blue
        Me.lblFIPeriodo.AppearanceDisabled.Options.UseForeColor = True
        Me.lblFIPeriodo.Location = New System.Drawing.Point(194, 138)
        Me.lblFIPeriodo.Margin = New System.Windows.Forms.Padding(5)
        Me.lblFIPeriodo.Name = "lblFIPeriodo"
        Me.lblFIPeriodo.Size = New System.Drawing.Size(90, 19)
        Me.lblFIPeriodo.TabIndex = 38
        Me.lblFIPeriodo.Text = "Fecha Inicio:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(59, 96)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(161, 21)
        Me.LabelControl1.TabIndex = 37
        Me.LabelControl1.Text = "Periodo vacacional"
        '
        'txtNombre
        '
        Me.txtNombre.EditValue = ""
        Me.txtNombre.Location = New System.Drawing.Point(145, 46)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(5)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Properties.Appearance.Options.UseFont = True
        Me.txtNombre.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtNombre.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtNombre.Size = New System.Drawing.Size(908, 28)
        Me.txtNombre.TabIndex = 36
        '
        'lblNombre
        '
        Me.lblNombre.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNombre.Appearance.Options.UseForeColor = True
        Me.lblNombre.Location = New System.Drawing.Point(80, 52)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(5)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(63, 19)
        Me.lblNombre.TabIndex = 35
        Me.lblNombre.Text = "Nombre:"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Salir"
        Me.BarButtonItem2.Id = 6
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Salir"
        Me.BarButtonItem1.Id = 6
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1187, 32)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(112, 56)
        Me.SimpleButton1.TabIndex = 59
        Me.SimpleButton1.Text = "Salir"
        '
        'frmAdministracionVacaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1375, 1012)
        Me.Controls.Add(Me.GroupControl1)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "frmAdministracionVacaciones"
        Me.Text = "Administración de Vacaciones"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.grbVacacionesPeriodo.ResumeLayout(False)
        Me.grbVacacionesPeriodo.PerformLayout()
        CType(Me.grdVacationsLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPeriodLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasFestivos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDomingos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasRestantes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRequerido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdVacationDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdVacationsPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextSabDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbGenerales.ResumeLayout(False)
        Me.grbGenerales.PerformLayout()
        CType(Me.txtDiasSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasDisfrutados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasVacaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFPVence.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFIPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
