' Handles the employee record form's actions for re-enrolling a time-clock user, editing schedule
' rows in GridView1, moving bonus items between an available and an assigned list, registering
' vacations and overtime, and keeping employee files as binary data in the database. Most handlers
' take the employee id from iIdEmpleado and either run SQL through AdminNET or open a modal dialog
' and reload data when it returns OK. Files go from disk through GuardarDocumento into
' sp_InsertaDocumento, and come back out through AbrirArchivoSeleccionado or the download handler,
' which write the stored bytes under a Descargas folder beside the executable. The open and delete
' buttons are enabled by a click on a GridView4 row and act on its focused row; opening,
' downloading and starting an attachment disable them again.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Partial Public Class frmExpediente
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Re-enrolls the clock user whose userid is typed in btnClaveReloj. It queues one pending
    ''' deletion per clock and then sets estatus back to 0 in the registration, fingerprint and face
    ''' tables. CInt throws if the typed text is not numeric.
    ''' </summary>
    Private Sub btnReingresaUsuarioSiHuellas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReingresaUsuarioSiHuellas.ItemClick
        Dim drUsuario As DataRow
        Dim iIdUsuario, iUserId As Integer
        Dim sNombre As String

        ' The ids and name are copied into locals because they are concatenated into the INSERT
        ' below as literal values.
        drUsuario = AdminNET.Get_Data("select idusuario,userid,nombre from usuarioshuellas where userid=" & CInt(btnClaveReloj.Text))
        iIdUsuario = drUsuario("idusuario")
        iUserId = drUsuario("userid")
        sNombre = drUsuario("nombre").ToString

        ' The INSERT ... SELECT makes one row per entry in relojeschecadores, each with the same
        ' user values and estatus 0. With three clocks, three rows are queued. Single quotes in
        ' the name are doubled so the string literal stays valid.
        AdminNET.Execute_SQL("insert into UsuariosRelojEliminar (idusuario,userid,nombre,idreloj,estatus) " & _
                             "select " & iIdUsuario & " as idusuario," & iUserId & " as userid,'" & Replace(sNombre, "'", "''") & "' as nombre,idreloj,0 as estatus " & _
                             "from relojeschecadores")

        ' The registration table is keyed by employee id, while the fingerprint and face tables
        ' are keyed by the idusuario read above.
        AdminNET.Execute_SQL("update UsuariosRelojRegistro set estatus=0 where idempleado=" & iIdEmpleado)
        AdminNET.Execute_SQL("update controlhuellas set estatus=0 where idusuario=" & iIdUsuario)
        AdminNET.Execute_SQL("update controlrostros set estatus=0 where idusuario=" & iIdUsuario)
    End Sub
    ''' <summary>
    ''' Saving is done by GuardaHorarios. GridView1 edits enable this button.
    ''' </summary>
    Private Sub tnGuardarHorarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tnGuardarHorarios.ItemClick
        GuardaHorarios()
    End Sub
    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged

    End Sub
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' While bIdLoading is set, value changes leave the save button as it is, so only other
        ' changes mark the schedule as edited.
        If bIdLoading Then Exit Sub

        tnGuardarHorarios.Enabled = True

    End Sub
    ''' <summary>
    ''' A click on the HorasJornada or HorasAlimentos cell opens frmHorariosBusqueda in Labores or
    ''' Alimentos mode. On OK it writes the chosen times into the row, stores the span in whole
    ''' hours and recomputes HorasEfectivas. Clicks on other columns do nothing.
    ''' </summary>
    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
        Dim fFechaHora As frmHorariosBusqueda
        Dim fFechaHora2 As frmHorariosBusqueda
        Dim dFechaInicial As Date
        Dim dFechaFinal As Date


        If e.Column.FieldName = "HorasJornada" Then
            fFechaHora = New frmHorariosBusqueda
            fFechaHora.Tipo = "Labores"
            fFechaHora.ShowDialog()

            If fFechaHora.DialogResult = Windows.Forms.DialogResult.OK Then
                dFechaInicial = fFechaHora.FechaInicial
                dFechaFinal = fFechaHora.FechaFinal
                GridView1.SetRowCellValue(e.RowHandle, "HoraInicial", dFechaInicial.TimeOfDay)
                GridView1.SetRowCellValue(e.RowHandle, "HoraFinal", dFechaFinal.TimeOfDay)
                ' DateDiff with DateInterval.Hour gives the span as a whole number of hours. For
                ' example, 08:00 to 17:00 stores 9.
                GridView1.SetRowCellValue(e.RowHandle, "HorasJornada", _
                                          DateDiff(DateInterval.Hour, fFechaHora.FechaInicial, fFechaHora.FechaFinal))
                ' HorasJornada is read back from the row just after being set. With 9 working
                ' hours and 1 meal hour, HorasEfectivas becomes 8.
                GridView1.SetRowCellValue(e.RowHandle, "HorasEfectivas", CInt(GridView1.GetRowCellValue(e.RowHandle, "HorasJornada")) - CInt(GridView1.GetRowCellValue(e.RowHandle, "HorasAlimentos")))
            End If

        ElseIf e.Column.FieldName = "HorasAlimentos" Then
            fFechaHora2 = New frmHorariosBusqueda
            fFechaHora2.Tipo = "Alimentos"
            fFechaHora2.ShowDialog()

            If fFechaHora2.DialogResult = Windows.Forms.DialogResult.OK Then
                dFechaInicial = fFechaHora2.FechaInicial
                dFechaFinal = fFechaHora2.FechaFinal
                GridView1.SetRowCellValue(e.RowHandle, "HoraInicialAlimentos", dFechaInicial.TimeOfDay)
                GridView1.SetRowCellValue(e.RowHandle, "HoraFinalAlimentos", dFechaFinal.TimeOfDay)
                GridView1.SetRowCellValue(e.RowHandle, "HorasAlimentos", _
                                          DateDiff(DateInterval.Hour, fFechaHora2.FechaInicial, fFechaHora2.FechaFinal))
                ' Uses the same subtraction as the working-hours branch, but here HorasJornada
                ' keeps whatever value the row already had.
                GridView1.SetRowCellValue(e.RowHandle, "HorasEfectivas", CInt(GridView1.GetRowCellValue(e.RowHandle, "HorasJornada")) - CInt(GridView1.GetRowCellValue(e.RowHandle, "HorasAlimentos")))
            End If
        End If
    End Sub
    Private Sub btnActualizaDetalle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizaDetalle.ItemClick
        Functions.ShowWaiter()
        CargaDetalleIncidentes()
        Functions.CloseWaitrer()
    End Sub

    ''' <summary>
    ''' After saving, a new bonus can be registered only when at least one item is assigned. An
    ''' empty assigned list keeps btnNuevoBon disabled.
    ''' </summary>
    Private Sub btnGuardaBonos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardaBonos.ItemClick
        GuardaAsignacionBonos()

        If lstAsignados.Items.Count > 0 Then
            btnNuevoBon.Enabled = True
        Else
            btnNuevoBon.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Moves the selected available item to the assigned list. Enabling btnGuardaBonos marks the
    ''' assignment as unsaved, which btnNuevoBon_ItemClick checks. SelectedItem must not be Nothing,
    ''' or ToString throws.
    ''' </summary>
    Private Sub btnAsignar_Click(sender As Object, e As EventArgs) Handles btnAsignar.Click
        lstAsignados.Items.Add(lstDisponibles.SelectedItem.ToString)
        lstDisponibles.Items.Remove(lstDisponibles.SelectedItem)

        If Not btnDesasignar.Enabled Then
            btnDesasignar.Enabled = True
            btnDesasignarTodos.Enabled = False
        End If

        btnGuardaBonos.Enabled = True
        ValidaBotones()
    End Sub

    Private Sub btnAsignarTodos_Click(sender As Object, e As EventArgs) Handles btnAsignarTodos.Click
        Dim iRow As Integer

        For iRow = 0 To lstDisponibles.Items.Count - 1
            lstAsignados.Items.Add(lstDisponibles.Items(iRow))
        Next

        ' The source list is cleared after the loop rather than item by item inside it, so indexes
        ' stay stable while copying.
        lstDisponibles.Items.Clear()
        btnGuardaBonos.Enabled = True
        ValidaBotones()
    End Sub

    ''' <summary>
    ''' Mirrors btnAsignar_Click in the other direction and marks the assignment as unsaved.
    ''' </summary>
    Private Sub btnDesasignar_Click(sender As Object, e As EventArgs) Handles btnDesasignar.Click
        lstDisponibles.Items.Add(lstAsignados.SelectedItem.ToString)
        lstAsignados.Items.Remove(lstAsignados.SelectedItem)
        btnGuardaBonos.Enabled = True
        ValidaBotones()
    End Sub

    ''' <summary>
    ''' Mirrors btnAsignarTodos_Click: it copies every assigned item back, then clears the assigned
    ''' list once.
    ''' </summary>
    Private Sub btnDesasignarTodos_Click(sender As Object, e As EventArgs) Handles btnDesasignarTodos.Click
        Dim iRow As Integer

        For iRow = 0 To lstAsignados.Items.Count - 1
            lstDisponibles.Items.Add(lstAsignados.Items(iRow))
        Next

        lstAsignados.Items.Clear()
        btnGuardaBonos.Enabled = True
        ValidaBotones()
    End Sub
    Private Sub btnPeriodosBonos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPeriodosBonos.ItemClick

    End Sub
    Private Sub btnBonosPeriodos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)


    End Sub
    Private Sub btnRegistraBonos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistraBonos.ItemClick

    End Sub
    Private Sub btnBonosRegistro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBonosRegistro.ItemClick

    End Sub

    Private Sub btnBonosIngresa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBonosIngresa.ItemClick

    End Sub
    Private Sub btnBonos_Reg_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBonos_Reg.ItemClick

    End Sub
    Private Sub btnNuevoBono_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevoBono.ItemClick

    End Sub
    Private Sub btnNuevoBon_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevoBon.ItemClick
        Dim fBono As frmRegistraBonos

        ' An enabled save button means the assignments have unsaved changes. The user must save
        ' them before registering a bonus, and answering No cancels the whole action.
        If btnGuardaBonos.Enabled Then
            Dim dlgResult As DialogResult
            dlgResult = XtraMessageBox.Show("Primero debes guardar los cambios efectuados a los bonos asignados" & Environment.NewLine & "¿Guardar ahora?", "Aviso", MessageBoxButtons.YesNo)

            If dlgResult = Windows.Forms.DialogResult.Yes Then
                GuardaAsignacionBonos()
            Else
                Exit Sub
            End If
        End If
        fBono = New frmRegistraBonos
        fBono.IdEmpleado = iIdEmpleado
        fBono.ShowDialog()
    End Sub
    ''' <summary>
    ''' Passes the employee's ControlVacaciones period with estatus 1 and a positive saldodias to
    ''' the registration dialog. The vacation list is reloaded only when the dialog returns OK.
    ''' </summary>
    Private Sub btnRegistraVacaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistraVacaciones.ItemClick
        Dim fRegistraVac As frmRegistraVacaciones
        Dim IdPeriodo As Integer

        IdPeriodo = AdminNET.Select_Int("select IdPeriodo from ControlVacaciones where idempleado=" & iIdEmpleado & " and estatus=1 and saldodias>0")

        fRegistraVac = New frmRegistraVacaciones
        fRegistraVac.IdPeriodo = IdPeriodo
        fRegistraVac.ShowDialog()

        If fRegistraVac.DialogResult = Windows.Forms.DialogResult.OK Then
            CargaVacaciones()
        End If
    End Sub

    ''' <summary>
    ''' A double-click edits the focused overtime row only if its date falls within the month of the
    ''' BonosPeriodos row with estatus 0. Other dates count as closed periods and are refused.
    ''' </summary>
    Private Sub GridView3_DoubleClick(sender As Object, e As EventArgs) Handles GridView3.DoubleClick
        Dim drPeriodo As DataRow
        Dim dFechaInicial, dFechaFinal, dFecha As Date
        Dim iIdHoraExtra As Integer
        Dim fRegistraHoras As frmRegistraHorasExtra

        drPeriodo = AdminNET.Get_Data("select Mes,Anio from BonosPeriodos where estatus=0")

        dFechaInicial = New Date(CInt(drPeriodo("Anio")), CInt(drPeriodo("Mes")), 1)
        ' Adding a month and then taking away one day gives the last day of that month. For Mes 4
        ' the range is April 1 to April 30, and for Mes 1 it is January 1 to January 31.
        dFechaFinal = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, dFechaInicial))

        iIdHoraExtra = GridView3.GetRowCellValue(GridView3.FocusedRowHandle, "IdHoraExtra")
        dFecha = GridView3.GetRowCellValue(GridView3.FocusedRowHandle, "Fecha")

        If dFecha < dFechaInicial Or dFecha > dFechaFinal Then
            XtraMessageBox.Show("No puedes editar registros pertenecientes a periodos cerrados", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        End If

        fRegistraHoras = New frmRegistraHorasExtra
        fRegistraHoras.IdHoraExtra = iIdHoraExtra
        fRegistraHoras.ShowDialog()

        If fRegistraHoras.DialogResult = Windows.Forms.DialogResult.OK Then
            'Actualizar
            AdminNETDataSet.vTiempoExtra.Clear()

            Dim MyConn2 As New SqlConnection(AdminNET.Conexion)
            Dim dad As New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario=@Usuario))", MyConn2)
            ' Appending an empty string turns a Nothing user into an empty string, so the
            ' parameter always has a value.
            dad.SelectCommand.Parameters.AddWithValue("@Usuario", UsuarioActivo & "")
            ' SqlDataAdapter.Fill opens the closed connection itself and closes it again when
            ' done.
            dad.Fill(AdminNETDataSet.vTiempoExtra)
        End If
    End Sub

    ''' <summary>
    ''' IdHoraExtra 0 together with the employee id opens the overtime dialog for a new record. On
    ''' OK, the same view refresh as the double-click edit follows.
    ''' </summary>
    Private Sub btnRegistraTiempo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistraTiempo.ItemClick
        Dim fRegistraHoras As frmRegistraHorasExtra

        fRegistraHoras = New frmRegistraHorasExtra
        fRegistraHoras.IdHoraExtra = 0
        fRegistraHoras.IdEmpleado = iIdEmpleado
        fRegistraHoras.ShowDialog()

        If fRegistraHoras.DialogResult = Windows.Forms.DialogResult.OK Then
            'Actualizar
            AdminNETDataSet.vTiempoExtra.Clear()

            Dim MyConn2 As New SqlConnection(AdminNET.Conexion)
            Dim dad As New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario=@Usuario))", MyConn2)
            dad.SelectCommand.Parameters.AddWithValue("@Usuario", UsuarioActivo & "")
            dad.Fill(AdminNETDataSet.vTiempoExtra)
        End If
    End Sub

    Private Sub btnDescargaHoras_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescargaHoras.ItemClick
        ' Exports GridControl4 through DescargarExcel with a sheet title, a heading, an empty
        ' fourth argument and the file name.
        DescargarExcel(GridControl4, "Horas Extra", "Detallado de horas extra", "", "HorasExtra.xlsx")
    End Sub

    Private Sub btnDescargaVacaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescargaVacaciones.ItemClick
        DescargarExcel(GridControl3, "Vacaciones", "Detallado vacaciones", "", "Vacaciones.xlsx")
    End Sub

    ''' <summary>
    ''' Reads the whole file at Ruta into memory and passes it to sp_InsertaDocumento with the
    ''' employee id, the extension and the description. The NVarChar parameters are declared with
    ''' sizes 10 and 150.
    ''' </summary>
    Private Sub GuardarDocumento(Ruta As String, Extension As String, Descripcion As String)
        Dim MyConn2 As SqlConnection
        Dim MyCommand As SqlCommand
        Dim fs As FileStream

        MyConn2 = New SqlConnection(AdminNET.Conexion)
        MyConn2.Open()


        MyCommand = New SqlCommand("sp_InsertaDocumento", MyConn2)
        MyCommand.CommandType = CommandType.StoredProcedure

        fs = New FileStream(Ruta, FileMode.Open)
        Dim leidos As Integer
        ' The upper bound is Length - 1, so the array holds exactly Length bytes. A zero-byte file
        ' gives an empty array.
        Dim fichero(CInt(fs.Length) - 1) As Byte
        leidos = fs.Read(fichero, 0, Convert.ToInt32(fs.Length))

        MyCommand.Parameters.Add("@IdEmpleado", SqlDbType.Int).Value = iIdEmpleado
        MyCommand.Parameters.Add("@Documento", SqlDbType.VarBinary).Value = fichero
        MyCommand.Parameters.Add("@Extension", SqlDbType.NVarChar, 10).Value = Extension
        MyCommand.Parameters.Add("@Descripcion", SqlDbType.NVarChar, 150).Value = Descripcion

        MyCommand.ExecuteNonQuery()

        fs.Dispose()
        fs.Close()

        If MyConn2.State = ConnectionState.Open Then MyConn2.Close()
    End Sub

    Private Sub btnArchivoAdjunta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArchivoAdjunta.ItemClick
        Dim iIdArchivo As Integer

        ' Attaching clears the file selection state, so open and delete need a new row click
        ' afterwards.
        btnArchivoAbrir.Enabled = False
        btnArchivoEliminar.Enabled = False

        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' A file is treated as existing when a row has the same employee, description and
            ' extension. Any IdArchivo above 0 counts as a match.
            iIdArchivo = AdminNET.Select_Int("select IdArchivo from ArchivoEmpleados where idempleado=" & iIdEmpleado & " and descripcion='" & Replace(System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName), "'", "''") & "' and extension='" & Replace(System.IO.Path.GetExtension(OpenFileDialog1.FileName), "'", "''") & "'")

            If iIdArchivo > 0 Then
                Dim dlgResult As DialogResult
                dlgResult = XtraMessageBox.Show("El archivo ya existe, ¿Reemplazar", "Confirmación", MessageBoxButtons.YesNo)

                ' Any answer other than Yes leaves the stored file untouched and skips the reload.
                If Not dlgResult = Windows.Forms.DialogResult.Yes Then Exit Sub

            End If

            ' The description is the file name without its extension, and the extension keeps its
            ' leading dot. For example, Contrato.pdf gives Contrato and .pdf.
            GuardarDocumento(OpenFileDialog1.FileName, System.IO.Path.GetExtension(OpenFileDialog1.FileName), System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName))

            ' Reloads the file list so the new or replaced entry shows in GridView4.
            CargaArchivos()
        End If
    End Sub

    Private Sub btnArchivoAbrir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArchivoAbrir.ItemClick
        Dim sDescripcion As String

        sDescripcion = GridView4.GetRowCellValue(GridView4.FocusedRowHandle, "Descripcion").ToString
        AbrirArchivoSeleccionado(sDescripcion)
    End Sub

    Private Sub btnArchivoAbre_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArchivoAbre.ItemClick


    End Sub

    Private Sub btnArchivoOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArchivoOpen.ItemClick


    End Sub

    ''' <summary>
    ''' Writes every stored file of the employee into Descargas\Archivos de &lt;nombrelargo&gt;. An
    ''' existing folder is deleted first so earlier downloads do not mix in. If that delete fails,
    ''' for example because a file in it is open, the download stops with a message.
    ''' </summary>
    Private Sub btnArchivoDescarga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArchivoDescarga.ItemClick
        Dim MyConn2 As SqlConnection
        Dim MyCommand As SqlCommand
        Dim reader As SqlDataReader
        Dim sRuta, sRutaEmpleado As String

        MyConn2 = New SqlConnection(AdminNET.Conexion)
        ' The Using block disposes the connection on every exit, including the Exit Sub paths,
        ' which also ends the open reader.
        Using MyConn2
            MyConn2.Open()

            MyCommand = New SqlCommand("select Documento,Extension,Descripcion from ArchivoEmpleados where IdEmpleado=" & iIdEmpleado, MyConn2)
            reader = MyCommand.ExecuteReader()

            sRuta = Application.StartupPath & "\Descargas"
            If Not System.IO.Directory.Exists(sRuta) Then System.IO.Directory.CreateDirectory(sRuta)

            Dim NombreEmpleado As String = AdminNET.Select_Str("select nombrelargo from empleados where idempleado=" & iIdEmpleado)

            sRutaEmpleado = sRuta & "\Archivos de " & NombreEmpleado

            If System.IO.Directory.Exists(sRutaEmpleado) Then
                Try
                    System.IO.Directory.Delete(sRutaEmpleado, True)
                Catch ex As Exception
                    XtraMessageBox.Show("Se encuentra abierto uno o mas archivos en la carpeta de descargas requerido para la descarga", "Error", MessageBoxButtons.OK)
                    Exit Sub
                End Try
            End If
            System.IO.Directory.CreateDirectory(sRutaEmpleado)

            Dim sPath As String = ""

            While reader.Read
                Try
                    ' Rows whose Documento is NULL are skipped. Each other row is saved as
                    ' Descripcion followed by Extension, and FileMode.Create overwrites any
                    ' earlier row with the same name.
                    If reader.Item("Documento") IsNot DBNull.Value Then
                        sPath = sRutaEmpleado & "\" & reader.Item("Descripcion").ToString & reader.Item("Extension").ToString
                        Using FS = New FileStream(sPath, FileMode.Create, FileAccess.Write)
                            If Not FS Is Nothing Then
                                Dim theFile = CType(reader.Item("Documento"), Byte())
                                FS.Write(theFile, 0, theFile.Length)
                                FS.Close()
                            End If
                        End Using
                    End If
                Catch ex As Exception
                    ' The first failing file stops the loop, and files already written stay in the
                    ' folder.
                    XtraMessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
                    btnArchivoAbrir.Enabled = False
                    btnArchivoEliminar.Enabled = False
                    Exit Sub
                End Try
            End While
            XtraMessageBox.Show("Se descargaron los archivos correctamente en la carpeta " & Environment.NewLine & sRutaEmpleado, "Aviso", MessageBoxButtons.OK)
            btnArchivoAbrir.Enabled = False
            btnArchivoEliminar.Enabled = False
        End Using
    End Sub

    ''' <summary>
    ''' Deletes by description, then reloads the list so the grid matches the table.
    ''' </summary>
    Private Sub btnArchivoEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArchivoEliminar.ItemClick
        Dim sNombre As String

        sNombre = GridView4.GetRowCellValue(GridView4.FocusedRowHandle, "Descripcion").ToString

        EliminarArchivoSeleccionado(sNombre)
        CargaArchivos()
    End Sub

    Private Sub EliminarArchivoSeleccionado(Descripcion As String)
        ' The condition has no extension, so all of the employee's rows with this description are
        ' removed. For example, Contrato.pdf and Contrato.docx are both deleted.
        AdminNET.Execute_SQL("delete from ArchivoEmpleados where IdEmpleado=" & iIdEmpleado & " and descripcion='" & Replace(Descripcion, "'", "''") & "'")
    End Sub

    ''' <summary>
    ''' A click on any file row makes open and delete available. The other file actions turn them
    ''' off again.
    ''' </summary>
    Private Sub GridView4_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles GridView4.RowCellClick
        btnArchivoEliminar.Enabled = True
        btnArchivoAbrir.Enabled = True
    End Sub
    ''' <summary>
    ''' Fetches the employee's stored file with the given description, writes it to the Descargas
    ''' folder and opens it with the application the system associates with its extension. Only the
    ''' first matching row is read. The buttons are disabled at the end whether or not a row was
    ''' found.
    ''' </summary>
    Private Sub AbrirArchivoSeleccionado(Descripcion As String)
        Dim MyConn2 As SqlConnection
        Dim MyCommand As SqlCommand
        Dim reader As SqlDataReader
        Dim sRuta As String

        MyConn2 = New SqlConnection(AdminNET.Conexion)
        Using MyConn2
            MyConn2.Open()

            ' Here the description is sent as a parameter, so quotes in it need no escaping,
            ' unlike the delete query.
            MyCommand = New SqlCommand("select Documento,Extension,Descripcion from ArchivoEmpleados where IdEmpleado=" & iIdEmpleado & " and descripcion=@Descripcion", MyConn2)
            MyCommand.Parameters.AddWithValue("@Descripcion", Descripcion & "")
            reader = MyCommand.ExecuteReader()

            sRuta = Application.StartupPath & "\Descargas"

            If reader.Read() Then
                If Not System.IO.Directory.Exists(sRuta) Then System.IO.Directory.CreateDirectory(sRuta)

                Try
                    If reader.Item("Documento") IsNot DBNull.Value Then

                        Dim NombreEmpleado As String = AdminNET.Select_Str("select nombrelargo from empleados where idempleado=" & iIdEmpleado)

                        ' The name adds the employee's nombrelargo. For example, Contrato with
                        ' .pdf becomes "Contrato de <nombrelargo>.pdf" inside Descargas.
                        Dim sPath As String = sRuta & "\" & reader.Item("Descripcion").ToString & " de " & NombreEmpleado & reader.Item("Extension").ToString

                        ' An earlier copy is removed first. If it cannot be deleted because it is
                        ' open, the method stops before writing.
                        If System.IO.File.Exists(sPath) Then
                            Try
                                System.IO.File.Delete(sPath)
                            Catch ex As Exception
                                XtraMessageBox.Show("Se encuentra abierto un archivo con el mismo nombre del archivo que desea abrir", "Aviso", MessageBoxButtons.OK)
                                Exit Sub
                            End Try
                        End If

                        Using FS = New FileStream(sPath, FileMode.Create, FileAccess.Write)
                            If Not FS Is Nothing Then
                                Dim theFile = CType(reader.Item("Documento"), Byte())
                                FS.Write(theFile, 0, theFile.Length)
                                FS.Close()
                                If System.IO.File.Exists(sPath) Then
                                    ' Process.Start with a document path lets the shell open the
                                    ' file with its associated program.
                                    System.Diagnostics.Process.Start(sPath)
                                Else
                                    XtraMessageBox.Show("No se pudo obtener el archivo de la base de datos", "Error", MessageBoxButtons.OK)
                                End If
                            End If
                        End Using
                    End If
                Catch ex As Exception
                    XtraMessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
                End Try

            End If
            btnArchivoAbrir.Enabled = False
            btnArchivoEliminar.Enabled = False
        End Using
    End Sub

    ''' <summary>
    ''' A double-click does the same as the open button and uses the focused row's description.
    ''' </summary>
    Private Sub GridView4_DoubleClick(sender As Object, e As EventArgs) Handles GridView4.DoubleClick
        Dim sDescripcion As String

        sDescripcion = GridView4.GetRowCellValue(GridView4.FocusedRowHandle, "Descripcion").ToString
        AbrirArchivoSeleccionado(sDescripcion)
    End Sub

End Class
