' Event handlers for a vacation form that add, update and delete day ranges in
' ControlVacacionesDias through Globales.AdminNET. They share form-level state: idControlDia (zero
' means a new record, nonzero means a grid row is loaded for editing), daysRest (the running
' balance), and saturdayValid plus the day counts used to compute txtTotalRequerido.
' Double-clicking a grid row loads that record and switches btnAgregar into update mode. CleanData
' returns the form to add mode and calls GetData, and both the save and delete paths end by
' calling it.
Imports DevExpress.XtraEditors
Imports DX_AdminRelojes.Entidades

Partial Public Class frmAdministracionVacaciones
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the selected range, inserting when idControlDia is zero and updating the loaded row
    ''' otherwise. TextSabDesc is locked while saving, and all inputs are cleared afterwards whether
    ''' the save succeeded or not.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        btnAgregar.Enabled = False
        TextSabDesc.Enabled = False
        Dim oMsg As New frmMensaje()
        Dim objControlDia As New ControlVacacionesDias()
        ' Or evaluates both sides, so both pickers are always checked; either one being empty
        ' stops the save before any database work.
        If datInicial.Text = Nothing Or datFinal.Text = Nothing Then
            oMsg.xMensaje = " No ha seleccionado el rango de fechas completo."
            oMsg.ShowDialog()
        Else

            If idControlDia = 0 Then
                ' The request is refused when it exceeds the balance, e.g. daysRest 10 and 12
                ' requested gives -2, so nothing is inserted.
                Dim diasRestantes = daysRest - CInt(txtTotalRequerido.Text)
                If diasRestantes < 0 Then
                    oMsg.xMensaje = "El saldo de vacaciones(" & daysRest & ") es menor a la cantidad de días solicitados(" & CInt(txtTotalRequerido.Text) & "), por favor seleccione un rango mejor."
                    oMsg.ShowDialog()
                Else
                    Dim insert As Boolean
                    Dim IdPeriodoF As Integer = 0
                    Dim SaldoDias As Integer = 0
                    Dim saldoSacado As Integer = 0
                    Dim calc As Integer = 0
                    ' Every row returned matches the IdPeriodo filter, so the loop below only uses
                    ' the rows' SaldoDias values, taken in order of FechaInicial, to split the
                    ' request.
                    Dim dtPeriodo As DataTable = Globales.AdminNET.Get_Data("SELECT IdPeriodo, SaldoDias from ControlVacaciones 
                                                        where IdPeriodo = " & IdPeriodo & " order by FechaInicial ASC", "Data")


                    If dtPeriodo.Rows.Count > 0 Then

                        ' Worked trace with 8 days requested and a first SaldoDias of 5: calc is
                        ' 3, so a row for 5 days is inserted and saldoSacado becomes 3. On the
                        ' next row calc is 3, a row for 3 days is inserted, and the loop exits.
                        ' With 4 requested, calc is -1, so one row for all 4 days is inserted.
                        For Each row As DataRow In dtPeriodo.Rows
                            Dim objControlVacDias As New ControlVacacionesDias()
                            IdPeriodoF = row("IdPeriodo")
                            SaldoDias = row("SaldoDias")
                            ' All rows share the filtered IdPeriodo, so this assignment leaves the
                            ' field's value unchanged.
                            IdPeriodo = IdPeriodoF

                            ' From the second row on, the remainder carried over replaces that
                            ' row's own balance. calc is then always positive, so the else branch
                            ' runs.
                            If saldoSacado > 0 Then
                                SaldoDias = saldoSacado
                                calc = SaldoDias
                            Else
                                calc = CInt(txtTotalRequerido.Text) - SaldoDias
                            End If


                            If calc <= 0 Then
                                insert = Globales.AdminNET.Execute_SQL("INSERT INTO ControlVacacionesDias(IdPeriodo,	IdTControlVacaciones, FechaInicial, FechaFinal, DiasVacaciones,	DiasDescanso )
				                                    VALUES( " & IdPeriodoF & ",	0, '" & CDate(datInicial.Text).ToString("yyyyMMdd") & "', '" & CDate(datFinal.Text).ToString("yyyyMMdd") & "', " & CInt(txtTotalRequerido.Text) & ",	0 )")
                            Else
                                insert = Globales.AdminNET.Execute_SQL("INSERT INTO ControlVacacionesDias(IdPeriodo,	IdTControlVacaciones, FechaInicial, FechaFinal, DiasVacaciones,	DiasDescanso )
				                                    VALUES( " & IdPeriodoF & ",	0, '" & CDate(datInicial.Text).ToString("yyyyMMdd") & "', '" & CDate(datFinal.Text).ToString("yyyyMMdd") & "', " & SaldoDias & ",	0 )")
                                ' The remainder has now been inserted, so this branch writes at
                                ' most two rows per request.
                                If saldoSacado > 0 Then Exit For
                                saldoSacado = CInt(txtTotalRequerido.Text) - SaldoDias
                            End If
                            ' The loop stops once the whole request fits into one row, or as soon
                            ' as an insert fails.
                            If calc <= 0 OrElse Not insert Then Exit For

                        Next

                    End If

                    ' The loop stops at the first failed Execute_SQL call, so insert is False if any failed. If the period has no rows,
                    ' nothing is inserted, insert stays False and the error message is shown.
                    If insert Then
                        oMsg.xMensaje = "Las vacaciones se registraron correctamente."
                        oMsg.ShowDialog()
                        GeneraHtml()
                        ' The balance is reduced only after a successful insert, and the new value
                        ' is shown in txtDiasRestantes.
                        daysRest = daysRest - CInt(txtTotalRequerido.Text)
                        txtDiasRestantes.Text = daysRest
                        TextSabDesc.Enabled = False
                    Else
                        oMsg.xMensaje = "Se generó un error al insertar el registro, por favor contacte al Departamento de TI"
                        oMsg.ShowDialog()
                    End If
                End If

            Else
                ' In update mode the balance is re-read from the text box. Only the dates and
                ' DiasVacaciones of the one row identified by idControlDia are rewritten.
                daysRest = CInt(txtDiasRestantes.Text)
                txtDiasRestantes.Text = daysRest
                Dim update As Boolean = Globales.AdminNET.Execute_SQL("	UPDATE ControlVacacionesDias SET FechaInicial = '" + CDate(datInicial.Text).ToString("yyyyMMdd") + "', FechaFinal = '" + CDate(datFinal.Text).ToString("yyyyMMdd") + "', DiasVacaciones = " & CInt(txtTotalRequerido.Text) & " WHERE IdControlDia = " + CStr(idControlDia))
                If update Then
                    oMsg.xMensaje = "Las vacaciones se registraron correctamente."
                    oMsg.ShowDialog()
                    ' Clearing idControlDia returns the form to insert mode; CleanData below also
                    ' does this.
                    idControlDia = 0
                    daysRest = daysRest - CInt(txtTotalRequerido.Text)
                    txtDiasRestantes.Text = daysRest
                    TextSabDesc.Enabled = False
                Else
                    oMsg.xMensaje = "Se generó un error al actualizar el registro, por favor contacte al Departamento de TI"
                    oMsg.ShowDialog()
                End If
            End If
            ' CleanData runs after both the insert and update paths, even on failure, so the
            ' entered range is discarded.
            CleanData()
        End If
    End Sub

    ''' <summary>
    ''' Deletion needs both a Yes answer and a loaded row. When no row is loaded, the confirmation
    ''' does nothing and the form is not cleared.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim questionDelete As DialogResult
        questionDelete = XtraMessageBox.Show("¿Deseas Eliminar el registro", "Advertencia", MessageBoxButtons.YesNo)
        If questionDelete = DialogResult.Yes Then
            If idControlDia <> 0 Then
                Dim delete As Boolean = Globales.AdminNET.Execute_SQL("	DELETE FROM ControlVacacionesDias WHERE IdControlDia = " + CStr(idControlDia))
                If Not delete Then
                    XtraMessageBox.Show("Se generó un error al eliminar el registro, por favor contacte al Departamento de TI")
                End If
                CleanData()
                TextSabDesc.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnClean_Click(sender As Object, e As EventArgs) Handles btnClean.Click
        CleanData()
    End Sub

    ''' <summary>
    ''' Although named as a click handler, this runs on EditValueChanged. It keeps the end date from
    ''' preceding the start date and, when the end is empty, copies the start into it so the default
    ''' is a one-day range.
    ''' </summary>
    Private Sub datInicial_Click(sender As Object, e As EventArgs) Handles datInicial.EditValueChanged
        If datInicial.Text <> Nothing Then
            datFinal.Properties.MinValue = CDate(datInicial.Text)
            If datFinal.Text <> Nothing Then

            Else
                datFinal.Text = datInicial.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the focused row of the GridView that raised the event; TryCast gives Nothing when the
    ''' sender is a different type.
    ''' </summary>
    Private Sub doubleClicRow(sender As Object, e As EventArgs) Handles grdVacationsPeriod.DoubleClick
        ' Obtener el valor de la columna
        Dim fechaInicio As Date = CDate(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("FechaInicial"))
        Dim fechaFin As Date = CDate(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("FechaFinal"))
        idControlDia = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("IdControlDia")
        diasVacaciones = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("DiasVacaciones")
        Dim dayVacations As Integer
        ' Both minimum dates are lowered to the stored start so that past ranges can be shown and
        ' edited.
        datFinal.Properties.MinValue = fechaInicio
        datInicial.Properties.MinValue = fechaInicio
        datInicial.Text = fechaInicio.ToString("dd/MM/yyyy")
        datFinal.Text = fechaFin.ToString("dd/MM/yyyy")
        dayVacations = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("DiasVacaciones")
        ValidateDatePicker()
        ' When the recalculated total differs from the stored DiasVacaciones, CheckButton1 is
        ' checked. Changing Checked also raises CheckButton1_CheckedChanged, which calls
        ' ValidateDatePicker again.
        If CInt(txtTotalRequerido.Text) = dayVacations Then
            CheckButton1.Checked = False
        Else
            CheckButton1.Checked = True
        End If
        btnAgregar.Text = "Actualizar"
        btnClean.Enabled = True
        btnEliminar.Enabled = True
    End Sub


    ''' <summary>
    ''' Puts the form back into add mode: the inputs are emptied and both pickers again reject dates
    ''' before today.
    ''' </summary>
    Private Sub CleanData()
        GetData()
        idControlDia = 0
        btnAgregar.Text = "Agregar"
        btnClean.Enabled = False
        btnEliminar.Enabled = False
        datInicial.Text = Nothing
        datFinal.Text = Nothing
        txtTotalRequerido.Text = Nothing
        txtDomingos.Text = Nothing
        TextSabDesc.Text = Nothing
        txtDiasFestivos.Text = Nothing
        CheckButton1.Checked = False
        datInicial.Properties.MinValue = Date.Today
        datFinal.Properties.MinValue = Date.Today
    End Sub

    Private Sub txtDiasVacaciones_EditValueChanged(sender As Object, e As EventArgs) Handles txtDiasVacaciones.EditValueChanged

    End Sub

    ''' <summary>
    ''' Recomputes the requested total from the Saturdays entered. For example, allDaysCount 14,
    ''' relevantDayCount 2, holiday 1 and 2 Saturdays gives 9. Out-of-range input is replaced by
    ''' saturdayValid, the last accepted value.
    ''' </summary>
    Private Sub TextSabDesc_EditValueChanged(sender As Object, e As EventArgs) Handles TextSabDesc.EditValueChanged
        If TextSabDesc.Text <> "" Then
            Dim sundayIn As Integer = 0
            Dim isValid As Boolean = False
            If TextSabDesc.Text = "" Then : TextSabDesc.Text = Convert.ToString(sundayIn) : End If
            ' Accepted values run from 0 up to saturdayCount, the number of Saturdays in the
            ' selected range.
            If CInt(TextSabDesc.Text) >= 0 And TextSabDesc.Text <> "" And CInt(TextSabDesc.Text) <= saturdayCount Then
                TextSabDesc.Enabled = True
                txtTotalRequerido.Text = Convert.ToString(allDaysCount - relevantDayCount - holiday - CInt(TextSabDesc.Text))
                isValid = True
            Else
                isValid = False
                If CInt(TextSabDesc.Text) < 0 Then
                    MessageBox.Show("El valor del campo sabado no puede ser menor a 0")
                ElseIf CInt(TextSabDesc.Text) > saturdayCount Then
                    MessageBox.Show("El valor del campo sabado no puede ser mayor a los sabados del periodo seleccionado")
                End If
                TextSabDesc.Text = saturdayValid
                txtTotalRequerido.Text = Convert.ToString(allDaysCount - relevantDayCount - holiday - saturdayValid)
            End If
            ' When the balance in txtDiasSaldo cannot cover the total, every Saturday in the range
            ' must be counted, so a smaller number is rolled back.
            If CInt(txtDiasSaldo.Text) < CInt(txtTotalRequerido.Text) And CInt(TextSabDesc.Text) < saturdayCount Then
                isValid = False
                MessageBox.Show("Los sabados seleccionados son necesarios para este rango de fechas")
                TextSabDesc.Text = saturdayValid
                txtTotalRequerido.Text = Convert.ToString(allDaysCount - relevantDayCount - holiday - saturdayValid)
            End If
            ' saturdayValid changes only after a value passes both checks, so it is always the
            ' value restored on rejection.
            If isValid Then
                saturdayValid = TextSabDesc.Text
            End If
        End If
    End Sub

    Private Sub datFinal_EditValueChanged(sender As Object, e As EventArgs) Handles datFinal.EditValueChanged

    End Sub

    ''' <summary>
    ''' Each toggle recalculates the range through ValidateDatePicker.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButton1.CheckedChanged
        ValidateDatePicker()
    End Sub


    Private Sub grdVacationDays_Click(sender As Object, e As EventArgs) Handles grdVacationDays.Click

    End Sub

    Private Sub txtFPVence_EditValueChanged(sender As Object, e As EventArgs) Handles txtFPVence.EditValueChanged

    End Sub
    Private Sub txtFIPeriodo_EditValueChanged(sender As Object, e As EventArgs) Handles txtFIPeriodo.EditValueChanged

    End Sub
    Private Sub txtFTPeriodo_EditValueChanged(sender As Object, e As EventArgs) Handles txtFTPeriodo.EditValueChanged

    End Sub

    Private Sub frmAdministracionVacaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtTotalRequerido_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalRequerido.EditValueChanged

    End Sub

    ''' <summary>
    ''' Closes the form with a Cancel result so the caller can tell that it was dismissed.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
