<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSabadosDescanso
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.grdEmpleados = New DevExpress.XtraGrid.GridControl()
        Me.bgridEmployees = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AdminNETDataSet = New AdminNETDataSet()
        Me.grdHolidaysDays = New DevExpress.XtraGrid.GridControl()
        Me.grdHolidays = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblHolidays = New DevExpress.XtraEditors.LabelControl()
        Me.datInicial = New DevExpress.XtraEditors.DateEdit()
        Me.lblFIDia = New DevExpress.XtraEditors.LabelControl()
        Me.btnClean = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.lblNombre = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomina = New DevExpress.XtraEditors.TextEdit()
        Me.lblNomina = New DevExpress.XtraEditors.LabelControl()
        Me.PersonasTableAdapter1 = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PersonasTableAdapter()
        Me.PuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PuestosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.PuestosTableAdapter()
        CType(Me.grdEmpleados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgridEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHolidaysDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHolidays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdEmpleados
        '
        Me.grdEmpleados.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridLevelNode1.RelationName = "Level1"
        Me.grdEmpleados.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grdEmpleados.Location = New System.Drawing.Point(12, 53)
        Me.grdEmpleados.MainView = Me.bgridEmployees
        Me.grdEmpleados.Name = "grdEmpleados"
        Me.grdEmpleados.Size = New System.Drawing.Size(408, 511)
        Me.grdEmpleados.TabIndex = 5
        Me.grdEmpleados.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.bgridEmployees})
        '
        'bgridEmployees
        '
        Me.bgridEmployees.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.bgridEmployees.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bgridEmployees.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bgridEmployees.GridControl = Me.grdEmpleados
        Me.bgridEmployees.Name = "bgridEmployees"
        Me.bgridEmployees.OptionsView.ShowViewCaption = True
        Me.bgridEmployees.ViewCaption = "Lista de colaboradores"
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdHolidaysDays
        '
        Me.grdHolidaysDays.Location = New System.Drawing.Point(481, 149)
        Me.grdHolidaysDays.MainView = Me.grdHolidays
        Me.grdHolidaysDays.Name = "grdHolidaysDays"
        Me.grdHolidaysDays.Size = New System.Drawing.Size(303, 393)
        Me.grdHolidaysDays.TabIndex = 58
        Me.grdHolidaysDays.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdHolidays})
        '
        'grdHolidays
        '
        Me.grdHolidays.GridControl = Me.grdHolidaysDays
        Me.grdHolidays.Name = "grdHolidays"
        '
        'lblHolidays
        '
        Me.lblHolidays.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHolidays.Appearance.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHolidays.Appearance.Options.UseFont = True
        Me.lblHolidays.Appearance.Options.UseForeColor = True
        Me.lblHolidays.Location = New System.Drawing.Point(570, 130)
        Me.lblHolidays.Name = "lblHolidays"
        Me.lblHolidays.Size = New System.Drawing.Size(115, 13)
        Me.lblHolidays.TabIndex = 59
        Me.lblHolidays.Text = "Sábados Ingresados"
        Me.lblHolidays.Visible = False
        '
        'datInicial
        '
        Me.datInicial.EditValue = Nothing
        Me.datInicial.Enabled = False
        Me.datInicial.Location = New System.Drawing.Point(555, 89)
        Me.datInicial.Name = "datInicial"
        Me.datInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Size = New System.Drawing.Size(213, 20)
        Me.datInicial.TabIndex = 61
        '
        'lblFIDia
        '
        Me.lblFIDia.Location = New System.Drawing.Point(463, 92)
        Me.lblFIDia.Name = "lblFIDia"
        Me.lblFIDia.Size = New System.Drawing.Size(80, 13)
        Me.lblFIDia.TabIndex = 60
        Me.lblFIDia.Text = "Sábado a tomar:"
        '
        'btnClean
        '
        Me.btnClean.Location = New System.Drawing.Point(794, 55)
        Me.btnClean.Name = "btnClean"
        Me.btnClean.Size = New System.Drawing.Size(75, 23)
        Me.btnClean.TabIndex = 70
        Me.btnClean.Text = "Limpiar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(794, 92)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(75, 23)
        Me.btnEliminar.TabIndex = 69
        Me.btnEliminar.Text = "Eliminar"
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(794, 19)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregar.TabIndex = 68
        Me.btnAgregar.Text = "Agregar"
        '
        'txtNombre
        '
        Me.txtNombre.EditValue = ""
        Me.txtNombre.Location = New System.Drawing.Point(555, 55)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Properties.Appearance.Options.UseFont = True
        Me.txtNombre.Size = New System.Drawing.Size(213, 20)
        Me.txtNombre.TabIndex = 74
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(502, 58)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(41, 13)
        Me.lblNombre.TabIndex = 73
        Me.lblNombre.Text = "Nombre:"
        '
        'txtNomina
        '
        Me.txtNomina.EditValue = ""
        Me.txtNomina.Location = New System.Drawing.Point(555, 20)
        Me.txtNomina.Name = "txtNomina"
        Me.txtNomina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomina.Properties.Appearance.Options.UseFont = True
        Me.txtNomina.Size = New System.Drawing.Size(213, 20)
        Me.txtNomina.TabIndex = 72
        '
        'lblNomina
        '
        Me.lblNomina.Location = New System.Drawing.Point(484, 24)
        Me.lblNomina.Name = "lblNomina"
        Me.lblNomina.Size = New System.Drawing.Size(59, 13)
        Me.lblNomina.TabIndex = 71
        Me.lblNomina.Text = "No. Nomina:"
        '
        'PersonasTableAdapter1
        '
        Me.PersonasTableAdapter1.ClearBeforeFill = True
        '
        'PuestosBindingSource
        '
        Me.PuestosBindingSource.DataMember = "Puestos"
        Me.PuestosBindingSource.DataSource = Me.AdminNETDataSet
        '
        'PuestosTableAdapter
        '
        Me.PuestosTableAdapter.ClearBeforeFill = True
        '
        'frmSabadosDescanso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 576)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.txtNomina)
        Me.Controls.Add(Me.lblNomina)
        Me.Controls.Add(Me.btnClean)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.datInicial)
        Me.Controls.Add(Me.lblFIDia)
        Me.Controls.Add(Me.grdHolidaysDays)
        Me.Controls.Add(Me.lblHolidays)
        Me.Controls.Add(Me.grdEmpleados)
        Me.Name = "frmSabadosDescanso"
        Me.Text = "Sábados de Descanso"
        CType(Me.grdEmpleados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgridEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHolidaysDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHolidays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdEmpleados As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdHolidaysDays As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdHolidays As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblHolidays As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datInicial As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFIDia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClean As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNombre As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNomina As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNomina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AdminNETDataSet As AdminNETDataSet
    Friend WithEvents PersonasTableAdapter1 As AdminNETDataSetTableAdapters.PersonasTableAdapter
    Friend WithEvents PuestosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PuestosTableAdapter As AdminNETDataSetTableAdapters.PuestosTableAdapter
    Friend WithEvents bgridEmployees As DevExpress.XtraGrid.Views.Grid.GridView
End Class
