Partial Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalcular As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCerrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDescarga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents chRetardos As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chVacaciones As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chSinRegistro As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chRetAcum As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chDescansos As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chSinIncidentes As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chFaltas As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chOtros As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chTiempo As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chIncapacidades As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chPermisos As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents backRefrescar As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents backExcel As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnMarcaPermiso As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnMarcaDescanso As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRevierte As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtSalidaReportes As DevExpress.XtraBars.BarEditItem
    Friend WithEvents txtSalida As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraFolderBrowserDialog1 As DevExpress.XtraEditors.XtraFolderBrowserDialog
    Friend WithEvents lblStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdminNETDataSet As AdminNETDataSet
    Friend WithEvents VListaAsistenciaBindingSource As BindingSource
    Friend WithEvents VListaAsistenciaTableAdapter As AdminNETDataSetTableAdapters.vListaAsistenciaTableAdapter
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colidempleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
End Class
