<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCatalogoDeptos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCatalogoDeptos))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.VDepartamentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VDepartamentosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vDepartamentosTableAdapter()
        Me.coliddepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnumerodepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGerente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReloj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalSueldoDiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalSueldoVariable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalSueldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSueldoPromDiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSueldoPromVariable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSueldoProm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSueldoMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSueldoMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPromNoMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnActuializar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuardar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescargar = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDepartamentosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnActuializar, Me.btnGuardar, Me.btnDescargar})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(811, 143)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Inicio"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnActuializar)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuardar)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDescargar, True)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 418)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(811, 31)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VDepartamentosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 143)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(811, 275)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coliddepartamento, Me.colnumerodepartamento, Me.colDepartamento, Me.colGerente, Me.colReloj, Me.colPersonal, Me.colTotalSueldoDiario, Me.colTotalSueldoVariable, Me.colTotalSueldo, Me.colSueldoPromDiario, Me.colSueldoPromVariable, Me.colSueldoProm, Me.colSueldoMax, Me.colSueldoMin, Me.colPromNoMax, Me.colOpciones})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VDepartamentosBindingSource
        '
        Me.VDepartamentosBindingSource.DataMember = "vDepartamentos"
        Me.VDepartamentosBindingSource.DataSource = Me.AdminNETDataSet
        '
        'VDepartamentosTableAdapter
        '
        Me.VDepartamentosTableAdapter.ClearBeforeFill = True
        '
        'coliddepartamento
        '
        Me.coliddepartamento.FieldName = "iddepartamento"
        Me.coliddepartamento.Name = "coliddepartamento"
        Me.coliddepartamento.OptionsColumn.AllowEdit = False
        '
        'colnumerodepartamento
        '
        Me.colnumerodepartamento.Caption = "Clave"
        Me.colnumerodepartamento.FieldName = "numerodepartamento"
        Me.colnumerodepartamento.Name = "colnumerodepartamento"
        Me.colnumerodepartamento.OptionsColumn.AllowEdit = False
        Me.colnumerodepartamento.OptionsColumn.AllowSize = False
        Me.colnumerodepartamento.OptionsColumn.FixedWidth = True
        Me.colnumerodepartamento.Visible = True
        Me.colnumerodepartamento.VisibleIndex = 0
        '
        'colDepartamento
        '
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Name = "colDepartamento"
        Me.colDepartamento.OptionsColumn.AllowEdit = False
        Me.colDepartamento.Visible = True
        Me.colDepartamento.VisibleIndex = 1
        '
        'colGerente
        '
        Me.colGerente.FieldName = "Gerente"
        Me.colGerente.Name = "colGerente"
        Me.colGerente.OptionsColumn.AllowEdit = False
        Me.colGerente.Visible = True
        Me.colGerente.VisibleIndex = 2
        '
        'colReloj
        '
        Me.colReloj.FieldName = "Reloj"
        Me.colReloj.Name = "colReloj"
        Me.colReloj.OptionsColumn.AllowEdit = False
        Me.colReloj.Visible = True
        Me.colReloj.VisibleIndex = 3
        '
        'colPersonal
        '
        Me.colPersonal.FieldName = "Personal"
        Me.colPersonal.Name = "colPersonal"
        Me.colPersonal.OptionsColumn.AllowEdit = False
        Me.colPersonal.OptionsColumn.AllowSize = False
        Me.colPersonal.OptionsColumn.FixedWidth = True
        Me.colPersonal.Visible = True
        Me.colPersonal.VisibleIndex = 4
        '
        'colTotalSueldoDiario
        '
        Me.colTotalSueldoDiario.FieldName = "TotalSueldoDiario"
        Me.colTotalSueldoDiario.Name = "colTotalSueldoDiario"
        Me.colTotalSueldoDiario.OptionsColumn.AllowEdit = False
        '
        'colTotalSueldoVariable
        '
        Me.colTotalSueldoVariable.FieldName = "TotalSueldoVariable"
        Me.colTotalSueldoVariable.Name = "colTotalSueldoVariable"
        Me.colTotalSueldoVariable.OptionsColumn.AllowEdit = False
        '
        'colTotalSueldo
        '
        Me.colTotalSueldo.FieldName = "TotalSueldo"
        Me.colTotalSueldo.Name = "colTotalSueldo"
        Me.colTotalSueldo.OptionsColumn.AllowEdit = False
        '
        'colSueldoPromDiario
        '
        Me.colSueldoPromDiario.FieldName = "SueldoPromDiario"
        Me.colSueldoPromDiario.Name = "colSueldoPromDiario"
        Me.colSueldoPromDiario.OptionsColumn.AllowEdit = False
        '
        'colSueldoPromVariable
        '
        Me.colSueldoPromVariable.FieldName = "SueldoPromVariable"
        Me.colSueldoPromVariable.Name = "colSueldoPromVariable"
        Me.colSueldoPromVariable.OptionsColumn.AllowEdit = False
        '
        'colSueldoProm
        '
        Me.colSueldoProm.FieldName = "SueldoProm"
        Me.colSueldoProm.Name = "colSueldoProm"
        Me.colSueldoProm.OptionsColumn.AllowEdit = False
        '
        'colSueldoMax
        '
        Me.colSueldoMax.FieldName = "SueldoMax"
        Me.colSueldoMax.Name = "colSueldoMax"
        Me.colSueldoMax.OptionsColumn.AllowEdit = False
        '
        'colSueldoMin
        '
        Me.colSueldoMin.FieldName = "SueldoMin"
        Me.colSueldoMin.Name = "colSueldoMin"
        Me.colSueldoMin.OptionsColumn.AllowEdit = False
        '
        'colPromNoMax
        '
        Me.colPromNoMax.FieldName = "PromNoMax"
        Me.colPromNoMax.Name = "colPromNoMax"
        Me.colPromNoMax.OptionsColumn.AllowEdit = False
        '
        'colOpciones
        '
        Me.colOpciones.FieldName = "Opciones"
        Me.colOpciones.Name = "colOpciones"
        Me.colOpciones.OptionsColumn.AllowEdit = False
        '
        'btnActuializar
        '
        Me.btnActuializar.Caption = "Actualizar"
        Me.btnActuializar.Id = 1
        Me.btnActuializar.ImageOptions.Image = CType(resources.GetObject("btnActuializar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActuializar.ImageOptions.LargeImage = CType(resources.GetObject("btnActuializar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnActuializar.Name = "btnActuializar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.Id = 2
        Me.btnGuardar.ImageOptions.Image = CType(resources.GetObject("btnGuardar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuardar.ImageOptions.LargeImage = CType(resources.GetObject("btnGuardar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnDescargar
        '
        Me.btnDescargar.Caption = "Descargar"
        Me.btnDescargar.Id = 3
        Me.btnDescargar.ImageOptions.Image = CType(resources.GetObject("btnDescargar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDescargar.ImageOptions.LargeImage = CType(resources.GetObject("btnDescargar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDescargar.Name = "btnDescargar"
        '
        'frmCatalogoDeptos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 449)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmCatalogoDeptos"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Catálogo de departamentos"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDepartamentosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents VDepartamentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VDepartamentosTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vDepartamentosTableAdapter
    Friend WithEvents btnActuializar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDescargar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents coliddepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnumerodepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGerente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReloj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalSueldoDiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalSueldoVariable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalSueldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSueldoPromDiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSueldoPromVariable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSueldoProm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSueldoMax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSueldoMin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPromNoMax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpciones As DevExpress.XtraGrid.Columns.GridColumn
End Class
