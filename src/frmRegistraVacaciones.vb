' Records one vacation request against a period whose id is set before the form is shown. On load,
' the form reads that period's dates and day balances from ControlVacaciones into the editors and
' keeps the taken and remaining counts in fields. Each change to the vacation start or end date is
' checked against the validity window and against the other date. When both dates are valid,
' CalculaDias walks the range, counting Mondays and dates listed in DiasFeriados, and enables
' saving only if the remaining days are positive and within the balance. Saving inserts one
' ControlVacacionesDias row and closes with OK, and any other close sets Cancel.
Imports DevExpress.XtraEditors

Public Class frmRegistraVacaciones

    Dim iIdPeriodo As Integer
    ''' <summary>
    ''' Must be assigned before Load, because CargaDatosPeriodo builds its query from this id.
    ''' </summary>
    WriteOnly Property IdPeriodo As Integer
        Set(value As Integer)
            iIdPeriodo = value
        End Set
    End Property
    Dim iDiasDisponibles As Integer
    Dim iDiasDisfrutados As Integer
    ''' <summary>
    ''' Stays True until CargaDatosPeriodo finishes, so the change handlers ignore the values it
    ''' writes, such as clearing both vacation dates.
    ''' </summary>
    Dim bIsLoading As Boolean = True
    ''' <summary>
    ''' Read by FormClosing to tell a close after saving from any other close.
    ''' </summary>
    Dim bGuardado As Boolean = False

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick

        ' The diasdescanso column receives Mondays plus holidays together, and both dates are sent
        ' as yyyyMMdd text cast to date. The button is only enabled by CalculaDias, so both
        ' editors hold dates here.
        Globales.AdminNET.Execute_SQL("insert into ControlVacacionesDias (idperiodo,idtcontrolvacaciones,fechainicial,fechafinal,diasvacaciones,diasdescanso) values (" & iIdPeriodo & ",null," _
                    & "cast('" & CType(datFechaIniciaVacacion.EditValue, Date).ToString("yyyyMMdd") & "' as date)," _
                    & "cast('" & CType(datTerminaVacacion.EditValue, Date).ToString("yyyyMMdd") & "' as date)," _
                    & Convert.ToInt32(txtDiasTomar.Value) & "," & Convert.ToInt32(txtDiasDescanso.Value) + Convert.ToInt32(txtDiasFeriados.Value) & ")")
        ' Set before Close so FormClosing keeps the OK result instead of replacing it with Cancel.
        bGuardado = True
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub

    Private Sub frmRegistraVacaciones_Load(sender As Object, e As EventArgs) Handles Me.Load
        CargaDatosPeriodo()
        bIsLoading = False
    End Sub

    Private Sub CargaDatosPeriodo()
        Dim drDatosPeriodo As DataRow
        ' The row's fields are read below by name, so each selected column must be present and
        ' non-null for the CInt and CDate conversions.
        drDatosPeriodo = Globales.AdminNET.Get_Data("select NoAnio,FechaInicial,FechaFinal,FechaVence,DiasVacaciones,DiasAnteriores,DiasTotales,DiasDisfrutados,SaldoDias from ControlVacaciones where idperiodo=" & iIdPeriodo)
        txtNoAnio.Value = CInt(drDatosPeriodo.Item("NoAnio"))
        datIniciaPeriodo.EditValue = CDate(drDatosPeriodo.Item("FechaInicial"))
        datTerminaPeriodo.EditValue = CDate(drDatosPeriodo.Item("FechaFinal"))
        ' Vigencia begins the day after the period ends, and this start bounds the earliest
        ' vacation date the handlers accept.
        datIniciaVigencia.EditValue = DateAdd(DateInterval.Day, 1, CDate(datTerminaPeriodo.EditValue))
        datTerminaVigencia.EditValue = CDate(drDatosPeriodo.Item("FechaVence"))
        txtDiasVacaciones.Value = CInt(drDatosPeriodo.Item("DiasVacaciones"))
        txtDiasAnteriores.Value = CInt(drDatosPeriodo.Item("DiasAnteriores"))
        txtDiasTotales.Value = CInt(drDatosPeriodo.Item("DiasTotales"))
        txtDiasDisfrutados.Value = CInt(drDatosPeriodo.Item("DiasDisfrutados"))
        txtDiasDisponibles.Value = CInt(drDatosPeriodo.Item("SaldoDias"))
        ' Clearing the range here does not trigger validation, because bIsLoading is still True.
        datFechaIniciaVacacion.EditValue = Nothing
        datTerminaVacacion.EditValue = Nothing
        txtDiasDescanso.Value = 0
        txtDiasFeriados.Value = 0
        txtDiasTomar.Value = 0
        btnGuardar.Enabled = False

        ' Kept as a fixed baseline: txtDiasTomar_ValueChanged subtracts from this value rather
        ' than from the shown balance, so repeated recalculations do not subtract twice.
        iDiasDisfrutados = CInt(drDatosPeriodo.Item("DiasDisfrutados"))
        iDiasDisponibles = CInt(drDatosPeriodo.Item("SaldoDias"))

    End Sub
    Private Sub CalculaDias()
        Dim dtFechaInicio As Date
        Dim dtFechaFin As Date
        Dim dtFechaCiclo As Date
        Dim iDiasDescanso As Integer
        Dim iDiasFeriados As Integer
        Dim iDiasTotales As Integer
        Dim iDiaFeriadoTemp As Integer

        ' Disabled first so that every path below leaves saving off unless the final check passes.
        btnGuardar.Enabled = False
        dtFechaInicio = CDate(datFechaIniciaVacacion.EditValue)
        dtFechaFin = CDate(datTerminaVacacion.EditValue)
        iDiasDescanso = 0
        iDiasFeriados = 0

        dtFechaCiclo = dtFechaInicio
        ' Both ends are included, and the loop sends one DiasFeriados query per day in the range.
        Do Until dtFechaCiclo > dtFechaFin
            ' Mondays are the only weekday counted as rest days.
            If dtFechaCiclo.DayOfWeek = DayOfWeek.Monday Then
                iDiasDescanso += 1
            End If
            ' A date counts as a holiday when the query returns an iddia greater than zero.
            iDiaFeriadoTemp = Globales.AdminNET.Select_Int("select iddia from DiasFeriados where convert(date,fecha)='" & dtFechaCiclo.ToString("yyyyMMdd") & "'")
            If iDiaFeriadoTemp > 0 Then
                iDiasFeriados += 1
            End If
            dtFechaCiclo = DateAdd(DateInterval.Day, 1, dtFechaCiclo)
        Loop

        ' DateDiff gives the days between the two dates, not counting the end date, so one is
        ' added to count it as the loop does. Example:
        ' Tuesday to the next Monday gives 7, the loop finds one Monday and no holidays, so 6
        ' days.
        iDiasTotales = DateDiff(DateInterval.Day, dtFechaInicio, dtFechaFin) + 1 - (iDiasDescanso + iDiasFeriados)

        txtDiasDescanso.Value = iDiasDescanso
        txtDiasFeriados.Value = iDiasFeriados
        txtDiasTomar.Value = iDiasTotales
        ' When the balance is exceeded, the warning is shown and saving stays off. A result of
        ' zero, such as a range made only of Mondays and holidays, also leaves saving off but
        ' shows no message.
        If iDiasTotales > iDiasDisponibles Then
            XtraMessageBox.Show("Los dias seleccionados, exceden la cantidad de dias restantes", "Aviso", MessageBoxButtons.OK)
        Else
            If iDiasTotales > 0 Then
                btnGuardar.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks run in order: cleared, before vigencia start, after vigencia end, after the end date.
    ''' CalculaDias runs only after both dates are set and valid.
    ''' </summary>
    Private Sub datFechaIniciaVacacion_EditValueChanged(sender As Object, e As EventArgs) Handles datFechaIniciaVacacion.EditValueChanged
        If bIsLoading Then
            Exit Sub
        End If
        ' Clearing the editor also re-enters this handler after a rejected date, and this branch
        ' then disables saving.
        If datFechaIniciaVacacion.EditValue Is Nothing Then
            btnGuardar.Enabled = False
            txtDiasDescanso.Value = 0
            txtDiasFeriados.Value = 0
            txtDiasTomar.Value = 0
        Else
            If CDate(datFechaIniciaVacacion.EditValue) < CDate(datIniciaVigencia.EditValue) Then
                XtraMessageBox.Show("La fecha inicial no puede ser menor a la fecha de inicio de vigencia", "Aviso", MessageBoxButtons.OK)
                ' This reassignment raises EditValueChanged again, and the handler then takes the
                ' Nothing branch.
                datFechaIniciaVacacion.EditValue = Nothing
                txtDiasDescanso.Value = 0
                txtDiasFeriados.Value = 0
                txtDiasTomar.Value = 0

            Else
                If CDate(datFechaIniciaVacacion.EditValue) > CDate(datTerminaVigencia.EditValue) Then
                    XtraMessageBox.Show("La fecha inicial no puede ser mayor a la fecha de termino de vigencia", "Aviso", MessageBoxButtons.OK)
                    datFechaIniciaVacacion.EditValue = Nothing
                    txtDiasDescanso.Value = 0
                    txtDiasFeriados.Value = 0
                    txtDiasTomar.Value = 0
                Else
                    If Not datTerminaVacacion.EditValue Is Nothing Then
                        If CDate(datFechaIniciaVacacion.EditValue) > CDate(datTerminaVacacion.EditValue) Then
                            XtraMessageBox.Show("La fecha inicial no puede ser mayor a la fecha final", "Aviso", MessageBoxButtons.OK)
                            datFechaIniciaVacacion.EditValue = Nothing
                            txtDiasDescanso.Value = 0
                            txtDiasFeriados.Value = 0
                            txtDiasTomar.Value = 0
                        Else
                            CalculaDias()
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the start-date handler for the end date, so a valid change to either date
    ''' recalculates the days.
    ''' </summary>
    Private Sub datTerminaVacacion_EditValueChanged(sender As Object, e As EventArgs) Handles datTerminaVacacion.EditValueChanged
        If bIsLoading Then
            Exit Sub
        End If
        If datTerminaVacacion.EditValue Is Nothing Then
            btnGuardar.Enabled = False
            txtDiasDescanso.Value = 0
            txtDiasFeriados.Value = 0
            txtDiasTomar.Value = 0

        Else
            If CDate(datTerminaVacacion.EditValue) < CDate(datIniciaVigencia.EditValue) Then
                XtraMessageBox.Show("La fecha final no puede ser menor a la fecha de inicio de vigencia", "Aviso", MessageBoxButtons.OK)
                datTerminaVacacion.EditValue = Nothing
                txtDiasDescanso.Value = 0
                txtDiasFeriados.Value = 0
                txtDiasTomar.Value = 0

            Else
                If CDate(datTerminaVacacion.EditValue) > CDate(datTerminaVigencia.EditValue) Then
                    XtraMessageBox.Show("La fecha final no puede ser mayor a la fecha de termino de vigencia", "Aviso", MessageBoxButtons.OK)
                    datTerminaVacacion.EditValue = Nothing
                    txtDiasDescanso.Value = 0
                    txtDiasFeriados.Value = 0
                    txtDiasTomar.Value = 0

                Else
                    If Not datFechaIniciaVacacion.EditValue Is Nothing Then
                        If CDate(datTerminaVacacion.EditValue) < CDate(datFechaIniciaVacacion.EditValue) Then
                            XtraMessageBox.Show("La fecha final no puede ser menor a la fecha inicial", "Aviso", MessageBoxButtons.OK)
                            datTerminaVacacion.EditValue = Nothing
                            txtDiasDescanso.Value = 0
                            txtDiasFeriados.Value = 0
                            txtDiasTomar.Value = 0
                        Else
                            CalculaDias()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The counter is set by CalculaDias and reset to zero when a date is rejected, which brings
    ''' the shown balance back to the full amount. For example, a balance of 10 with 6 days to take
    ''' shows 4.
    ''' </summary>
    Private Sub txtDiasTomar_ValueChanged(sender As Object, e As EventArgs) Handles txtDiasTomar.ValueChanged
        If bIsLoading Then
            Exit Sub
        End If
        txtDiasDisponibles.Value = iDiasDisponibles - Convert.ToInt32(txtDiasTomar.Value)

    End Sub

    ''' <summary>
    ''' Covers closes that do not go through btnGuardar, such as the window's close box, so the
    ''' caller sees Cancel.
    ''' </summary>
    Private Sub frmRegistraVacaciones_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not bGuardado Then
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub
End Class
