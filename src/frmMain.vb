' Designer half of the main ribbon form: disposes its component container when the form is
' disposed, and declares the form's designer items and a few private state fields.
Imports DX_AdminRelojes.MainModule
Imports FuncionesGlobales
Imports DevExpress.XtraBars
Imports AdminRelojes
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports Core
Imports DevExpress.XtraEditors.Controls
Imports DX_AdminRelojes.CustomMod
Imports DevExpress.Export
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Behaviors
Imports DevExpress.XtraBars.ToastNotifications
Imports System.Net.Mail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose passes disposing as True, so the component container is
        ' released then and never from the finalizer; it stays Nothing if the form holds no
        ' components.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        ' Runs in both cases so the ribbon form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle these items' events with Handles clauses.
    ''' </summary>
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager

    Private IsLoading As Boolean
    Dim ArchivoImportar As String
    ''' <summary>
    ''' Until assigned, both dates hold Date.MinValue and rReloj holds Nothing.
    ''' </summary>
    Dim dHoraInicial As Date
    Dim dHoraFinal As Date
    Dim rReloj As DataRow
    Dim mTipoNotificacion As Integer

End Class
