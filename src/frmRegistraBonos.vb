' Lets a user review and edit one employee's monthly bonus amounts per period, then write them
' back to the database. On load, the form finds or creates the open period, lists all periods and
' loads that employee's detail rows into the grid. Grid handlers check edits and recompute each
' amount from its percentage. Saving replaces the stored rows for the current period and employee.
' IsLoading keeps the event handlers quiet until loading ends. iEstatus decides whether a period
' can still be edited, and the enabled state of btnGuarda marks unsaved changes.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraEditors


Public Class frmRegistraBonos
    Dim iIdEmpleado As Integer
    ''' <summary>
    ''' Period key coded as year*100+month, so later code reads the year from the first four digits
    ''' and the month from the last two.
    ''' </summary>
    Dim iPeriodo As Integer
    Dim IsLoading As Boolean = True
    ''' <summary>
    ''' Status of the shown period: 0 means open; the grid blocks editing when it is 1.
    ''' </summary>
    Dim iEstatus As Integer
    ''' <summary>
    ''' True only when the last Guardar call inserted every row without an exception.
    ''' </summary>
    Dim bGuardado As Boolean = False


    ''' <summary>
    ''' Must be set before the form loads, because Load and every query filter on this employee.
    ''' </summary>
    Public WriteOnly Property IdEmpleado() As Integer
        Set(value As Integer)
            iIdEmpleado = value
        End Set
    End Property

    Private Sub frmRegistraBonos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VBonosDetalleTableAdapter.Fill(AdminNETDataSet.vBonosDetalle)
        ' Picks the period whose status is 0; if the query finds none, iPeriodo is 0 and a new one
        ' is created.
        iPeriodo = AdminNET.Select_Int("select periodo from BonosPeriodos where estatus=0")

        If (iPeriodo = 0) Then
            Call CreaPeriodo()
        End If
        Call CargaPeriodos()
        ' Mid turns the integer into text, so this slicing needs a six-digit period value.
        Dim Anio As String = Mid(iPeriodo, 1, 4)
        Dim Mes As String = NombreMes(Mid(iPeriodo, 5, 2))
        Dim NomPeriodo As String = Mes + "-" + Anio
        ' This selection fires SelectedIndexChanged, which returns early because IsLoading is
        ' still True.
        lstPeriodos.SelectedItem = NomPeriodo
        Call CargaDatos()
        ' Cleared last so grid and list handlers only react to user actions.
        IsLoading = False
    End Sub

    Private Sub CreaPeriodo()
        Dim ultimoPeriodo As Integer = AdminNET.Select_Int("select max(Periodo) from BonosPeriodos")
        ' Rolls the highest stored period forward one month: month 12 of year Y becomes month 1 of
        ' year Y+1, and any other month just adds 1.
        Dim Mes As Integer = Mid(ultimoPeriodo, 5, 2)
        Dim Anio As Integer = Mid(ultimoPeriodo, 1, 4)
        If (Mes < 12) Then
            Mes = Mes + 1
        Else
            Mes = 1
            Anio = Anio + 1
        End If
        iPeriodo = Anio * 100 + Mes
        AdminNET.Execute_SQL("insert into BonosPeriodos (periodo,mes,anio,estatus) values (" & iPeriodo & "," & Mes & "," & Anio & ",0)")

    End Sub
    Private Sub CargaPeriodos()
        Dim dtPeriodos As DataTable
        ' Builds each list entry as month name, hyphen, year; lstPeriodos_SelectedIndexChanged
        ' splits on that hyphen.
        dtPeriodos = AdminNET.Get_Data("select dbo.fn_NombreMes(mes)+'-'+cast(anio as nvarchar(4)) as NomPeriodo  from BonosPeriodos", "Periodos")
        For Each Registro As DataRow In dtPeriodos.Rows
            lstPeriodos.Properties.Items.Add(Registro("NomPeriodo"))
        Next
    End Sub

    Private Sub CargaDatos()
        AdminNETDataSet.vBonosDetalle.Clear()
        Dim cn As New SqlConnection(AdminNET.Conexion)

        ' Loads the saved detail rows for this period and employee first.
        Dim daCatalogo As New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & iPeriodo & " and e.idempleado=" & iIdEmpleado, cn)
        daCatalogo.Fill(AdminNETDataSet.vBonosDetalle)

        ' With nothing saved yet, falls back to the bonuses linked to the employee. Fixed bonuses
        ' start at 100% and their full catalog amount, and the rest start at 0%.
        If (AdminNETDataSet.vBonosDetalle.Rows.Count = 0) Then
            daCatalogo = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado where e.idempleado=" & iIdEmpleado, cn)
            daCatalogo.Fill(AdminNETDataSet.vBonosDetalle)
        End If
        iEstatus = AdminNET.Select_Int("select estatus from BonosPeriodos where periodo=" & iPeriodo)
        ' A fresh load counts as having no pending changes.
        btnGuarda.Enabled = False
        If (iEstatus = 0) Then
            lblStatus.Caption = "Listo"
            btnResetear.Enabled = True
        Else
            btnResetear.Enabled = False
            lblStatus.Caption = "El periodo ya esta cerrado. La información mostrada solo es de lectura"
        End If
        bGuardado = False
    End Sub


    Private Sub lstPeriodos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstPeriodos.SelectedIndexChanged
        If (IsLoading = True) Then
            Exit Sub
        End If
        ' An enabled save button means unsaved edits, so the user may save them before the grid is
        ' reloaded.
        If (btnGuarda.Enabled = True) Then
            ' se verifica que no haya cambios pendientes por guardar
            Dim Resultado As DialogResult
            Resultado = XtraMessageBox.Show("¿Deseas guardar los cambios?", "Aviso", MessageBoxButtons.YesNo)
            If (Resultado = DialogResult.Yes) Then
                Call Guardar()
                btnGuarda.Enabled = False
            End If
        End If

        Dim NomPeriodo(2) As String

        ' For example, an entry "X-2024" gives month name "X" and year 2024, and NumeroMes turns
        ' the name into the month number.
        NomPeriodo = lstPeriodos.SelectedItem.ToString.Split("-")
        Dim Mes As String = NomPeriodo(0)
        Dim Anio As Integer = NomPeriodo(1)
        Dim iMes As Integer = NumeroMes(Mes)
        iPeriodo = (Anio * 100) + iMes
        Call CargaDatos()
    End Sub

    Private Sub GridView1_ShownEditor(sender As Object, e As EventArgs) Handles GridView1.ShownEditor

    End Sub

    Private Sub GridView1_ShowingEditor(sender As Object, e As CancelEventArgs) Handles GridView1.ShowingEditor
        If (IsLoading = True) Then
            Exit Sub
        End If
        ' Closed periods are read-only. In open periods the percentage of a fixed bonus also stays
        ' locked.
        If (iEstatus = 1) Then
            e.Cancel = True
        Else
            If (GridView1.FocusedColumn.FieldName = "PorcBono") Then
                Dim esFijo As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "EsFijo")
                If (esFijo = 1) Then
                    e.Cancel = True
                End If
            End If
        End If

    End Sub

    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub

    Private Sub GridView1_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        'este método es para validar edición de cada celda
        If (GridView1.FocusedColumn.FieldName = "PorcBono") Then
            Dim Porc As Double
            ' Rejects only negative percentages; there is no upper bound.
            Porc = CDbl(e.Value)
            If (Porc < 0) Then
                e.ErrorText = "No puedes establecer un porcentaje en negativo"
                e.Valid = False
            Else
                e.ErrorText = ""
                e.Valid = True
            End If
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If (IsLoading = True) Then Exit Sub

        If (e.Column.FieldName = "PorcBono") Then
            Dim Porc As Double
            Porc = CDbl(e.Value)
            Dim Monto As Double = 0.0
            Dim MontoBase As Double = CDbl(GridView1.GetRowCellValue(e.RowHandle, "MontoBase"))
            ' Amount equals percentage of the base. For example, 50% of a base of 2000 gives 1000.
            Monto = Porc / 100 * MontoBase
            GridView1.SetRowCellValue(e.RowHandle, "Monto", Monto)
            btnGuarda.Enabled = True
        End If
    End Sub

    Private Sub Guardar()
        ' Deletes the stored rows first, so saving replaces the set instead of adding duplicates.
        AdminNET.Execute_SQL("delete from BonosDetalle where Periodo=" & iPeriodo & " and IdEmpleado=" & iIdEmpleado)
        ' The manager recorded on each row is the IdEmpleado of the employee's department.
        Dim iIdGerente As Integer = AdminNET.Select_Int("select d.IdEmpleado from Empleados e inner join Departamentos d on e.iddepartamento=d.IdDepartamento where e.idempleado=" & iIdEmpleado)
        Dim sError As String = ""
        ' Group rows are skipped. A failed insert does not stop the loop, and only the last error
        ' message is kept.
        For i As Integer = 0 To GridView1.RowCount - 1
            Try
                If (GridView1.IsGroupRow(i) = False) Then
                    ' Numbers are formatted with the invariant culture so decimals always use a
                    ' dot in the SQL text. Quotes in text fields are doubled.
                    AdminNET.Execute_SQL("insert into BonosDetalle (IdBono,IdEmpleado,Periodo,PorcBono,Monto,FechaRegistro,IdGerente,Estatus,Observaciones) values ((select idbono from bonoscatalogo where descripcion='" & Replace(GridView1.GetRowCellValue(i, "Descripcion").ToString, "'", "''") & "')," & iIdEmpleado & "," & iPeriodo & "," & CDbl(GridView1.GetRowCellValue(i, "PorcBono")).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & CDbl(GridView1.GetRowCellValue(i, "Monto")).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",Getdate()," & iIdGerente & ",0,'" & Replace(GridView1.GetRowCellValue(i, "Observaciones").ToString, "'", "''") & "')")
                    lblStatus.Caption = (i + 1) & " de " & GridView1.RowCount & " registros"
                    ' Lets the status caption repaint during long saves.
                    Application.DoEvents()
                End If

            Catch ex As Exception
                sError = ex.Message
            End Try

        Next i
        If (sError <> "") Then
            XtraMessageBox.Show("No se pudieron guardar todos los registros: " & sError, "Aviso")
        End If
        bGuardado = (sError = "")
    End Sub
    Private Sub btnGuarda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuarda.ItemClick
        Guardar()
        If (bGuardado) Then
            btnGuarda.Enabled = False
            ' Closes only on a full save; after any row error the form stays open and saving
            ' remains enabled.
            Me.Close()
        End If
    End Sub

    Private Sub btnResetear_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResetear.ItemClick
        ' Removes the saved rows, so CargaDatos falls back to the default bonus set. Enabling save
        ' then makes closing or switching periods prompt for a save.
        AdminNET.Execute_SQL("delete from BonosDetalle where Periodo=" & iPeriodo & " and IdEmpleado=" & iIdEmpleado)
        CargaDatos()
        btnGuarda.Enabled = True
    End Sub

    Private Sub frmRegistraBonos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt never cancels the close; answering No discards the edits.
        If (btnGuarda.Enabled = True) Then
            ' se verifica que no haya cambios pendientes por guardar
            Dim Resultado As DialogResult
            Resultado = XtraMessageBox.Show("¿Deseas guardar los cambios?", "Aviso", MessageBoxButtons.YesNo)
            If (Resultado = DialogResult.Yes) Then
                Call Guardar()
                btnGuarda.Enabled = False
            End If
        End If
    End Sub

    Private Sub frmRegistraBonos_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Clears the shared form reference only when it still points to this instance.
        If RegBonos Is Me Then RegBonos = Nothing

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
End Class
