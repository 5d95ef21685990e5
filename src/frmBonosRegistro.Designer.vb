<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBonosRegistro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBonosRegistro))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnGuardar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReestablecer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBorrar = New DevExpress.XtraBars.BarButtonItem()
        Me.lblStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.btnGuarda = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReestablecerr = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VBonosDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnombrelargo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcBono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMontoBase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEsFijo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coliddepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VBonosDetalleTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vBonosDetalleTableAdapter()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VBonosDetalleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnGuardar, Me.btnReestablecer, Me.btnBorrar, Me.lblStatus, Me.btnGuarda, Me.btnReestablecerr, Me.BarButtonItem1})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 9
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New System.Drawing.Size(1056, 126)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.Id = 1
        Me.btnGuardar.ImageOptions.Image = CType(resources.GetObject("btnGuardar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuardar.ImageOptions.LargeImage = CType(resources.GetObject("btnGuardar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnReestablecer
        '
        Me.btnReestablecer.Caption = "Reestabler"
        Me.btnReestablecer.Id = 2
        Me.btnReestablecer.ImageOptions.Image = CType(resources.GetObject("btnReestablecer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReestablecer.ImageOptions.LargeImage = CType(resources.GetObject("btnReestablecer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReestablecer.Name = "btnReestablecer"
        '
        'btnBorrar
        '
        Me.btnBorrar.Caption = "Borrar"
        Me.btnBorrar.Id = 3
        Me.btnBorrar.ImageOptions.Image = CType(resources.GetObject("btnBorrar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBorrar.ImageOptions.LargeImage = CType(resources.GetObject("btnBorrar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBorrar.Name = "btnBorrar"
        '
        'lblStatus
        '
        Me.lblStatus.Caption = "BarStaticItem1"
        Me.lblStatus.Id = 4
        Me.lblStatus.Name = "lblStatus"
        '
        'btnGuarda
        '
        Me.btnGuarda.Caption = "Guardar"
        Me.btnGuarda.Id = 6
        Me.btnGuarda.ImageOptions.Image = Global.DX_AdminRelojes.My.Resources.Resources.save_32x32
        Me.btnGuarda.ImageOptions.LargeImage = Global.DX_AdminRelojes.My.Resources.Resources.save_32x32
        Me.btnGuarda.Name = "btnGuarda"
        '
        'btnReestablecerr
        '
        Me.btnReestablecerr.Caption = "Reestablecer"
        Me.btnReestablecerr.Id = 7
        Me.btnReestablecerr.ImageOptions.Image = CType(resources.GetObject("btnReestablecerr.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReestablecerr.ImageOptions.LargeImage = CType(resources.GetObject("btnReestablecerr.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReestablecerr.Name = "btnReestablecerr"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Periodos"
        Me.BarButtonItem1.Id = 8
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuarda)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReestablecerr)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnBorrar)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblStatus)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 662)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1056, 23)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VBonosDetalleBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 126)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1056, 536)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VBonosDetalleBindingSource
        '
        Me.VBonosDetalleBindingSource.DataMember = "vBonosDetalle"
        Me.VBonosDetalleBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnombrelargo, Me.colDescripcion, Me.colPorcBono, Me.colMontoBase, Me.colMonto, Me.colEsFijo, Me.colObservaciones, Me.coliddepartamento})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colnombrelargo, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colnombrelargo
        '
        Me.colnombrelargo.Caption = "Nombre"
        Me.colnombrelargo.FieldName = "nombrelargo"
        Me.colnombrelargo.Name = "colnombrelargo"
        Me.colnombrelargo.Visible = True
        Me.colnombrelargo.VisibleIndex = 0
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Bono"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.OptionsColumn.AllowSize = False
        Me.colDescripcion.OptionsColumn.FixedWidth = True
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 0
        Me.colDescripcion.Width = 250
        '
        'colPorcBono
        '
        Me.colPorcBono.AppearanceCell.Options.UseTextOptions = True
        Me.colPorcBono.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPorcBono.AppearanceHeader.Options.UseTextOptions = True
        Me.colPorcBono.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPorcBono.Caption = "% Bono"
        Me.colPorcBono.DisplayFormat.FormatString = "{0}%"
        Me.colPorcBono.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPorcBono.FieldName = "PorcBono"
        Me.colPorcBono.Name = "colPorcBono"
        Me.colPorcBono.OptionsColumn.AllowSize = False
        Me.colPorcBono.OptionsColumn.FixedWidth = True
        Me.colPorcBono.Visible = True
        Me.colPorcBono.VisibleIndex = 1
        Me.colPorcBono.Width = 70
        '
        'colMontoBase
        '
        Me.colMontoBase.AppearanceCell.Options.UseTextOptions = True
        Me.colMontoBase.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMontoBase.AppearanceHeader.Options.UseTextOptions = True
        Me.colMontoBase.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMontoBase.Caption = "Monto base"
        Me.colMontoBase.DisplayFormat.FormatString = "{0:N2}"
        Me.colMontoBase.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMontoBase.FieldName = "MontoBase"
        Me.colMontoBase.Name = "colMontoBase"
        Me.colMontoBase.OptionsColumn.AllowEdit = False
        Me.colMontoBase.OptionsColumn.AllowSize = False
        Me.colMontoBase.OptionsColumn.FixedWidth = True
        Me.colMontoBase.Visible = True
        Me.colMontoBase.VisibleIndex = 2
        Me.colMontoBase.Width = 100
        '
        'colMonto
        '
        Me.colMonto.AppearanceCell.Options.UseTextOptions = True
        Me.colMonto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMonto.AppearanceHeader.Options.UseTextOptions = True
        Me.colMonto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMonto.Caption = "Monto"
        Me.colMonto.DisplayFormat.FormatString = "{0:N2}"
        Me.colMonto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMonto.FieldName = "Monto"
        Me.colMonto.Name = "colMonto"
        Me.colMonto.OptionsColumn.AllowEdit = False
        Me.colMonto.OptionsColumn.AllowSize = False
        Me.colMonto.OptionsColumn.FixedWidth = True
        Me.colMonto.Visible = True
        Me.colMonto.VisibleIndex = 3
        Me.colMonto.Width = 100
        '
        'colEsFijo
        '
        Me.colEsFijo.AppearanceCell.Options.UseTextOptions = True
        Me.colEsFijo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEsFijo.AppearanceHeader.Options.UseTextOptions = True
        Me.colEsFijo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEsFijo.Caption = "Es fijo"
        Me.colEsFijo.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colEsFijo.FieldName = "EsFijo"
        Me.colEsFijo.Name = "colEsFijo"
        Me.colEsFijo.OptionsColumn.AllowEdit = False
        Me.colEsFijo.OptionsColumn.AllowSize = False
        Me.colEsFijo.OptionsColumn.FixedWidth = True
        Me.colEsFijo.Visible = True
        Me.colEsFijo.VisibleIndex = 4
        Me.colEsFijo.Width = 50
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colObservaciones
        '
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 5
        Me.colObservaciones.Width = 465
        '
        'coliddepartamento
        '
        Me.coliddepartamento.FieldName = "iddepartamento"
        Me.coliddepartamento.Name = "coliddepartamento"
        '
        'VBonosDetalleTableAdapter
        '
        Me.VBonosDetalleTableAdapter.ClearBeforeFill = True
        '
        'frmBonosRegistro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1056, 685)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmBonosRegistro"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Registro de bonos"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VBonosDetalleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents VBonosDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VBonosDetalleTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vBonosDetalleTableAdapter
    Friend WithEvents colnombrelargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcBono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMontoBase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEsFijo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coliddepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReestablecer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBorrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnGuarda As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReestablecerr As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
End Class
