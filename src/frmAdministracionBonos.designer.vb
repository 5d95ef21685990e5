<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAdministracionBonos
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministracionBonos))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnGuardar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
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
        Me.PersonasTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PersonasTableAdapter()
        Me.lstDisponibles = New DevExpress.XtraEditors.ListBoxControl()
        Me.lstAsignados = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnAsignar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAsignarTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesasignar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesasignarTodos = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstDisponibles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstAsignados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnGuardar})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New System.Drawing.Size(907, 126)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.Id = 1
        Me.btnGuardar.ImageOptions.Image = My.Resources.Resources.save_32x32
        Me.btnGuardar.ImageOptions.LargeImage = My.Resources.Resources.save_32x32
        Me.btnGuardar.Name = "btnGuardar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuardar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 630)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(907, 23)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PersonasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Location = New System.Drawing.Point(0, 126)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(367, 504)
        Me.GridControl1.TabIndex = 3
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
        'PersonasTableAdapter
        '
        Me.PersonasTableAdapter.ClearBeforeFill = True
        '
        'lstDisponibles
        '
        Me.lstDisponibles.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstDisponibles.Location = New System.Drawing.Point(367, 126)
        Me.lstDisponibles.Name = "lstDisponibles"
        Me.lstDisponibles.Size = New System.Drawing.Size(240, 504)
        Me.lstDisponibles.TabIndex = 4
        '
        'lstAsignados
        '
        Me.lstAsignados.Dock = System.Windows.Forms.DockStyle.Right
        Me.lstAsignados.Location = New System.Drawing.Point(667, 126)
        Me.lstAsignados.Name = "lstAsignados"
        Me.lstAsignados.Size = New System.Drawing.Size(240, 504)
        Me.lstAsignados.TabIndex = 5
        '
        'btnAsignar
        '
        Me.btnAsignar.ImageOptions.Image = CType(resources.GetObject("btnAsignar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAsignar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAsignar.Location = New System.Drawing.Point(619, 140)
        Me.btnAsignar.Name = "btnAsignar"
        Me.btnAsignar.Size = New System.Drawing.Size(35, 32)
        Me.btnAsignar.TabIndex = 6
        Me.btnAsignar.ToolTip = "Asignar"
        '
        'btnAsignarTodos
        '
        Me.btnAsignarTodos.ImageOptions.Image = CType(resources.GetObject("btnAsignarTodos.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAsignarTodos.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAsignarTodos.Location = New System.Drawing.Point(619, 178)
        Me.btnAsignarTodos.Name = "btnAsignarTodos"
        Me.btnAsignarTodos.Size = New System.Drawing.Size(35, 32)
        Me.btnAsignarTodos.TabIndex = 7
        Me.btnAsignarTodos.ToolTip = "Asignar todos"
        '
        'btnDesasignar
        '
        Me.btnDesasignar.ImageOptions.Image = CType(resources.GetObject("btnDesasignar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDesasignar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnDesasignar.Location = New System.Drawing.Point(619, 241)
        Me.btnDesasignar.Name = "btnDesasignar"
        Me.btnDesasignar.Size = New System.Drawing.Size(35, 32)
        Me.btnDesasignar.TabIndex = 8
        Me.btnDesasignar.ToolTip = "Desasignar"
        '
        'btnDesasignarTodos
        '
        Me.btnDesasignarTodos.ImageOptions.Image = CType(resources.GetObject("btnDesasignarTodos.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDesasignarTodos.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnDesasignarTodos.Location = New System.Drawing.Point(619, 279)
        Me.btnDesasignarTodos.Name = "btnDesasignarTodos"
        Me.btnDesasignarTodos.Size = New System.Drawing.Size(35, 32)
        Me.btnDesasignarTodos.TabIndex = 9
        Me.btnDesasignarTodos.ToolTip = "Desasignar todos"
        '
        'frmAdministracionBonos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(907, 653)
        Me.Controls.Add(Me.btnDesasignarTodos)
        Me.Controls.Add(Me.btnDesasignar)
        Me.Controls.Add(Me.btnAsignarTodos)
        Me.Controls.Add(Me.btnAsignar)
        Me.Controls.Add(Me.lstAsignados)
        Me.Controls.Add(Me.lstDisponibles)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmAdministracionBonos"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Asignación de bonos"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstDisponibles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstAsignados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colNombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPuesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents AdminNETDataSet As AdminNETDataSet
    Friend WithEvents PersonasBindingSource As BindingSource
    Friend WithEvents PersonasTableAdapter As AdminNETDataSetTableAdapters.PersonasTableAdapter
    Friend WithEvents lstDisponibles As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lstAsignados As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnAsignar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAsignarTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesasignar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesasignarTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDepartamento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
