<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmpleados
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmpleados))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colClaveReloj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRefrescar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.brnDescargaPlantilla = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PlantillaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadoCivil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSexo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCURP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNSS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorreoElectronico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidempleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colapellidopaterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colapellidomaterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechanacimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collugarnacimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestadoempleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechaalta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PlantillaTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PlantillaTableAdapter()
        Me.XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colClaveReloj
        '
        Me.colClaveReloj.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colClaveReloj.FieldName = "ClaveReloj"
        Me.colClaveReloj.Name = "colClaveReloj"
        Me.colClaveReloj.OptionsColumn.AllowEdit = False
        Me.colClaveReloj.OptionsColumn.AllowSize = False
        Me.colClaveReloj.OptionsColumn.FixedWidth = True
        Me.colClaveReloj.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.colClaveReloj.Visible = True
        Me.colClaveReloj.VisibleIndex = 9
        Me.colClaveReloj.Width = 80
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnRefrescar, Me.BarButtonItem1, Me.brnDescargaPlantilla, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 13
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.Size = New System.Drawing.Size(1113, 155)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnRefrescar
        '
        Me.btnRefrescar.Caption = "Actualizar"
        Me.btnRefrescar.Id = 1
        Me.btnRefrescar.ImageOptions.Image = CType(resources.GetObject("btnRefrescar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefrescar.ImageOptions.LargeImage = CType(resources.GetObject("btnRefrescar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRefrescar.Name = "btnRefrescar"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Vista actual a excel"
        Me.BarButtonItem1.Id = 3
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'brnDescargaPlantilla
        '
        Me.brnDescargaPlantilla.Caption = "Vista actual a excel"
        Me.brnDescargaPlantilla.Id = 4
        Me.brnDescargaPlantilla.ImageOptions.Image = CType(resources.GetObject("brnDescargaPlantilla.ImageOptions.Image"), System.Drawing.Image)
        Me.brnDescargaPlantilla.ImageOptions.LargeImage = CType(resources.GetObject("brnDescargaPlantilla.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.brnDescargaPlantilla.Name = "brnDescargaPlantilla"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Sincronizar con Nominas"
        Me.BarButtonItem2.Id = 5
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Importar desde excel"
        Me.BarButtonItem3.Id = 7
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Descarga layout"
        Me.BarButtonItem4.Id = 8
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Sincronizar con Nóminas"
        Me.BarButtonItem5.Id = 9
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Importa desde excel"
        Me.BarButtonItem6.Id = 10
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Descarga layout"
        Me.BarButtonItem7.Id = 11
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Descarga layout"
        Me.BarButtonItem8.Id = 12
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Inicio"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRefrescar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem4, True)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Plantilla"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Horarios"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reportes"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.brnDescargaPlantilla)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Descargas"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 656)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1113, 23)
        Me.RibbonStatusBar.Visible = False
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PlantillaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 155)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1113, 501)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PlantillaBindingSource
        '
        Me.PlantillaBindingSource.DataMember = "Plantilla"
        Me.PlantillaBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDepartamento, Me.colClave, Me.colPuesto, Me.colEstadoCivil, Me.colSexo, Me.colCURP, Me.colNSS, Me.colRFC, Me.colCuentaPago, Me.colCorreoElectronico, Me.colClaveEmpresa, Me.colClaveReloj, Me.colidempleado, Me.colnombre, Me.colapellidopaterno, Me.colapellidomaterno, Me.colfechanacimiento, Me.collugarnacimiento, Me.colestadoempleado, Me.colfechaalta, Me.colSeleccionado})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colClaveReloj
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "0"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDepartamento, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colDepartamento
        '
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Name = "colDepartamento"
        Me.colDepartamento.OptionsColumn.AllowEdit = False
        Me.colDepartamento.Visible = True
        Me.colDepartamento.VisibleIndex = 0
        '
        'colClave
        '
        Me.colClave.FieldName = "Clave"
        Me.colClave.Name = "colClave"
        Me.colClave.OptionsColumn.AllowEdit = False
        Me.colClave.OptionsColumn.AllowSize = False
        Me.colClave.OptionsColumn.FixedWidth = True
        Me.colClave.Visible = True
        Me.colClave.VisibleIndex = 0
        Me.colClave.Width = 80
        '
        'colPuesto
        '
        Me.colPuesto.FieldName = "Puesto"
        Me.colPuesto.Name = "colPuesto"
        Me.colPuesto.OptionsColumn.AllowEdit = False
        Me.colPuesto.OptionsColumn.AllowSize = False
        Me.colPuesto.OptionsColumn.FixedWidth = True
        Me.colPuesto.Visible = True
        Me.colPuesto.VisibleIndex = 4
        Me.colPuesto.Width = 120
        '
        'colEstadoCivil
        '
        Me.colEstadoCivil.FieldName = "EstadoCivil"
        Me.colEstadoCivil.Name = "colEstadoCivil"
        Me.colEstadoCivil.OptionsColumn.AllowEdit = False
        Me.colEstadoCivil.Width = 29
        '
        'colSexo
        '
        Me.colSexo.FieldName = "Sexo"
        Me.colSexo.Name = "colSexo"
        Me.colSexo.OptionsColumn.AllowEdit = False
        Me.colSexo.Width = 29
        '
        'colCURP
        '
        Me.colCURP.FieldName = "CURP"
        Me.colCURP.Name = "colCURP"
        Me.colCURP.OptionsColumn.AllowEdit = False
        Me.colCURP.Visible = True
        Me.colCURP.VisibleIndex = 6
        Me.colCURP.Width = 100
        '
        'colNSS
        '
        Me.colNSS.FieldName = "NSS"
        Me.colNSS.Name = "colNSS"
        Me.colNSS.OptionsColumn.AllowEdit = False
        Me.colNSS.Width = 29
        '
        'colRFC
        '
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Name = "colRFC"
        Me.colRFC.OptionsColumn.AllowEdit = False
        Me.colRFC.Visible = True
        Me.colRFC.VisibleIndex = 7
        Me.colRFC.Width = 100
        '
        'colCuentaPago
        '
        Me.colCuentaPago.FieldName = "CuentaPago"
        Me.colCuentaPago.Name = "colCuentaPago"
        Me.colCuentaPago.OptionsColumn.AllowEdit = False
        Me.colCuentaPago.Width = 29
        '
        'colCorreoElectronico
        '
        Me.colCorreoElectronico.FieldName = "CorreoElectronico"
        Me.colCorreoElectronico.Name = "colCorreoElectronico"
        Me.colCorreoElectronico.OptionsColumn.AllowEdit = False
        Me.colCorreoElectronico.Visible = True
        Me.colCorreoElectronico.VisibleIndex = 8
        Me.colCorreoElectronico.Width = 100
        '
        'colClaveEmpresa
        '
        Me.colClaveEmpresa.FieldName = "ClaveEmpresa"
        Me.colClaveEmpresa.Name = "colClaveEmpresa"
        Me.colClaveEmpresa.OptionsColumn.AllowEdit = False
        Me.colClaveEmpresa.Width = 29
        '
        'colidempleado
        '
        Me.colidempleado.FieldName = "idempleado"
        Me.colidempleado.Name = "colidempleado"
        Me.colidempleado.OptionsColumn.AllowEdit = False
        Me.colidempleado.Width = 29
        '
        'colnombre
        '
        Me.colnombre.Caption = "Nombre"
        Me.colnombre.FieldName = "nombre"
        Me.colnombre.Name = "colnombre"
        Me.colnombre.OptionsColumn.AllowEdit = False
        Me.colnombre.OptionsColumn.AllowSize = False
        Me.colnombre.OptionsColumn.FixedWidth = True
        Me.colnombre.Visible = True
        Me.colnombre.VisibleIndex = 1
        Me.colnombre.Width = 150
        '
        'colapellidopaterno
        '
        Me.colapellidopaterno.Caption = "Apellido paterno"
        Me.colapellidopaterno.FieldName = "apellidopaterno"
        Me.colapellidopaterno.Name = "colapellidopaterno"
        Me.colapellidopaterno.OptionsColumn.AllowEdit = False
        Me.colapellidopaterno.OptionsColumn.AllowSize = False
        Me.colapellidopaterno.OptionsColumn.FixedWidth = True
        Me.colapellidopaterno.Visible = True
        Me.colapellidopaterno.VisibleIndex = 2
        Me.colapellidopaterno.Width = 120
        '
        'colapellidomaterno
        '
        Me.colapellidomaterno.Caption = "Apellido materno"
        Me.colapellidomaterno.FieldName = "apellidomaterno"
        Me.colapellidomaterno.Name = "colapellidomaterno"
        Me.colapellidomaterno.OptionsColumn.AllowEdit = False
        Me.colapellidomaterno.OptionsColumn.AllowSize = False
        Me.colapellidomaterno.OptionsColumn.FixedWidth = True
        Me.colapellidomaterno.Visible = True
        Me.colapellidomaterno.VisibleIndex = 3
        Me.colapellidomaterno.Width = 120
        '
        'colfechanacimiento
        '
        Me.colfechanacimiento.FieldName = "fechanacimiento"
        Me.colfechanacimiento.Name = "colfechanacimiento"
        Me.colfechanacimiento.OptionsColumn.AllowEdit = False
        Me.colfechanacimiento.Width = 29
        '
        'collugarnacimiento
        '
        Me.collugarnacimiento.FieldName = "lugarnacimiento"
        Me.collugarnacimiento.Name = "collugarnacimiento"
        Me.collugarnacimiento.OptionsColumn.AllowEdit = False
        Me.collugarnacimiento.Width = 29
        '
        'colestadoempleado
        '
        Me.colestadoempleado.FieldName = "estadoempleado"
        Me.colestadoempleado.Name = "colestadoempleado"
        Me.colestadoempleado.OptionsColumn.AllowEdit = False
        Me.colestadoempleado.Width = 29
        '
        'colfechaalta
        '
        Me.colfechaalta.Caption = "Fecha de alta"
        Me.colfechaalta.FieldName = "fechaalta"
        Me.colfechaalta.Name = "colfechaalta"
        Me.colfechaalta.OptionsColumn.AllowEdit = False
        Me.colfechaalta.OptionsColumn.AllowSize = False
        Me.colfechaalta.OptionsColumn.FixedWidth = True
        Me.colfechaalta.Visible = True
        Me.colfechaalta.VisibleIndex = 5
        Me.colfechaalta.Width = 100
        '
        'colSeleccionado
        '
        Me.colSeleccionado.FieldName = "Seleccionado"
        Me.colSeleccionado.Name = "colSeleccionado"
        Me.colSeleccionado.OptionsColumn.AllowEdit = False
        Me.colSeleccionado.Width = 96
        '
        'PlantillaTableAdapter
        '
        Me.PlantillaTableAdapter.ClearBeforeFill = True
        '
        'XtraOpenFileDialog1
        '
        Me.XtraOpenFileDialog1.FileName = "XtraOpenFileDialog1"
        '
        'frmEmpleados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1113, 679)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmEmpleados"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Plantilla de personal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AdminNETDataSet As DX_AdminRelojes.AdminNETDataSet
    Friend WithEvents PlantillaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlantillaTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.PlantillaTableAdapter
    Friend WithEvents colDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstadoCivil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSexo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCURP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNSS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorreoElectronico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveReloj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colidempleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colapellidopaterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colapellidomaterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechanacimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collugarnacimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestadoempleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechaalta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeleccionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefrescar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents brnDescargaPlantilla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraOpenFileDialog1 As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
End Class
