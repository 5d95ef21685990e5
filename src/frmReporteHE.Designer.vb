<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReporteHE
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblPeriodo = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoEmpleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalidaHorario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalidaMarcada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinutosExtra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHorasCapturadas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnCerrar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPeriodo
        '
        Me.lblPeriodo.Location = New System.Drawing.Point(12, 12)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New System.Drawing.Size(876, 16)
        Me.lblPeriodo.TabIndex = 0
        Me.lblPeriodo.Text = "Periodo"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(12, 36)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(876, 416)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoEmpleado, Me.colNombre, Me.colDepartamento, Me.colFecha, Me.colSalidaHorario, Me.colSalidaMarcada, Me.colMinutosExtra, Me.colHorasCapturadas})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCodigoEmpleado
        '
        Me.colCodigoEmpleado.Caption = "No. empleado"
        Me.colCodigoEmpleado.FieldName = "CodigoEmpleado"
        Me.colCodigoEmpleado.Name = "colCodigoEmpleado"
        Me.colCodigoEmpleado.Visible = True
        Me.colCodigoEmpleado.VisibleIndex = 0
        '
        'colNombre
        '
        Me.colNombre.Caption = "Nombre"
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 1
        '
        'colDepartamento
        '
        Me.colDepartamento.Caption = "Departamento"
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Name = "colDepartamento"
        Me.colDepartamento.Visible = True
        Me.colDepartamento.VisibleIndex = 2
        '
        'colFecha
        '
        Me.colFecha.Caption = "Fecha"
        Me.colFecha.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colFecha.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 3
        '
        'colSalidaHorario
        '
        Me.colSalidaHorario.Caption = "Salida de horario"
        Me.colSalidaHorario.FieldName = "SalidaHorario"
        Me.colSalidaHorario.Name = "colSalidaHorario"
        Me.colSalidaHorario.Visible = True
        Me.colSalidaHorario.VisibleIndex = 4
        '
        'colSalidaMarcada
        '
        Me.colSalidaMarcada.Caption = "Salida marcada"
        Me.colSalidaMarcada.FieldName = "SalidaMarcada"
        Me.colSalidaMarcada.Name = "colSalidaMarcada"
        Me.colSalidaMarcada.Visible = True
        Me.colSalidaMarcada.VisibleIndex = 5
        '
        'colMinutosExtra
        '
        Me.colMinutosExtra.Caption = "Minutos extra"
        Me.colMinutosExtra.FieldName = "MinutosExtra"
        Me.colMinutosExtra.Name = "colMinutosExtra"
        Me.colMinutosExtra.Visible = True
        Me.colMinutosExtra.VisibleIndex = 6
        '
        'colHorasCapturadas
        '
        Me.colHorasCapturadas.Caption = "Horas capturadas"
        Me.colHorasCapturadas.FieldName = "HorasCapturadas"
        Me.colHorasCapturadas.Name = "colHorasCapturadas"
        Me.colHorasCapturadas.Visible = True
        Me.colHorasCapturadas.VisibleIndex = 7
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Location = New System.Drawing.Point(788, 462)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(100, 26)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmReporteHE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lblPeriodo)
        Me.Name = "frmReporteHE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reporte de horas extra"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblPeriodo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigoEmpleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalidaHorario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalidaMarcada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosExtra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHorasCapturadas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCerrar As DevExpress.XtraEditors.SimpleButton
End Class
