<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdministracionVacaciones
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grbVacacionesPeriodo As GroupBox
    Friend WithEvents txtTotalRequerido As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grdVacationDays As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdVacationsPeriod As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblTotalDias As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFFDia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datInicial As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFIDia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDaysApart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grbGenerales As GroupBox
    Friend WithEvents txtDiasSaldo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDiasSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiasDisfrutados As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDiasDisfrutados As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiasVacaciones As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDiasVacaciones As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFPVence As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFPVence As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFTPeriodo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFTPeriodo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFIPeriodo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFIPeriodo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNombre As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClean As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDiasRestantes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiasRestantes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDiasFestivos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDiasFeriados As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDomingos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDomingos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grdVacationsLeft As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPeriodLeft As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblTakenDays As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextSabDesc As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
