<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportarHorarios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportarHorarios))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.lblStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarButtonItem()
        Me.chBorrar = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lstEmpleados = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lstTipos = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colDia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lstDias = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colCodigohorario1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lstHorarios = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.colInicia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTermina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTiempo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VListaHorariosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vListaHorariosTableAdapter()
        Me.PlantillaTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PlantillaTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEmpleados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstTipos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstDias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstHorarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colObservaciones
        '
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.OptionsColumn.AllowEdit = False
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 7
        Me.colObservaciones.Width = 333
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.lblStatus, Me.btnActualizar, Me.chBorrar, Me.RibbonControl.SearchEditItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New System.Drawing.Size(1039, 126)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'lblStatus
        '
        Me.lblStatus.Caption = "BarStaticItem1"
        Me.lblStatus.Id = 1
        Me.lblStatus.Name = "lblStatus"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Importar"
        Me.btnActualizar.Id = 2
        Me.btnActualizar.ImageOptions.Image = CType(resources.GetObject("btnActualizar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageOptions.LargeImage = CType(resources.GetObject("btnActualizar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'chBorrar
        '
        Me.chBorrar.BindableChecked = True
        Me.chBorrar.Caption = "Borra horario existente"
        Me.chBorrar.Checked = True
        Me.chBorrar.Id = 3
        Me.chBorrar.ImageOptions.Image = CType(resources.GetObject("chBorrar.ImageOptions.Image"), System.Drawing.Image)
        Me.chBorrar.ImageOptions.LargeImage = CType(resources.GetObject("chBorrar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.chBorrar.Name = "chBorrar"
        ToolTipItem1.Text = resources.GetString("ToolTipItem1.Text")
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.chBorrar.SuperTip = SuperToolTip1
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnActualizar)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.chBorrar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Registros"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblStatus)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 561)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1039, 23)
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "EmpleadosHorarios"
        Me.GridControl1.DataSource = Me.AdminNETDataSet
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 126)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lstEmpleados, Me.lstHorarios, Me.lstDias, Me.lstTipos})
        Me.GridControl1.Size = New System.Drawing.Size(1039, 435)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.AutoFillColumn = Me.colNombre
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colClave, Me.colNombre, Me.colTipo, Me.colDia, Me.colCodigohorario1, Me.colInicia, Me.colTermina, Me.colTiempo, Me.colObservaciones})
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colObservaciones
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Tomato
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.NotEqual
        FormatConditionRuleValue2.Expression = "[Observaciones] <> ''"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNombre, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colNombre
        '
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.OptionsColumn.AllowEdit = False
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 1
        Me.colNombre.Width = 254
        '
        'colClave
        '
        Me.colClave.ColumnEdit = Me.lstEmpleados
        Me.colClave.FieldName = "Clave"
        Me.colClave.Name = "colClave"
        Me.colClave.OptionsColumn.AllowSize = False
        Me.colClave.OptionsColumn.FixedWidth = True
        Me.colClave.Visible = True
        Me.colClave.VisibleIndex = 0
        Me.colClave.Width = 80
        '
        'lstEmpleados
        '
        Me.lstEmpleados.AutoHeight = False
        Me.lstEmpleados.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.lstEmpleados.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Clave", "Clave"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nombre", "Nombre"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("apellidopaterno", "Apellido paterno"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("apellidomaterno", "Apellido materno"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Puesto", "Puesto"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Departamento", "Departamento  / Sucursal")})
        Me.lstEmpleados.DataSource = Me.BindingSource2
        Me.lstEmpleados.DisplayMember = "Clave"
        Me.lstEmpleados.ImmediatePopup = True
        Me.lstEmpleados.Name = "lstEmpleados"
        Me.lstEmpleados.PopupFormMinSize = New System.Drawing.Size(500, 0)
        Me.lstEmpleados.PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.GrowOnly
        Me.lstEmpleados.ValueMember = "Clave"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Plantilla"
        Me.BindingSource2.DataSource = Me.AdminNETDataSet
        Me.BindingSource2.Filter = "EstadoEmpleado<>'B'"
        '
        'colTipo
        '
        Me.colTipo.ColumnEdit = Me.lstTipos
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.OptionsColumn.AllowEdit = False
        Me.colTipo.OptionsColumn.AllowSize = False
        Me.colTipo.OptionsColumn.FixedWidth = True
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 1
        Me.colTipo.Width = 80
        '
        'lstTipos
        '
        Me.lstTipos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.lstTipos.Items.AddRange(New Object() {"Labores", "Alimentos"})
        Me.lstTipos.Name = "lstTipos"
        '
        'colDia
        '
        Me.colDia.ColumnEdit = Me.lstDias
        Me.colDia.FieldName = "Dia"
        Me.colDia.Name = "colDia"
        Me.colDia.OptionsColumn.AllowSize = False
        Me.colDia.OptionsColumn.FixedWidth = True
        Me.colDia.Visible = True
        Me.colDia.VisibleIndex = 2
        Me.colDia.Width = 80
        '
        'lstDias
        '
        Me.lstDias.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.lstDias.Items.AddRange(New Object() {"Lunes", "Martes", "Miercoles", "Jueves", "Viernes", "Sabado"})
        Me.lstDias.Name = "lstDias"
        '
        'colCodigohorario1
        '
        Me.colCodigohorario1.AppearanceCell.Options.UseTextOptions = True
        Me.colCodigohorario1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCodigohorario1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodigohorario1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCodigohorario1.Caption = "Código Horario"
        Me.colCodigohorario1.ColumnEdit = Me.lstHorarios
        Me.colCodigohorario1.FieldName = "Codigohorario"
        Me.colCodigohorario1.Name = "colCodigohorario1"
        Me.colCodigohorario1.OptionsColumn.AllowSize = False
        Me.colCodigohorario1.OptionsColumn.FixedWidth = True
        Me.colCodigohorario1.Visible = True
        Me.colCodigohorario1.VisibleIndex = 3
        Me.colCodigohorario1.Width = 102
        '
        'lstHorarios
        '
        Me.lstHorarios.AutoHeight = False
        Me.lstHorarios.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.lstHorarios.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodigoHorario", "Código"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("HoraInicial", "Inicia"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("HoraFinal", "Termina"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TipoHorario", "Tipo")})
        Me.lstHorarios.DataSource = Me.BindingSource1
        Me.lstHorarios.DisplayMember = "CodigoHorario"
        Me.lstHorarios.ImmediatePopup = True
        Me.lstHorarios.Name = "lstHorarios"
        Me.lstHorarios.PopupFormMinSize = New System.Drawing.Size(500, 0)
        Me.lstHorarios.PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.GrowOnly
        Me.lstHorarios.ValueMember = "CodigoHorario"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "vListaHorarios"
        Me.BindingSource1.DataSource = Me.AdminNETDataSet
        '
        'colInicia
        '
        Me.colInicia.AppearanceCell.Options.UseTextOptions = True
        Me.colInicia.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colInicia.AppearanceHeader.Options.UseTextOptions = True
        Me.colInicia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colInicia.DisplayFormat.FormatString = "HH:mm:ss"
        Me.colInicia.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInicia.FieldName = "Inicia"
        Me.colInicia.Name = "colInicia"
        Me.colInicia.OptionsColumn.AllowEdit = False
        Me.colInicia.OptionsColumn.AllowSize = False
        Me.colInicia.OptionsColumn.FixedWidth = True
        Me.colInicia.Visible = True
        Me.colInicia.VisibleIndex = 4
        Me.colInicia.Width = 90
        '
        'colTermina
        '
        Me.colTermina.AppearanceCell.Options.UseTextOptions = True
        Me.colTermina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTermina.AppearanceHeader.Options.UseTextOptions = True
        Me.colTermina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTermina.DisplayFormat.FormatString = "HH:mm:ss"
        Me.colTermina.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTermina.FieldName = "Termina"
        Me.colTermina.Name = "colTermina"
        Me.colTermina.OptionsColumn.AllowEdit = False
        Me.colTermina.OptionsColumn.AllowSize = False
        Me.colTermina.OptionsColumn.FixedWidth = True
        Me.colTermina.Visible = True
        Me.colTermina.VisibleIndex = 5
        Me.colTermina.Width = 90
        '
        'colTiempo
        '
        Me.colTiempo.AppearanceCell.Options.UseTextOptions = True
        Me.colTiempo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTiempo.AppearanceHeader.Options.UseTextOptions = True
        Me.colTiempo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTiempo.DisplayFormat.FormatString = "HH:mm:ss"
        Me.colTiempo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTiempo.FieldName = "Tiempo"
        Me.colTiempo.Name = "colTiempo"
        Me.colTiempo.OptionsColumn.AllowEdit = False
        Me.colTiempo.OptionsColumn.FixedWidth = True
        Me.colTiempo.Visible = True
        Me.colTiempo.VisibleIndex = 6
        Me.colTiempo.Width = 90
        '
        'VListaHorariosTableAdapter
        '
        Me.VListaHorariosTableAdapter.ClearBeforeFill = True
        '
        'PlantillaTableAdapter
        '
        Me.PlantillaTableAdapter.ClearBeforeFill = True
        '
        'frmImportarHorarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 584)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmImportarHorarios"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Asignación de horarios"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEmpleados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstTipos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstDias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstHorarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents lblStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents chBorrar As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AdminNETDataSet As AdminNETDataSet
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInicia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTermina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTiempo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lstEmpleados As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents lstHorarios As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents lstDias As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents lstTipos As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents VListaHorariosTableAdapter As AdminNETDataSetTableAdapters.vListaHorariosTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents PlantillaTableAdapter As AdminNETDataSetTableAdapters.PlantillaTableAdapter
    Friend WithEvents colCodigohorario1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Timer1 As Timer
End Class
