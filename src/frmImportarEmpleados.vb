Imports DataBase_Functions
Imports DX_AdminRelojes.clsFunciones

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImportarEmpleados
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, when disposing is True; on the
        ' finalizer path other managed objects are left alone, and AndAlso skips the call while
        ' components is Nothing.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        ' The base RibbonForm disposal runs on both paths, after the container has been released,
        ' so the form frees its own resources whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the Private fields further down, these are declared WithEvents, so Handles clauses
    ''' elsewhere in this partial class can attach to their events.
    ''' </summary>
    Friend WithEvents colClabeInterbancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBancoPagoElectronico As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSucursalPagoElectronico As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCalle As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumExt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumInt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colColonia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodigoPostal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCiudad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTelefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCorreoElectronico As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNombrePadre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreMadre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bMunicipios As System.Windows.Forms.BindingSource
    Friend WithEvents VMunicipiosTableAdapter As AdminNETDataSetTableAdapters.vMunicipiosTableAdapter
    ''' <summary>
    ''' A RepositoryItemLookUpEdit is an in-place editor that grid columns use by referencing it; it
    ''' is not a standalone control on the form.
    ''' </summary>
    Friend WithEvents lstMunicipios As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' A BarButtonItem raises ItemClick each time it is pressed and keeps no state between clicks.
    ''' </summary>
    Friend WithEvents btnValidar As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarCheckItem keeps a Checked value that flips on each click, so code can read it later
    ''' instead of only reacting to the click.
    ''' </summary>
    Friend WithEvents chComprobar As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' These fields are not declared WithEvents, so no Handles clause can attach to their events.
    ''' Each one stays Nothing, or False for the Booleans, until code assigns it.
    ''' </summary>
    Private mTable As DataTable
    Private Documento As CURP_DocumentoProbatorio
    Private Empleados As clsEmpleados

End Class
