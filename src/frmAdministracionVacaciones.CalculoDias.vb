' Loads one employee's vacation balance for a period and checks a requested date range before it
' can be added. GetData reads the period from ControlVacaciones, fills the text boxes and stores
' the period's booked ranges from GetVacationsDays in Vacaciones. Closing either date picker runs
' ValidateRangeDates, which checks the request against Vacaciones. Only if no overlap is found
' does ValidateDatePicker run; it counts days through CheckDates and CheckHolidays into shared
' counter fields and compares the net total with the balance. GetData must run first, since only
' it enables the pickers and puts a number in txtDiasSaldo.
Imports DX_AdminRelojes.Entidades

Partial Public Class frmAdministracionVacaciones
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Methods"


    ''' <summary>
    ''' Fills the form for the current IdEmpleado and IdPeriodo; with no matching row it clears the
    ''' fields and disables date entry instead.
    ''' </summary>
    Sub GetData()
        txtNombre.Text = NombreLargo
        ' Several rows may match, but only the first one fills the text boxes.
        Dim dt As DataTable = AdminNET.Get_Data("SELECT FechaInicial,FechaFinal,FechaVence,DiasVacaciones,DiasDisfrutados,SaldoDias,IdPeriodo,Estatus FROM ControlVacaciones WHERE IdEmpleado = " & IdEmpleado & " AND IdPeriodo = " & IdPeriodo, "Data")

        If dt.Rows.Count > 0 Then
            ' Runs only when a row exists, so the SUM query returns one row; its SaldoDias is
            ' still NULL when every summed value is NULL.
            Dim dtTotals As DataTable = AdminNET.Get_Data("SELECT SUM(DiasVacaciones)DiasVacaciones,SUM(DiasDisfrutados)DiasDisfrutados,SUM(SaldoDias)SaldoDias FROM ControlVacaciones WHERE IdEmpleado = " & IdEmpleado & " AND IdPeriodo = " & IdPeriodo, "Data")

            Dim dr As DataRow = dt.Rows(0)
            Dim drTotals As DataRow = dtTotals.Rows(0)

            ' A NULL sum becomes "" through ToString, and it is replaced here so the CInt that
            ' fills daysRest does not throw.
            If drTotals("SaldoDias").ToString = "" Then drTotals("SaldoDias") = "0"

            ' When the row's status is 1, IdPeriodo is copied from that row; the GetVacationsDays
            ' query below reads this field.
            If CInt(dr("Estatus")) = 1 Then
                IdPeriodo = CInt(dr("IdPeriodo").ToString())
            End If

            ' Keeps the first ten characters of the culture-formatted date text; a NULL date gives
            ' "", and Substring then throws.
            txtFIPeriodo.Text = dr("FechaInicial").ToString.Substring(0, 10)
            txtFTPeriodo.Text = dr("FechaFinal").ToString.Substring(0, 10)
            txtFPVence.Text = dr("FechaVence").ToString.Substring(0, 10)
            txtDiasVacaciones.Text = dr("DiasVacaciones").ToString
            txtDiasDisfrutados.Text = dr("DiasDisfrutados").ToString
            txtDiasSaldo.Text = dr("SaldoDias").ToString
            If txtDiasSaldo.Text = "" Then txtDiasSaldo.Text = "0"

            ' A NULL SaldoDias of this row is shown as "0", because empty text makes CInt throw.
            If CInt(txtDiasSaldo.Text) = 0 Then
                XtraMessageBox.Show("Ya no cuenta con días de saldo a favor",
                                    "Asignacion de Vacaciones",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
            End If

            ' daysRest is the balance summed over every matching row, while txtDiasSaldo shows
            ' only the first row's balance; with a single row they are equal.
            daysRest = CInt(drTotals("SaldoDias").ToString)
            txtDiasRestantes.Text = daysRest.ToString
            lblFPVence.ForeColor = Color.Blue
            datInicial.Enabled = True
            datFinal.Enabled = True

            ' The list stored in Vacaciones is the one ValidateRangeDates checks for overlaps, so
            ' it must be reloaded whenever ranges are added or removed.
            If GetVacationsDays.Count > 0 Then
                Vacaciones = GetVacationsDays()
                ' Upcoming and current ranges end today or later, and past ranges ended before
                ' today.
                grdVacationDays.DataSource = Vacaciones.Where(Function(rangeDays) rangeDays.FechaFinal.Date >= Date.Now.Date)
                grdVacationsLeft.DataSource = Vacaciones.Where(Function(rangeDays) rangeDays.FechaFinal.Date < Date.Now.Date)
                grdVacationsPeriod.OptionsBehavior.Editable = False
                ' Column indexes follow the grid view's column order; column 0 is hidden and
                ' columns 1 to 3 get the start date, end date and day-count captions.
                grdVacationsPeriod.Columns(0).Visible = False
                grdVacationsPeriod.Columns(3).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdVacationsPeriod.Columns(3).AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
                grdVacationsPeriod.Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdVacationsPeriod.Columns(3).Caption = "Número de Días"
                grdVacationsPeriod.Columns(3).VisibleIndex = 3
                grdVacationsPeriod.Columns(3).Width = 20
                grdVacationsPeriod.Columns(2).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdVacationsPeriod.Columns(2).AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
                grdVacationsPeriod.Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdVacationsPeriod.Columns(2).Caption = "Fecha Final"
                grdVacationsPeriod.Columns(2).VisibleIndex = 2
                grdVacationsPeriod.Columns(2).Width = 40
                grdVacationsPeriod.Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdVacationsPeriod.Columns(1).AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
                grdVacationsPeriod.Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdVacationsPeriod.Columns(1).Caption = "Fecha Inicial"
                grdVacationsPeriod.Columns(1).VisibleIndex = 1
                grdVacationsPeriod.Columns(1).Width = 40

                grdPeriodLeft.OptionsBehavior.Editable = False
                ' Same layout as the grid above, so both lists show the same columns and widths.
                grdPeriodLeft.Columns(0).Visible = False
                grdPeriodLeft.Columns(3).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdPeriodLeft.Columns(3).AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
                grdPeriodLeft.Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdPeriodLeft.Columns(3).Caption = "Número de Días"
                grdPeriodLeft.Columns(3).VisibleIndex = 3
                grdPeriodLeft.Columns(3).Width = 20
                grdPeriodLeft.Columns(2).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdPeriodLeft.Columns(2).AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
                grdPeriodLeft.Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdPeriodLeft.Columns(2).Caption = "Fecha Final"
                grdPeriodLeft.Columns(2).VisibleIndex = 2
                grdPeriodLeft.Columns(2).Width = 40
                grdPeriodLeft.Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdPeriodLeft.Columns(1).AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
                grdPeriodLeft.Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                grdPeriodLeft.Columns(1).Caption = "Fecha Inicial"
                grdPeriodLeft.Columns(1).VisibleIndex = 1
                grdPeriodLeft.Columns(1).Width = 40

                lblDaysApart.Visible = True
                lblTakenDays.Visible = True
                grdVacationsLeft.Visible = True
                grdVacationDays.Visible = True
                grdVacationsLeft.RefreshDataSource()
                grdVacationDays.RefreshDataSource()
                btnClean.Enabled = False
                btnEliminar.Enabled = False
            Else
                ' An empty list rather than Nothing lets the LINQ queries in ValidateRangeDates
                ' run and find no matches.
                Vacaciones = New List(Of ControlVacacionesDias)
                btnClean.Enabled = False
                btnEliminar.Enabled = False
                grdVacationDays.DataSource = Nothing
                grdVacationDays.Visible = False
                grdVacationDays.RefreshDataSource()
            End If
        Else
            ' With no period row the pickers are disabled, so their Closed handlers cannot trigger
            ' validation against an empty balance.
            txtFIPeriodo.Text = Nothing
            txtFTPeriodo.Text = Nothing
            txtFPVence.Text = Nothing
            txtDiasVacaciones.Text = Nothing
            txtDiasDisfrutados.Text = Nothing
            txtDiasSaldo.Text = Nothing
            datInicial.Enabled = False
            datFinal.Enabled = False
            txtTotalRequerido.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The overlap check runs first, and day counting happens only when both dates survived it,
    ''' because a rejected date is cleared there.
    ''' </summary>
    Private Sub datFinal_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles datFinal.Closed
        If ValidateRangeDates() Then ValidateDatePicker()
    End Sub

    Private Sub datInicial_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles datInicial.Closed
        If ValidateRangeDates() Then ValidateDatePicker()
    End Sub

    ''' <summary>
    ''' Returns False and clears each offending date when the request overlaps a booked range,
    ''' showing one message that covers both dates.
    ''' </summary>
    Private Function ValidateRangeDates() As Boolean
        btnAgregar.Enabled = True
        Dim xMensaje As String = ""
        If datInicial.Text <> "" Then
            ' A booked range contains the start date when the date falls inside it, ends included;
            ' the range whose IdControlDia equals idControlDia is skipped so an edited range does
            ' not collide with itself.
            Dim ContainsRangeDate = From rangeDays In Vacaciones
                Where rangeDays.FechaInicial <= CDate(datInicial.Text) And rangeDays.FechaFinal >= CDate(datInicial.Text) And Not rangeDays.IdControlDia = Me.idControlDia
            If ContainsRangeDate.Count > 0 Then
                xMensaje = "La fecha inicial ya se encuentra en un rango previamente seleccionado en este u otro periodo de vacaciones (" & datInicial.Text & ")"
                datInicial.Text = ""
                TextSabDesc.Enabled = False
                btnAgregar.Enabled = False
            End If
        End If

        If datFinal.Text <> "" Then
            ' Standard overlap test: a booked range clashes when it starts on or before the end
            ' date and ends on or after the start date. For example, booked 10–12 against a
            ' request of 5–15 passes the start check but fails here (10 ≤ 15 and 12 ≥ 5). If the
            ' start date was cleared above, the end date is tested alone.
            Dim ContainsRangeDate = From rangeDays In Vacaciones
                Where rangeDays.FechaInicial <= CDate(datFinal.Text) And rangeDays.FechaFinal >= CDate(If(datInicial.Text <> "", datInicial.Text, datFinal.Text)) And Not rangeDays.IdControlDia = Me.idControlDia
            If ContainsRangeDate.Count > 0 Then
                xMensaje &= vbCrLf & " La fecha final ya se encuentra en un rango previamente seleccionado en este u otro periodo de vacaciones (" & datFinal.Text & ")"
                datFinal.Text = ""
                TextSabDesc.Enabled = False
                btnAgregar.Enabled = False
            End If
        End If
        ' The end-date message is appended to the start-date one, so a single dialog reports both
        ' clashes.
        If Not xMensaje = "" Then
            XtraMessageBox.Show(xMensaje, "Asignación de Vacaciones", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Computes the net days requested and rejects the end date when the request exceeds the
    ''' available balance.
    ''' </summary>
    Private Sub ValidateDatePicker()
        btnAgregar.Enabled = True
        If datInicial.Text = Nothing Or datFinal.Text = Nothing Then
            txtTotalRequerido.Text = Nothing
        Else
            ' Both counts run before the order check. With reversed dates CheckDates still returns
            ' one day, but the total is then forced to "0".
            CheckDates(datInicial.DateTime, datFinal.DateTime, allDaysCount, relevantDayCount, saturdayCount)
            CheckHolidays(datInicial.DateTime, datFinal.DateTime, holiday)

            If datFinal.DateTime < datInicial.DateTime Then
                datFinal.Text = Nothing
                Dim xMessage = New frmMensaje()
                xMessage.xDonde = "Vacaciones"
                xMessage.xMensaje = " La fecha final no puede ser menor a la fecha inicial."
                xMessage.ShowDialog()
                txtTotalRequerido.Text = "0"
            Else
                txtDiasFestivos.Text = Convert.ToString(holiday)
                txtDomingos.Text = Convert.ToString(relevantDayCount)
                ' A one-day request never has its Saturday discounted; CheckHolidays uses the same
                ' two-day threshold, so a Saturday holiday is not subtracted twice.
                If allDaysCount < 2 Then
                    saturdayCount = 0
                    TextSabDesc.Text = "0"
                Else
                    TextSabDesc.Text = Convert.ToString(saturdayCount)
                End If

                ' Worked example: Friday to Monday gives 4 days, 1 Sunday and 1 Saturday; with no
                ' holidays the total is 4−1−0−1 = 2 when the checkbox is checked, or 3 when it is
                ' not.
                If saturdayCount > 0 And CheckButton1.Checked = True Then
                    txtTotalRequerido.Text = Convert.ToString(allDaysCount - relevantDayCount - holiday - saturdayCount)
                    If allDaysCount < 2 Then
                        TextSabDesc.Enabled = False
                    Else
                        TextSabDesc.Enabled = True
                    End If
                Else
                    txtTotalRequerido.Text = Convert.ToString(allDaysCount - relevantDayCount - holiday)
                    TextSabDesc.Enabled = False
                End If
                ' An unset idControlDia means a new range, which is compared with the period
                ' balance shown in txtDiasSaldo.
                If idControlDia = Nothing Then
                    If Convert.ToInt32(txtTotalRequerido.Text) > Convert.ToInt32(txtDiasSaldo.Text) Then
                        datFinal.Text = Nothing
                        txtTotalRequerido.Text = Nothing
                        Dim xMessage = New frmMensaje()
                        xMessage.xDonde = "Vacaciones"
                        ' The count is recomputed here because txtTotalRequerido was just cleared;
                        ' the formula matches the total computed above.
                        xMessage.xMensaje = " Los días solicitados(" & Convert.ToString(allDaysCount - relevantDayCount - holiday - If(CheckButton1.Checked, saturdayCount, 0)) & ") superan los días restantes(" & txtDiasSaldo.Text.ToString() & ")."
                        xMessage.ShowDialog()
                        TextSabDesc.Enabled = False
                        btnAgregar.Enabled = False
                    End If
                Else
                    ' For an existing range, the limit is the shown balance plus diasVacaciones.
                    ' For example, a balance of 3 plus 4 allows up to 7 days.
                    txtDiasRestantes.Text = Convert.ToInt32(txtDiasSaldo.Text) + diasVacaciones
                    If Convert.ToInt32(txtTotalRequerido.Text) > Convert.ToInt32(txtDiasRestantes.Text) Then
                        datFinal.Text = Nothing
                        txtTotalRequerido.Text = Nothing
                        Dim xMessage = New frmMensaje()
                        xMessage.xDonde = "Vacaciones"
                        xMessage.xMensaje = " Los días solicitados(" & Convert.ToString(allDaysCount - relevantDayCount - holiday - If(CheckButton1.Checked, saturdayCount, 0)) & ") superan los días restantes(" & txtDiasRestantes.Text.ToString() & ")."
                        xMessage.ShowDialog()
                        TextSabDesc.Enabled = False
                        btnAgregar.Enabled = False
                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Walks day by day from FromDate through ToDate, both included. It returns the total days, the
    ''' Sundays (in RelevantDayCount) and the Saturdays through the ByRef parameters.
    ''' </summary>
    Private Sub CheckDates(ByVal FromDate As Date, ByVal ToDate As Date, ByRef AllDaysCount As Integer, ByRef RelevantDayCount As Integer, ByRef saturdayCount As Integer)
        RelevantDayCount = 0
        AllDaysCount = 0
        saturdayCount = 0
        Dim I As Date = FromDate
        Dim OneDay As TimeSpan = TimeSpan.FromDays(1)
        ' Do...Loop While runs the body at least once, so FromDate later than ToDate still counts
        ' one day.
        Do
            If I.DayOfWeek = DayOfWeek.Sunday Then
                RelevantDayCount += 1
            End If
            AllDaysCount += 1

            If I.DayOfWeek = DayOfWeek.Saturday Then
                saturdayCount += 1
            End If

            I += OneDay
        Loop While I <= ToDate

    End Sub

    ''' <summary>
    ''' Counts the rows of DiasFeriados in the range into holiday, so ValidateDatePicker can
    ''' subtract them.
    ''' </summary>
    Private Sub CheckHolidays(ByVal FromDate As Date, ByVal ToDate As Date, ByRef holiday As Integer)

        Dim queryF As String

        ' BETWEEN includes both end dates, so holidays on the first and last day are counted.
        ' Sundays, and Saturdays when they are discounted, are left out because they are
        ' subtracted separately.
        queryF = "Select COUNT(*) As 'DIAS' FROM  [DiasFeriados]  WITH(NOLOCK) WHERE FECHA BETWEEN '" & FromDate.ToString("dd-MM-yyyy") & "' AND '" & ToDate.ToString("dd-MM-yyyy") & "' AND (DATEPART(weekday, FECHA) + @@DATEFIRST) % 7 <> 1"
        ' Saturday holidays are left out only when the checkbox is checked and the range spans at
        ' least two days, the same case in which ValidateDatePicker subtracts Saturdays.
        If CheckButton1.Checked AndAlso ToDate >= FromDate.AddDays(1) Then queryF &= " AND (DATEPART(weekday, FECHA) + @@DATEFIRST) % 7 <> 0"
        Dim dtF As DataTable = AdminNET.Get_Data(queryF, "Vacaciones")
        ' COUNT(*) returns a row even when nothing matches, giving 0; without a row, holiday would
        ' keep its previous value.
        If dtF.Rows.Count > 0 Then
            Dim drF = dtF.Rows(0)
            holiday = Convert.ToInt32(drF("DIAS"))
        End If

    End Sub

    ''' <summary>
    ''' Builds the booked ranges for the current IdPeriodo, in start-date order, for the overlap
    ''' checks and the two grids.
    ''' </summary>
    Private Function GetVacationsDays() As List(Of ControlVacacionesDias)

        Dim xVacaciones = New List(Of ControlVacacionesDias)

        ' Filters by period only, so every booked range of that period is included.
        Dim dt As DataTable = AdminNET.Get_Data("SELECT IdControlDia,
		                                                               IdPeriodo,
		                                                               IdTControlVacaciones,
		                                                               FechaInicial,
		                                                               FechaFinal,
		                                                               DiasVacaciones,
		                                                               DiasDescanso
	                                                            FROM ControlVacacionesDias WHERE IdPeriodo = " & IdPeriodo & " 
                                                                ORDER BY FechaInicial ASC", "Data")

        If dt.Rows.Count > 0 Then

            For Each dr As DataRow In dt.Rows

                Dim vacacion = New ControlVacacionesDias

                ' Only four columns are copied, using implicit conversions; a NULL in any of them
                ' fails the assignment.
                vacacion.IdControlDia = dr("IdControlDia")
                vacacion.FechaInicial = dr("FechaInicial")

                vacacion.FechaFinal = dr("FechaFinal")
                vacacion.DiasVacaciones = dr("DiasVacaciones")
                xVacaciones.Add(vacacion)

            Next
        End If

        ' Returns an empty list when the period has no ranges, never Nothing, so callers can test
        ' Count directly.
        Return xVacaciones

    End Function


#End Region
End Class
