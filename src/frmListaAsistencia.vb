' Declares the designer-generated half of a DevExpress ribbon form, along with the state shared by
' the rest of its partial class. The controls are an advanced banded grid view with its bands and
' columns, table adapters and binding sources for lookup data, repository editors for grid cells,
' ribbon items, a Windows Forms timer and an Excel automation handle. All are WithEvents fields,
' so other members of the class can attach handlers with Handles clauses. The plain fields below
' them give every member of the class one common set of period, cursor and Excel values.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Microsoft.Office.Interop.Excel
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports CrystalDecisions.Shared
Imports System.Drawing.Drawing2D
Imports System.Runtime.ConstrainedExecution

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit Dispose (disposing True),
        ' because during finalization the contained components may already have been collected; a
        ' form built with no designer components leaves it Nothing and skips this step.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        ' The base call always runs, after the container, so the RibbonForm releases its own
        ' window and child controls whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each of these columns is declared Friend WithEvents, so code anywhere in the assembly can
    ''' reach it and the class can handle its events declaratively.
    ''' </summary>
    Friend WithEvents colcodigoempleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colnombrelargo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldepartamento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colpuesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Seven day columns, one per weekday position, sit beside the employee columns in the same
    ''' banded view.
    ''' </summary>
    Friend WithEvents coldia1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldia2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldia3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldia4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldia5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldia6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldia7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOpciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' The banded columns are laid out under the GridBand fields that follow; a band groups columns
    ''' under one shared header.
    ''' </summary>
    Friend WithEvents AdvBandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    ''' <summary>
    ''' Typed table adapters fill tables of the AdminNETDataSet; the two binding sources below
    ''' expose data to the lookup editors.
    ''' </summary>
    Friend WithEvents VListaAsitenciaDetalleTableAdapter1 As AdminNETDataSetTableAdapters.vListaAsitenciaDetalleTableAdapter
    Friend WithEvents bindDepartamentos As System.Windows.Forms.BindingSource
    Friend WithEvents bindPuestos As System.Windows.Forms.BindingSource
    Friend WithEvents VDepartamentosTableAdapter As AdminNETDataSetTableAdapters.vDepartamentosTableAdapter
    Friend WithEvents PuestosTableAdapter As AdminNETDataSetTableAdapters.PuestosTableAdapter
    ''' <summary>
    ''' Repository items are editor templates that the grid instantiates per cell instead of
    ''' individual controls, so one lookup or button definition serves every row.
    ''' </summary>
    Friend WithEvents btnMasOpciones As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents lstDepartamentos As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents lstPuestos As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colidempleado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoIncidente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHoraInicial_LaboresFija As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHoraInicial_LaboresMarcada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHoraInicial_LaboresDiferencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMinutosRetardo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHoraInicial_ComidaFija As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHoraFinal_ComidaFija As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHoraInicial_ComidaMarcada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHoraFinal_ComidaMarcada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHoraFinal_LaboresFija As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHoraFinal_LaboresMarcada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTiempoExtra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colMinutosLaboresFijo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMinutosLaboresMarcado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMinutosLaboresDiferencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colMotivoAusencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' These BarCheckItems hold a checked state of their own that code can read as a filter or
    ''' option flag.
    ''' </summary>
    Friend WithEvents chCastigo As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chMostrarTodo As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chNoIncidentes As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnAutorizaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' This timer raises Tick on the UI thread, so its handlers may touch controls directly without
    ''' invoking.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnReporteIncidencias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTExtra As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Class-level Dim fields are Private and start at their type defaults: False, 0, Nothing or
    ''' the default Date, until a member assigns them.
    ''' </summary>
    Dim IsLoading As Boolean
    ''' <summary>
    ''' The period id, the two boundary dates and the status are stored together, so members that
    ''' run later read the same period without requerying it.
    ''' </summary>
    Dim mIdPeriodo As Integer
    Dim mdatFechaInicial As Date
    Dim mdatFechaFinal As Date
    Dim mEstatus As Integer
    ''' <summary>
    ''' Stays Nothing until an instance is assigned, so any member that uses it must run after that
    ''' assignment.
    ''' </summary>
    Dim Lista As clsListaAsistencia


    ''' <summary>
    ''' A remembered row index and column position, both 0 until set.
    ''' </summary>
    Dim mIndex As Integer
    Dim mCol As Integer

    ''' <summary>
    ''' The Excel Application, Workbook and Worksheet form a chain of COM objects; holding them as
    ''' fields keeps one instance alive across calls instead of one per method.
    ''' </summary>
    Dim appXL As Microsoft.Office.Interop.Excel.Application
    Dim wbXl As Microsoft.Office.Interop.Excel.Workbook
    Dim shXL As Microsoft.Office.Interop.Excel.Worksheet
    ''' <summary>
    ''' A sheet name kept as text next to the Excel objects that use it.
    ''' </summary>
    Dim strHoja As String
    ''' <summary>
    ''' An option flag that is False until something sets it.
    ''' </summary>
    Dim mBolImportarUltimasChecadas As Boolean

    ''' <summary>
    ''' A reference to another form instance, shared by the class's members.
    ''' </summary>
    Dim objForm As System.Windows.Forms.Form


    ''' <summary>
    ''' A Boolean flag, False at construction.
    ''' </summary>
    Dim blnAbierto As Boolean

End Class
