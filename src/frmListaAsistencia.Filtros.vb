' Handles the attendance grid's filters and user actions. RowCellStyle colors the seven day
' columns by their status text. The ribbon check items form a one-at-a-time filter group: each
' handler calls CheckedChange and then Filtra, and Filtra turns the checked item into a SQL WHERE
' fragment that goes to CargaRegistros with the form's period dates. Clicking a day cell may open
' PopupMenu1, depending on mEstatus, IdPerfiles and MuestraOcultaBotones. Timer1 polls through
' BuscaActualizar, which reloads when a row for the active user is in ListaAsistenciaEstado and
' sets the authorize, calculate and close buttons from pending-authorization counts.
Imports DevExpress.XtraBars.Ribbon
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid

Partial Public Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Runs for each painted cell but only restyles dia1 to dia7, and a cell whose text matches no
    ''' case keeps the default look. The exact statuses are tested first, then the two prefix cases.
    ''' For example, "H. Extra 02:00" fails every equality test and reaches the Mid test, where its
    ''' first eight characters equal "H. Extra", so it is drawn bold.
    ''' </summary>
    Private Sub AdvBandedGridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles AdvBandedGridView1.RowCellStyle
        Dim strDia As String

        ' Database nulls and unset cells both keep the default appearance, and the Nothing check
        ' also keeps the ToString call below from failing.
        If IsDBNull(e.CellValue) Then Return
        If e.CellValue Is Nothing Then Return

        Dim view As GridView = TryCast(sender, GridView)

        If e.Column.FieldName = "dia1" Or e.Column.FieldName = "dia2" Or e.Column.FieldName = "dia3" Or
            e.Column.FieldName = "dia4" Or e.Column.FieldName = "dia5" Or
            e.Column.FieldName = "dia6" Or
            e.Column.FieldName = "dia7" Then
            strDia = e.CellValue.ToString()
            ' These are whole-string equality tests, so a status with any extra text before or
            ' after it gets no styling in these branches.
            If strDia = "Descanso" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#1469a6")
            ElseIf strDia = "Vacaciones" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#14a62a")
            ElseIf strDia = "Incapacidad" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#179e58")
            ElseIf strDia = "Permiso" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#33b117")
            ElseIf strDia = "Sin horario" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#787878")
                e.Appearance.FontStyleDelta = FontStyle.Italic
            ElseIf strDia = "Sin registro" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#787878")
                e.Appearance.FontStyleDelta = FontStyle.Italic
            ElseIf strDia = "Falta" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#db1d0c")
                e.Appearance.FontStyleDelta = FontStyle.Bold
            ElseIf strDia = "3er retardo" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#d24c0a")
                e.Appearance.FontStyleDelta = FontStyle.Bold
            ElseIf Mid(strDia, 1, 8) = "H. Extra" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#058c2a")
                e.Appearance.FontStyleDelta = FontStyle.Bold
            ElseIf Mid(strDia, 1, 7) = "Retardo" Then
                e.Appearance.ForeColor = ColorTranslator.FromHtml("#d24c0a")
            End If

        End If


    End Sub

    ''' <summary>
    ''' Leaves the merge event arguments unchanged, so the grid's own merge decision applies.
    ''' </summary>
    Private Sub AdvBandedGridView1_CellMerge(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CellMergeEventArgs) Handles AdvBandedGridView1.CellMerge


    End Sub

    ''' <summary>
    ''' Each filter handler acts only when its item becomes checked. When CheckedChange or
    ''' chMostrarTodo unchecks an item, that handler does nothing and triggers no extra reload.
    ''' </summary>
    Private Sub chPermisos_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chPermisos.CheckedChanged
        If chPermisos.Checked Then
            CheckedChange(chPermisos)
            Filtra()
        End If
    End Sub

    ''' <summary>
    ''' Makes the filter items mutually exclusive. The item is found by comparing Name, and each of
    ''' the twelve branches unchecks the other eleven items in the list. An item whose name matches
    ''' none of them, such as chSinIncidentes, only clears chMostrarTodo.
    ''' </summary>
    Private Sub CheckedChange(Item As DevExpress.XtraBars.BarCheckItem)
        If chRetardos.Name = Item.Name Then
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chCastigo.Name = Item.Name Then
            chRetardos.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chNoIncidentes.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chSinRegistro.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chRetAcum.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chFaltas.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chVacaciones.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chIncapacidades.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chPermisos.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chDescansos.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False
        End If
        If chTiempo.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chOtros.Checked = False
        End If
        If chOtros.Name = Item.Name Then
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
        End If
        ' Runs for every item. chMostrarTodo's handler acts only when it is checked, so clearing
        ' it here does not start a full unfiltered load.
        chMostrarTodo.Checked = False

    End Sub

    Private Sub chRetardos_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chRetardos.CheckedChanged
        If chRetardos.Checked Then
            CheckedChange(chRetardos)
            Filtra()
        End If
    End Sub

    Private Sub chVacaciones_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chVacaciones.CheckedChanged
        If chVacaciones.Checked Then
            CheckedChange(chVacaciones)
            Filtra()
        End If


    End Sub

    Private Sub chSinRegistro_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chSinRegistro.CheckedChanged
        If chSinRegistro.Checked Then
            CheckedChange(chSinRegistro)
            Filtra()
        End If


    End Sub

    Private Sub chRetAcum_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chRetAcum.CheckedChanged
        If chRetAcum.Checked Then
            CheckedChange(chRetAcum)
            Filtra()
        End If


    End Sub

    Private Sub chDescansos_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chDescansos.CheckedChanged
        If chDescansos.Checked Then
            CheckedChange(chDescansos)
            Filtra()
        End If


    End Sub

    ''' <summary>
    ''' Filtra has no branch for chSinIncidentes, so when this is the checked item the WHERE
    ''' fragment stays an empty string.
    ''' </summary>
    Private Sub chSinIncidentes_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chSinIncidentes.CheckedChanged
        If chSinIncidentes.Checked Then
            CheckedChange(chSinIncidentes)
            Filtra()
        End If
    End Sub

    Private Sub chOtros_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chOtros.CheckedChanged
        If chOtros.Checked Then
            CheckedChange(chOtros)
            Filtra()
        End If

    End Sub

    Private Sub chTiempo_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chTiempo.CheckedChanged
        If chTiempo.Checked Then
            CheckedChange(chTiempo)
            Filtra()
        End If

    End Sub

    Private Sub chIncapacidades_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chIncapacidades.CheckedChanged
        If chIncapacidades.Checked Then
            CheckedChange(chIncapacidades)
            Filtra()
        End If

    End Sub

    Private Sub chCastigo_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chCastigo.CheckedChanged
        If chCastigo.Checked Then
            CheckedChange(chCastigo)
            Filtra()
        End If
    End Sub

    Private Sub chNoIncidentes_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chNoIncidentes.CheckedChanged
        If chNoIncidentes.Checked Then
            CheckedChange(chNoIncidentes)
            Filtra()
        End If


    End Sub

    ''' <summary>
    ''' Reads which filter item is checked, builds a WHERE fragment for it and reloads the period
    ''' through CargaRegistros. Each branch excludes employees whose estadoempleado is 'B' and keeps
    ''' rows where any of Dia1 to Dia7 contains the search term.
    ''' </summary>
    Private Sub Filtra()
        ' Stays an empty string when no branch matches. chMostrarTodo passes Nothing instead.
        Dim strSql As String = ""
        Dim strBuscar As String = String.Empty

        ' The ElseIf order decides priority when several items are checked. CheckedChange normally
        ' leaves only one checked, so usually one branch applies.
        If chDescansos.Checked Then
            strBuscar = "Descanso"
            ' With chFaltas checked, the fragment reads " where e.estadoempleado <> 'B' AND (Dia1
            ' like '%Falta%' or Dia2 like '%Falta%' ... or Dia7 like '%Falta%')". It refers to the
            ' alias e, so the query it is appended to must expose that alias.
            strSql = " where e.estadoempleado <> 'B' AND " &
                    "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
                     " or Dia4 like '%" & strBuscar & "%' " &
                     " or Dia5 like '%" & strBuscar & "%' " &
                     " or Dia6 like '%" & strBuscar & "%'  " &
                     " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chRetardos.Checked Then
            strBuscar = "Retardo"
            strSql = " where e.estadoempleado <> 'B' AND " &
                        "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
                        " or Dia4 like '%" & strBuscar & "%' " &
                        " or Dia5 like '%" & strBuscar & "%' " &
                        " or Dia6 like '%" & strBuscar & "%'  " &
                        " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chRetAcum.Checked Then
            ' "3er" is a substring match, so any day text containing it qualifies, including "3er
            ' retardo" as styled in RowCellStyle.
            strBuscar = "3er"
            strSql = " where e.estadoempleado <> 'B' AND " &
            "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
            " or Dia4 like '%" & strBuscar & "%' " &
            " or Dia5 like '%" & strBuscar & "%' " &
            " or Dia6 like '%" & strBuscar & "%'  " &
            " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chFaltas.Checked Then
            strBuscar = "Falta"
            strSql = " where e.estadoempleado <> 'B' AND " &
            "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
            " or Dia4 like '%" & strBuscar & "%' " &
            " or Dia5 like '%" & strBuscar & "%' " &
            " or Dia6 like '%" & strBuscar & "%'  " &
            " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chIncapacidades.Checked Then
            strBuscar = "Incapacidad"
            strSql = " where e.estadoempleado <> 'B' AND " &
           "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
           " or Dia4 like '%" & strBuscar & "%' " &
           " or Dia5 like '%" & strBuscar & "%' " &
           " or Dia6 like '%" & strBuscar & "%'  " &
           " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chVacaciones.Checked Then
            ' The partial term "Vacaci" matches any text containing those letters, such as
            ' "Vacaciones".
            strBuscar = "Vacaci"
            strSql = " where e.estadoempleado <> 'B' AND " &
           "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
           " or Dia4 like '%" & strBuscar & "%' " &
           " or Dia5 like '%" & strBuscar & "%' " &
           " or Dia6 like '%" & strBuscar & "%'  " &
           " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chNoIncidentes.Checked Then
            ' The term is "Asistencia", so this filter finds days whose text contains that word.
            strBuscar = "Asistencia"
            strSql = " where e.estadoempleado <> 'B' AND " &
           "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
           " or Dia4 like '%" & strBuscar & "%' " &
           " or Dia5 like '%" & strBuscar & "%' " &
           " or Dia6 like '%" & strBuscar & "%' " &
           " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chSinRegistro.Checked Then
            ' chSinRegistro searches for the text "Sin horario", not "Sin registro".
            strBuscar = "Sin horario"
            strSql = " where e.estadoempleado <> 'B' AND " &
           "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
           " or Dia4 like '%" & strBuscar & "%' " &
           " or Dia5 like '%" & strBuscar & "%' " &
           " or Dia6 like '%" & strBuscar & "%'  " &
           " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chOtros.Checked Then
            ' chOtros searches for days whose text contains "Sin usuario".
            strBuscar = "Sin usuario"
            strSql = " where e.estadoempleado <> 'B' AND " &
           "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%'" & vbTab & vbTab &
           " or Dia3 like '%" & strBuscar & "%' " &
           " or Dia4 like '%" & strBuscar & "%' " &
           " or Dia5 like '%" & strBuscar & "%' " &
           " or Dia6 like '%" & strBuscar & "%'  " &
           " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chPermisos.Checked Then
            strBuscar = "Permiso"
            strSql = " where e.estadoempleado <> 'B' AND " &
                "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
                " or Dia4 like '%" & strBuscar & "%' " &
                " or Dia5 like '%" & strBuscar & "%' " &
                " or Dia6 like '%" & strBuscar & "%'  " &
                " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chTiempo.Checked Then
            ' The period and the space in "H. Extra" have no special meaning in LIKE, so they must
            ' appear literally in the day text.
            strBuscar = "H. Extra"
            strSql = " where e.estadoempleado <> 'B' AND " &
                "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
                " or Dia4 like '%" & strBuscar & "%' " &
                " or Dia5 like '%" & strBuscar & "%' " &
                " or Dia6 like '%" & strBuscar & "%'  " &
                " or Dia7 like '%" & strBuscar & "%')"
        ElseIf chCastigo.Checked Then
            ' The accented term is sent inside the SQL text, so whether it matches depends on how
            ' the column stores that character.
            strBuscar = "Sanción"
            strSql = " where e.estadoempleado <> 'B' AND " &
                "(Dia1 like '%" & strBuscar & "%' or Dia2 like '%" & strBuscar & "%' or Dia3 like '%" & strBuscar & "%' " &
                " or Dia4 like '%" & strBuscar & "%'" &
                " or Dia5 like '%" & strBuscar & "%' " &
                " or Dia6 like '%" & strBuscar & "%'" &
                " or Dia7 like '%" & strBuscar & "%')"
        Else

        End If

        ' The waiter is shown before the reload and closed after it, so it brackets the whole
        ' CargaRegistros call.
        ShowWaiter()

        ' Uses the form's current period bounds, so a filter always applies within the loaded date
        ' range.
        CargaRegistros(mdatFechaInicial, mdatFechaFinal, strSql)


        CloseWaitrer()
    End Sub

    ''' <summary>
    ''' Resets the filter group and reloads with no condition. It only runs on the checked
    ''' transition, so clearing it elsewhere does nothing.
    ''' </summary>
    Private Sub chMostrarTodo_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chMostrarTodo.CheckedChanged
        If chMostrarTodo.Checked Then
            ShowWaiter()
            ' Unchecking these items raises their handlers, but each acts only when checked, so
            ' none of them calls Filtra here.
            chRetardos.Checked = False
            chCastigo.Checked = False
            chNoIncidentes.Checked = False
            chSinRegistro.Checked = False
            chRetAcum.Checked = False
            chFaltas.Checked = False
            chVacaciones.Checked = False
            chIncapacidades.Checked = False
            chPermisos.Checked = False
            chDescansos.Checked = False
            chTiempo.Checked = False
            chOtros.Checked = False

            ' Passing Nothing rather than a fragment asks CargaRegistros for the unfiltered list.
            CargaRegistros(mdatFechaInicial, mdatFechaFinal, Nothing)
            ' Lets pending window messages, such as repaints, run before the waiter is closed.
            Application.DoEvents()

            CloseWaitrer()
        End If
    End Sub

    ''' <summary>
    ''' Records the clicked cell and may open the context menu for a day column.
    ''' </summary>
    Private Sub AdvBandedGridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles AdvBandedGridView1.RowCellClick

        ' mIndex and mCol are stored before the early returns, so they reflect the last click even
        ' when no menu opens.
        mIndex = AdvBandedGridView1.FocusedRowHandle


        mCol = AdvBandedGridView1.FocusedColumn.AbsoluteIndex


        ' With mEstatus equal to 1, or with profile 3 below, the handler returns before any menu
        ' is shown.
        If mEstatus = 1 Then Return

        '--------menu contextual--------
        If IdPerfiles = 3 Then Return

        ' The Opciones column is matched on purpose so that clicks on it fall into this empty
        ' branch and do nothing.
        If AdvBandedGridView1.FocusedColumn.FieldName.Equals("Opciones") Then

        ElseIf AdvBandedGridView1.FocusedColumn.FieldName.Equals("dia1") Then

            ' Sends the row's idempleado as an integer, the day text and the absolute column
            ' index. The menu opens at the cursor only when MuestraOcultaBotones returns True. The
            ' same call is repeated for each day column with that column's field.
            If MuestraOcultaBotones(CInt(AdvBandedGridView1.GetRowCellValue(mIndex, "idempleado")), AdvBandedGridView1.GetRowCellValue(mIndex, "dia1").ToString, mCol) Then
                PopupMenu1.ShowPopup(MousePosition)
            End If

        ElseIf AdvBandedGridView1.FocusedColumn.FieldName.Equals("dia2") Then

            If MuestraOcultaBotones(CInt(AdvBandedGridView1.GetRowCellValue(mIndex, "idempleado")), AdvBandedGridView1.GetRowCellValue(mIndex, "dia2").ToString, mCol) Then
                PopupMenu1.ShowPopup(MousePosition)
            End If
        ElseIf AdvBandedGridView1.FocusedColumn.FieldName.Equals("dia3") Then

            If MuestraOcultaBotones(CInt(AdvBandedGridView1.GetRowCellValue(mIndex, "idempleado")), AdvBandedGridView1.GetRowCellValue(mIndex, "dia3").ToString, mCol) Then
                PopupMenu1.ShowPopup(MousePosition)
            End If
        ElseIf AdvBandedGridView1.FocusedColumn.FieldName.Equals("dia4") Then

            If MuestraOcultaBotones(CInt(AdvBandedGridView1.GetRowCellValue(mIndex, "idempleado")), AdvBandedGridView1.GetRowCellValue(mIndex, "dia4").ToString, mCol) Then
                PopupMenu1.ShowPopup(MousePosition)
            End If

        ElseIf AdvBandedGridView1.FocusedColumn.FieldName.Equals("dia5") Then

            If MuestraOcultaBotones(CInt(AdvBandedGridView1.GetRowCellValue(mIndex, "idempleado")), AdvBandedGridView1.GetRowCellValue(mIndex, "dia5").ToString, mCol) Then
                PopupMenu1.ShowPopup(MousePosition)
            End If
        ElseIf AdvBandedGridView1.FocusedColumn.FieldName.Equals("dia6") Then

            If MuestraOcultaBotones(CInt(AdvBandedGridView1.GetRowCellValue(mIndex, "idempleado")), AdvBandedGridView1.GetRowCellValue(mIndex, "dia6").ToString, mCol) Then
                PopupMenu1.ShowPopup(MousePosition)
            End If
        ElseIf AdvBandedGridView1.FocusedColumn.FieldName.Equals("dia7") Then

            If MuestraOcultaBotones(CInt(AdvBandedGridView1.GetRowCellValue(mIndex, "idempleado")), AdvBandedGridView1.GetRowCellValue(mIndex, "dia7").ToString, mCol) Then
                PopupMenu1.ShowPopup(MousePosition)
            End If

        End If

        '--------menu contextual--------

    End Sub


    Private Sub chFaltas_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles chFaltas.CheckedChanged
        If chFaltas.Checked Then
            CheckedChange(chFaltas)
            Filtra()
        End If
    End Sub

    ''' <summary>
    ''' Opens the authorizations list modally, then sets the buttons from the count of rows that are
    ''' still pending.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAutorizaciones.ItemClick
        Dim f As New frmListaAutorizaciones
        f.ShowDialog()
        ' Counted after the dialog closes, so changes made in the dialog are included. Any row
        ' with estatus 0 keeps calculate and close disabled until none remain.
        Dim intcount As Integer = AdminNET.Select_Int("select count(*) from IncidentesAutorizaciones where estatus=0")
        If intcount > 0 Then
            btnAutorizaciones.Enabled = True
            btnCalcular.Enabled = False
            btnCerrar.Enabled = False
        Else
            btnAutorizaciones.Enabled = False
            btnCalcular.Enabled = True
            btnCerrar.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' EstaAbierto runs first so that blnAbierto is read after it. The refresh is skipped while
    ''' blnAbierto is True.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        EstaAbierto()
        If Not blnAbierto Then
            BuscaActualizar()
        End If

    End Sub

    ''' <summary>
    ''' Sets button availability and reloads the grid when a reload request for the active user is
    ''' queued.
    ''' </summary>
    Private Sub BuscaActualizar()
        ' The timer is stopped while this runs so that a slow query cannot overlap the next tick.
        Timer1.Enabled = False
        ' Only profiles 1 and 4 can use btnDescarga.
        If IdPerfiles = 1 Or IdPerfiles = 4 Then
            btnDescarga.Enabled = True
        Else
            btnDescarga.Enabled = False
        End If

        ' On this path the timer is not re-enabled, so polling stops once mEstatus is 1.
        If mEstatus = 1 Then
            btnCerrar.Enabled = False
            btnCalcular.Enabled = False
            btnAutorizaciones.Enabled = False


        Else
            ' The user name is placed inside a SQL literal with single quotes doubled, so ab'c
            ' becomes 'ab''c' and stays inside the quotes.
            Dim intCount As Integer = AdminNET.Select_Int("select count(*) from ListaAsistenciaEstado l inner join usuarios u on l.idusuario=u.idusuario where usuario='" & Replace(UsuarioActivo, "'", "''") & "'")
            If intCount > 0 Then
                CargaRegistros(mdatFechaInicial, mdatFechaFinal, Nothing)
                ' Deleting the user's ListaAsistenciaEstado rows after the reload means each
                ' queued request triggers only one reload.
                AdminNET.Execute_SQL("delete from ListaAsistenciaEstado where idusuario in (select idusuario from Usuarios where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")

            End If
            If IdPerfiles = 1 Then

                ' Both period bounds are formatted as yyyyMMdd and compared against fecha cast to
                ' DATE, so any time part of fecha is ignored and both end days are included.
                Dim intCountAuto As Integer = AdminNET.Select_Int("SELECT count(*) FROM (SELECT * FROM vAutorizacionesPendientes WITH(NOLOCK) WHERE CONVERT(DATE,fecha) between '" & mdatFechaInicial.ToString("yyyyMMdd") & "' and '" & mdatFechaFinal.ToString("yyyyMMdd") & "')A")
                ' While any authorization in the period is pending, authorizing is offered and
                ' calculate and close stay disabled. With none pending, this reverses.
                If intCountAuto > 0 Then
                    btnAutorizaciones.Enabled = True
                    btnCalcular.Enabled = False
                    btnCerrar.Enabled = False
                Else
                    btnAutorizaciones.Enabled = False
                    btnCalcular.Enabled = True
                    btnCerrar.Enabled = True
                End If
            Else
                ' Profiles other than 1 never get these three buttons through this method.
                btnAutorizaciones.Enabled = False
                btnCalcular.Enabled = False
                btnCerrar.Enabled = False
            End If
            ' Polling resumes only on the mEstatus-not-1 path, after all queries have finished.
            Timer1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Prepares the report selection and opens the incident report.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReporteIncidencias.ItemClick
        ' When mEstatus is 0, shows a notice and returns without touching ReporteSeleccion.
        If mEstatus = 0 Then
            XtraMessageBox.Show("No se puede generar el reporte de incidencias porque no ha sido cerrado el periodo", "Aviso", MessageBoxButtons.OK)
            Return
        End If

        ' The table is emptied first, leaving just this selection in it when frmReporteInci opens.
        AdminNET.Execute_SQL("delete from ReporteSeleccion")
        ' Writes the period id and both bounds, using the exact "yyyy-dd-MM HH:mm:ss" pattern
        ' shown, into the single selection row.
        AdminNET.Execute_SQL("insert into ReporteSeleccion (IdPeriodo,FechaInicial,FechaFinal) values (" & mIdPeriodo & ",'" & mdatFechaInicial.ToString("yyyy-dd-MM HH:mm:ss") & "','" & mdatFechaFinal.ToString("yyyy-dd-MM HH:mm:ss") & "')")
        Dim f As New frmReporteInci
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' The BackgroundWorker raises ProgressChanged on the thread that created it, so the caption
    ''' can be set directly. For example, a report of 45 shows "45%".
    ''' </summary>
    Private Sub backExcel_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles backExcel.ProgressChanged
        lblStatus.Caption = e.ProgressPercentage & "%"

    End Sub
End Class
