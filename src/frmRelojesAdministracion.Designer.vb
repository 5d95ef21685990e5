<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelojesAdministracion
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRelojesAdministracion))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnNuevoReloj = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDepurar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUsuarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBorrarUsuarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBorradoTotal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistrarUsuarios = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RelojesChecadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminNETDataSet = New DX_AdminRelojes.AdminNETDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdReloj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoConexion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuertoSerial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuerto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVelocidadTransferencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroMaquina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreDominio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RelojesChecadoresTableAdapter = New DX_AdminRelojes.AdminNETDataSetTableAdapters.RelojesChecadoresTableAdapter()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelojesChecadoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminNETDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnNuevoReloj, Me.btnDepurar, Me.btnUsuarios, Me.btnBorrarUsuarios, Me.btnBorradoTotal, Me.btnRegistrarUsuarios})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 9
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(991, 155)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnNuevoReloj
        '
        Me.btnNuevoReloj.Caption = "Registrar reloj"
        Me.btnNuevoReloj.Id = 1
        Me.btnNuevoReloj.ImageOptions.Image = CType(resources.GetObject("btnNuevoReloj.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNuevoReloj.ImageOptions.LargeImage = CType(resources.GetObject("btnNuevoReloj.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNuevoReloj.Name = "btnNuevoReloj"
        '
        'btnDepurar
        '
        Me.btnDepurar.Caption = "Depurar usuarios"
        Me.btnDepurar.Id = 2
        Me.btnDepurar.ImageOptions.Image = CType(resources.GetObject("btnDepurar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDepurar.ImageOptions.LargeImage = CType(resources.GetObject("btnDepurar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDepurar.Name = "btnDepurar"
        ToolTipTitleItem1.Text = "Depuración de usuarios"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Elimina de todos los relojes, los usuarios que no estan relacionados  a ningún em" &
    "pleado, asi como los usuarios que corresponden a empleados que ya no laboran en " &
    "la empresa"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnDepurar.SuperTip = SuperToolTip1
        '
        'btnUsuarios
        '
        Me.btnUsuarios.Caption = "Detalle de usuarios"
        Me.btnUsuarios.Id = 5
        Me.btnUsuarios.ImageOptions.Image = CType(resources.GetObject("btnUsuarios.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUsuarios.ImageOptions.LargeImage = CType(resources.GetObject("btnUsuarios.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUsuarios.Name = "btnUsuarios"
        '
        'btnBorrarUsuarios
        '
        Me.btnBorrarUsuarios.Caption = "Borrar datos"
        Me.btnBorrarUsuarios.Id = 6
        Me.btnBorrarUsuarios.ImageOptions.Image = CType(resources.GetObject("btnBorrarUsuarios.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBorrarUsuarios.ImageOptions.LargeImage = CType(resources.GetObject("btnBorrarUsuarios.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBorrarUsuarios.Name = "btnBorrarUsuarios"
        ToolTipTitleItem2.Text = "Borrado de datos"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = resources.GetString("ToolTipItem2.Text")
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnBorrarUsuarios.SuperTip = SuperToolTip2
        '
        'btnBorradoTotal
        '
        Me.btnBorradoTotal.Caption = "Borrar todo"
        Me.btnBorradoTotal.Id = 7
        Me.btnBorradoTotal.ImageOptions.Image = CType(resources.GetObject("btnBorradoTotal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBorradoTotal.ImageOptions.LargeImage = CType(resources.GetObject("btnBorradoTotal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBorradoTotal.Name = "btnBorradoTotal"
        ToolTipTitleItem3.Text = "Borrado total"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = resources.GetString("ToolTipItem3.Text")
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnBorradoTotal.SuperTip = SuperToolTip3
        '
        'btnRegistrarUsuarios
        '
        Me.btnRegistrarUsuarios.Caption = "Registrar usuarios"
        Me.btnRegistrarUsuarios.Id = 8
        Me.btnRegistrarUsuarios.ImageOptions.SvgImage = CType(resources.GetObject("btnRegistrarUsuarios.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRegistrarUsuarios.Name = "btnRegistrarUsuarios"
        ToolTipTitleItem4.Text = "Registro de usuarios"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Proceso de registro de usuarios en los relojes checadores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este proceso, envia a los" &
    " relojes los usuarios existentes en la base de datos y que no se encuentran en l" &
    "os diversos relojes"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnRegistrarUsuarios.SuperTip = SuperToolTip4
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Inicio"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNuevoReloj)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnUsuarios)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDepurar, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnBorrarUsuarios)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnBorradoTotal)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRegistrarUsuarios, True)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Usuarios"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 647)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(991, 23)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RelojesChecadoresBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 155)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(991, 492)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'RelojesChecadoresBindingSource
        '
        Me.RelojesChecadoresBindingSource.DataMember = "RelojesChecadores"
        Me.RelojesChecadoresBindingSource.DataSource = Me.AdminNETDataSet
        '
        'AdminNETDataSet
        '
        Me.AdminNETDataSet.DataSetName = "AdminNETDataSet"
        Me.AdminNETDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdReloj, Me.colDescripcion, Me.colTipoConexion, Me.colIP, Me.colPuertoSerial, Me.colPuerto, Me.colVelocidadTransferencia, Me.colNumeroMaquina, Me.colNombreDominio})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colIdReloj
        '
        Me.colIdReloj.FieldName = "IdReloj"
        Me.colIdReloj.Name = "colIdReloj"
        Me.colIdReloj.OptionsColumn.AllowEdit = False
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 0
        Me.colDescripcion.Width = 630
        '
        'colTipoConexion
        '
        Me.colTipoConexion.FieldName = "TipoConexion"
        Me.colTipoConexion.Name = "colTipoConexion"
        Me.colTipoConexion.OptionsColumn.AllowEdit = False
        Me.colTipoConexion.OptionsColumn.AllowSize = False
        Me.colTipoConexion.OptionsColumn.FixedWidth = True
        '
        'colIP
        '
        Me.colIP.FieldName = "IP"
        Me.colIP.Name = "colIP"
        Me.colIP.OptionsColumn.AllowEdit = False
        Me.colIP.OptionsColumn.AllowSize = False
        Me.colIP.OptionsColumn.FixedWidth = True
        Me.colIP.Visible = True
        Me.colIP.VisibleIndex = 1
        '
        'colPuertoSerial
        '
        Me.colPuertoSerial.AppearanceHeader.Options.UseTextOptions = True
        Me.colPuertoSerial.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPuertoSerial.FieldName = "PuertoSerial"
        Me.colPuertoSerial.Name = "colPuertoSerial"
        Me.colPuertoSerial.OptionsColumn.AllowEdit = False
        Me.colPuertoSerial.OptionsColumn.AllowSize = False
        Me.colPuertoSerial.OptionsColumn.FixedWidth = True
        Me.colPuertoSerial.Visible = True
        Me.colPuertoSerial.VisibleIndex = 2
        '
        'colPuerto
        '
        Me.colPuerto.AppearanceHeader.Options.UseTextOptions = True
        Me.colPuerto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPuerto.FieldName = "Puerto"
        Me.colPuerto.Name = "colPuerto"
        Me.colPuerto.OptionsColumn.AllowEdit = False
        Me.colPuerto.OptionsColumn.AllowSize = False
        Me.colPuerto.OptionsColumn.FixedWidth = True
        Me.colPuerto.Visible = True
        Me.colPuerto.VisibleIndex = 3
        '
        'colVelocidadTransferencia
        '
        Me.colVelocidadTransferencia.AppearanceHeader.Options.UseTextOptions = True
        Me.colVelocidadTransferencia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVelocidadTransferencia.Caption = "Velocidad"
        Me.colVelocidadTransferencia.FieldName = "VelocidadTransferencia"
        Me.colVelocidadTransferencia.Name = "colVelocidadTransferencia"
        Me.colVelocidadTransferencia.OptionsColumn.AllowEdit = False
        Me.colVelocidadTransferencia.OptionsColumn.AllowSize = False
        Me.colVelocidadTransferencia.OptionsColumn.FixedWidth = True
        Me.colVelocidadTransferencia.Visible = True
        Me.colVelocidadTransferencia.VisibleIndex = 4
        '
        'colNumeroMaquina
        '
        Me.colNumeroMaquina.FieldName = "NumeroMaquina"
        Me.colNumeroMaquina.Name = "colNumeroMaquina"
        Me.colNumeroMaquina.OptionsColumn.AllowEdit = False
        Me.colNumeroMaquina.OptionsColumn.AllowSize = False
        Me.colNumeroMaquina.OptionsColumn.FixedWidth = True
        '
        'colNombreDominio
        '
        Me.colNombreDominio.FieldName = "NombreDominio"
        Me.colNombreDominio.Name = "colNombreDominio"
        Me.colNombreDominio.OptionsColumn.AllowEdit = False
        Me.colNombreDominio.OptionsColumn.AllowSize = False
        Me.colNombreDominio.OptionsColumn.FixedWidth = True
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'RelojesChecadoresTableAdapter
        '
        Me.RelojesChecadoresTableAdapter.ClearBeforeFill = True
        '
        'frmRelojesAdministracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmRelojesAdministracion"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Administración de relojes checadores"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelojesChecadoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents AdminNETDataSet As AdminNETDataSet
    Friend WithEvents RelojesChecadoresBindingSource As BindingSource
    Friend WithEvents RelojesChecadoresTableAdapter As AdminNETDataSetTableAdapters.RelojesChecadoresTableAdapter
    Friend WithEvents colIdReloj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoConexion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuertoSerial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuerto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVelocidadTransferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroMaquina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreDominio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNuevoReloj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDepurar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUsuarios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBorrarUsuarios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBorradoTotal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnRegistrarUsuarios As DevExpress.XtraBars.BarButtonItem
End Class
