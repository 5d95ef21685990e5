<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistraVacaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistraVacaciones))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnGuardar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtDiasVacaciones = New DevExpress.XtraEditors.SpinEdit()
        Me.txtDiasAnteriores = New DevExpress.XtraEditors.SpinEdit()
        Me.txtDiasTotales = New DevExpress.XtraEditors.SpinEdit()
        Me.txtDiasDisfrutados = New DevExpress.XtraEditors.SpinEdit()
        Me.txtDiasDisponibles = New DevExpress.XtraEditors.SpinEdit()
        Me.datFechaIniciaVacacion = New DevExpress.XtraEditors.DateEdit()
        Me.datTerminaVacacion = New DevExpress.XtraEditors.DateEdit()
        Me.txtDiasTomar = New DevExpress.XtraEditors.SpinEdit()
        Me.txtDiasDescanso = New DevExpress.XtraEditors.SpinEdit()
        Me.txtNoAnio = New DevExpress.XtraEditors.SpinEdit()
        Me.datIniciaPeriodo = New DevExpress.XtraEditors.DateEdit()
        Me.datTerminaPeriodo = New DevExpress.XtraEditors.DateEdit()
        Me.datIniciaVigencia = New DevExpress.XtraEditors.DateEdit()
        Me.datTerminaVigencia = New DevExpress.XtraEditors.DateEdit()
        Me.txtDiasFeriados = New DevExpress.XtraEditors.SpinEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator2 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtDiasVacaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasAnteriores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasTotales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasDisfrutados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasDisponibles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFechaIniciaVacacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFechaIniciaVacacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datTerminaVacacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datTerminaVacacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasTomar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasDescanso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoAnio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datIniciaPeriodo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datIniciaPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datTerminaPeriodo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datTerminaPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datIniciaVigencia.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datIniciaVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datTerminaVigencia.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datTerminaVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasFeriados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnGuardar})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 2
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(618, 147)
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
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Principal"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuardar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 445)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(618, 23)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.txtDiasVacaciones)
        Me.LayoutControl1.Controls.Add(Me.txtDiasAnteriores)
        Me.LayoutControl1.Controls.Add(Me.txtDiasTotales)
        Me.LayoutControl1.Controls.Add(Me.txtDiasDisfrutados)
        Me.LayoutControl1.Controls.Add(Me.txtDiasDisponibles)
        Me.LayoutControl1.Controls.Add(Me.datFechaIniciaVacacion)
        Me.LayoutControl1.Controls.Add(Me.datTerminaVacacion)
        Me.LayoutControl1.Controls.Add(Me.txtDiasTomar)
        Me.LayoutControl1.Controls.Add(Me.txtDiasDescanso)
        Me.LayoutControl1.Controls.Add(Me.txtNoAnio)
        Me.LayoutControl1.Controls.Add(Me.datIniciaPeriodo)
        Me.LayoutControl1.Controls.Add(Me.datTerminaPeriodo)
        Me.LayoutControl1.Controls.Add(Me.datIniciaVigencia)
        Me.LayoutControl1.Controls.Add(Me.datTerminaVigencia)
        Me.LayoutControl1.Controls.Add(Me.txtDiasFeriados)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 147)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(618, 298)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtDiasVacaciones
        '
        Me.txtDiasVacaciones.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasVacaciones.Enabled = False
        Me.txtDiasVacaciones.Location = New System.Drawing.Point(118, 94)
        Me.txtDiasVacaciones.MenuManager = Me.RibbonControl
        Me.txtDiasVacaciones.Name = "txtDiasVacaciones"
        Me.txtDiasVacaciones.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasVacaciones.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasVacaciones.StyleController = Me.LayoutControl1
        Me.txtDiasVacaciones.TabIndex = 8
        '
        'txtDiasAnteriores
        '
        Me.txtDiasAnteriores.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasAnteriores.Enabled = False
        Me.txtDiasAnteriores.Location = New System.Drawing.Point(268, 94)
        Me.txtDiasAnteriores.MenuManager = Me.RibbonControl
        Me.txtDiasAnteriores.Name = "txtDiasAnteriores"
        Me.txtDiasAnteriores.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasAnteriores.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasAnteriores.StyleController = Me.LayoutControl1
        Me.txtDiasAnteriores.TabIndex = 9
        '
        'txtDiasTotales
        '
        Me.txtDiasTotales.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasTotales.Enabled = False
        Me.txtDiasTotales.Location = New System.Drawing.Point(529, 94)
        Me.txtDiasTotales.MenuManager = Me.RibbonControl
        Me.txtDiasTotales.Name = "txtDiasTotales"
        Me.txtDiasTotales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasTotales.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasTotales.StyleController = Me.LayoutControl1
        Me.txtDiasTotales.TabIndex = 10
        '
        'txtDiasDisfrutados
        '
        Me.txtDiasDisfrutados.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasDisfrutados.Enabled = False
        Me.txtDiasDisfrutados.Location = New System.Drawing.Point(529, 119)
        Me.txtDiasDisfrutados.MenuManager = Me.RibbonControl
        Me.txtDiasDisfrutados.Name = "txtDiasDisfrutados"
        Me.txtDiasDisfrutados.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasDisfrutados.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasDisfrutados.StyleController = Me.LayoutControl1
        Me.txtDiasDisfrutados.TabIndex = 11
        '
        'txtDiasDisponibles
        '
        Me.txtDiasDisponibles.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasDisponibles.Enabled = False
        Me.txtDiasDisponibles.Location = New System.Drawing.Point(529, 143)
        Me.txtDiasDisponibles.MenuManager = Me.RibbonControl
        Me.txtDiasDisponibles.Name = "txtDiasDisponibles"
        Me.txtDiasDisponibles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasDisponibles.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasDisponibles.StyleController = Me.LayoutControl1
        Me.txtDiasDisponibles.TabIndex = 12
        '
        'datFechaIniciaVacacion
        '
        Me.datFechaIniciaVacacion.EditValue = Nothing
        Me.datFechaIniciaVacacion.Location = New System.Drawing.Point(118, 208)
        Me.datFechaIniciaVacacion.MenuManager = Me.RibbonControl
        Me.datFechaIniciaVacacion.Name = "datFechaIniciaVacacion"
        Me.datFechaIniciaVacacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaIniciaVacacion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFechaIniciaVacacion.Size = New System.Drawing.Size(85, 20)
        Me.datFechaIniciaVacacion.StyleController = Me.LayoutControl1
        Me.datFechaIniciaVacacion.TabIndex = 13
        '
        'datTerminaVacacion
        '
        Me.datTerminaVacacion.EditValue = Nothing
        Me.datTerminaVacacion.Location = New System.Drawing.Point(303, 208)
        Me.datTerminaVacacion.MenuManager = Me.RibbonControl
        Me.datTerminaVacacion.Name = "datTerminaVacacion"
        Me.datTerminaVacacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datTerminaVacacion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datTerminaVacacion.Size = New System.Drawing.Size(85, 20)
        Me.datTerminaVacacion.StyleController = Me.LayoutControl1
        Me.datTerminaVacacion.TabIndex = 14
        '
        'txtDiasTomar
        '
        Me.txtDiasTomar.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasTomar.Enabled = False
        Me.txtDiasTomar.Location = New System.Drawing.Point(529, 256)
        Me.txtDiasTomar.MenuManager = Me.RibbonControl
        Me.txtDiasTomar.Name = "txtDiasTomar"
        Me.txtDiasTomar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasTomar.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasTomar.StyleController = Me.LayoutControl1
        Me.txtDiasTomar.TabIndex = 15
        '
        'txtDiasDescanso
        '
        Me.txtDiasDescanso.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasDescanso.Enabled = False
        Me.txtDiasDescanso.Location = New System.Drawing.Point(529, 208)
        Me.txtDiasDescanso.MenuManager = Me.RibbonControl
        Me.txtDiasDescanso.Name = "txtDiasDescanso"
        Me.txtDiasDescanso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasDescanso.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasDescanso.StyleController = Me.LayoutControl1
        Me.txtDiasDescanso.TabIndex = 16
        '
        'txtNoAnio
        '
        Me.txtNoAnio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNoAnio.Enabled = False
        Me.txtNoAnio.Location = New System.Drawing.Point(118, 4)
        Me.txtNoAnio.MenuManager = Me.RibbonControl
        Me.txtNoAnio.Name = "txtNoAnio"
        Me.txtNoAnio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtNoAnio.Size = New System.Drawing.Size(50, 20)
        Me.txtNoAnio.StyleController = Me.LayoutControl1
        Me.txtNoAnio.TabIndex = 17
        '
        'datIniciaPeriodo
        '
        Me.datIniciaPeriodo.EditValue = Nothing
        Me.datIniciaPeriodo.Enabled = False
        Me.datIniciaPeriodo.Location = New System.Drawing.Point(322, 4)
        Me.datIniciaPeriodo.MenuManager = Me.RibbonControl
        Me.datIniciaPeriodo.Name = "datIniciaPeriodo"
        Me.datIniciaPeriodo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datIniciaPeriodo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datIniciaPeriodo.Size = New System.Drawing.Size(83, 20)
        Me.datIniciaPeriodo.StyleController = Me.LayoutControl1
        Me.datIniciaPeriodo.TabIndex = 18
        '
        'datTerminaPeriodo
        '
        Me.datTerminaPeriodo.EditValue = Nothing
        Me.datTerminaPeriodo.Enabled = False
        Me.datTerminaPeriodo.Location = New System.Drawing.Point(505, 4)
        Me.datTerminaPeriodo.MenuManager = Me.RibbonControl
        Me.datTerminaPeriodo.Name = "datTerminaPeriodo"
        Me.datTerminaPeriodo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datTerminaPeriodo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datTerminaPeriodo.Size = New System.Drawing.Size(74, 20)
        Me.datTerminaPeriodo.StyleController = Me.LayoutControl1
        Me.datTerminaPeriodo.TabIndex = 19
        '
        'datIniciaVigencia
        '
        Me.datIniciaVigencia.EditValue = Nothing
        Me.datIniciaVigencia.Enabled = False
        Me.datIniciaVigencia.Location = New System.Drawing.Point(314, 29)
        Me.datIniciaVigencia.MenuManager = Me.RibbonControl
        Me.datIniciaVigencia.Name = "datIniciaVigencia"
        Me.datIniciaVigencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datIniciaVigencia.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datIniciaVigencia.Size = New System.Drawing.Size(87, 20)
        Me.datIniciaVigencia.StyleController = Me.LayoutControl1
        Me.datIniciaVigencia.TabIndex = 20
        '
        'datTerminaVigencia
        '
        Me.datTerminaVigencia.EditValue = Nothing
        Me.datTerminaVigencia.Enabled = False
        Me.datTerminaVigencia.Location = New System.Drawing.Point(501, 29)
        Me.datTerminaVigencia.MenuManager = Me.RibbonControl
        Me.datTerminaVigencia.Name = "datTerminaVigencia"
        Me.datTerminaVigencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datTerminaVigencia.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datTerminaVigencia.Size = New System.Drawing.Size(78, 20)
        Me.datTerminaVigencia.StyleController = Me.LayoutControl1
        Me.datTerminaVigencia.TabIndex = 21
        '
        'txtDiasFeriados
        '
        Me.txtDiasFeriados.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDiasFeriados.Enabled = False
        Me.txtDiasFeriados.Location = New System.Drawing.Point(529, 232)
        Me.txtDiasFeriados.MenuManager = Me.RibbonControl
        Me.txtDiasFeriados.Name = "txtDiasFeriados"
        Me.txtDiasFeriados.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDiasFeriados.Size = New System.Drawing.Size(50, 20)
        Me.txtDiasFeriados.StyleController = Me.LayoutControl1
        Me.txtDiasFeriados.TabIndex = 22
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlGroup1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(601, 335)
        Me.Root.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.SimpleSeparator2, Me.EmptySpaceItem4, Me.EmptySpaceItem5, Me.EmptySpaceItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 90)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(583, 114)
        Me.LayoutControlGroup2.Text = "Resumen"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtDiasVacaciones
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem5.Text = "Días del vacaciones"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtDiasDisfrutados
        Me.LayoutControlItem8.Location = New System.Drawing.Point(411, 25)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem8.Text = "Dias disfrutados"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtDiasDisponibles
        Me.LayoutControlItem9.Location = New System.Drawing.Point(411, 49)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem9.Text = "Dias disponibles"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtDiasAnteriores
        Me.LayoutControlItem6.Location = New System.Drawing.Point(150, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem6.Text = "Dias anteriores"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtDiasTotales
        Me.LayoutControlItem7.Location = New System.Drawing.Point(411, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem7.Text = "Días totales"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(93, 13)
        '
        'SimpleSeparator2
        '
        Me.SimpleSeparator2.AllowHotTrack = False
        Me.SimpleSeparator2.Location = New System.Drawing.Point(0, 24)
        Me.SimpleSeparator2.Name = "SimpleSeparator2"
        Me.SimpleSeparator2.Size = New System.Drawing.Size(561, 1)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 25)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(411, 24)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 49)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(411, 24)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(300, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(111, 24)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem13, Me.LayoutControlItem12, Me.EmptySpaceItem6, Me.LayoutControlItem15, Me.EmptySpaceItem7})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 204)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(583, 113)
        Me.LayoutControlGroup3.Text = "Periodo vacacional"
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.datFechaIniciaVacacion
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(185, 24)
        Me.LayoutControlItem10.Text = "Fecha inicial"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.datTerminaVacacion
        Me.LayoutControlItem11.Location = New System.Drawing.Point(185, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(185, 24)
        Me.LayoutControlItem11.Text = "Fecha final"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.txtDiasDescanso
        Me.LayoutControlItem13.Location = New System.Drawing.Point(411, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem13.Text = "Dias descanso"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtDiasTomar
        Me.LayoutControlItem12.Location = New System.Drawing.Point(411, 48)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem12.Text = "Dias vacaciones"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(93, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(411, 48)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.txtDiasFeriados
        Me.LayoutControlItem15.Location = New System.Drawing.Point(411, 24)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem15.Text = "Dias feriados"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(93, 13)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(370, 0)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(41, 24)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem14, Me.SimpleSeparator1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(583, 90)
        Me.LayoutControlGroup1.Text = "Periodo laborado"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtNoAnio
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(150, 24)
        Me.LayoutControlItem1.Text = "No. Año"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.datIniciaVigencia
        Me.LayoutControlItem4.Location = New System.Drawing.Point(196, 25)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(187, 24)
        Me.LayoutControlItem4.Text = "Inicia vigencia"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.datIniciaPeriodo
        Me.LayoutControlItem2.Location = New System.Drawing.Point(204, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(183, 24)
        Me.LayoutControlItem2.Text = "Inicio periodo"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(93, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.datTerminaPeriodo
        Me.LayoutControlItem3.Location = New System.Drawing.Point(387, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(174, 24)
        Me.LayoutControlItem3.Text = "Termino periodo"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(93, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(150, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(54, 24)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 25)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(196, 24)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.datTerminaVigencia
        Me.LayoutControlItem14.Location = New System.Drawing.Point(383, 25)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(178, 24)
        Me.LayoutControlItem14.Text = "Termina vigencia"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(93, 13)
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(0, 24)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(561, 1)
        '
        'frmRegistraVacaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 468)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmRegistraVacaciones"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Registro de vacaciones"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtDiasVacaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasAnteriores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasTotales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasDisfrutados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasDisponibles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFechaIniciaVacacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFechaIniciaVacacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datTerminaVacacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datTerminaVacacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasTomar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasDescanso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datIniciaPeriodo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datIniciaPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datTerminaPeriodo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datTerminaPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datIniciaVigencia.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datIniciaVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datTerminaVigencia.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datTerminaVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasFeriados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtDiasVacaciones As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtDiasAnteriores As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtDiasTotales As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtDiasDisfrutados As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtDiasDisponibles As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents datFechaIniciaVacacion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents datTerminaVacacion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDiasTomar As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtDiasDescanso As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtNoAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents datIniciaPeriodo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents datTerminaPeriodo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents datIniciaVigencia As DevExpress.XtraEditors.DateEdit
    Friend WithEvents datTerminaVigencia As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator2 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents txtDiasFeriados As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
End Class
