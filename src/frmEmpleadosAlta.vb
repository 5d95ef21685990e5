' Declares the designer-generated half of a DevExpress ribbon form, holding its editor, layout,
' tab and ribbon button fields plus four working fields that sit outside the designer's list. The
' designer half builds the controls in InitializeComponent and assigns them to these WithEvents
' fields. Event handlers elsewhere in the partial class can then bind to them through Handles
' clauses. The editors are split between a top layout holding a photo, a button-bearing text box,
' a date picker and text boxes, and a tab page holding a second layout of text, combo and spin
' editors.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEmpleadosAlta
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is released only on an explicit Dispose call (disposing True),
        ' and only if some component needed it. On the finalizer path, managed components are left
        ' alone.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        ' Runs on both paths so the base ribbon form can release its own controls and window
        ' handle.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents means code anywhere in the assembly can reach these fields. Assigning a
    ''' new control to one moves any Handles-bound handlers to that control.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents mFoto As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' A ButtonEdit is a text box with embedded buttons whose clicks raise ButtonClick, unlike the
    ''' plain TextEdit fields around it.
    ''' </summary>
    Friend WithEvents txtCurp As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtNombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents datNacimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtSexo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLugarNacimiento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Hosts the tab pages. The first page carries LayoutControl2 and the layout groups and items
    ''' declared after it.
    ''' </summary>
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtRFC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHomoclave As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNSS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUMF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lstEstadoCivil As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtTelefono As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A SpinEdit keeps its value as a number rather than text, so code reading it gets a numeric
    ''' EditValue.
    ''' </summary>
    Friend WithEvents txtPostal As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lstEstado As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lstCiudad As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lstMunicipio As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' Despite the txt prefix, this is a ComboBoxEdit like the lst fields, so it is read and filled
    ''' the same way they are.
    ''' </summary>
    Friend WithEvents txtColonia As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInterior As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDirección As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem21 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem13 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem14 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem27 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The ribbon page and bar buttons are ribbon items rather than layout controls. Their clicks
    ''' arrive through the bar item events, not Control.Click.
    ''' </summary>
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReingresar As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Class-level Dim fields are Private. This Integer stays 0 until code in the class assigns it,
    ''' so 0 is its value on a freshly built form.
    ''' </summary>
    Dim mintIdEmpleado As Integer
    ''' <summary>
    ''' Stays Nothing until code in the class creates or assigns an instance, so any use before that
    ''' raises NullReferenceException.
    ''' </summary>
    Dim empleado_Funciones As clsEmpleados
    Dim Empleado As clsEmpleados.EmpleadoDefinicion

    ''' <summary>
    ''' A plain Windows Forms PictureBox, separate from the mFoto PictureEdit. It stays Nothing
    ''' until assigned.
    ''' </summary>
    Dim mPicture As PictureBox
End Class
