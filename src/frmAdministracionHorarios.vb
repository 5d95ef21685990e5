' Lets a user pick an employee from a list filtered by their profile, review that employee's
' schedule assignments and the per-day hours of one assignment, and create, edit or delete
' assignments. Clicking a person loads the assignment list, and CargaHorario then ValidaDetalle
' fill the day grid, padding missing days with blank rows. Editing hour cells recalculates the
' derived hour columns, and Guardar writes the assignment header before rebuilding its day
' definitions from the grid. The fields IdEmpleado, IdAsignacion and Registro carry the current
' selection and mode between handlers, and a timer keeps the delete button in step with
' IdAsignacion. btnNueva must run before the frequency or start-date handlers can act in "NUEVO"
' mode, because it loads the period row they read.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.Linq
Imports System.Globalization

Public Class frmAdministracionHorarios
    ''' <summary>
    ''' Resolved from the focused person's NombreLargo in the person-grid click and again after a
    ''' delete; every load and save for the detail grid uses it.
    ''' </summary>
    Dim IdEmpleado As Integer
    ''' <summary>
    ''' Zero means no saved assignment is selected. Guardar updates the header when this is above 0
    ''' and inserts a new one otherwise, and Timer1 enables deletion only when it is above 0.
    ''' </summary>
    Dim IdAsignacion As Integer
    ''' <summary>
    ''' Mode flag: "NUEVO" is set by btnNueva, "EDITAR" when an Inactivo assignment is clicked, and
    ''' "" for read-only assignments. The date handlers act only in the first two modes.
    ''' </summary>
    Dim Registro As String
    ''' <summary>
    ''' Row of the open attendance period (Estatus = 0), loaded by btnNueva;
    ''' lstFrecuencia_SelectedIndexChanged reads its FechaFinal and needs it set first.
    ''' </summary>
    Dim FechaP As DataRow
    Dim FechaFP, FechaC As Date
    ''' <summary>
    ''' Status written by the update branch of Guardar: 1 when the status text is "Activo",
    ''' otherwise 0.
    ''' </summary>
    Dim Est As Integer = 0

    ''' <summary>
    ''' Fills the Personas list according to the user's profile, then starts the timer. Profiles 2
    ''' and 4 get a filtered list, and every other profile gets the full table through the typed
    ''' adapter.
    ''' </summary>
    Private Sub frmAdministracionHorarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        IdAsignacion = 0

        ' `Or` evaluates both comparisons; either profile value enters the filtered branch.
        If Globales.IdPerfiles = 2 Or Globales.IdPerfiles = 4 Then
            Dim con As New SqlConnection(Globales.AdminNET.Conexion)
            ' Counts the departments whose IdGerenteZona is the active user's employee. Single
            ' quotes in the user name are doubled so the name stays inside the SQL literal.
            Dim Count As Integer = Globales.AdminNET.Select_Int("Select count(*) from Departamentos where IdGerenteZona In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" + Replace(Globales.UsuarioActivo, "'", "''") + "')")
            ' The user manages a zone. List employees who are not in state 'B' from departments
            ' where the user is either zone manager or department head.
            If Count <> 0 Then
                Dim da As New SqlDataAdapter("select nombrelargo as Nombre,descripcion as Puesto from Empleados e inner join Puestos p on e.idpuesto=p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdGerenteZona in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario=@Usuario) OR departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u on X.idempleado=u.idempleado where usuario=@Usuario))", con)
                ' The If operator passes an empty string instead of Nothing, so the parameter is
                ' always given a value.
                da.SelectCommand.Parameters.AddWithValue("@Usuario", If(Globales.UsuarioActivo, ""))
                da.Fill(Me.AdminNETDataSet.Personas)
            Else
                ' Profile 4 without a zone: list department 5 employees who share the user's own
                ' puesto.
                If Globales.IdPerfiles = 4 Then
                    Dim da As New SqlDataAdapter("select nombrelargo as Nombre,descripcion as Puesto from Empleados e inner join Puestos p on e.idpuesto=p.idpuesto where estadoempleado<>'B' AND e.iddepartamento = 5 And e.idpuesto = (select X.idpuesto from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario=@Usuario)", con)
                    da.SelectCommand.Parameters.AddWithValue("@Usuario", If(Globales.UsuarioActivo, ""))
                    da.Fill(Me.AdminNETDataSet.Personas)
                Else
                    Dim da As New SqlDataAdapter()
                    ' Profile 2 without a zone lists employees of the departments the user heads;
                    ' for this user name the same query also excludes idpuesto 27.
                    If Globales.UsuarioActivo = "USRDEMO" Then
                        da = New SqlDataAdapter("select nombrelargo as Nombre,descripcion as Puesto from Empleados e inner join Puestos p on e.idpuesto=p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario=@Usuario)) And e.idpuesto <> 27", con)
                    Else
                        da = New SqlDataAdapter("select nombrelargo as Nombre,descripcion as Puesto from Empleados e inner join Puestos p on e.idpuesto=p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario=@Usuario))", con)
                    End If
                    da.SelectCommand.Parameters.AddWithValue("@Usuario", If(Globales.UsuarioActivo, ""))
                    da.Fill(Me.AdminNETDataSet.Personas)
                End If
            End If
        Else
            Me.PersonasTableAdapter.Fill(Me.AdminNETDataSet.Personas)
        End If

        ' From here on the timer polls IdAsignacion to enable or disable btnEliminar.
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads the clicked person's assignments into HorariosAsignacion and, depending on how many
    ''' there are, shows one assignment's days or leaves the choice to the user. The query turns raw
    ''' columns into display text: dates become yyyy/mm/dd (style 111), a null end date becomes
    ''' "Indefinido", Estatus 1/0/other becomes Activo/Inactivo/Vencido, and FrecuenciaRotacion
    ''' S/M/other becomes Semanal/Mensual/Quincenal.
    ''' </summary>
    Private Sub AdvBandedGridView1_RowClick(sender As Object, e As RowClickEventArgs) Handles AdvBandedGridView1.RowClick
        AdminNETDataSet1.HorariosAsignacion.Rows.Clear()
        Dim Nombre As String = AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "Nombre").ToString
        ' The employee is matched by exact long name among rows not in state 'B'.
        IdEmpleado = Globales.AdminNET.Select_Int("select IdEmpleado from Empleados where NombreLargo='" + Replace(Nombre, "'", "''") + "' and estadoempleado<>'B'")

        Dim CON As New SqlConnection(Globales.AdminNET.Conexion)
        Dim DA As New SqlDataAdapter("select IdHorarioAsignacion,OrdenAplicacion as No, convert(varchar,FechaInicio,111) FechaInicio,case when FechaTermino is null then 'Indefinido' else convert(varchar,FechaTermino,111) end as FechaTermino,case when Estatus=1 then 'Activo' else case when Estatus=0 then 'Inactivo' else 'Vencido' end end as Estatus,case when FrecuenciaRotacion='S' THEN 'Semanal' else case when FrecuenciaRotacion='M' THEN 'Mensual' else 'Quincenal' end end as Frecuencia from HorariosAsignacion where idempleado=" & IdEmpleado, CON)
        DA.Fill(AdminNETDataSet1.HorariosAsignacion)
        ' Zero assignments load a blank week with id 0. Exactly one is selected automatically. Two
        ' or more clear the day grid so the user picks one in GridView2.
        If AdminNETDataSet1.HorariosAsignacion.Rows.Count < 2 Then
            If AdminNETDataSet1.HorariosAsignacion.Rows.Count = 1 Then
                Dim R As DataRow = AdminNETDataSet1.HorariosAsignacion.Rows(0)
                IdAsignacion = CInt(R("IdHorarioAsignacion"))
                CargaHorario(IdEmpleado, IdAsignacion)

                lstEstatus.Text = R("Estatus").ToString
                lstFrecuencia.Text = R("Frecuencia").ToString
                ' CDate parses the yyyy/mm/dd text produced by the query's style 111 conversion.
                datInicial.EditValue = CDate(R("FechaInicio"))
                ' "Indefinido" is the query's text for a null FechaTermino, so it maps back to an
                ' empty end date.
                If R("FechaTermino").ToString <> "Indefinido" Then
                    datFinal.EditValue = CDate(R("FechaTermino"))
                Else
                    datFinal.EditValue = Nothing
                End If
            Else
                IdAsignacion = 0
                CargaHorario(IdEmpleado, IdAsignacion)
            End If
        Else
            IdAsignacion = 0
            AdminNETDataSet.vDetalleAsignaciones.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the day grid with the view's rows for this assignment and employee, then pads
    ''' missing days. With IdAsignacion 0, whatever rows the view holds for id 0 are kept and
    ''' ValidaDetalle supplies the rest.
    ''' </summary>
    Private Sub CargaHorario(IdEmpleado As Integer, IdAsignacion As Integer)

        AdminNETDataSet.vDetalleAsignaciones.Rows.Clear()

        Dim Con As New SqlConnection(Globales.AdminNET.Conexion)
        Dim da As New SqlDataAdapter()

        da = New SqlDataAdapter("select * from vDetalleAsignaciones where IdHorarioAsignacion=" & IdAsignacion & " AND idempleado=" & IdEmpleado, Con)

        da.Fill(AdminNETDataSet.vDetalleAsignaciones)

        ValidaDetalle(IdEmpleado)

    End Sub

    ''' <summary>
    ''' Adds placeholder rows for days 1 to 6 that are absent, but only when fewer than 6 rows were
    ''' loaded. Example: rows for days 1, 2 and 3 get rows 4, 5 and 6 added, for 6 in total. When 6
    ''' or more rows exist nothing is added, even if a day is repeated.
    ''' </summary>
    Private Sub ValidaDetalle(IdEmpleado As Integer)
        Dim r As DataRow
        Dim NR As DataRow
        ' An upper bound of 7 gives indexes 0 through 7, so any Dia value in that range can be
        ' marked. A value outside it makes the indexing at the marking step fail.
        Dim Existen(7) As Integer

        For i = 0 To 7 Step 1
            Existen(i) = 0
        Next

        ' Days 0 and 7 are never padded; only 1 to 6 are checked below.
        If AdminNETDataSet.vDetalleAsignaciones.Rows.Count < 6 Then
            For Each r In AdminNETDataSet.vDetalleAsignaciones.Rows
                Existen(r("Dia")) = 1
            Next

            For i = 1 To 6 Step 1
                If Existen(i) = 0 Then
                    NR = AdminNETDataSet.vDetalleAsignaciones.NewRow
                    NR("IdHorarioAsignacion") = 0
                    NR("IdEmpleado") = IdEmpleado
                    NR("Dia") = i
                    NR("DiaSemana") = NombreDia(i)
                    ' Placeholders start at 00:00. That hour is below 6, so Guardar neither counts
                    ' nor saves these rows unless the user edits them.
                    NR("HoraInicial") = New TimeSpan(0, 0, 0)
                    NR("HoraFinal") = New TimeSpan(0, 0, 0)
                    NR("HorasJornada") = 0
                    NR("HoraInicialAlimentos") = New TimeSpan(0, 0, 0)
                    NR("HoraFinalAlimentos") = New TimeSpan(0, 0, 0)
                    NR("HorasAlimentos") = 0
                    NR("HorasEfectivas") = 0
                    AdminNETDataSet.vDetalleAsignaciones.Rows.Add(NR)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Shows the chosen assignment's days and header fields. Inactivo assignments become editable
    ''' in "EDITAR" mode; Activo and Vencido ones are read-only, with Save disabled.
    ''' </summary>
    Private Sub GridView2_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView2.RowClick
        ' The local value shadows the field and is copied into it on the next line, so Timer1 and
        ' Guardar see the selection.
        Dim IdAsignacion As Integer = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "IdHorarioAsignacion")
        Me.IdAsignacion = IdAsignacion

        CargaHorario(IdEmpleado, IdAsignacion)

        Dim R As DataRow = GridView2.GetDataRow(e.RowHandle)

        lstEstatus.Text = R("Estatus").ToString
        lstFrecuencia.Text = R("Frecuencia").ToString
        ' Dates arrive as yyyy/mm/dd text from the style 111 query and are parsed back here.
        datInicial.EditValue = CDate(R("FechaInicio"))
        If R("FechaTermino").ToString <> "Indefinido" Then
            datFinal.EditValue = CDate(R("FechaTermino"))
        Else
            datFinal.EditValue = Nothing
        End If

        If lstEstatus.Text = "Inactivo" Then
            AdvBandedGridView2.OptionsBehavior.Editable = True
            lstEstatus.Enabled = True
            lstFrecuencia.Enabled = True
            datInicial.Enabled = True
            datFinal.Enabled = True
            btnGuardar.Enabled = True
            FechaC = CDate(R("FechaInicio"))
            Registro = "EDITAR"
        Else
            AdvBandedGridView2.OptionsBehavior.Editable = False

            lstEstatus.Enabled = False
            lstFrecuencia.Enabled = False
            datInicial.Enabled = False
            datFinal.Enabled = False
            btnGuardar.Enabled = False
            ' Day and month are both 09, so this parses to the same far-future date whether the
            ' current culture reads the string day-first or month-first.
            FechaC = Convert.ToDateTime("09/09/9999")
            Registro = ""
        End If

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

    End Sub

    ''' <summary>
    ''' Polls the selection: Delete is enabled only while a saved assignment (IdAsignacion above 0)
    ''' is current.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If Me.IdAsignacion > 0 Then
            btnEliminar.Enabled = True
        Else
            btnEliminar.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' After a Yes answer, removes the current assignment header and all of its day definitions,
    ''' then reloads the person's assignment list from the database.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Dim message As DialogResult
        message = XtraMessageBox.Show("Se eliminara la asignación del horario asi como la definicion de los horarios para cada dia, ¿Continuar?", "Confirmación", MessageBoxButtons.YesNo)

        If message = DialogResult.Yes Then
            ' Both deletes use the same IdAsignacion, so they must run before the field is reset
            ' to 0 below.
            Globales.AdminNET.Execute_SQL("delete from HorariosAsignacion where IdHorarioAsignacion=" & IdAsignacion)
            Globales.AdminNET.Execute_SQL("delete from HorariosDefinicion where IdHorarioAsignacion=" & IdAsignacion)

            AdminNETDataSet1.HorariosAsignacion.Rows.Clear()
            AdminNETDataSet.vDetalleAsignaciones.Rows.Clear()
            Me.IdAsignacion = 0
            Dim Nombre As String = AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "Nombre").ToString
            ' The employee is resolved again from the focused person row rather than reusing the
            ' field.
            IdEmpleado = Globales.AdminNET.Select_Int("select IdEmpleado from Empleados where NombreLargo='" + Replace(Nombre, "'", "''") + "' and estadoempleado<>'B'")

            Dim CON As New SqlConnection(Globales.AdminNET.Conexion)
            Dim DA As New SqlDataAdapter("select IdHorarioAsignacion,OrdenAplicacion as No, convert(varchar,FechaInicio,111) FechaInicio,case when FechaTermino is null then 'Indefinido' else convert(varchar,FechaTermino,111) end as FechaTermino,case when Estatus=1 then 'Activo' else case when Estatus=0 then 'Inactivo' else 'Vencido' end end as Estatus,case when FrecuenciaRotacion='S' THEN 'Semanal' else case when FrecuenciaRotacion='M' THEN 'Mensual' else 'Quincenal' end end as Frecuencia from HorariosAsignacion where idempleado=" & IdEmpleado, CON)
            DA.Fill(AdminNETDataSet1.HorariosAsignacion)

            ' After a delete, a blank template is loaded. If exactly one assignment remains, its
            ' days are loaded instead and it is set to status 1 (Activo) in the database.
            If AdminNETDataSet1.HorariosAsignacion.Rows.Count < 2 Then
                CargaHorario(IdEmpleado, 0)
                If AdminNETDataSet1.HorariosAsignacion.Rows.Count = 1 Then
                    Dim R As DataRow = AdminNETDataSet1.HorariosAsignacion.Rows(0)
                    IdAsignacion = CInt(R("IdHorarioAsignacion"))
                    CargaHorario(IdEmpleado, IdAsignacion)
                    lstEstatus.Text = R("Estatus").ToString
                    If R("Estatus").ToString <> "Activo" Then
                        Globales.AdminNET.Execute_SQL("Update HorariosAsignacion SET Estatus = 1 where IdHorarioAsignacion=" & IdAsignacion)
                        ' Refills the list so the grid shows the status just written.
                        DA.Fill(AdminNETDataSet1.HorariosAsignacion)
                    End If
                    lstFrecuencia.Text = R("Frecuencia").ToString
                    datInicial.EditValue = CDate(R("FechaInicio"))
                    If R("FechaTermino").ToString <> "Indefinido" Then
                        datFinal.EditValue = CDate(R("FechaTermino"))
                    Else
                        datFinal.EditValue = Nothing
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps the derived hour columns consistent when a time cell changes. TimeSpan values are
    ''' turned into DateTime values on day one via their ticks so that DateDiff can compare them.
    ''' </summary>
    Private Sub AdvBandedGridView2_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles AdvBandedGridView2.CellValueChanged

        If e.Column.FieldName = "HoraInicial" Or e.Column.FieldName = "HoraFinal" Then
            Dim HoraInicial As DateTime = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(e.RowHandle, "HoraInicial"), TimeSpan).Ticks)
            Dim HoraFinal As DateTime = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(e.RowHandle, "HoraFinal"), TimeSpan).Ticks)
            ' DateDiff by hour counts hour boundaries crossed, not elapsed time: 08:30 to 17:15
            ' gives 17 - 8 = 9, and an end time before the start gives a negative value.
            Dim HorasJornada As Integer = DateDiff(DateInterval.Hour, HoraInicial, HoraFinal)
            ' Setting the cell raises CellValueChanged again for HorasJornada, which re-enters
            ' this handler and runs the effective-hours block below.
            AdvBandedGridView2.SetRowCellValue(e.RowHandle, "HorasJornada", HorasJornada)
            Application.DoEvents()
        End If

        If e.Column.FieldName = "HoraInicialAlimentos" Or e.Column.FieldName = "HoraFinalAlimentos" Then
            Dim HoraInicial As DateTime = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(e.RowHandle, "HoraInicialAlimentos"), TimeSpan).Ticks)
            ' An empty meal end time leaves HorasAlimentos unchanged.
            If Not IsDBNull(AdvBandedGridView2.GetRowCellValue(e.RowHandle, "HoraFinalAlimentos")) Then
                Dim HoraFinal As DateTime = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(e.RowHandle, "HoraFinalAlimentos"), TimeSpan).Ticks)
                Dim HorasAlimentos As Long = DateDiff(DateInterval.Hour, HoraInicial, HoraFinal)
                AdvBandedGridView2.SetRowCellValue(e.RowHandle, "HorasAlimentos", HorasAlimentos)
                Application.DoEvents()
            End If
        End If

        If e.Column.FieldName = "HorasJornada" Or e.Column.FieldName = "HorasAlimentos" Then
            Dim HorasJ As Integer = AdvBandedGridView2.GetRowCellValue(e.RowHandle, "HorasJornada")
            Dim HorasA As Integer = AdvBandedGridView2.GetRowCellValue(e.RowHandle, "HorasAlimentos")
            ' Effective hours are the shift hours minus the meal hours; for example 9 - 1 = 8.
            AdvBandedGridView2.SetRowCellValue(e.RowHandle, "HorasEfectivas", HorasJ - HorasA)
            Application.DoEvents()
        End If

        ' Any edit allows saving and blocks starting another new assignment until the save.
        btnGuardar.Enabled = True
        btnNueva.Enabled = False

    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick

        btnNueva.Enabled = True
        btnGuardar.Enabled = False
        ' The confirmation appears only when Guardar returns True; a failed validation shows its
        ' own message instead.
        If Guardar() Then XtraMessageBox.Show("Horario agregado", "Horario", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' Validates the day grid, writes or updates the assignment header, then rebuilds its
    ''' HorariosDefinicion rows. Each day can get up to two definition rows, one for work
    ''' (TipoHorario 1) and one for meals (TipoHorario 2). Returns False only when fewer than five
    ''' working days are set.
    ''' </summary>
    Private Function Guardar() As Boolean
        Dim HoraInicial As DateTime
        Dim HoraFinal As DateTime
        Dim HoraInicialAlimentos As DateTime
        Dim HoraFinalAlimentos As DateTime
        Dim TotRec As Integer
        Dim Dia As Integer

        ' Defaults for unset header fields: frequency Semanal, status Activo, and a start date of
        ' now.
        If lstFrecuencia.SelectedItem Is Nothing Then
            lstFrecuencia.Text = ""
            lstFrecuencia.SelectedText = "Semanal"
        End If

        If lstEstatus.SelectedItem Is Nothing Then
            lstEstatus.SelectedText = "Activo"
        End If

        If datInicial.EditValue Is Nothing Then
            datInicial.EditValue = Now
        End If

        TotRec = 0
        Dia = 0
        ' Counts rows whose start hour is 06:00 or later, the same threshold the save loop uses
        ' below.
        For i = 0 To AdvBandedGridView2.RowCount - 1 Step 1
            HoraInicial = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(i, "HoraInicial"), TimeSpan).Ticks)
            If HoraInicial.Hour >= 6 Then
                TotRec = TotRec + 1
            End If
        Next

        ' At least five rows must start at 06:00 or later. Placeholder rows at 00:00 never count.
        ' The check runs before the header row or the day rows are touched.
        If TotRec < 5 Then
            XtraMessageBox.Show("Debe de asignar al menos 5 dias para poder guardar el horario", "Aviso", MessageBoxButtons.OK)
            Return False
        End If

        If IdAsignacion > 0 Then
            ' CDate of an empty end date gives the default Date. That value is never written,
            ' because the If inside the SQL emits NULL in that case.
            Dim _FechaInicio As Date = CDate(datInicial.EditValue)
            Dim _FechaFinal As Date = CDate(datFinal.EditValue)
            If lstEstatus.Text = "Activo" Then
                Est = 1
            Else
                Est = 0
            End If
            ' Definitions are deleted before the loop below re-inserts one for each qualifying
            ' row, so edits replace the previous days rather than adding to them.
            Globales.AdminNET.Execute_SQL("delete from HorariosDefinicion where IdHorarioAsignacion=" + IdAsignacion.ToString)
            ' Dates are written with a midnight time part, and the frequency is stored as its
            ' first letter (Semanal to S, Mensual to M, Quincenal to Q), which the read queries
            ' map back.
            Globales.AdminNET.Execute_SQL("Update HorariosAsignacion SET FechaInicio =  '" & _FechaInicio.ToString("yyyy-MM-ddT00:00:00") & "', FechaTermino = " & If(datFinal.EditValue Is Nothing, "NULL", "'" & _FechaFinal.ToString("yyyy-MM-ddT00:00:00") & "'") & ", Estatus = " & Est & ", FrecuenciaRotacion = '" & Mid(lstFrecuencia.SelectedItem.ToString, 1, 1) & "' Where IdHorarioAsignacion = '" & IdAsignacion.ToString & "' ")
        Else

            Dim _FechaInicio As Date = CDate(datInicial.EditValue)
            Dim _FechaFinal As Date = CDate(datFinal.EditValue)
            Dim _Estatus As Integer = 0
            Dim Orden As Integer = 0
            If lstEstatus.Text = "Activo" Then
                _Estatus = 1
            Else
                _Estatus = 0
            End If
            ' The new assignment goes after the employee's highest OrdenAplicacion; if the highest
            ' is 3, the new row gets 4.
            Orden = Globales.AdminNET.Select_Int("select MAX(OrdenAplicacion) from HorariosAsignacion where IdEmpleado=" + IdEmpleado.ToString)

            Globales.AdminNET.Execute_SQL("insert into HorariosAsignacion (OrdenAplicacion,IdEmpleado,FechaInicio,FechaTermino,Estatus,FrecuenciaRotacion) values (" + (Orden + 1).ToString + "," + IdEmpleado.ToString + ",'" & _FechaInicio.ToString("yyyy-MM-ddT00:00:00") & "'," & If(datFinal.EditValue Is Nothing, "NULL", "'" & _FechaFinal.ToString("yyyy-MM-ddT00:00:00") & "'") & "," & _Estatus & ",'" & Mid(lstFrecuencia.SelectedItem.ToString, 1, 1) & "')")
            ' The employee's highest IdHorarioAsignacion is taken as the id of the row just
            ' inserted, and the day definitions below are attached to it.
            IdAsignacion = Globales.AdminNET.Select_Int("select top 1 IdHorarioAsignacion from HorariosAsignacion where IdEmpleado=" + IdEmpleado.ToString + " order by IdHorarioAsignacion desc")

        End If

        ' Always true at this point, since the method has already returned when TotRec is below 5.
        If TotRec >= 5 Then
            For i = 0 To AdvBandedGridView2.RowCount - 1 Step 1
                HoraInicial = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(i, "HoraInicial"), TimeSpan).Ticks)
                HoraFinal = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(i, "HoraFinal"), TimeSpan).Ticks)
                HoraInicialAlimentos = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(i, "HoraInicialAlimentos"), TimeSpan).Ticks)
                HoraFinalAlimentos = New DateTime(CType(AdvBandedGridView2.GetRowCellValue(i, "HoraFinalAlimentos"), TimeSpan).Ticks)

                If HoraInicial.Hour >= 6 Then
                    ' Reuses a work schedule with exactly the same start and end times. A result
                    ' of 0 means none exists, so one is created and then read back for its id.
                    Dim IdHorario As Integer = Globales.AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraInicial.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinal.ToString("HH:mm:ss") & "' and TipoHorario=1")
                    If IdHorario = 0 Then
                        Dim CodigoHorario As String = CreaCodigoHorario(HoraInicial, HoraFinal, "LAB")
                        Dim Descripcion As String = "Horario laboral de " & HoraInicial.ToString("HH:mm") & " a " & HoraFinal.ToString("HH:mm")
                        ' Minutes between start and end; for example 08:00 to 17:00 gives 540.
                        Dim TiempoTotal As Integer = DateDiff(DateInterval.Minute, HoraInicial, HoraFinal)
                        Globales.AdminNET.Execute_SQL("insert into HorariosListado (CodigoHorario,Descripcion,TipoHorario,HoraInicial,HoraFinal,TiempoTotal) values ('" & CodigoHorario & "','" & Descripcion & "',1,'" & HoraInicial.ToString("HH:mm:ss") & "','" & HoraFinal.ToString("HH:mm:ss") & "'," & TiempoTotal & ")")
                        IdHorario = Globales.AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraInicial.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinal.ToString("HH:mm:ss") & "' and TipoHorario=1")
                    End If
                    Dia = AdvBandedGridView2.GetRowCellValue(i, "Dia")
                    Globales.AdminNET.Execute_SQL("insert into HorariosDefinicion (IdHorarioAsignacion,IdHorario,DiaSemana) values (" & IdAsignacion & "," & IdHorario & "," & Dia & ")")
                End If

                ' A meal block is saved only if it starts at 12:00 or later, so a meal starting at
                ' 11:30 is dropped and placeholder rows at 00:00 are skipped.
                If HoraInicialAlimentos.Hour >= 12 Then
                    ' Same find-or-create step as the work block, but with TipoHorario 2 and the
                    ' "ALI" code suffix.
                    Dim IdHorarioAlimentos As Integer = Globales.AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraInicialAlimentos.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinalAlimentos.ToString("HH:mm:ss") & "' and TipoHorario=2")
                    If IdHorarioAlimentos = 0 Then
                        Dim CodigoHorario As String = CreaCodigoHorario(HoraInicialAlimentos, HoraFinalAlimentos, "ALI")
                        Dim Descripcion As String = "Horario alimentos de " & HoraInicialAlimentos.ToString("HH:mm") & " a " & HoraFinalAlimentos.ToString("HH:mm")
                        Dim TiempoTotal As Integer = DateDiff(DateInterval.Minute, HoraInicialAlimentos, HoraFinalAlimentos)
                        Globales.AdminNET.Execute_SQL("insert into HorariosListado (CodigoHorario,Descripcion,TipoHorario,HoraInicial,HoraFinal,TiempoTotal) values ('" & CodigoHorario & "','" & Descripcion & "',2,'" & HoraInicialAlimentos.ToString("HH:mm:ss") & "','" & HoraFinalAlimentos.ToString("HH:mm:ss") & "'," & TiempoTotal & ")")
                        IdHorarioAlimentos = Globales.AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraInicialAlimentos.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinalAlimentos.ToString("HH:mm:ss") & "' and TipoHorario=2")
                    End If
                    Dia = AdvBandedGridView2.GetRowCellValue(i, "Dia")
                    Globales.AdminNET.Execute_SQL("insert into HorariosDefinicion (IdHorarioAsignacion,IdHorario,DiaSemana) values (" & IdAsignacion & "," & IdHorarioAlimentos & "," & Dia & ")")
                End If
            Next

            Dim con As New SqlConnection(Globales.AdminNET.Conexion)

            Dim da As New SqlDataAdapter("select IdHorarioAsignacion,OrdenAplicacion as No, convert(varchar,FechaInicio,111) FechaInicio,case when FechaTermino is null then 'Indefinido' else convert(varchar,FechaTermino,111) end as FechaTermino,case when Estatus=1 then 'Activo' else case when Estatus=0 then 'Inactivo' else 'Vencido' end end as Estatus,case when FrecuenciaRotacion='S' THEN 'Semanal' else case when FrecuenciaRotacion='M' THEN 'Mensual' else 'Quincenal' end end as Frecuencia from HorariosAsignacion where idempleado=" & IdEmpleado, con)
            da.Fill(AdminNETDataSet1.HorariosAsignacion)
            GridControl2.RefreshDataSource()

            ' With several assignments the day grid is cleared, so the user picks one in GridView2
            ' before seeing days again.
            If GridView2.RowCount > 1 Then
                AdminNETDataSet.vDetalleAsignaciones.Rows.Clear()
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Builds the code as zero-padded start hour and minute, then end hour and minute, then the
    ''' suffix. Example: 08:00 to 17:30 with "LAB" gives "08001730LAB", and 13:00 to 14:00 with
    ''' "ALI" gives "13001400ALI".
    ''' </summary>
    Private Function CreaCodigoHorario(HoraInicial As DateTime, HoraFinal As DateTime, Sufijo As String) As String
        Dim Cod As String = ""
        If HoraInicial.Hour < 10 Then
            Cod = "0" & CStr(HoraInicial.Hour)
        Else
            Cod = CStr(HoraInicial.Hour)
        End If
        If HoraInicial.Minute < 10 Then
            Cod = Cod & "0" & CStr(HoraInicial.Minute)
        Else
            Cod = Cod & CStr(HoraInicial.Minute)
        End If
        If HoraFinal.Hour < 10 Then
            Cod = Cod & "0" & CStr(HoraFinal.Hour)
        Else
            Cod = Cod & CStr(HoraFinal.Hour)
        End If
        If HoraFinal.Minute < 10 Then
            Cod = Cod & "0" & CStr(HoraFinal.Minute)
        Else
            Cod = Cod & CStr(HoraFinal.Minute)
        End If
        Cod = Cod & Sufijo

        Return Cod
    End Function

    ''' <summary>
    ''' Starts a new assignment: loads a blank week, makes the grid editable and locks the status
    ''' choice. The status is the combo's second item when the person already has assignments and
    ''' its first item otherwise.
    ''' </summary>
    Private Sub btnNueva_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNueva.ItemClick
        IdAsignacion = 0
        CargaHorario(IdEmpleado, IdAsignacion)
        Me.AdvBandedGridView2.OptionsBehavior.Editable = True
        lstFrecuencia.Text = Nothing
        lstEstatus.Text = Nothing
        If AdminNETDataSet1.HorariosAsignacion.Rows.Count > 0 Then
            lstEstatus.SelectedItem = lstEstatus.Properties.Items(1)
        Else
            lstEstatus.SelectedItem = lstEstatus.Properties.Items(0)
        End If

        Registro = "NUEVO"

        lstEstatus.Enabled = False
        datInicial.Text = Nothing
        datFinal.Text = Nothing

        ' Loads the open attendance period (Estatus = 0), whose FechaFinal anchors the new start
        ' date in lstFrecuencia_SelectedIndexChanged.
        FechaP = Globales.AdminNET.Get_Data("Select FechaInicial, FechaFinal from ListaAsistenciaPeriodos Where Estatus = 0")
        FechaFP = Convert.ToDateTime(FechaP("FechaFinal"))

    End Sub

    ''' <summary>
    ''' Disposes the shared CatalogoHorarios instance when this form closes, and clears the
    ''' reference so the disposed object is not reached through it.
    ''' </summary>
    Private Sub frmAdministracionHorarios_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not CatalogoHorarios Is Nothing Then
            CatalogoHorarios.Dispose()
            CatalogoHorarios = Nothing
        End If
    End Sub

    ''' <summary>
    ''' In "NUEVO" mode, choosing a frequency sets the dates. The start is the first Saturday on or
    ''' after the day following the open period's end, and the end is that start plus 6, 20 or 27
    ''' days. Example: a period ending on Thursday gives Friday, then Saturday as the start; Semanal
    ''' then ends on the following Friday.
    ''' </summary>
    Private Sub lstFrecuencia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstFrecuencia.SelectedIndexChanged

        If Registro = "NUEVO" Then
            datInicial.EditValue = DateAdd(DateInterval.Day, 1, Convert.ToDateTime(FechaP("FechaFinal")))
            Dim dfi As System.Globalization.DateTimeFormatInfo
            ' The es-ES culture always produces Spanish day names, so the comparison with "sábado"
            ' does not depend on the machine's culture.
            dfi = New System.Globalization.CultureInfo("es-ES").DateTimeFormat
            Dim nombredia As Date = Convert.ToDateTime(datInicial.EditValue)
            If Not nombredia.ToString("dddd", dfi) = "sábado" Then
                Do Until nombredia.ToString("dddd", dfi) = "sábado"
                    datInicial.EditValue = DateAdd(DateInterval.Day, 1, Convert.ToDateTime(datInicial.EditValue))
                    nombredia = Convert.ToDateTime(datInicial.EditValue)
                Loop
            End If

            ' A frequency text other than the three listed leaves the end date unchanged.
            Dim frecuencia As String = lstFrecuencia.Text
            Select Case frecuencia
                Case "Semanal"
                    datFinal.EditValue = DateAdd(DateInterval.Day, 6, Convert.ToDateTime(datInicial.EditValue))
                Case "Quincenal"
                    datFinal.EditValue = DateAdd(DateInterval.Day, 20, Convert.ToDateTime(datInicial.EditValue))
                Case "Mensual"
                    datFinal.EditValue = DateAdd(DateInterval.Day, 27, Convert.ToDateTime(datInicial.EditValue))
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Runs after the start-date popup closes. In "NUEVO" mode the user is warned and the date
    ''' moves forward to the next Saturday; "EDITAR" keeps the chosen day. In both modes the end
    ''' date is recomputed from the frequency, using the same 6, 20 and 27 day offsets as the
    ''' frequency handler.
    ''' </summary>
    Private Sub datInicial_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles datInicial.Closed

        If Registro = "NUEVO" Or Registro = "EDITAR" Then
            Dim dfi As System.Globalization.DateTimeFormatInfo
            dfi = New System.Globalization.CultureInfo("es-ES").DateTimeFormat
            Dim nombredia As Date = Convert.ToDateTime(datInicial.EditValue)
            If Registro = "NUEVO" Then
                If Not nombredia.ToString("dddd", dfi) = "sábado" Then
                    XtraMessageBox.Show("La semana inicia en día sábado", "Aviso", MessageBoxButtons.OK)
                    Do Until nombredia.ToString("dddd", dfi) = "sábado"
                        datInicial.EditValue = DateAdd(DateInterval.Day, 1, Convert.ToDateTime(datInicial.EditValue))
                        nombredia = Convert.ToDateTime(datInicial.EditValue)
                    Loop
                End If
            End If

            Dim frecuencia As String = lstFrecuencia.Text
            Select Case frecuencia
                Case "Semanal"
                    datFinal.EditValue = DateAdd(DateInterval.Day, 6, Convert.ToDateTime(datInicial.EditValue))
                Case "Quincenal"
                    datFinal.EditValue = DateAdd(DateInterval.Day, 20, Convert.ToDateTime(datInicial.EditValue))
                Case "Mensual"
                    datFinal.EditValue = DateAdd(DateInterval.Day, 27, Convert.ToDateTime(datInicial.EditValue))
            End Select
        End If

    End Sub
End Class
