<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuariosRelojBusqueda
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
        components = New ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VUsuariosRelojesBindingSource = New BindingSource(components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colClaveReloj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNomHuella = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTieneHuella = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colTieneRostro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colRelojOrigen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.VUsuariosRelojesTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.vUsuariosRelojesTableAdapter()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        CType(Me.GridControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VUsuariosRelojesBindingSource, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VUsuariosRelojesBindingSource
        Me.GridControl1.Dock = DockStyle.Fill
        Me.GridControl1.Location = New Point(0, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3})
        Me.GridControl1.Size = New Size(795, 283)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VUsuariosRelojesBindingSource
        '
        Me.VUsuariosRelojesBindingSource.DataMember = "vUsuariosRelojes"
        Me.VUsuariosRelojesBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colClaveReloj, Me.colNombre, Me.colNomHuella, Me.colTieneHuella, Me.colTieneRostro, Me.colRelojOrigen})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colClaveReloj
        '
        Me.colClaveReloj.AppearanceCell.Options.UseTextOptions = True
        Me.colClaveReloj.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClaveReloj.AppearanceHeader.Options.UseTextOptions = True
        Me.colClaveReloj.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClaveReloj.FieldName = "ClaveReloj"
        Me.colClaveReloj.Name = "colClaveReloj"
        Me.colClaveReloj.OptionsColumn.AllowEdit = False
        Me.colClaveReloj.OptionsColumn.AllowSize = False
        Me.colClaveReloj.OptionsColumn.FixedWidth = True
        Me.colClaveReloj.Visible = True
        Me.colClaveReloj.VisibleIndex = 0
        Me.colClaveReloj.Width = 70
        '
        'colNombre
        '
        Me.colNombre.AppearanceHeader.Options.UseTextOptions = True
        Me.colNombre.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.OptionsColumn.AllowEdit = False
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 1
        Me.colNombre.Width = 265
        '
        'colNomHuella
        '
        Me.colNomHuella.FieldName = "NomHuella"
        Me.colNomHuella.Name = "colNomHuella"
        Me.colNomHuella.OptionsColumn.AllowEdit = False
        Me.colNomHuella.Visible = True
        Me.colNomHuella.VisibleIndex = 2
        Me.colNomHuella.Width = 265
        '
        'colTieneHuella
        '
        Me.colTieneHuella.AppearanceCell.Options.UseTextOptions = True
        Me.colTieneHuella.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTieneHuella.AppearanceHeader.Options.UseTextOptions = True
        Me.colTieneHuella.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTieneHuella.Caption = "Huella"
        Me.colTieneHuella.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colTieneHuella.FieldName = "TieneHuella"
        Me.colTieneHuella.Name = "colTieneHuella"
        Me.colTieneHuella.OptionsColumn.AllowEdit = False
        Me.colTieneHuella.OptionsColumn.AllowSize = False
        Me.colTieneHuella.OptionsColumn.FixedWidth = True
        Me.colTieneHuella.Visible = True
        Me.colTieneHuella.VisibleIndex = 3
        Me.colTieneHuella.Width = 50
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colTieneRostro
        '
        Me.colTieneRostro.AppearanceCell.Options.UseTextOptions = True
        Me.colTieneRostro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTieneRostro.AppearanceHeader.Options.UseTextOptions = True
        Me.colTieneRostro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTieneRostro.Caption = "Rostro"
        Me.colTieneRostro.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.colTieneRostro.FieldName = "TieneRostro"
        Me.colTieneRostro.Name = "colTieneRostro"
        Me.colTieneRostro.OptionsColumn.AllowEdit = False
        Me.colTieneRostro.OptionsColumn.AllowSize = False
        Me.colTieneRostro.OptionsColumn.FixedWidth = True
        Me.colTieneRostro.Visible = True
        Me.colTieneRostro.VisibleIndex = 4
        Me.colTieneRostro.Width = 50
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ValueChecked = 1
        Me.RepositoryItemCheckEdit3.ValueUnchecked = 0
        '
        'colRelojOrigen
        '
        Me.colRelojOrigen.FieldName = "RelojOrigen"
        Me.colRelojOrigen.Name = "colRelojOrigen"
        Me.colRelojOrigen.OptionsColumn.AllowEdit = False
        Me.colRelojOrigen.Visible = True
        Me.colRelojOrigen.VisibleIndex = 5
        Me.colRelojOrigen.Width = 321
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'VUsuariosRelojesTableAdapter
        '
        Me.VUsuariosRelojesTableAdapter.ClearBeforeFill = True
        '
        'SearchControl1
        '
        Me.SearchControl1.Client = Me.GridControl1
        Me.SearchControl1.Dock = DockStyle.Top
        Me.SearchControl1.Location = New Point(0, 0)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Properties.Client = Me.GridControl1
        Me.SearchControl1.Properties.NullValuePrompt = "Escriba el texto a buscar y presione ENTER"
        Me.SearchControl1.Size = New Size(795, 22)
        Me.SearchControl1.TabIndex = 1
        '
        'frmUsuariosRelojBusqueda
        '
        Me.AutoScaleDimensions = New SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(795, 305)
        Me.ControlBox = False
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.SearchControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Name = "frmUsuariosRelojBusqueda"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Lista de usuarios existentes en los relojes checadores"
        CType(Me.GridControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VUsuariosRelojesBindingSource, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminNETDataSet, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl1.Properties, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AdminNETDataSet As DX_AdminRelojes.AdminNETDataSet
    Friend WithEvents VUsuariosRelojesBindingSource As BindingSource
    Friend WithEvents VUsuariosRelojesTableAdapter As DX_AdminRelojes.AdminNETDataSetTableAdapters.vUsuariosRelojesTableAdapter
    Friend WithEvents colClaveReloj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNomHuella As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTieneHuella As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTieneRostro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRelojOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
