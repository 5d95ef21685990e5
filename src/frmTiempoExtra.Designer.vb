<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTiempoExtra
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTiempoExtra))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRegistra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistraVarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescarga = New DevExpress.XtraBars.BarButtonItem()
        Me.lblPeriodoActivo = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VTiempoExtraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdHoraExtra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHorasExtraCap = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHorasExtraAuto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiferenciaHoras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinutosExcluidos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VTiempoExtraTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vTiempoExtraTableAdapter()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTiempoExtraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnRegistra, Me.btnRegistraVarios, Me.btnDescarga, Me.lblPeriodoActivo})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 6
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New System.Drawing.Size(1005, 126)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnRegistra
        '
        Me.btnRegistra.Caption = "Registrar"
        Me.btnRegistra.Id = 1
        Me.btnRegistra.ImageOptions.SvgImage = CType(resources.GetObject("btnRegistra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRegistra.Name = "btnRegistra"
        '
        'btnRegistraVarios
        '
        Me.btnRegistraVarios.Caption = "Descargar"
        Me.btnRegistraVarios.Id = 2
        Me.btnRegistraVarios.ImageOptions.SvgImage = CType(resources.GetObject("btnRegistraVarios.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRegistraVarios.Name = "btnRegistraVarios"
        '
        'btnDescarga
        '
        Me.btnDescarga.Caption = "Descargar"
        Me.btnDescarga.Id = 3
        Me.btnDescarga.ImageOptions.SvgImage = CType(resources.GetObject("btnDescarga.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDescarga.Name = "btnDescarga"
        '
        'lblPeriodoActivo
        '
        Me.lblPeriodoActivo.Caption = "BarStaticItem1"
        Me.lblPeriodoActivo.Id = 5
        Me.lblPeriodoActivo.Name = "lblPeriodoActivo"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRegistra)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRegistraVarios)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblPeriodoActivo)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 653)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1005, 23)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VTiempoExtraBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 126)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1005, 527)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VTiempoExtraBindingSource
        '
        Me.VTiempoExtraBindingSource.DataMember = "vTiempoExtra"
        Me.VTiempoExtraBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdHoraExtra, Me.colIdDepartamento, Me.colDepartamento, Me.colPuesto, Me.colNombre, Me.colPeriodo, Me.colFecha, Me.colHorasExtraCap, Me.colHorasExtraAuto, Me.colDiferenciaHoras, Me.colMinutosExcluidos, Me.colObservaciones, Me.colEstatus})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFecha, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colIdHoraExtra
        '
        Me.colIdHoraExtra.FieldName = "IdHoraExtra"
        Me.colIdHoraExtra.Name = "colIdHoraExtra"
        Me.colIdHoraExtra.OptionsColumn.AllowEdit = False
        '
        'colIdDepartamento
        '
        Me.colIdDepartamento.FieldName = "IdDepartamento"
        Me.colIdDepartamento.Name = "colIdDepartamento"
        Me.colIdDepartamento.OptionsColumn.AllowEdit = False
        '
        'colDepartamento
        '
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Name = "colDepartamento"
        Me.colDepartamento.OptionsColumn.AllowEdit = False
        '
        'colPuesto
        '
        Me.colPuesto.FieldName = "Puesto"
        Me.colPuesto.Name = "colPuesto"
        Me.colPuesto.OptionsColumn.AllowEdit = False
        Me.colPuesto.OptionsColumn.AllowSize = False
        Me.colPuesto.OptionsColumn.FixedWidth = True
        Me.colPuesto.Visible = True
        Me.colPuesto.VisibleIndex = 1
        Me.colPuesto.Width = 250
        '
        'colNombre
        '
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.OptionsColumn.AllowEdit = False
        Me.colNombre.OptionsColumn.AllowSize = False
        Me.colNombre.OptionsColumn.FixedWidth = True
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 0
        Me.colNombre.Width = 250
        '
        'colPeriodo
        '
        Me.colPeriodo.FieldName = "Periodo"
        Me.colPeriodo.Name = "colPeriodo"
        Me.colPeriodo.OptionsColumn.AllowEdit = False
        '
        'colFecha
        '
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.OptionsColumn.AllowEdit = False
        Me.colFecha.OptionsColumn.AllowSize = False
        Me.colFecha.OptionsColumn.FixedWidth = True
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 2
        Me.colFecha.Width = 80
        '
        'colHorasExtraCap
        '
        Me.colHorasExtraCap.Caption = "Horas extra"
        Me.colHorasExtraCap.FieldName = "HorasExtraCap"
        Me.colHorasExtraCap.Name = "colHorasExtraCap"
        Me.colHorasExtraCap.OptionsColumn.AllowEdit = False
        Me.colHorasExtraCap.OptionsColumn.AllowSize = False
        Me.colHorasExtraCap.OptionsColumn.FixedWidth = True
        Me.colHorasExtraCap.Visible = True
        Me.colHorasExtraCap.VisibleIndex = 2
        Me.colHorasExtraCap.Width = 80
        '
        'colHorasExtraAuto
        '
        Me.colHorasExtraAuto.FieldName = "HorasExtraAuto"
        Me.colHorasExtraAuto.Name = "colHorasExtraAuto"
        Me.colHorasExtraAuto.OptionsColumn.AllowEdit = False
        '
        'colDiferenciaHoras
        '
        Me.colDiferenciaHoras.FieldName = "DiferenciaHoras"
        Me.colDiferenciaHoras.Name = "colDiferenciaHoras"
        Me.colDiferenciaHoras.OptionsColumn.AllowEdit = False
        '
        'colMinutosExcluidos
        '
        Me.colMinutosExcluidos.FieldName = "MinutosExcluidos"
        Me.colMinutosExcluidos.Name = "colMinutosExcluidos"
        Me.colMinutosExcluidos.OptionsColumn.AllowEdit = False
        '
        'colObservaciones
        '
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.OptionsColumn.AllowEdit = False
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 3
        Me.colObservaciones.Width = 324
        '
        'colEstatus
        '
        Me.colEstatus.FieldName = "Estatus"
        Me.colEstatus.Name = "colEstatus"
        Me.colEstatus.OptionsColumn.AllowEdit = False
        '
        'VTiempoExtraTableAdapter
        '
        Me.VTiempoExtraTableAdapter.ClearBeforeFill = True
        '
        'frmTiempoExtra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 676)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmTiempoExtra"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Tiempo extra laborado"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTiempoExtraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnRegistra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRegistraVarios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDescarga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblPeriodoActivo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AdminNETDataSet As AdminNETDataSet
    Friend WithEvents VTiempoExtraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VTiempoExtraTableAdapter As AdminNETDataSetTableAdapters.vTiempoExtraTableAdapter
    Friend WithEvents colIdHoraExtra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeriodo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHorasExtraCap As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHorasExtraAuto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiferenciaHoras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosExcluidos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstatus As DevExpress.XtraGrid.Columns.GridColumn
End Class
