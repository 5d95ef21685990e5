' Main ribbon form part that loads the employee roster, departments, schedule list and catalogs
' into the shared AdminNETDataSet and drives editing of the departments and schedules grids. Any
' cell edit enables that grid's save and discard buttons, and those Enabled flags act as the
' unsaved-changes marker. Saving departments writes every grid row back with insert or update
' statements, while discard and refresh simply re-fill the table from the database. Changing
' ribbon page swaps the navigation frame and, when leaving with pending edits, asks to save or
' discard by clicking those same buttons. Schedule start and end times are cached in dHoraInicial
' and dHoraFinal during validation, then reused on cell change to compute duration, code and
' description.
Imports DevExpress.XtraEditors
Imports Logica
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New(ByVal usuario As Object)

        ' IsLoading stays True until the form is built, so ribbon page changes raised meanwhile
        ' skip the unsaved-changes prompt in RibbonControl_SelectedPageChanging.
        IsLoading = True
        ArchivoImportar = ""
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        NavigationFrame1.SelectedPage = navPlantilla
        RibbonPageCategory1.Visible = True
        RibbonPageCategory2.Visible = True
        ' Clocks and people are filled before the form is shown, ahead of the catalogs and grids
        ' that frmMain_Load fills.
        RelojesChecadoresTableAdapter.Fill(Me.AdminNETDataSet.RelojesChecadores)
        PersonasTableAdapter.Fill(Me.AdminNETDataSet.Personas)
        btnLayoutLista.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnCargaListado.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ToastNotificationsManager1.CreateApplicationShortcut = DevExpress.Utils.DefaultBoolean.True
        ToastNotificationsManager1.TryCreateApplicationShortcut()
        IsLoading = False
        ' The form subscribes to the shared status event only after loading; frmMain_FormClosed
        ' removes the same handler so the closed form is no longer called.
        AddHandler Main.Eventos.eMuestraStatus, AddressOf MuestraStatus

    End Sub
    Dim SDK As New clsInterfazRelojes

    ''' <summary>
    ''' Muestra en la barra de estado los avisos que se envian con Main.Eventos.MuestraStatus.
    ''' </summary>
    Private Sub MuestraStatus(ByVal Texto As String)
        lblStatus.Caption = Texto
    End Sub

    Private Sub frmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        RemoveHandler Main.Eventos.eMuestraStatus, AddressOf MuestraStatus
    End Sub
    ''' <summary>
    ''' Fills bonus and profile catalogs, opens the identity columns for editing, loads the grids
    ''' through CargaTablas, then adapts columns and backstage items to the user's profile.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BonosCatalogoTableAdapter.Fill(Me.AdminNETDataSet.BonosCatalogo)
        UsuariosPerfilesTableAdapter.Fill(Me.AdminNETDataSet.UsuariosPerfiles)

        colRFC.OptionsColumn.AllowEdit = True
        colCURP.OptionsColumn.AllowEdit = True
        colNSS.OptionsColumn.AllowEdit = True
        colCorreoElectronico.OptionsColumn.AllowEdit = True
        CargaTablas()

        ' Timer1 starts only when the active user name is exactly "ADMINISTRADOR".
        If UsuarioActivo = "ADMINISTRADOR" Then
            Timer1.Enabled = True
        End If

        ' Profile 1 can edit cost center, manager, zone manager and clock and sees the four
        ' backstage items; every other profile gets those columns read-only and the items hidden.
        If IdPerfiles = 1 Then
            colCentroCostos.OptionsColumn.ReadOnly = False
            colGerente.OptionsColumn.ReadOnly = False
            colGerenteZona.OptionsColumn.ReadOnly = False
            colReloj.OptionsColumn.ReadOnly = False
            BackstageViewTabItem3.Visible = True
            BackstageViewButtonItem1.Visible = True
            BackstageViewTabItem1.Visible = True
            BackstageViewTabItem4.Visible = True
        Else
            colCentroCostos.OptionsColumn.ReadOnly = True
            BackstageViewTabItem4.Visible = False
            BackstageViewTabItem3.Visible = False
            BackstageViewButtonItem1.Visible = False
            BackstageViewTabItem1.Visible = False
            colGerente.OptionsColumn.ReadOnly = True
            colGerenteZona.OptionsColumn.ReadOnly = True
            colReloj.OptionsColumn.ReadOnly = True
        End If
    End Sub
    ''' <summary>
    ''' For profiles 2 and 4 the roster is limited to active employees of departments where the
    ''' logged-in user's employee is the manager (Departamentos.idempleado) or the zone manager
    ''' (IdGerenteZona); other profiles get the full roster from the table adapter.
    ''' </summary>
    Private Sub CargaTablas()
        'Plantilla
        If IdPerfiles = 2 Or IdPerfiles = 4 Then
            Dim CadenaConexion As New SqlClient.SqlConnection(AdminNET.Conexion)
            ' CURP and RFC are rebuilt by inserting the birth date as yymmdd between the stored
            ' prefix and suffix: style 112 gives yyyymmdd, and SUBSTRING from position 3 for 6
            ' characters turns 19850307 into 850307. Employees in state 'B' are excluded.
            Dim SQLAdapter As New SqlClient.SqlDataAdapter("SELECT 0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno, e.fechanacimiento, e.lugarnacimiento, 
            dbo.fn_EdoCivil(e.estadocivil) As EstadoCivil, Case When sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.curpf AS CURP, 
            e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(Convert(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave As RFC, e.cuentapagoelectronico As CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico,
            e.ClaveEmpresa, e.sUserID AS ClaveReloj
            From Empleados As e LEFT OUTER Join
            Departamentos As d On e.iddepartamento = d.IdDepartamento LEFT OUTER Join
            Puestos As p On e.idpuesto = p.idpuesto Where estadoempleado <>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u on X.idempleado=u.idempleado where usuario=@usuario)
                                 Or Departamentos.IdGerenteZona In (Select X.idempleado From Empleados X inner Join usuarios u on X.idempleado=u.idempleado Where usuario =@usuario))", CadenaConexion)
            ' A null UsuarioActivo is replaced by an empty string so the @usuario parameter always
            ' carries a value.
            SQLAdapter.SelectCommand.Parameters.AddWithValue("@usuario", If(UsuarioActivo, ""))
            SQLAdapter.Fill(Me.AdminNETDataSet.Plantilla)
        Else
            Me.PlantillaTableAdapter1.Fill(Me.AdminNETDataSet.Plantilla)
        End If

        ' Schedules, departments, the schedule list and attendance periods load the same way for
        ' every profile.
        VHorariosAsignadosTableAdapter1.Fill(Me.AdminNETDataSet.vHorariosAsignados)
        VDepartamentosTableAdapter1.Fill(Me.AdminNETDataSet.vDepartamentos)

        VListaHorariosTableAdapter1.Fill(Me.AdminNETDataSet.vListaHorarios)
        ListaAsistenciaPeriodosTableAdapter1.Fill(Me.AdminNETDataSet.ListaAsistenciaPeriodos)
    End Sub

    Private Sub btnColorMixer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnColorMixer.ItemClick
        ' Using disposes the color dialog once it closes.
        Using dlg As New DevExpress.XtraEditors.ColorWheel.ColorWheelForm()
            dlg.ShowDialog(Me)
        End Using
    End Sub
    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub

    Private Sub RibbonControl_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl.SelectedPageChanged
        ' Ribbon pages map to navigation pages by name; any other page leaves the frame on its
        ' current page.
        Select Case RibbonControl.SelectedPage.Name
            Case "RibbonPage1"
                NavigationFrame1.SelectedPage = navPlantilla
            Case "RibbonPage2"
                NavigationFrame1.SelectedPage = navDepartamentos
            Case "RibbonPage3"
                NavigationFrame1.SelectedPage = navHorarios
            Case Else

        End Select
    End Sub
    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click
        Console.WriteLine("Ribbon")
    End Sub
    ''' <summary>
    ''' Clicking the Reloj column shows the clock contextual category and page; a click on any other
    ''' column hides them.
    ''' </summary>
    Private Sub viewDepartamentos_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewDepartamentos.RowCellClick
        If e.Column.FieldName = "Reloj" Then
            RibbonPageCategory1.Visible = True
            RibbonPage5.Visible = True
        Else
            RibbonPageCategory1.Visible = False
            RibbonPage5.Visible = False
        End If
    End Sub

    Private Sub RepositoryItemLookUpEdit2_Click(sender As Object, e As EventArgs) Handles RepositoryItemLookUpEdit2.Click
        RibbonPageCategory1.Visible = True
        RibbonPage5.Visible = True
        ' rReloj receives IP, port and description of the clock named in the focused department
        ' row; single quotes in the name are doubled to stay inside the SQL literal. DoEvents lets
        ' the newly shown ribbon page repaint.
        rReloj = AdminNET.Get_Data("select IP,Puerto,Descripcion from RelojesChecadores where Descripcion='" & Replace(viewDepartamentos.GetRowCellValue(viewDepartamentos.FocusedRowHandle, "Reloj").ToString, "'", "''") & "'")
        Application.DoEvents()
    End Sub

    Private Sub RepositoryItemLookUpEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemLookUpEdit1.Click
        RibbonPageCategory1.Visible = False
        RibbonPage5.Visible = False
    End Sub

    Private Sub viewDepartamentos_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs) Handles viewDepartamentos.ShowingEditor
        If viewDepartamentos.FocusedColumn.FieldName.Equals("Departamento") Then
            ' Departments with an id above 0 already exist in the database and cannot be renamed,
            ' matching the update in btnGuardarDepto, which never changes Descripcion.
            If DirectCast(viewDepartamentos.GetRowCellValue(viewDepartamentos.FocusedRowHandle, "iddepartamento"), Integer) > 0 Then
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub btnNuevoDepto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevoDepto.ItemClick
        ' Refresh is disabled while a new row exists because re-filling vDepartamentos would
        ' replace the unsaved row; discard turns it back on.
        viewDepartamentos.AddNewRow()
        btnActualizaDepto.Enabled = False
    End Sub

    Private Sub viewDepartamentos_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles viewDepartamentos.InitNewRow
        ' Commits the value still held in the active editor before the new row starts.
        viewDepartamentos.PostEditor()
    End Sub

    Private Sub viewDepartamentos_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewDepartamentos.CellValueChanged
        ' These Enabled flags are what the page-change prompt reads as pending department edits.
        btnGuardarDepto.Enabled = True
        btnDescartarDepto.Enabled = True
    End Sub

    Private Sub btnDescartarDepto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescartarDepto.ItemClick
        ' Discarding re-fills the table from the database, dropping every unsaved edit and new
        ' row, and clears the pending flags.
        VDepartamentosTableAdapter1.Fill(Me.AdminNETDataSet.vDepartamentos)
        btnDescartarDepto.Enabled = False
        btnGuardarDepto.Enabled = False
        btnActualizaDepto.Enabled = True
    End Sub

    Private Sub btnActualizaDepto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizaDepto.ItemClick
        VDepartamentosTableAdapter1.Fill(Me.AdminNETDataSet.vDepartamentos)
    End Sub

    Private Sub btnDescargaDepto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescargaDepto.ItemClick
        ' The export name is built from Now with the formats shown, so each download gets its own
        ' stamp.
        Dim NombreArchivo As String = "Departamentos_" & Now.ToString("yyyyMMdd") & "_" & Now.ToString("hhMMss")
        DescargarExcel(GridControl2, "Departamentos", "Catálogo de departamentos", "", NombreArchivo)
    End Sub

    ''' <summary>
    ''' Two passes: the first aborts before any write if a row lacks a name, so a bad row never
    ''' leaves the table half saved; the second writes every row, changed or not.
    ''' </summary>
    Private Sub btnGuardarDepto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardarDepto.ItemClick
        For i As Integer = 0 To viewDepartamentos.RowCount - 1
            If IsDBNull(viewDepartamentos.GetRowCellValue(i, "Departamento")) Then
                XtraMessageBox.Show("Debes indicar el nombre del departamento", "Alto", MessageBoxButtons.OK)
                Exit Sub
            End If
        Next
        For i = 0 To viewDepartamentos.RowCount - 1
            Dim VCCostos, iddepto As Integer

            ' A blank id marks a row added in the grid, which is saved with an insert.
            If viewDepartamentos.GetRowCellValue(i, "iddepartamento").ToString Is Nothing Or viewDepartamentos.GetRowCellValue(i, "iddepartamento").ToString Is "" Then
                iddepto = 0
            Else
                iddepto = DirectCast(viewDepartamentos.GetRowCellValue(i, "iddepartamento"), Integer)
            End If

            ' A blank cost center is stored as 0.
            If viewDepartamentos.GetRowCellValue(i, "CCostos").ToString Is Nothing Or viewDepartamentos.GetRowCellValue(i, "CCostos").ToString Is "" Then
                VCCostos = 0
            Else
                VCCostos = CInt(viewDepartamentos.GetRowCellValue(i, "CCostos"))
            End If
            Dim VDepartamento As String = DirectCast(viewDepartamentos.GetRowCellValue(i, "Departamento"), String)
            ' Blank manager, clock or zone manager becomes "No indicado". Each is then looked up
            ' by upper-cased full name or clock description; a name with no match makes its scalar
            ' subquery yield NULL.
            Dim VGerente As String = If(String.IsNullOrEmpty(viewDepartamentos.GetRowCellValue(i, "Gerente").ToString), "No indicado", DirectCast(viewDepartamentos.GetRowCellValue(i, "Gerente"), String))
            Dim VReloj As String = If(String.IsNullOrEmpty(viewDepartamentos.GetRowCellValue(i, "Reloj").ToString), "No indicado", DirectCast(viewDepartamentos.GetRowCellValue(i, "Reloj"), String))
            Dim VGerenteZona As String = If(String.IsNullOrEmpty(viewDepartamentos.GetRowCellValue(i, "GerenteZona").ToString), "No indicado", DirectCast(viewDepartamentos.GetRowCellValue(i, "GerenteZona"), String))
            Console.WriteLine("1 " & VGerenteZona)
            Console.WriteLine("2 " & VGerenteZona)

            If iddepto = 0 Then
                ' A new department gets iddepartamentoNominas and NumeroDepartamento both as
                ' max(numerodepartamento)+1, e.g. a current maximum of 41 gives 42 for both.
                AdminNET.Insert_SQL("insert into Departamentos (iddepartamentoNominas,NumeroDepartamento,Descripcion,IdEmpleado,IdReloj,CCostos,idGerenteZona) values ((select max(numerodepartamento) from departamentos)+1,(select max(numerodepartamento) from departamentos)+1,'" & Replace(VDepartamento, "'", "''") & "',(select idempleado from empleados where upper(nombrelargo)='" & Replace(UCase(VGerente), "'", "''") & "'),(select idreloj from relojeschecadores where upper(descripcion)='" & Replace(UCase(VReloj), "'", "''") & "'), " & Val(VCCostos) & ", (select idempleado from empleados where upper(nombrelargo)='" & Replace(UCase(VGerenteZona), "'", "''") & "'))")
            Else
                AdminNET.Execute_SQL("update departamentos set CCostos = " & Val(VCCostos) & ",idGerenteZona=(select idempleado from empleados where upper(nombrelargo)='" & Replace(UCase(VGerenteZona), "'", "''") & "'),idempleado=(select idempleado from empleados where upper(nombrelargo)='" & Replace(UCase(VGerente), "'", "''") & "'),idreloj=(select idreloj from relojeschecadores where upper(descripcion)='" & Replace(UCase(VReloj), "'", "''") & "') where iddepartamento=" & iddepto)
            End If
        Next
        ' Reloaded so the new rows get their iddepartamento and a second save updates them.
        VDepartamentosTableAdapter1.Fill(Me.AdminNETDataSet.vDepartamentos)
        ' Clearing both flags marks the departments as saved for the page-change prompt.
        btnGuardarDepto.Enabled = False
        btnDescartarDepto.Enabled = False
    End Sub

    ''' <summary>
    ''' e.Page is the page being entered. Leaving the departments page with pending edits asks Yes
    ''' (save), No (discard) or Cancel (stay); the schedules prompt runs next only if the first did
    ''' not cancel.
    ''' </summary>
    Private Sub RibbonControl_SelectedPageChanging(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonPageChangingEventArgs) Handles RibbonControl.SelectedPageChanging
        If IsLoading Then
            Exit Sub
        End If
        If e.Page.Name <> "RibbonPage2" Then
            If btnGuardarDepto.Enabled Then
                Select Case XtraMessageBox.Show("¿Guardar cambios a departamentos?", "Confirmación...", MessageBoxButtons.YesNoCancel)
                    Case Windows.Forms.DialogResult.Cancel
                        e.Cancel = True
                    Case Windows.Forms.DialogResult.No
                        btnDescartarDepto.PerformClick()
                    Case Windows.Forms.DialogResult.Yes
                        btnGuardarDepto.PerformClick()
                End Select
            End If
        End If
        If e.Page.Name <> "RibbonPage3" AndAlso Not e.Cancel Then
            If btnGuardarHorario.Enabled Then
                Select Case XtraMessageBox.Show("¿Guardar cambios al listado de horarios?", "Confirmación...", MessageBoxButtons.YesNoCancel)
                    Case Windows.Forms.DialogResult.Cancel
                        e.Cancel = True
                    Case Windows.Forms.DialogResult.No
                        btnDescartarHorario.PerformClick()
                    Case Windows.Forms.DialogResult.Yes
                        btnGuardarHorario.PerformClick()
                End Select
            End If
        End If
    End Sub

    Private Sub btnNuevoHorario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevoHorario.ItemClick
        viewHorarios.AddNewRow()
        ' Cached times are reset so the new row's duration is not computed from the previous row's
        ' times.
        dHoraFinal = Nothing
        dHoraInicial = Nothing
        ' BarButtonItem23 is the schedule save item; it is disabled again on discard.
        BarButtonItem23.Enabled = True
        btnActualizarhorarios.Enabled = False
        btnDescartarHorario.Enabled = True
    End Sub

    Private Sub btnDescartarHorario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescartarHorario.ItemClick
        ' Discarding re-fills the schedule list from the database and resets the pending flags and
        ' buttons.
        VListaHorariosTableAdapter1.Fill(Me.AdminNETDataSet.vListaHorarios)
        btnDescartarHorario.Enabled = False
        btnGuardarHorario.Enabled = False
        btnActualizarhorarios.Enabled = True
        BarButtonItem23.Enabled = False
    End Sub

    Private Sub btnDescargarHorarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescargarHorarios.ItemClick
        ' Same export as departments, applied to the schedules grid.
        Dim NombreArchivo As String = "ListaHorarios" & Now.ToString("yyyyMMdd") & "_" & Now.ToString("hhMMss")
        DescargarExcel(GridControl3, "Horarios", "Listado de horarios", "", NombreArchivo)
    End Sub

    Private Sub btnActualizarhorarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizarhorarios.ItemClick
        ' Re-fills the schedule list, replacing any unsaved rows.
        VListaHorariosTableAdapter1.Fill(Me.AdminNETDataSet.vListaHorarios)
    End Sub

    Private Sub btnGuardarHorario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardarHorario.ItemClick
        ' The save prompt on leaving the page clicks this item; the rows are saved by "Guardar".
        BarButtonItem23.PerformClick()
    End Sub

    Private Sub viewHorarios_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles viewHorarios.InitNewRow
        viewHorarios.PostEditor()
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' IdHorario 0 marks the row as not yet stored in the database.
        View.SetRowCellValue(e.RowHandle, "IdHorario", 0)
    End Sub

    Private Sub viewHorarios_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewHorarios.ValidatingEditor
        ' Any column rejects an empty value before the column-specific checks run.
        If String.IsNullOrEmpty(e.Value.ToString) Then
            e.Valid = False
            e.ErrorText = "Debes indicar un valor..."
            Exit Sub
        End If

        If viewHorarios.FocusedColumn.FieldName.Equals("Descripcion") Then
            If IsDBNull(e.Value) Then
                If Not IsDBNull((viewHorarios.GetFocusedRowCellValue("TipoHorario")).ToString) And Not IsDBNull((viewHorarios.GetFocusedRowCellValue("HoraInicial")).ToString) And Not IsDBNull((viewHorarios.GetFocusedRowCellValue("HoraFinal")).ToString) Then
                    e.Value = "Horario " & IIf((viewHorarios.GetFocusedRowCellValue("TipoHorario")).ToString = "Labores", "laboral", "alimentos") & " de " & Mid((viewHorarios.GetFocusedRowCellValue("HoraInicial")).ToString, 1, 5) & Mid((viewHorarios.GetFocusedRowCellValue("HoraFinal")).ToString, 1, 5)
                Else
                    e.Valid = False
                    e.ErrorText = "Debes indicar una descripcion para el horario"
                End If
            End If
            'Hora inicial
        ElseIf viewHorarios.FocusedColumn.FieldName.Equals("HoraInicial") Then
            ' A throwaway TimeEdit converts the raw editor value into a Date.
            Dim TEditor As New DevExpress.XtraEditors.TimeEdit
            TEditor.EditValue = e.Value
            ' The start time is cached in a form field so viewHorarios_CellValueChanged can
            ' compute duration after the edit is accepted.
            dHoraInicial = DirectCast(TEditor.EditValue, Date)
            ' The end time is the one of this row, not the one cached from another row.
            dHoraFinal = If(IsDBNull(viewHorarios.GetFocusedRowCellValue("HoraFinal")), Nothing, CDate(viewHorarios.GetFocusedRowCellValue("HoraFinal")))
            'Si la hora final es inferior a la inicial
            If dHoraFinal <> Nothing Then
                ' Start after end is rejected, e.g. 09:00 against 08:30; equal times pass.
                If dHoraInicial > dHoraFinal Then
                    e.Valid = False
                    e.ErrorText = "La hora inicial no puede ser mayor a la hora final"
                Else

                End If
            Else

            End If
            'Hora final
        ElseIf viewHorarios.FocusedColumn.FieldName.Equals("HoraFinal") Then
            Dim TEditor As New DevExpress.XtraEditors.TimeEdit
            TEditor.EditValue = e.Value
            dHoraFinal = DirectCast(TEditor.EditValue, Date)
            ' The mirror case: the start time comes from the row and the new end time is cached.
            dHoraInicial = If(IsDBNull(viewHorarios.GetFocusedRowCellValue("HoraInicial")), Nothing, CDate(viewHorarios.GetFocusedRowCellValue("HoraInicial")))
            'Si la hora inicial es superior a la final
            If dHoraInicial <> Nothing Then
                ' Same rule as for the start time: the end time may equal but not precede it.
                If dHoraInicial > dHoraFinal Then
                    e.Valid = False
                    e.ErrorText = "La hora inicial no puede ser mayor a la hora final"
                Else

                End If
            Else

            End If
        End If

    End Sub

    ''' <summary>
    ''' Any schedule change marks pending edits; a time change recalculates derived cells, and a
    ''' code change checks for duplicates.
    ''' </summary>
    Private Sub viewHorarios_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewHorarios.CellValueChanged
        btnGuardarHorario.Enabled = True
        btnDescartarHorario.Enabled = True
        If e.Column.FieldName.Equals("HoraInicial") Or e.Column.FieldName.Equals("HoraFinal") Then
            ' A Date compared to Nothing compares to the default Date, so a cached time is used
            ' only after it has been set.
            If dHoraInicial <> Nothing And dHoraFinal <> Nothing Then
                ' Duration is stored in hours: 08:00 to 14:30 gives 390 minutes, stored as 6.5.
                Dim TiempoTotal As Integer = CInt(DateDiff(DateInterval.Minute, dHoraInicial, dHoraFinal, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))
                Dim TiempoFinal As Double = TiempoTotal / 60
                viewHorarios.SetRowCellValue(e.RowHandle, "Tiempo", TiempoFinal)
                If Not IsDBNull(viewHorarios.GetFocusedRowCellValue("TipoHorario")) Then
                    ' The code joins both times as HHmm plus LAB for TipoHorario "Labores" or ALI
                    ' for anything else, e.g. 08:00 to 14:30 labor gives "08001430LAB".
                    Dim AuxString As String = Mid(dHoraInicial.ToString("HH:mm"), 1, 2) & Mid(dHoraInicial.ToString("HH:mm"), 4, 2) & Mid(dHoraFinal.ToString("HH:mm"), 1, 2) & Mid(dHoraFinal.ToString("HH:mm"), 4, 2) & IIf(viewHorarios.GetRowCellValue(e.RowHandle, "TipoHorario").ToString = "Labores", "LAB", "ALI")
                    viewHorarios.SetRowCellValue(e.RowHandle, "CodigoHorario", AuxString)

                    ' The description takes the same shape, e.g. "Horario laboral de 08:00 a
                    ' 14:30".
                    viewHorarios.SetRowCellValue(e.RowHandle, "Descripcion", "Horario " & IIf(viewHorarios.GetRowCellValue(e.RowHandle, "TipoHorario").ToString = "Labores", "laboral", "alimentos") & " de " & Mid(dHoraInicial.ToString("HH:mm"), 1, 5) & " a " & Mid(dHoraFinal.ToString("HH:mm"), 1, 5))
                End If
            End If

        ElseIf e.Column.FieldName.Equals("CodigoHorario") Then
            ' An existing schedule with the same code triggers a warning, and the row's Editado
            ' cell is set to 0.
            Dim idhorario As Integer = AdminNET.Select_Int("select idhorario from horarioslistado where codigohorario='" & Replace(e.Value.ToString, "'", "''") & "'")
            If idhorario > 0 Then
                XtraMessageBox.Show("El horario indicado ya existe", "Aviso", MessageBoxButtons.OK)
                viewHorarios.SetFocusedRowCellValue("Editado", 0)
            End If

        End If
    End Sub

    Private Sub GridView1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged
        ' Selection in GridView1 shows the second contextual category while keeping RibbonPage6
        ' hidden.
        RibbonPageCategory2.Visible = True
        RibbonPage6.Visible = False
    End Sub

    Private Sub NavigationFrame1_SelectedPageChanging(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangingEventArgs) Handles NavigationFrame1.SelectedPageChanging

        ' Every frame page change hides both contextual categories and their pages; they reappear
        ' only through the grid handlers above.
        RibbonPageCategory2.Visible = False
        RibbonPage6.Visible = False
        RibbonPageCategory1.Visible = False
        RibbonPage5.Visible = False
    End Sub

    Private Sub RecentButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs)
        If XtraOpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen path is kept in ArchivoImportar, which the constructor resets to an empty
            ' string; it is left unchanged if the dialog is cancelled.
            ArchivoImportar = XtraOpenFileDialog1.FileName
        End If
    End Sub

    Private Sub BackstageViewButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs)

    End Sub

    Private Sub BackstageViewButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs)

    End Sub

    Private Sub RecentButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs)

    End Sub
End Class
