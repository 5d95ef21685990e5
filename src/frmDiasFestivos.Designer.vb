<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiasFestivos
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
        Me.grbVacacionesPeriodo = New System.Windows.Forms.GroupBox()
        Me.txtDomingos = New DevExpress.XtraEditors.TextEdit()
        Me.lblDomingos = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalDays = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiasRestantes = New DevExpress.XtraEditors.TextEdit()
        Me.btnClean = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTotalRequerido = New DevExpress.XtraEditors.TextEdit()
        Me.grdHolidaysDays = New DevExpress.XtraGrid.GridControl()
        Me.grdHolidays = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblTotalDias = New DevExpress.XtraEditors.LabelControl()
        Me.datFinal = New DevExpress.XtraEditors.DateEdit()
        Me.lblFFDia = New DevExpress.XtraEditors.LabelControl()
        Me.datInicial = New DevExpress.XtraEditors.DateEdit()
        Me.lblFIDia = New DevExpress.XtraEditors.LabelControl()
        Me.lblHolidays = New DevExpress.XtraEditors.LabelControl()
        Me.grbVacacionesPeriodo.SuspendLayout()
        CType(Me.txtDomingos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasRestantes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRequerido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHolidaysDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHolidays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grbVacacionesPeriodo
        '
        Me.grbVacacionesPeriodo.Controls.Add(Me.txtDomingos)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblDomingos)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblTotalDays)
        Me.grbVacacionesPeriodo.Controls.Add(Me.txtDiasRestantes)
        Me.grbVacacionesPeriodo.Controls.Add(Me.btnClean)
        Me.grbVacacionesPeriodo.Controls.Add(Me.btnEliminar)
        Me.grbVacacionesPeriodo.Controls.Add(Me.btnAgregar)
        Me.grbVacacionesPeriodo.Controls.Add(Me.txtTotalRequerido)
        Me.grbVacacionesPeriodo.Controls.Add(Me.grdHolidaysDays)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblTotalDias)
        Me.grbVacacionesPeriodo.Controls.Add(Me.datFinal)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblFFDia)
        Me.grbVacacionesPeriodo.Controls.Add(Me.datInicial)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblFIDia)
        Me.grbVacacionesPeriodo.Controls.Add(Me.lblHolidays)
        Me.grbVacacionesPeriodo.ForeColor = System.Drawing.Color.White
        Me.grbVacacionesPeriodo.Location = New System.Drawing.Point(12, 12)
        Me.grbVacacionesPeriodo.Name = "grbVacacionesPeriodo"
        Me.grbVacacionesPeriodo.Size = New System.Drawing.Size(727, 370)
        Me.grbVacacionesPeriodo.TabIndex = 59
        Me.grbVacacionesPeriodo.TabStop = False
        Me.grbVacacionesPeriodo.Text = "Control de Vacaciones"
        '
        'txtDomingos
        '
        Me.txtDomingos.EditValue = ""
        Me.txtDomingos.Location = New System.Drawing.Point(484, 63)
        Me.txtDomingos.Name = "txtDomingos"
        Me.txtDomingos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomingos.Properties.Appearance.Options.UseFont = True
        Me.txtDomingos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDomingos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDomingos.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDomingos.Size = New System.Drawing.Size(95, 20)
        Me.txtDomingos.TabIndex = 71
        '
        'lblDomingos
        '
        Me.lblDomingos.Location = New System.Drawing.Point(424, 67)
        Me.lblDomingos.Name = "lblDomingos"
        Me.lblDomingos.Size = New System.Drawing.Size(50, 13)
        Me.lblDomingos.TabIndex = 70
        Me.lblDomingos.Text = "Domingos:"
        '
        'lblTotalDays
        '
        Me.lblTotalDays.Location = New System.Drawing.Point(620, 155)
        Me.lblTotalDays.Name = "lblTotalDays"
        Me.lblTotalDays.Size = New System.Drawing.Size(66, 13)
        Me.lblTotalDays.TabIndex = 69
        Me.lblTotalDays.Text = "Total de Días:"
        '
        'txtDiasRestantes
        '
        Me.txtDiasRestantes.Location = New System.Drawing.Point(601, 174)
        Me.txtDiasRestantes.Name = "txtDiasRestantes"
        Me.txtDiasRestantes.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiasRestantes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDiasRestantes.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDiasRestantes.Size = New System.Drawing.Size(104, 20)
        Me.txtDiasRestantes.TabIndex = 68
        '
        'btnClean
        '
        Me.btnClean.Location = New System.Drawing.Point(615, 60)
        Me.btnClean.Name = "btnClean"
        Me.btnClean.Size = New System.Drawing.Size(75, 23)
        Me.btnClean.TabIndex = 67
        Me.btnClean.Text = "Limpiar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(615, 102)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(75, 23)
        Me.btnEliminar.TabIndex = 66
        Me.btnEliminar.Text = "Eliminar"
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(615, 24)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregar.TabIndex = 64
        Me.btnAgregar.Text = "Agregar"
        '
        'txtTotalRequerido
        '
        Me.txtTotalRequerido.EditValue = ""
        Me.txtTotalRequerido.Location = New System.Drawing.Point(484, 20)
        Me.txtTotalRequerido.Name = "txtTotalRequerido"
        Me.txtTotalRequerido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalRequerido.Properties.Appearance.Options.UseFont = True
        Me.txtTotalRequerido.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalRequerido.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTotalRequerido.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTotalRequerido.Size = New System.Drawing.Size(95, 20)
        Me.txtTotalRequerido.TabIndex = 63
        '
        'grdHolidaysDays
        '
        Me.grdHolidaysDays.Location = New System.Drawing.Point(22, 121)
        Me.grdHolidaysDays.MainView = Me.grdHolidays
        Me.grdHolidaysDays.Name = "grdHolidaysDays"
        Me.grdHolidaysDays.Size = New System.Drawing.Size(557, 236)
        Me.grdHolidaysDays.TabIndex = 39
        Me.grdHolidaysDays.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdHolidays})
        '
        'grdHolidays
        '
        Me.grdHolidays.GridControl = Me.grdHolidaysDays
        Me.grdHolidays.Name = "grdHolidays"
        '
        'lblTotalDias
        '
        Me.lblTotalDias.Location = New System.Drawing.Point(396, 24)
        Me.lblTotalDias.Name = "lblTotalDias"
        Me.lblTotalDias.Size = New System.Drawing.Size(78, 13)
        Me.lblTotalDias.TabIndex = 62
        Me.lblTotalDias.Text = "Número de días:"
        '
        'datFinal
        '
        Me.datFinal.EditValue = Nothing
        Me.datFinal.Location = New System.Drawing.Point(283, 21)
        Me.datFinal.Name = "datFinal"
        Me.datFinal.Properties.Appearance.Options.UseTextOptions = True
        Me.datFinal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.datFinal.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.datFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datFinal.Size = New System.Drawing.Size(95, 20)
        Me.datFinal.TabIndex = 61
        '
        'lblFFDia
        '
        Me.lblFFDia.Location = New System.Drawing.Point(203, 24)
        Me.lblFFDia.Name = "lblFFDia"
        Me.lblFFDia.Size = New System.Drawing.Size(74, 13)
        Me.lblFFDia.TabIndex = 60
        Me.lblFFDia.Text = "Fecha Termino:"
        '
        'datInicial
        '
        Me.datInicial.EditValue = Nothing
        Me.datInicial.Location = New System.Drawing.Point(89, 21)
        Me.datInicial.Name = "datInicial"
        Me.datInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datInicial.Size = New System.Drawing.Size(95, 20)
        Me.datInicial.TabIndex = 59
        '
        'lblFIDia
        '
        Me.lblFIDia.Location = New System.Drawing.Point(22, 23)
        Me.lblFIDia.Name = "lblFIDia"
        Me.lblFIDia.Size = New System.Drawing.Size(61, 13)
        Me.lblFIDia.TabIndex = 58
        Me.lblFIDia.Text = "Fecha Inicio:"
        '
        'lblHolidays
        '
        Me.lblHolidays.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHolidays.Appearance.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHolidays.Appearance.Options.UseFont = True
        Me.lblHolidays.Appearance.Options.UseForeColor = True
        Me.lblHolidays.Location = New System.Drawing.Point(245, 102)
        Me.lblHolidays.Name = "lblHolidays"
        Me.lblHolidays.Size = New System.Drawing.Size(91, 13)
        Me.lblHolidays.TabIndex = 57
        Me.lblHolidays.Text = "Días Ingresados"
        Me.lblHolidays.Visible = False
        '
        'frmDiasFestivos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 396)
        Me.Controls.Add(Me.grbVacacionesPeriodo)
        Me.Name = "frmDiasFestivos"
        Me.Text = "Días de Descanso"
        Me.grbVacacionesPeriodo.ResumeLayout(False)
        Me.grbVacacionesPeriodo.PerformLayout()
        CType(Me.txtDomingos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasRestantes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRequerido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHolidaysDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHolidays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grbVacacionesPeriodo As System.Windows.Forms.GroupBox
    Friend WithEvents txtDomingos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDomingos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalDays As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiasRestantes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnClean As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTotalRequerido As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grdHolidaysDays As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdHolidays As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblTotalDias As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFFDia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datInicial As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFIDia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHolidays As DevExpress.XtraEditors.LabelControl
End Class
