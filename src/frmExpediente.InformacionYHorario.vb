' Employee-file form logic that loads an employee's record, catalogs, punch details and weekly
' schedule into the editors and the form's dataset, then saves edits back to the database. While
' bIdLoading is True, the change handlers ignore edits, so filling the editors does not enable the
' save button. After that, any edit to the clock key, department, job, email or phone enables
' btnGuardarExpediente. TabPane1_SelectedPageChanging reads that button, tnGuardarHorarios and
' btnGuardaBonos as "unsaved changes" flags, and it blocks leaving a tab until the user saves.
' CargaCatalogos fills the department and job lists that CargarDatos then selects from by
' description.
Imports DataBase_Functions
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DX_AdminRelojes.Globales

Partial Public Class frmExpediente
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Fills vChecadasDetalle with this employee's punch rows. It then clears bIdLoading, and from
    ''' that point the change handlers start treating edits as unsaved changes.
    ''' </summary>
    Private Sub CargaDetalleIncidentes()
        Dim sqlConn As New SqlClient.SqlConnection(AdminNET.Conexion)
        Dim da As New SqlClient.SqlDataAdapter("select idempleado,fecha,HoraInicial_LaboresMarcada,HoraInicial_ComidaMarcada,HoraFinal_ComidaMarcada,HoraFinal_LaboresMarcada,Tipo from vChecadasDetalle where idempleado=" & Me.iIdEmpleado, sqlConn)
        ' No Clear comes before this Fill, unlike the one in CargaHorario. Fill opens and closes a
        ' closed connection on its own, so the state check below only matters if the connection
        ' was already open.
        da.Fill(Me.AdminNETDataSet.vChecadasDetalle)
        Me.bIdLoading = False
        If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
    End Sub

    Private Sub CargaCatalogos()
        ' Both lists are loaded sorted by description, and their items are the plain description
        ' strings. CargarDatos and GuardarCambios match on those strings.
        Dim dtDeptos As DataTable = AdminNET.Get_Data("select Descripcion from departamentos order by Descripcion", "Deptos")
        Dim dtPuestos As DataTable = AdminNET.Get_Data("select Descripcion from puestos order by Descripcion", "Puestos")
        For Each row As DataRow In dtDeptos.Rows
            lstDepartamento.Properties.Items.Add(row("Descripcion"))
        Next

        For Each row As DataRow In dtPuestos.Rows
            lstPuesto.Properties.Items.Add(row("Descripcion"))
        Next

    End Sub

    Private Sub CargarDatos()
        ' The employee filter sits in the inner join's ON clause rather than a WHERE. With inner
        ' joins this has the same effect, giving the one row for iIdEmpleado together with its
        ' department and job names.
        Dim row As DataRow = AdminNET.Get_Data("select nombre+' '+apellidopaterno as NombreCorto,p.descripcion+' en '+d.Descripcion as Cargo,nombre,apellidopaterno,apellidomaterno,fechanacimiento,lugarnacimiento,sexo,estadocivil,curpi,curpf,rfc,homoclave,numerosegurosocial,fechaalta,codigoempleado,d.Descripcion as Departamento,p.descripcion as Puesto,sUserID as ClaveReloj,direccion,poblacion,estado,codigopostal,CorreoElectronico,telefono from Empleados e inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner join Puestos p on e.idpuesto=p.idpuesto and e.idempleado=" & Me.iIdEmpleado)
        lblNombre.Text = row("NombreCorto").ToString
        lblPuestoDepto.Text = row("Cargo").ToString
        ' Several addresses may be stored separated by semicolons, and the header shows only the
        ' last one. For example, "a@x;b@y" shows "b@y". A single address or an empty value shows
        ' the stored text unchanged, while txtEmail below keeps the full string.
        Dim emails As String() = row("CorreoElectronico").ToString.Split(";"c)
        If emails.Count > 1 Then
            lblContacto.Text = emails(emails.Count - 1)
        Else
            lblContacto.Text = row("CorreoElectronico").ToString
        End If

        txtNombre.Text = row("nombre").ToString
        txtApPaterno.Text = row("apellidopaterno").ToString
        txtApMaterno.Text = row("apellidomaterno").ToString
        datFechaNacimiento.EditValue = CDate(row("fechanacimiento"))
        txtLugarNacimiento.Text = row("lugarnacimiento").ToString
        ' Only "F" maps to Femenino; any other value, including empty, shows Masculino.
        txtSexo.Text = IIf(row("sexo").ToString = "F", "Femenino", "Masculino").ToString
        txtEstadoCivil.Text = EstadoCivil(row("estadocivil").ToString, row("sexo").ToString)
        ' Builds the identifiers from the stored prefix, the birth date as yyMMdd and the stored
        ' suffix. For example, a birth date of 7 March 1985 puts "850307" in the middle. This
        ' relies on datFechaNacimiento being set first.
        txtCurp.Text = row("curpi").ToString & datFechaNacimiento.DateTime.ToString("yyMMdd") & row("curpf").ToString
        txtRefc.Text = row("rfc").ToString & datFechaNacimiento.DateTime.ToString("yyMMdd") & row("homoclave").ToString
        txtNSS.Text = row("numerosegurosocial").ToString
        txtCalle.Text = row("direccion").ToString
        txtMunicipio.Text = row("poblacion").ToString
        ' Looks up the state name using the stored state code, with single quotes doubled inside
        ' the literal.
        txtEstado.Text = AdminNET.Select_Str("select Estado from vEstados where ClaveEstado2='" & row("estado").ToString.Replace("'", "''") & "'")
        txtCodigoPostal.Value = CInt(row("codigopostal"))
        datFechaAlta.EditValue = CDate(row("fechaalta"))
        Me.txtClave.Text = row("codigoempleado").ToString
        ' Selection is by text, so it matches one of the description strings that CargaCatalogos
        ' added.
        lstDepartamento.SelectedItem = row("Departamento").ToString
        lstPuesto.SelectedItem = row("Puesto").ToString
        Me.btnClaveReloj.Text = row("ClaveReloj").ToString
        Me.txtTelfono.Text = row("telefono").ToString
        Me.txtEmail.Text = row("CorreoElectronico").ToString

        ' Runs after btnClaveReloj has its value so the re-enrollment buttons reflect the loaded
        ' clock key.
        ValidaUsuario()
    End Sub

    ''' <summary>
    ''' Acts only for profile 1, enabling the three re-enrollment buttons when the clock key is
    ''' positive and disabling them for 0 or less. Other profiles leave the buttons in whatever
    ''' state they already have.
    ''' </summary>
    Private Sub ValidaUsuario()
        If IdPerfiles = 1 Then

            If CInt(btnClaveReloj.Text) > 0 Then
                btnReingresaUsuarioSiHuellas.Enabled = True
                btnReingresaUsuarioNoHuellas.Enabled = True
                btnReingresa2.Enabled = True
            Else
                btnReingresaUsuarioSiHuellas.Enabled = False
                btnReingresaUsuarioNoHuellas.Enabled = False
                btnReingresa2.Enabled = False
            End If

        End If
    End Sub


    ''' <summary>
    ''' Builds the marital-status text with a gender ending: "a" for sex "F", otherwise "o". For
    ''' example, ("C","F") gives "Casada" and ("U","M") gives "Soltero (En union libre)". Any other
    ''' initial gives "Desconocido" whatever the sex.
    ''' </summary>
    Private Function EstadoCivil(inicial As String, sexo As String) As String
        Dim genero As String = ""
        If sexo = "F" Then
            genero = "a"
        Else
            genero = "o"
        End If

        Select Case inicial
            Case "C"
                Return "Casad" & genero
            Case "S"
                Return "Solter" & genero
            Case "D"
                Return "Divorciad" & genero
            Case "V"
                Return "Viud" & genero
            Case "U"
                Return "Solter" & genero & " (En union libre)"
            Case Else
                Return "Desconocido"
        End Select
    End Function

    Private Sub CargaHorario(IdEmpleado As Integer, IdAsignacion As Integer)
        ' Clears first so that repeated calls replace the grid rows instead of adding to them.
        Me.AdminNETDataSet.vDetalleAsignaciones.Rows.Clear()
        Dim sqlConn As New SqlClient.SqlConnection(AdminNET.Conexion)
        Dim da As New SqlClient.SqlDataAdapter
        da = New SqlClient.SqlDataAdapter("select * from vDetalleAsignaciones where IdHorarioAsignacion=" & IdAsignacion & " AND idempleado=" & IdEmpleado, sqlConn)
        da.Fill(Me.AdminNETDataSet.vDetalleAsignaciones)

        ' Pads the freshly filled rows so the grid shows a row for each of days 1 to 6.
        ValidaDetalle(IdEmpleado)

        If sqlConn.State = ConnectionState.Open Then sqlConn.Close()

    End Sub

    ''' <summary>
    ''' Marks which Dia values already have rows and, only when there are fewer than 6 rows, adds an
    ''' all-zero row for each missing day from 1 to 6. For example, rows for days 1, 2 and 3 produce
    ''' new rows for 4, 5 and 6. Days 0 and 7 are never added. With 6 or more rows, nothing is
    ''' added.
    ''' </summary>
    Private Sub ValidaDetalle(IdEmpleado As Integer)
        Dim aDias(7) As Integer
        For i As Integer = 0 To 7
            aDias(i) = 0
        Next

        If Me.AdminNETDataSet.vDetalleAsignaciones.Rows.Count < 6 Then
            For Each r As DataRow In Me.AdminNETDataSet.vDetalleAsignaciones.Rows
                ' Dia is used directly as the index, so it has to fall within the 0–7 array range.
                aDias(r("Dia")) = 1
            Next

            For i As Integer = 1 To 6
                If aDias(i) = 0 Then
                    Dim row As DataRow
                    row = Me.AdminNETDataSet.vDetalleAsignaciones.NewRow
                    row("IdHorarioAsignacion") = 0
                    row("IdEmpleado") = IdEmpleado
                    row("Dia") = i
                    row("DiaSemana") = NombreDia(i)
                    ' Zero times keep these padded rows out of GuardaHorarios. A start hour of 0
                    ' is below its 6 o'clock threshold and a meal hour of 0 is below 12, so padded
                    ' days are not saved.
                    row("HoraInicial") = New TimeSpan(0, 0, 0)
                    row("HoraFinal") = New TimeSpan(0, 0, 0)
                    row("HorasJornada") = 0
                    row("HoraInicialAlimentos") = New TimeSpan(0, 0, 0)
                    row("HoraFinalAlimentos") = New TimeSpan(0, 0, 0)
                    row("HorasAlimentos") = 0
                    row("HorasEfectivas") = 0
                    Me.AdminNETDataSet.vDetalleAsignaciones.Rows.Add(row)

                End If

            Next
        End If

    End Sub

    Private Sub btnClaveReloj_EditValueChanged(sender As Object, e As EventArgs) Handles btnClaveReloj.EditValueChanged
        ' Ignores the change made while CargarDatos is filling the editor; otherwise an edit
        ' enables saving and re-evaluates the re-enrollment buttons.
        If bIdLoading Then Exit Sub

        btnGuardarExpediente.Enabled = True
        ValidaUsuario()
    End Sub

    ''' <summary>
    ''' Opens the clock-user search for this employee. Only an OK result copies the chosen key into
    ''' the editor, and that change then flows through btnClaveReloj_EditValueChanged.
    ''' </summary>
    Private Sub btnClaveReloj_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnClaveReloj.ButtonClick
        Dim frm As New frmUsuariosRelojBusqueda
        frm.IdEmpleado = iIdEmpleado
        frm.ShowDialog()

        If frm.DialogResult = DialogResult.OK Then
            btnClaveReloj.Text = frm.ClaveReloj
        End If
    End Sub

    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub

    Private Sub btnGuardarExpediente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardarExpediente.ItemClick
        btnGuardarExpediente.Enabled = True
    End Sub

    Private Sub lstDepartamento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstDepartamento.SelectedIndexChanged
        If bIdLoading Then Exit Sub

        btnGuardarExpediente.Enabled = True
    End Sub

    Private Sub lstPuesto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstPuesto.SelectedIndexChanged
        If bIdLoading Then Exit Sub

        btnGuardarExpediente.Enabled = True
    End Sub

    Private Sub txtEmail_EditValueChanged(sender As Object, e As EventArgs) Handles txtEmail.EditValueChanged
        If bIdLoading Then Exit Sub
        btnGuardarExpediente.Enabled = True
    End Sub

    Private Sub txtTelfono_EditValueChanged(sender As Object, e As EventArgs) Handles txtTelfono.EditValueChanged
        If bIdLoading Then Exit Sub
        btnGuardarExpediente.Enabled = True
    End Sub

    Private Sub TabPane1_Click(sender As Object, e As EventArgs) Handles TabPane1.Click

    End Sub

    ''' <summary>
    ''' Guards leaving the Información, Horario and Bonos tabs while their save button is enabled.
    ''' Yes saves; No and Cancel both keep the user on the current tab. After the guard, it shows
    ''' only the ribbon page that belongs to the target tab. Captions are compared as literal
    ''' strings, so renaming a tab breaks both parts.
    ''' </summary>
    Private Sub TabPane1_SelectedPageChanging(sender As Object, e As SelectedPageChangingEventArgs) Handles TabPane1.SelectedPageChanging
        If bIdLoading Then Exit Sub

        If e.OldPage.Caption = "Información" Then
            If btnGuardarExpediente.Enabled = True Then
                Dim res As DialogResult = XtraMessageBox.Show("Debes guardar los cambios antes de continuar" & Environment.NewLine & "¿Guardar expediente?", "Aviso", MessageBoxButtons.YesNoCancel)
                If res = DialogResult.Yes Then
                    Dim bResp As Boolean = GuardarCambios()
                    ' GuardarCambios returns False only when the user declines to take the clock
                    ' key from another employee, and in that case the switch is cancelled.
                    If bResp = False Then e.Cancel = True
                Else
                    e.Cancel = True
                End If
            End If

        ElseIf e.OldPage.Caption = "Horario" Then
            If tnGuardarHorarios.Enabled = True Then
                Dim res As DialogResult = XtraMessageBox.Show("Debes guardar los cambios antes de continuar" & Environment.NewLine & "¿Guardar horario?", "Aviso", MessageBoxButtons.YesNoCancel)
                If res = DialogResult.Yes Then
                    ' GuardaHorarios returns nothing, so success is read from the button. It stays
                    ' enabled when fewer than 5 days were filled in, and that cancels the switch.
                    GuardaHorarios()
                    If tnGuardarHorarios.Enabled = True Then e.Cancel = True
                Else
                    e.Cancel = True
                End If
            End If
        ElseIf e.OldPage.Caption = "Bonos" Then

            If btnGuardaBonos.Enabled = True Then
                Dim res As DialogResult = XtraMessageBox.Show("Debes guardar los cambios antes de continuar" & Environment.NewLine & "¿Guardar asignación de bonos?", "Aviso", MessageBoxButtons.YesNoCancel)
                If res = DialogResult.Yes Then
                    ' The switch goes ahead after this call whatever the save did, because
                    ' e.Cancel is not touched here.
                    GuardaAsignacionBonos()
                Else
                    e.Cancel = True
                End If
            End If

        End If

        ' A cancelled switch leaves the current ribbon pages as they are.
        If e.Cancel Then Exit Sub

        ' Hides all six pages and then shows one. A caption not listed below leaves every page
        ' hidden.
        RibbonPage1.Visible = False
        RibbonPage2.Visible = False
        RibbonPage3.Visible = False
        RibbonPage4.Visible = False
        RibbonPage5.Visible = False
        RibbonPage6.Visible = False

        If e.Page.Caption = "Horario" Then
            RibbonPage2.Visible = True
            RibbonControl.SelectedPage = RibbonPage2
        ElseIf e.Page.Caption = "Información" Then
            RibbonPage1.Visible = True
            RibbonControl.SelectedPage = RibbonPage1
        ElseIf e.Page.Caption = "Bonos" Then
            RibbonPage3.Visible = True
            RibbonControl.SelectedPage = RibbonPage3
        ElseIf e.Page.Caption = "Vacaciones" Then
            RibbonPage4.Visible = True
            RibbonControl.SelectedPage = RibbonPage4
        ElseIf e.Page.Caption = "Tiempo extra" Then
            RibbonPage5.Visible = True
            RibbonControl.SelectedPage = RibbonPage5
        ElseIf e.Page.Caption = "Archivos" Then
            RibbonPage6.Visible = True
            RibbonControl.SelectedPage = RibbonPage6
        End If
    End Sub

    ''' <summary>
    ''' Saves the grid as the employee's weekly schedule. The first pass counts working days and
    ''' requires at least 5. The code then finds the employee's assignment, either clearing its day
    ''' definitions or creating a new one. Each row becomes a work period, a meal period, or both.
    ''' Periods are shared rows in HorariosListado found by exact times and type, and new ones are
    ''' created as needed. Disabling tnGuardarHorarios at the end marks success for the tab-change
    ''' handler.
    ''' </summary>
    Private Sub GuardaHorarios()
        Dim HoraInicial As DateTime, HoraFinal As DateTime, HoraIniAlimentos As DateTime, HoraFinalAlimentos As DateTime
        Dim DiasAgregados As Integer = 0
        Dim Dia As Integer = 0
        For i As Integer = 0 To GridView1.RowCount - 1
            ' The TimeSpan ticks become a DateTime on day one so that Hour and the HH:mm formats
            ' work. For example, 07:30 counts as a working day, while 05:00 or a padded 00:00 row
            ' does not.
            HoraInicial = New DateTime(CType(GridView1.GetRowCellValue(i, "HoraInicial"), TimeSpan).Ticks)
            If HoraInicial.Hour >= 6 Then DiasAgregados += 1
        Next

        ' The check runs before the assignment or its day rows are touched.
        If DiasAgregados < 5 Then
            XtraMessageBox.Show("Debe de asignar al menos 5 dias para poder guardar el horario", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' A value of 0 or less is treated as no assignment. An existing assignment keeps its id
        ' and has all its day definitions deleted, so the grid replaces them wholesale.
        Dim IdHorarioAsignacion As Integer = AdminNET.Select_Int("select idhorarioasignacion from HorariosAsignacion where idempleado=" & iIdEmpleado)
        If IdHorarioAsignacion > 0 Then
            AdminNET.Execute_SQL("delete from HorariosDefinicion where IdHorarioAsignacion=" & IdHorarioAsignacion)
        Else
            Dim Fecha As DateTime = Now
            AdminNET.Execute_SQL("insert into HorariosAsignacion (IdEmpleado,FechaInicio,Estatus,FrecuenciaRotacion) values (" & iIdEmpleado & ",'" & Fecha.ToString("yyyy-dd-MM 00:00:00") & "',1,'S')")
            ' Reads back the highest id for the employee, which is the row just inserted.
            IdHorarioAsignacion = AdminNET.Select_Int("select top 1 IdHorarioAsignacion from HorariosAsignacion where IdEmpleado=" & iIdEmpleado & " order by IdHorarioAsignacion desc")
        End If


        If DiasAgregados >= 5 Then
            For i As Integer = 0 To GridView1.RowCount - 1
                HoraInicial = New DateTime(CType(GridView1.GetRowCellValue(i, "HoraInicial"), TimeSpan).Ticks)
                HoraFinal = New DateTime(CType(GridView1.GetRowCellValue(i, "HoraFinal"), TimeSpan).Ticks)
                HoraIniAlimentos = New DateTime(CType(GridView1.GetRowCellValue(i, "HoraInicialAlimentos"), TimeSpan).Ticks)
                HoraFinalAlimentos = New DateTime(CType(GridView1.GetRowCellValue(i, "HoraFinalAlimentos"), TimeSpan).Ticks)

                If HoraInicial.Hour >= 6 Then
                    ' Work periods use TipoHorario 1 and are matched on exact start and end times
                    ' to the second, so employees with identical hours share one HorariosListado
                    ' row.
                    Dim IdHorario As Integer = AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraInicial.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinal.ToString("HH:mm:ss") & "' and TipoHorario=1")

                    If IdHorario = 0 Then
                        ' For example, 08:00 to 17:30 gives code "08001730LAB" and a TiempoTotal
                        ' of 570 minutes.
                        Dim CodigoHorario As String = CreaCodigoHorario(HoraInicial, HoraFinal, "LAB")
                        Dim Descripcion As String = "Horario laboral de " & HoraInicial.ToString("HH:mm") & " a " & HoraFinal.ToString("HH:mm")
                        Dim TiempoTotal As Integer = DateDiff(DateInterval.Minute, HoraInicial, HoraFinal)
                        AdminNET.Execute_SQL("insert into HorariosListado (CodigoHorario,Descripcion,TipoHorario,HoraInicial,HoraFinal,TiempoTotal) values ('" & CodigoHorario & "','" & Descripcion & "',1,'" & HoraInicial.ToString("HH:mm:ss") & "','" & HoraFinal.ToString("HH:mm:ss") & "'," & TiempoTotal & ")")
                        ' Queries again with the same key to get the id of the period just
                        ' inserted.
                        IdHorario = AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraInicial.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinal.ToString("HH:mm:ss") & "' and TipoHorario=1")
                    End If

                    Dia = GridView1.GetRowCellValue(i, "Dia")
                    ' Links the period to this assignment for the row's Dia. A day with both a
                    ' work and a meal period gets two definition rows.
                    AdminNET.Execute_SQL("insert into HorariosDefinicion (IdHorarioAsignacion,IdHorario,DiaSemana) values (" & IdHorarioAsignacion & "," & IdHorario & "," & Dia & ")")

                End If

                ' ALIMENTOS
                If HoraIniAlimentos.Hour >= 12 Then
                    ' A meal period is saved only when its start hour is 12 or later, using
                    ' TipoHorario 2. It is checked on its own, independent of whether the work
                    ' period on the same row was saved. For example, 13:00 to 14:00 gives code
                    ' "13001400ALI" and 60 minutes.
                    Dim IdHorario As Integer = AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraIniAlimentos.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinalAlimentos.ToString("HH:mm:ss") & "' and TipoHorario=2")

                    If IdHorario = 0 Then
                        Dim CodigoHorario As String = CreaCodigoHorario(HoraIniAlimentos, HoraFinalAlimentos, "ALI")
                        Dim Descripcion As String = "Horario alimentos de " & HoraIniAlimentos.ToString("HH:mm") & " a " & HoraFinalAlimentos.ToString("HH:mm")
                        Dim TiempoTotal As Integer = DateDiff(DateInterval.Minute, HoraIniAlimentos, HoraFinalAlimentos)
                        AdminNET.Execute_SQL("insert into HorariosListado (CodigoHorario,Descripcion,TipoHorario,HoraInicial,HoraFinal,TiempoTotal) values ('" & CodigoHorario & "','" & Descripcion & "',2,'" & HoraIniAlimentos.ToString("HH:mm:ss") & "','" & HoraFinalAlimentos.ToString("HH:mm:ss") & "'," & TiempoTotal & ")")
                        IdHorario = AdminNET.Select_Int("select IdHorario from HorariosListado where HoraInicial='" & HoraIniAlimentos.ToString("HH:mm:ss") & "' and HoraFinal='" & HoraFinalAlimentos.ToString("HH:mm:ss") & "' and TipoHorario=2")
                    End If

                    Dia = GridView1.GetRowCellValue(i, "Dia")
                    AdminNET.Execute_SQL("insert into HorariosDefinicion (IdHorarioAsignacion,IdHorario,DiaSemana) values (" & IdHorarioAsignacion & "," & IdHorario & "," & Dia & ")")

                End If

            Next

            ' Reached only after all rows are written. This is the signal
            ' TabPane1_SelectedPageChanging checks to allow leaving the Horario tab.
            tnGuardarHorarios.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Builds an eight-digit HHmmHHmm code from the start and end times plus a suffix, padding each
    ''' part below 10 with a leading zero. For example, 07:05 to 16:30 with "LAB" gives
    ''' "07051630LAB".
    ''' </summary>
    Private Function CreaCodigoHorario(HoraInicial As DateTime, HoraFinal As DateTime, Sufijo As String) As String
        Dim Codigo As String = ""
        If HoraInicial.Hour < 10 Then
            Codigo = "0" & HoraInicial.Hour
        Else
            Codigo = HoraInicial.Hour
        End If
        If HoraInicial.Minute < 10 Then
            Codigo &= "0" & HoraInicial.Minute
        Else
            Codigo &= HoraInicial.Minute
        End If
        If HoraFinal.Hour < 10 Then
            Codigo &= "0" & HoraFinal.Hour
        Else
            Codigo &= HoraFinal.Hour
        End If
        If HoraFinal.Minute < 10 Then
            Codigo &= "0" & HoraFinal.Minute
        Else
            Codigo &= HoraFinal.Minute
        End If
        Codigo &= Sufijo

        Return Codigo
    End Function

    Private Function GuardarCambios() As Boolean
        Dim bResp As Boolean = False

        ' Resolves the ids from the selected descriptions, with quotes doubled. This depends on
        ' the list holding the catalog descriptions exactly.
        Dim IdDepartamento As Integer = AdminNET.Select_Int("select iddepartamento from departamentos where descripcion='" & lstDepartamento.SelectedItem.ToString.Replace("'", "''") & "'")
        Dim IdPuesto As Integer = AdminNET.Select_Int("select IdPuesto from puestos where descripcion='" & lstPuesto.SelectedItem.ToString.Replace("'", "''") & "'")
        Dim IdEmpleadoNoms As Integer = AdminNET.Select_Int("select idempleadonominas from empleados where idempleado=" & iIdEmpleado)

        ' Finds another employee who already holds the clock key typed here. The current employee
        ' is excluded, so keeping one's own key never prompts.
        Dim IdEmpleadoClave As Integer = AdminNET.Select_Int("select idempleado from empleados where idempleado<>" & iIdEmpleado & " and suserid=" & CInt(btnClaveReloj.Text))

        ' The waiter is shown before the confirmation prompt, and both return paths close it.
        Call ShowWaiter()

        If IdEmpleadoClave > 0 And IdEmpleadoClave <> iIdEmpleado Then
            Dim Resp As DialogResult = XtraMessageBox.Show("El usuario " & btnClaveReloj.Text & " sera desasignado de " & AdminNET.Select_Str("select nombrelargo from empleados where idempleado=" & IdEmpleadoClave) & Environment.NewLine & "¿Deseas continuar?", "Confirmación", MessageBoxButtons.YesNo)
            If Resp = DialogResult.No Then
                bResp = False
                Call CloseWaitrer()
                Return bResp
            End If
        End If

        ' Saves department, job, clock key, email and phone, with single quotes in the text fields
        ' doubled.
        AdminNET.Execute_SQL("update empleados set iddepartamento=" & IdDepartamento & ", idpuesto=" & IdPuesto & ",suserid=" & CInt(btnClaveReloj.Text) & ",correoelectronico='" & txtEmail.Text.Replace("'", "''") & "',telefono='" & txtTelfono.Text.Replace("'", "''") & "' where idempleado=" & iIdEmpleado)

        ' Runs after the update above and takes the key away from the previous holder, so the key
        ' stays with this employee alone.
        If IdEmpleadoClave > 0 And IdEmpleadoClave <> iIdEmpleado Then
            'poner en cero la clave para dicho empleado
            AdminNET.Execute_SQL("update empleados set suserid=0 where idempleado=" & IdEmpleadoClave)
        End If

        ' Mirrors department, job, email and phone into the payroll employee table only when the
        ' employee is linked to a payroll id.
        If IdEmpleadoNoms > 0 Then
            AdminNET.Execute_SQL("update [nominas01.example\NOMINAS].ctPELLETIA_DEL_BA.dbo.NOM10001 set iddepartamento=" & IdDepartamento & ", idpuesto=" & IdPuesto & ",correolectronico='" & txtEmail.Text.Replace("'", "''") & "',telefono='" & txtTelfono.Text.Replace("'", "''") & "' where idempleado=" & IdEmpleadoNoms)
        End If

        btnGuardarExpediente.Enabled = False

        ' VERIFICA SI ACTUALIZA EMPLEADO
        Dim IdUsuario As Integer = AdminNET.Select_Int("select idusuario from usuarioshuellas where userid=" & CInt(btnClaveReloj.Text))
        ' When no usuarioshuellas record exists for the saved clock key, this employee's
        ' UsuariosRelojRegistro rows are set to status 0.
        If IdUsuario = 0 Then
            AdminNET.Execute_SQL("update UsuariosRelojRegistro set estatus=0 where idempleado=" & iIdEmpleado)
        End If

        ' Returns the key editor to button-only entry; btnTecleaClave_ItemClick is what turns
        ' typing back on.
        btnClaveReloj.Properties.TextEditStyle = TextEditStyles.HideTextEditor
        btnTecleaClave.Enabled = True

        Call CloseWaitrer()

        Return True
    End Function

    ''' <summary>
    ''' Lets the user type a clock key directly instead of picking one. GuardarCambios reverses this
    ''' after a save.
    ''' </summary>
    Private Sub btnTecleaClave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTecleaClave.ItemClick
        btnClaveReloj.Properties.TextEditStyle = TextEditStyles.Standard
        btnTecleaClave.Enabled = False
        btnClaveReloj.Focus()
    End Sub

    Private Sub btnReingresaUsuarioNoHuellas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReingresaUsuarioNoHuellas.ItemClick

    End Sub

    ''' <summary>
    ''' Removes the user behind the current clock key. It queues one removal row per clock in
    ''' relojeschecadores, which comes from the insert-select, with status 0. It then resets this
    ''' employee's registration status and deletes the user's fingerprint, face and user records.
    ''' The user's id, userid and name are read first because the queue rows need them before
    ''' usuarioshuellas is deleted.
    ''' </summary>
    Private Sub btnReingresa2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReingresa2.ItemClick
        Dim row As DataRow = AdminNET.Get_Data("select idusuario,userid,nombre from usuarioshuellas where userid=" & CInt(btnClaveReloj.Text))
        Dim IdUsuario As Integer = CInt(row("idusuario"))
        Dim userid As Integer = CInt(row("userid"))
        Dim Nombre As String = row("nombre").ToString

        AdminNET.Execute_SQL("insert into UsuariosRelojEliminar (idusuario,userid,nombre,idreloj,estatus) select " & IdUsuario & " as idusuario," & userid & " as userid,'" & Nombre.Replace("'", "''") & "' as nombre,idreloj,0 as estatus from relojeschecadores")
        AdminNET.Execute_SQL("update UsuariosRelojRegistro set estatus=0 where idempleado=" & iIdEmpleado)


        AdminNET.Execute_SQL("delete from controlhuellas where idusuario=" & IdUsuario)
        AdminNET.Execute_SQL("delete from controlrostros where idusuario=" & IdUsuario)
        AdminNET.Execute_SQL("delete from usuarioshuellas where idusuario=" & IdUsuario)

    End Sub

End Class
