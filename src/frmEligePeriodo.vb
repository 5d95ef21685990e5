' Shows a picker dialog: the user chooses an attendance period from a grid, and its start and end
' dates come back through public fields. The constructor first binds a two-row sample customer
' list. The Load handler then replaces it with the periods read through
' Globales.AdminNET.Get_Data. A row click stores the focused row's dates in FechaI and FechaF and
' closes the form, so callers read those fields after the dialog returns.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmEligePeriodo
    ''' <summary>
    ''' Set only by a row click, so they keep their prior value if the form is closed another way.
    ''' </summary>
    Public FechaI As String
    Public FechaF As String

    Public Sub New()
        InitializeComponent()

        ' Cargar información desde GetDataSource()
        GridControl.DataSource = GetDataSource()

        ' Configuración adicional si es necesario
        Dim DataSource As BindingList(Of Customer) = GetDataSource()
        GridControl.DataSource = DataSource
        ' This count is replaced in Load once the period table is bound.
        bsiRecordsCount.Caption = "RECORDS : " & DataSource.Count
    End Sub

    Private Sub bbiPrintPreview_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiPrintPreview.ItemClick
        GridControl.ShowRibbonPrintPreview()
    End Sub

    Public Class Customer
        <Key, Display(AutoGenerateField:=False)>
        Public Property ID() As Integer
        <Required>
        Public Property Name() As String
        Public Property Address() As String
        Public Property City() As String
        Public Property State() As String
        <Display(Name:="Zip Code")>
        Public Property ZipCode() As String
        Public Property Phone() As String
    End Class

    Public Function GetDataSource() As BindingList(Of Customer)
        Dim customerList As BindingList(Of Customer) = New BindingList(Of Customer)()
        customerList.Add(New Customer() With {.ID = 1, .Name = "ACME", .Address = "2525 E El Segundo Blvd", .City = "El Segundo", .State = "CA", .ZipCode = "90245", .Phone = "(310) 536-0611"})
        customerList.Add(New Customer() With {.ID = 2, .Name = "Electronics Depot", .Address = "2455 Paces Ferry Road NW", .City = "Atlanta", .State = "GA", .ZipCode = "30339", .Phone = "(800) 595-3232"})
        Return customerList
    End Function

    Private Sub frmEligePeriodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Periods with Estatus 0 are left out, and the column names must match those read in
        ' GridView2_RowClick.
        Dim dtDias As DataTable = Globales.AdminNET.Get_Data("SELECT IdPeriodo,Estatus,FechaInicial,FechaFinal FROM ListaAsistenciaPeriodos WHERE Estatus <> 0", "ListaAsistenciaPeriodos")
        GridControl.DataSource = dtDias
        bsiRecordsCount.Caption = "RECORDS : " & dtDias.Rows.Count
    End Sub


    Private Sub GridView2_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView2.RowClick
        ' Reads the focused row rather than e.RowHandle, and Convert.ToString turns a DBNull date
        ' into an empty string.
        FechaI = Convert.ToString(Me.GridView2.GetRowCellValue(Me.GridView2.FocusedRowHandle, "FechaInicial"))
        FechaF = Convert.ToString(Me.GridView2.GetRowCellValue(Me.GridView2.FocusedRowHandle, "FechaFinal"))
        Close()

    End Sub
End Class
