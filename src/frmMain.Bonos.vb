' Handles the main form's ribbon, grid and timer events for authorization toasts, the bonus
' catalog, the bonus, overtime and period windows, and an Excel export of pending bonuses. The
' toast path has two steps. UpdateToastContent adds action buttons to the toast XML, and Activated
' later receives the clicked button's arguments string and acts on it. Most windows are gated by
' IdPerfiles and kept in form-level fields, so a second click reuses the open window instead of
' creating another. The export pivots bonus detail rows into one spreadsheet row per employee,
' with one column per catalog bonus.
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports DataBase_Functions
Imports System.Xml
Imports DevExpress.XtraBars.ToastNotifications
Imports DevExpress.XtraEditors

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

    End Sub

    Private Sub ToastNotificationsManager1_Activated(sender As Object, e As ToastNotificationEventArgs) Handles ToastNotificationsManager1.Activated
        ' The Arguments value is the "arguments" attribute written in UpdateToastContent, so the
        ' strings compared here must match those exactly.
        Dim args As ToastNotificationActivatedEventArgs = TryCast(e, ToastNotificationActivatedEventArgs)
        If args.Arguments = "Abrir" Then
            Dim fAutorizaciones As frmListaAutorizaciones
            fAutorizaciones = New frmListaAutorizaciones
            fAutorizaciones.ShowDialog()
        Else
            ' Evento starts at 0, so any argument other than "Rechazar" or "Autorizar" writes 0.
            ' "Rechazar" writes -1 and "Autorizar" writes 1.
            Dim Evento As Integer = 0
            Select Case args.Arguments
                Case "Rechazar"
                    Evento = -1
                Case "Autorizar"
                    Evento = 1
            End Select
            ' The notification ID is compared as quoted text with single quotes doubled, so only
            ' the row whose IdNotificacion matches this toast is updated.
            Globales.AdminNET.Execute_SQL("Update Notificaciones set Evento=" & Evento & " where IdNotificacion='" & e.NotificationID.ToString().Replace("'", "''") & "'")
        End If
    End Sub

    ''' <summary>
    ''' Builds a generic toast with fixed texts under the ID "Note1". Before it is displayed, the
    ''' manager raises UpdateToastContent, which adds the buttons.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        'Notificación
        Dim toast As ToastNotification = New ToastNotification With {.ID = "Note1", _
                .Header = "Sucursal Hidalgo", _
                .Body = "Permiso - Juan Pérez Gómez", _
                .Body2 = "Registrado por Ana Ruiz Soto", _
                 .Template = ToastNotificationTemplate.Generic, _
                .AttributionText = "Autorizaciones pendientes"}
        ToastNotificationsManager1.ShowNotification(toast)
    End Sub

    Private Sub ToastNotificationsManager1_UpdateToastContent(sender As Object, e As UpdateToastContentEventArgs) Handles ToastNotificationsManager1.UpdateToastContent
        'Botón para DX
        Dim doc As XmlDocument = e.ToastContent
        ' Takes the first toast element. The actions element is appended as its child, which is
        ' where the toast schema expects buttons.
        Dim toastElement As XmlElement = doc.GetElementsByTagName("toast").OfType(Of XmlElement)().FirstOrDefault()
        Dim actionsElement As XmlElement = doc.CreateElement("actions")
        toastElement.AppendChild(actionsElement)
        Dim e1 As XmlElement = doc.CreateElement("action")
        ' When mTipoNotificacion is 1, three buttons are added (Autorizar, Rechazar, Abrir). Any
        ' other value adds only Abrir, so the toast can open the list but not approve or reject.
        If mTipoNotificacion = 1 Then
            actionsElement.AppendChild(e1)
            e1.SetAttribute("content", "Autorizar")
            e1.SetAttribute("arguments", "Autorizar")
            ' A new element is created after each append. Reusing e1 would only overwrite the
            ' attributes of the node already added.
            e1 = doc.CreateElement("action")
            actionsElement.AppendChild(e1)
            e1.SetAttribute("content", "Rechazar")
            e1.SetAttribute("arguments", "Rechazar")
            e1 = doc.CreateElement("action")
            actionsElement.AppendChild(e1)
            e1.SetAttribute("content", "Abrir")
            e1.SetAttribute("arguments", "Abrir")
        Else
            actionsElement.AppendChild(e1)
            e1.SetAttribute("content", "Abrir")
            e1.SetAttribute("arguments", "Abrir")
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick asks BuscaNuevasAutorizaciones to check again with argument 1, so the timer
        ' interval sets how often new authorizations are looked for.
        BuscaNuevasAutorizaciones(1)
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim IdEmpleado As Integer
        Dim nFila As Integer
        ' Reads the idempleado column of the focused row, not the clicked point, and opens the
        ' employee form non-modally for that id.
        nFila = GridView1.FocusedRowHandle
        IdEmpleado = GridView1.GetRowCellValue(nFila, "idempleado")
        Dim frm As New frmEmpleadosAlta
        frm.IdEmpleado = IdEmpleado
        frm.Show()
    End Sub

    ''' <summary>
    ''' Abre el expediente vacio (IdEmpleado 0, "Alta de empleado"): con el CURP que se capture
    ''' carga al empleado que ya lo tiene o da de alta uno nuevo.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Abre_ExpedienteEmpleado(0)
    End Sub

    Private Sub BackstageViewButtonItem1_ItemClick_1(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewButtonItem1.ItemClick
        RibbonControl.HideApplicationButtonContentControl()

        ' Profiles above 1 cannot open the dashboard. Once fDash is set, later clicks do nothing,
        ' and unlike the other windows the dashboard is not activated.
        If IdPerfiles > 1 Then Exit Sub

        If fDash Is Nothing Then
            fDash = New frmDashboard
            fDash.Show()
        End If
    End Sub

    Private Sub GridControl6_Click(sender As Object, e As EventArgs) Handles GridControl6.Click

    End Sub

    Private Sub GridView5_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView5.RowClick

    End Sub

    Private Sub GridView5_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView5.RowCellClick
        ' Only profiles 1 and 4 can edit. The clicked row's IdBono goes to the modal form, and the
        ' catalog adapter is refilled only on OK so the grid shows the saved change.
        If IdPerfiles = 4 Or IdPerfiles = 1 Then
            Dim IdBono As Integer
            IdBono = GridView5.GetRowCellValue(e.RowHandle, "IdBono")
            Dim fNuevoBono As New frmNuevoBono
            With fNuevoBono
                .IdBono = IdBono
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                    Me.BonosCatalogoTableAdapter.Fill(Me.AdminNETDataSet.BonosCatalogo)
                End If
            End With
        End If
    End Sub

    Private Sub RecentPinItem2_ItemClick_2(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem2.ItemClick
        If IdPerfiles = 4 Or IdPerfiles = 1 Then
            Dim fNuevoBono As New frmNuevoBono
            With fNuevoBono
                ' Passes IdBono 0 instead of a row's id, then refreshes the catalog on OK the same
                ' way the row click does.
                .IdBono = 0
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                    Me.BonosCatalogoTableAdapter.Fill(Me.AdminNETDataSet.BonosCatalogo)
                End If
            End With
        End If
    End Sub

    Private Sub BarButtonItem10_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick

    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick

        ' Profiles 3 and above are turned away silently. Otherwise the stored window is created
        ' once and activated on later clicks.
        If IdPerfiles >= 3 Then Exit Sub

        If fBonos Is Nothing Then
            fBonos = New frmAdministracionBonos()
            fBonos.Show()
        Else
            fBonos.Activate()
        End If

    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick

        If IdPerfiles >= 3 Then Exit Sub

        If fBonosRegistro Is Nothing Then
            fBonosRegistro = New frmBonosRegistro()
            fBonosRegistro.Show()
        Else
            fBonosRegistro.Activate()
        End If
    End Sub

    Private Sub btnDescargaBonos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescargaBonos.ItemClick
        ' Excel is made visible before filling, so the user watches the sheet build while
        ' "Imprimiendo..." sits in A1.
        Dim xlsApp As New Microsoft.Office.Interop.Excel.Application
        xlsApp.Visible = True
        Dim xlsBook As Microsoft.Office.Interop.Excel.Workbook = xlsApp.Workbooks.Add
        Dim xlsSheet As Microsoft.Office.Interop.Excel.Worksheet = xlsBook.ActiveSheet
        Dim Bonos As DataTable

        ' Bonus descriptions, sorted by name, become the header columns starting at column 8.
        ' Their order sets the column layout for every employee row.
        Bonos = AdminNET.Get_Data("select descripcion from BonosCatalogo order by Descripcion", "CatBonos")
        xlsSheet.Cells(1, 1) = "Imprimiendo..."
        xlsSheet.Cells(2, 1) = "Bonos Operativos"
        xlsSheet.Cells(5, 1) = "# Nómina"
        xlsSheet.Cells(5, 2) = "No."
        xlsSheet.Cells(5, 3) = "Empresa"
        xlsSheet.Cells(5, 4) = "Nombre"
        xlsSheet.Cells(5, 5) = "Sucursal"
        xlsSheet.Cells(5, 6) = "Puesto"
        xlsSheet.Cells(5, 7) = "C.C."
        Dim iCol As Integer
        ' With 3 catalog bonuses, the headers fill columns 8 to 10. "Bono a entregar" then lands
        ' in 11 and "Comentarios" in 12, which is the final iCol.
        iCol = 8
        For Each drBono As DataRow In Bonos.Rows
            xlsSheet.Cells(5, iCol) = drBono.Item("descripcion").ToString()
            iCol = iCol + 1
        Next
        xlsSheet.Cells(5, iCol) = "Bono a entregar"
        iCol = iCol + 1
        xlsSheet.Cells(5, iCol) = "Comentarios"
        ' Letra turns a column number into the letter used in range addresses. Here it styles
        ' header row 5 from A to the comments column.
        With xlsSheet.Range("A5", Letra(iCol) & "5")
            .Font.Bold = True
            .VerticalAlignment = Microsoft.Office.Interop.Excel.XlVAlign.xlVAlignCenter
            .HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
            .Font.Color = Color.AliceBlue
            .Interior.Color = Color.DodgerBlue
            .WrapText = True
            .Font.Size = 9
        End With
        'Ancho de columnas
        With xlsSheet.Range("A:A")
            .ColumnWidth = 8
        End With
        With xlsSheet.Range("B:B")
            .ColumnWidth = 4
        End With
        With xlsSheet.Range("C:C")
            .ColumnWidth = 10
        End With
        With xlsSheet.Range("D:D")
            .ColumnWidth = 35
        End With
        With xlsSheet.Range("E:E")
            .ColumnWidth = 20
        End With
        With xlsSheet.Range("F:F")
            .ColumnWidth = 25
        End With
        With xlsSheet.Range("G:G")
            .ColumnWidth = 5
        End With
        ' iCol now points at the comments column, which gets the wide width.
        With xlsSheet.Range(Letra(iCol) & ":" & Letra(iCol))
            .ColumnWidth = 50
        End With

        Dim dt As DataTable, Row As Integer, Cols As Integer, FirstTime As Boolean, Comentarios As String, MontoFila As Double, ColName As String
        ' Only detail rows with Estatus 0 are exported. Ordering by department and then name keeps
        ' each employee's rows consecutive, which the row grouping below depends on.
        dt = AdminNET.Get_Data("select d.Descripcion as Departamento,p.descripcion as Puesto,e.codigoempleado,e.ClaveEmpresa, e.nombrelargo,c.Descripcion as Bono,b.Monto,b.observaciones,c.Monto as MontoBase,b.PorcBono,b.Periodo from bonosdetalle b inner join BonosCatalogo c on b.IdBono=c.IdBono inner join Empleados e on b.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner join puestos p on e.idpuesto=p.idpuesto where b.Estatus=0 order by d.Descripcion,nombrelargo,c.Descripcion", "Bonos")
        Dim NomTmp As String
        ' NomTmp starts as "?" so the first data row always differs and opens the first employee
        ' row. Row starts at the header row 5.
        NomTmp = "?"
        Row = 5
        ' Cols is the last bonus column. With iCol 12, Cols is 10, the total goes in 11 (Cols + 1)
        ' and comments in 12 (Cols + 2).
        Cols = iCol - 2
        FirstTime = True
        Comentarios = ""
        MontoFila = 0
        ColName = ""
        Dim Periodo As String
        For Each Dr As DataRow In dt.Rows
            Periodo = Dr.Item("Periodo").ToString
            ' A new name closes the previous employee's row by writing its accumulated total and
            ' comments, then starts a new row. FirstTime keeps that write from landing on header
            ' row 5.
            If NomTmp <> Dr.Item("nombrelargo").ToString() Then
                If Not FirstTime Then
                    xlsSheet.Cells(Row, Cols + 1) = MontoFila
                    xlsSheet.Cells(Row, Cols + 2) = Comentarios
                End If
                MontoFila = 0
                Row = Row + 1
                xlsSheet.Cells(Row, 1) = Dr.Item("codigoempleado").ToString() 'NoNomina
                ' The sequence number is the row minus the header row, so the first employee (row
                ' 6) gets 1.
                xlsSheet.Cells(Row, 2) = Row - 5
                xlsSheet.Cells(Row, 3) = Dr.Item("ClaveEmpresa").ToString()
                xlsSheet.Cells(Row, 4) = Dr.Item("nombrelargo").ToString
                xlsSheet.Cells(Row, 5) = Dr.Item("Departamento").ToString
                xlsSheet.Cells(Row, 6) = Dr.Item("Puesto").ToString
                ' The cost center is looked up by the department's description, and a null value
                ' is written as 0.
                xlsSheet.Cells(Row, 7) = AdminNET.Select_Int("select ISNULL(CCostos,0) from Departamentos where descripcion='" & Dr.Item("Departamento").ToString.Replace("'", "''") & "'")
                With xlsSheet.Range("A" & Row, Letra(iCol) & Row)
                    .Font.Size = 9
                End With
                ' The currency format covers the bonus columns and the total column, since iCol -
                ' 1 equals Cols + 1.
                With xlsSheet.Range(Letra(8) & Row, Letra(iCol - 1) & Row)
                    .NumberFormat = "$0.00"
                End With
                ' Every bonus column is zeroed first, so bonuses the employee lacks show 0 instead
                ' of blank.
                For nCol As Integer = 8 To Cols
                    xlsSheet.Cells(Row, nCol) = 0
                Next
            End If
            FirstTime = False
            NomTmp = Dr.Item("nombrelargo").ToString()
            ' The row's bonus is matched to a column by the header text in row 5. The amount goes
            ' there with a cell comment holding the base amount and percentage. If no header
            ' matches, the amount is still added to the total below.
            For nCol As Integer = 8 To Cols
                ColName = xlsSheet.Cells(5, nCol).VALUE
                If ColName = Dr.Item("Bono").ToString Then
                    xlsSheet.Cells(Row, nCol) = CDbl(Dr.Item("Monto"))
                    Dim Rango As Microsoft.Office.Interop.Excel.Range = xlsSheet.Range(Letra(nCol) & Row)
                    Rango.AddComment("Tabulador: " & CStr(Dr.Item("MontoBase")) & vbCrLf & "Porc: " & CStr(Dr.Item("PorcBono")) & "%")
                    Exit For
                End If
            Next
            ' The total sums every detail row of the employee, and observations are joined with ",
            ' " in query order.
            MontoFila = MontoFila + CDbl(Dr.Item("Monto"))
            Comentarios = Comentarios & IIf(Comentarios <> "", ", ", "") & Dr.Item("Observaciones").ToString
        Next
        ' After the loop, the last employee's total and comments are written, because no later
        ' name change triggers that write.
        xlsSheet.Cells(Row, Cols + 1) = MontoFila
        xlsSheet.Cells(Row, Cols + 2) = Comentarios

        ' Overwrites the "Imprimiendo..." placeholder in A1 once filling ends.
        xlsSheet.Cells(1, 1) = "Pelletia"
        ' Periodo comes from the last row read; characters 5 to 6 are passed to Mes and characters
        ' 1 to 4 give the year.
        xlsSheet.Cells(3, 1) = "Periodo: " & Mes(CInt(Mid(Periodo, 5, 2))) & " de " & Mid(Periodo, 1, 4)
    End Sub

    Private Sub btnHorasExtra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHorasExtra.ItemClick
        ' Profiles 3 and above get a notice instead of the overtime window.
        If IdPerfiles >= 3 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        End If
        If fHorasExtras Is Nothing Then
            fHorasExtras = New frmTiempoExtra()
            fHorasExtras.Show()
        Else
            fHorasExtras.Activate()
        End If
    End Sub

    Private Sub btnComparativoHE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComparativoHE.ItemClick

    End Sub

    Private Sub btnComparativo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComparativo.ItemClick
        ' Only profiles 1 and 4 may open the comparison. The window is reused through
        ' FComparativoHE.
        If IdPerfiles = 1 Or IdPerfiles = 4 Then
            If FComparativoHE Is Nothing Then
                FComparativoHE = New frmComparativoTiempoExtra()
                FComparativoHE.Show()
            Else
                FComparativoHE.Activate()
            End If
        Else
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnCerrarPeriodo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrarPeriodo.ItemClick
        ' Only profiles 1 and 4 may open the period window. It is reused through FPeriodos.
        If IdPerfiles = 1 Or IdPerfiles = 4 Then
            If FPeriodos Is Nothing Then
                FPeriodos = New frmPeriodos()
                FPeriodos.Show()
            Else
                FPeriodos.Activate()
            End If
        Else
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ' Opens a new modal vacation window on every click, with no profile check.
        Dim fVacaciones As New frmVacaciones
        fVacaciones.ShowDialog()
    End Sub

    Private Sub BindingSourcePersonas_CurrentChanged(sender As Object, e As EventArgs) Handles BindingSourcePersonas.CurrentChanged

    End Sub

    Private Sub BindingSourcePersonas_BindingComplete(sender As Object, e As BindingCompleteEventArgs) Handles BindingSourcePersonas.BindingComplete

    End Sub

    Private Sub BackstageViewTabItem1_SelectedChanged(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewTabItem1.SelectedChanged

    End Sub

    Private Sub BackstageViewTabItem4_SelectedChanged(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewTabItem4.SelectedChanged

    End Sub

    Private Sub SkinDropDownButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SkinDropDownButtonItem1.ItemClick

    End Sub
End Class
