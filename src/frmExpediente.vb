' Declares the designer-managed members of a DevExpress ribbon form. A binding source and table
' adapter pair is declared for the vTiempoExtra view, alongside grid columns named after its
' fields. Two binding sources and a table adapter are declared for vArchivoEmpleados, next to a
' second grid. The form also declares ribbon pages, groups and buttons, and a file dialog. Each
' WithEvents field lets Handles clauses bind to that component's events, and three plain fields at
' the end hold form-level state.
Imports System.Security.Cryptography
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmExpediente
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Binding source paired by name with the vTiempoExtra table adapter on the next line; both are
    ''' typed against AdminNETDataSet.
    ''' </summary>
    Friend WithEvents VTiempoExtraBindingSource As BindingSource
    Friend WithEvents VTiempoExtraTableAdapter As AdminNETDataSetTableAdapters.vTiempoExtraTableAdapter
    ''' <summary>
    ''' The grid columns for the vTiempoExtra view run from here through colEstatus1.
    ''' </summary>
    Friend WithEvents colIdHoraExtra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeriodo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHorasExtraCap As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHorasExtraAuto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiferenciaHoras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosExcluidos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstatus1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRegistraTiempo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDescargaHoras As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDescargaVacaciones As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Second grid and its view; the columns just below it are named after vArchivoEmpleados
    ''' fields.
    ''' </summary>
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents VArchivoEmpleadosBindingSource As BindingSource
    Friend WithEvents VArchivoEmpleadosTableAdapter As AdminNETDataSetTableAdapters.vArchivoEmpleadosTableAdapter
    Friend WithEvents colIdEmpleado3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExtension As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A second binding source named for the same vArchivoEmpleados view, so two bindings over that
    ''' view can exist side by side.
    ''' </summary>
    Friend WithEvents VArchivoEmpleadosBindingSource1 As BindingSource
    Friend WithEvents btnArchivoAdjunta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnArchivoAbrir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnArchivoAbre As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnArchivoOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnArchivoDescarga As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnArchivoEliminar As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' As a WithEvents field, the dialog can raise events to Handles clauses.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As OpenFileDialog

    ''' <summary>
    ''' Dim at class level makes these fields private to the form. The integers start at 0 and the
    ''' Boolean starts at False until code assigns them.
    ''' </summary>
    Dim iIdEmpleado As Integer
    Dim iIdHorarioAsignacion As Integer
    Dim bIdLoading As Boolean
End Class
