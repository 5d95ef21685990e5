<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHorariosBusqueda
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.components = New System.ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VListaHorariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdHorario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoHorario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoHorario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTiempo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAsignaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoraFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VListaHorariosTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vListaHorariosTableAdapter()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.RepositoryItemTimeSpanEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.RepositoryItemTimeSpanEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemTimeEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VListaHorariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VListaHorariosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeSpanEdit1, Me.RepositoryItemTimeSpanEdit2, Me.RepositoryItemTimeEdit1, Me.RepositoryItemTimeEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(645, 323)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VListaHorariosBindingSource
        '
        Me.VListaHorariosBindingSource.DataMember = "vListaHorarios"
        Me.VListaHorariosBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdHorario, Me.colEditado, Me.colCodigoHorario, Me.colDescripcion, Me.colTipoHorario, Me.colTiempo, Me.colAsignaciones, Me.colHoraInicial, Me.colHoraFinal})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colIdHorario
        '
        Me.colIdHorario.FieldName = "IdHorario"
        Me.colIdHorario.Name = "colIdHorario"
        Me.colIdHorario.OptionsColumn.AllowEdit = False
        '
        'colEditado
        '
        Me.colEditado.FieldName = "Editado"
        Me.colEditado.Name = "colEditado"
        Me.colEditado.OptionsColumn.AllowEdit = False
        '
        'colCodigoHorario
        '
        Me.colCodigoHorario.AppearanceCell.Options.UseTextOptions = True
        Me.colCodigoHorario.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoHorario.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodigoHorario.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigoHorario.FieldName = "CodigoHorario"
        Me.colCodigoHorario.Name = "colCodigoHorario"
        Me.colCodigoHorario.OptionsColumn.AllowEdit = False
        Me.colCodigoHorario.OptionsColumn.AllowSize = False
        Me.colCodigoHorario.OptionsColumn.FixedWidth = True
        Me.colCodigoHorario.Visible = True
        Me.colCodigoHorario.VisibleIndex = 0
        Me.colCodigoHorario.Width = 100
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 349
        '
        'colTipoHorario
        '
        Me.colTipoHorario.FieldName = "TipoHorario"
        Me.colTipoHorario.Name = "colTipoHorario"
        Me.colTipoHorario.OptionsColumn.AllowEdit = False
        '
        'colTiempo
        '
        Me.colTiempo.FieldName = "Tiempo"
        Me.colTiempo.Name = "colTiempo"
        Me.colTiempo.OptionsColumn.AllowEdit = False
        '
        'colAsignaciones
        '
        Me.colAsignaciones.FieldName = "Asignaciones"
        Me.colAsignaciones.Name = "colAsignaciones"
        Me.colAsignaciones.OptionsColumn.AllowEdit = False
        '
        'colHoraInicial
        '
        Me.colHoraInicial.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraInicial.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraInicial.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraInicial.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colHoraInicial.FieldName = "HoraInicial"
        Me.colHoraInicial.Name = "colHoraInicial"
        Me.colHoraInicial.OptionsColumn.AllowEdit = False
        Me.colHoraInicial.OptionsColumn.AllowSize = False
        Me.colHoraInicial.OptionsColumn.FixedWidth = True
        Me.colHoraInicial.Visible = True
        Me.colHoraInicial.VisibleIndex = 2
        Me.colHoraInicial.Width = 100
        '
        'colHoraFinal
        '
        Me.colHoraFinal.AppearanceCell.Options.UseTextOptions = True
        Me.colHoraFinal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal.AppearanceHeader.Options.UseTextOptions = True
        Me.colHoraFinal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHoraFinal.ColumnEdit = Me.RepositoryItemTimeEdit2
        Me.colHoraFinal.FieldName = "HoraFinal"
        Me.colHoraFinal.Name = "colHoraFinal"
        Me.colHoraFinal.OptionsColumn.AllowEdit = False
        Me.colHoraFinal.OptionsColumn.AllowSize = False
        Me.colHoraFinal.OptionsColumn.FixedWidth = True
        Me.colHoraFinal.Visible = True
        Me.colHoraFinal.VisibleIndex = 3
        Me.colHoraFinal.Width = 100
        '
        'VListaHorariosTableAdapter
        '
        Me.VListaHorariosTableAdapter.ClearBeforeFill = True
        '
        'SearchControl1
        '
        Me.SearchControl1.Client = Me.GridControl1
        Me.SearchControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchControl1.Location = New System.Drawing.Point(0, 0)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Properties.Client = Me.GridControl1
        Me.SearchControl1.Properties.NullValuePrompt = "Escriba el texto a buscar y presione ENTER"
        Me.SearchControl1.Size = New System.Drawing.Size(645, 22)
        Me.SearchControl1.TabIndex = 1
        '
        'RepositoryItemTimeSpanEdit1
        '
        Me.RepositoryItemTimeSpanEdit1.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit1.Name = "RepositoryItemTimeSpanEdit1"
        '
        'RepositoryItemTimeSpanEdit2
        '
        Me.RepositoryItemTimeSpanEdit2.AutoHeight = False
        Me.RepositoryItemTimeSpanEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeSpanEdit2.Name = "RepositoryItemTimeSpanEdit2"
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'RepositoryItemTimeEdit2
        '
        Me.RepositoryItemTimeEdit2.AutoHeight = False
        Me.RepositoryItemTimeEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit2.Name = "RepositoryItemTimeEdit2"
        '
        'frmHorariosBusqueda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 345)
        Me.ControlBox = False
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.SearchControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmHorariosBusqueda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Busqueda de horarios"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VListaHorariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeSpanEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AdminNETDataSet As DX_AdminRelojes.AdminNETDataSet
    Friend WithEvents VListaHorariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VListaHorariosTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vListaHorariosTableAdapter
    Friend WithEvents colIdHorario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoHorario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoHorario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTiempo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAsignaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHoraInicial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHoraFinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents RepositoryItemTimeSpanEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit
    Friend WithEvents RepositoryItemTimeSpanEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents RepositoryItemTimeEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
End Class
