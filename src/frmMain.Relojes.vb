Imports System.Runtime.InteropServices
Imports zkemkeeper
Imports DX_AdminRelojes.Globales
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSplashScreen
Imports DataBase_Functions
Imports DevExpress.XtraBars.Navigation
Imports Microsoft.VisualBasic.ApplicationServices
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraBars.ToastNotifications
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Any sexo other than 'M', including NULL, is shown as Femenino. The constant 0 in
    ''' Seleccionado starts every row unselected.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        ShowWaiter() 'para indicar que se esta consultado la BD
        Me.AdminNETDataSet.Plantilla.Clear()
        Dim con As New SqlClient.SqlConnection(AdminNET.Conexion)
        If BarCheckItem1.Checked = True Then
            ' Checked hides employees with estadoempleado 'B'. Either way, the list holds only
            ' employees of departments where the active user's employee is department head
            ' (departamentos.idempleado) or zone manager (IdGerenteZona).
            Dim sdadepartamentos As New SqlClient.SqlDataAdapter("SELECT 0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno,
                         e.fechanacimiento, e.lugarnacimiento, dbo.fn_EdoCivil(e.estadocivil) AS EstadoCivil, CASE WHEN sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + 
                         e.curpf AS CURP,  e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave AS RFC, e.cuentapagoelectronico AS CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico, 
                         e.ClaveEmpresa, e.sUserID AS ClaveReloj
                            FROM  Empleados AS e LEFT OUTER JOIN
                         Departamentos AS d ON e.iddepartamento = d.IdDepartamento LEFT OUTER JOIN
                         Puestos AS p ON e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u 
                         on X.idempleado=u.idempleado where usuario=@Usuario) Or Departamentos.IdGerenteZona In (Select X.idempleado From Empleados X inner Join usuarios u on X.idempleado=u.idempleado Where 
                         usuario =@Usuario)) and estadoempleado<>'B'", con)
            sdadepartamentos.SelectCommand.Parameters.AddWithValue("@Usuario", UsuarioActivo)
            ' Fill opens and closes the connection itself when it is closed, which is why it is
            ' never opened by hand.
            sdadepartamentos.Fill(Me.AdminNETDataSet.Plantilla)
        Else
            ' Unchecked, the same query runs without the 'B' filter, so every status is listed.
            Dim sdadepartamentos As New SqlClient.SqlDataAdapter("SELECT 0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno, e.fechanacimiento, e.lugarnacimiento, 
                         dbo.fn_EdoCivil(e.estadocivil) AS EstadoCivil, CASE WHEN sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.curpf AS CURP, 
                         e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave AS RFC, e.cuentapagoelectronico AS CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico, 
                         e.ClaveEmpresa, e.sUserID AS ClaveReloj
FROM            Empleados AS e LEFT OUTER JOIN
                         Departamentos AS d ON e.iddepartamento = d.IdDepartamento LEFT OUTER JOIN
                         Puestos AS p ON e.idpuesto = p.idpuesto WHERE  e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u 
                         on X.idempleado=u.idempleado where usuario=@Usuario) Or Departamentos.IdGerenteZona In (Select X.idempleado From Empleados X inner Join usuarios u on X.idempleado=u.idempleado Where 
                         usuario =@Usuario))", con)
            sdadepartamentos.SelectCommand.Parameters.AddWithValue("@Usuario", UsuarioActivo)
            sdadepartamentos.Fill(Me.AdminNETDataSet.Plantilla)
        End If
        CloseWaitrer() 'para cerrar la esta consultado la BD

    End Sub

    ''' <summary>
    ''' CURP and RFC are built as stored prefix plus birth date plus suffix. CONVERT style 112 gives
    ''' yyyymmdd, and SUBSTRING from position 3, length 6, keeps yymmdd, for example 19850314
    ''' becomes 850314. A NULL birth date makes the whole value NULL.
    ''' </summary>
    Private Sub chAsignados_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles chAsignados.CheckedChanged
        ShowWaiter() 'para indicar que se esta consultado la BD
        Me.AdminNETDataSet.Plantilla.Clear()
        Dim con As New SqlClient.SqlConnection(AdminNET.Conexion)
        ' Checked lists only active employees with no row in HorariosAsignacion, meaning no
        ' schedule is assigned. That query always drops 'B', so the status toggle is disabled
        ' while this one is on.
        If chAsignados.Checked = True Then
            BarCheckItem1.Enabled = False
            Dim sdadepartamentos As New SqlClient.SqlDataAdapter("SELECT 0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno, e.fechanacimiento, e.lugarnacimiento, 
                         dbo.fn_EdoCivil(e.estadocivil) AS EstadoCivil, CASE WHEN sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.curpf AS CURP, 
                         e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave AS RFC, e.cuentapagoelectronico AS CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico, 
                         e.ClaveEmpresa, e.sUserID AS ClaveReloj
FROM            Empleados AS e LEFT OUTER JOIN
                         Departamentos AS d ON e.iddepartamento = d.IdDepartamento LEFT OUTER JOIN
                         Puestos AS p ON e.idpuesto = p.idpuesto where e.idempleado not in (select idempleado from HorariosAsignacion) AND estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u 
                         on X.idempleado=u.idempleado where usuario=@Usuario) Or Departamentos.IdGerenteZona In (Select X.idempleado From Empleados X inner Join usuarios u on X.idempleado=u.idempleado Where 
                         usuario =@Usuario)) and estadoempleado<>'B' and e.idempleado not in (select idempleado from HorariosAsignacion)", con)
            sdadepartamentos.SelectCommand.Parameters.AddWithValue("@Usuario", UsuarioActivo)
            sdadepartamentos.Fill(Me.AdminNETDataSet.Plantilla)

        Else
            ' Turning this filter off gives the status toggle back and reloads the list.
            BarCheckItem1.Enabled = True
            If BarCheckItem1.Checked = True Then
                Dim sdadepartamentos As New SqlClient.SqlDataAdapter("SELECT 0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno, e.fechanacimiento, e.lugarnacimiento, 
                         dbo.fn_EdoCivil(e.estadocivil) AS EstadoCivil, CASE WHEN sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.curpf AS CURP, 
                         e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave AS RFC, e.cuentapagoelectronico AS CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico, 
                         e.ClaveEmpresa, e.sUserID AS ClaveReloj
FROM            Empleados AS e LEFT OUTER JOIN
                         Departamentos AS d ON e.iddepartamento = d.IdDepartamento LEFT OUTER JOIN
                         Puestos AS p ON e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u 
                         on X.idempleado=u.idempleado where usuario=@Usuario) Or Departamentos.IdGerenteZona In (Select X.idempleado From Empleados X inner Join usuarios u on X.idempleado=u.idempleado Where 
                         usuario =@Usuario)) and estadoempleado<>'B'", con)
                sdadepartamentos.SelectCommand.Parameters.AddWithValue("@Usuario", UsuarioActivo)
                sdadepartamentos.Fill(Me.AdminNETDataSet.Plantilla)
            Else
                Dim sdadepartamentos As New SqlClient.SqlDataAdapter("SELECT 0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno, e.fechanacimiento, e.lugarnacimiento, 
                         dbo.fn_EdoCivil(e.estadocivil) AS EstadoCivil, CASE WHEN sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.curpf AS CURP, 
                         e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave AS RFC, e.cuentapagoelectronico AS CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico, 
                         e.ClaveEmpresa, e.sUserID AS ClaveReloj
FROM            Empleados AS e LEFT OUTER JOIN
                         Departamentos AS d ON e.iddepartamento = d.IdDepartamento LEFT OUTER JOIN
                         Puestos AS p ON e.idpuesto = p.idpuesto WHERE  e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u 
                         on X.idempleado=u.idempleado where usuario=@Usuario) Or Departamentos.IdGerenteZona In (Select X.idempleado From Empleados X inner Join usuarios u on X.idempleado=u.idempleado Where 
                         usuario =@Usuario))", con)
                sdadepartamentos.SelectCommand.Parameters.AddWithValue("@Usuario", UsuarioActivo)
                sdadepartamentos.Fill(Me.AdminNETDataSet.Plantilla)
            End If

        End If

        CloseWaitrer() 'para cerrar la esta consultado la BD
    End Sub
    Private Sub btnConectar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnConectar.ItemClick
        ' The caption doubles as the connection state. Device actions are enabled only while a
        ' clock is connected.
        If btnConectar.Caption = "Conectar" Then
            If SDK.sta_ConnectTCP(rReloj("IP").ToString, rReloj("Puerto").ToString, "0") = True Then
                btnConectar.Caption = "Desconectar"
                btnApagar.Enabled = True
                btnReiniciar.Enabled = True
                btnActualizarFirm.Enabled = True
                btnEliminaHuellas.Enabled = True
                btnEliminaLog.Enabled = True
                btnEliminaUsuarios.Enabled = True
                btnEliminaTodo.Enabled = True
                btnEstablecerTiempo.Enabled = True
                btnSincTime.Enabled = True
                ' The PC's current time is loaded as the default value for setting the clock's
                ' time.
                dateHoraActual.EditValue = Now

                Dim horadispositivo As String = ""
                ' The clock's own time is shown next to it so the two can be compared before
                ' setting or syncing.
                If SDK.sta_GetDeviceTime(horadispositivo) = True Then
                    lblHoraActual.Caption = "Hora del dispositivo: " & horadispositivo
                Else
                    lblHoraActual.Caption = "No se pudo obtener la hora del reloj"
                End If
            Else
                XtraMessageBox.Show("No se pudo conectar al reloj", "Error", MessageBoxButtons.OK)
            End If
        Else
            ' Disconnecting puts the screen back in the state it had before connecting.
            SDK.sta_DisConnect()
            btnConectar.Caption = "Conectar"
            btnApagar.Enabled = False
            btnReiniciar.Enabled = False
            btnActualizarFirm.Enabled = False
            btnEliminaHuellas.Enabled = False
            btnEliminaLog.Enabled = False
            btnEliminaUsuarios.Enabled = False
            btnEliminaTodo.Enabled = False
            btnEstablecerTiempo.Enabled = False
            btnSincTime.Enabled = False
            dateHoraActual.EditValue = Now
            lblHoraActual.Caption = ""
        End If

    End Sub

    Private Sub dateHoraActual_ItemClick(sender As Object, e As ItemClickEventArgs) Handles dateHoraActual.ItemClick

    End Sub

    Private Sub btnEliminaTodo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminaTodo.ItemClick
        ' Every destructive clock action asks for confirmation first. Anything but Yes leaves the
        ' device untouched.
        Dim res As DialogResult = XtraMessageBox.Show("Se eliminaran toda la información contenida en el reloj, ¿Continuar?", "Confirmacion", MessageBoxButtons.YesNo)
        If res = DialogResult.Yes Then
            If SDK.sta_ClearAllData() = True Then
                lblStatus.Caption = "Se eliminó toda la información del reloj"
            Else
                XtraMessageBox.Show("No se pudo eliminar la información", "Error", MessageBoxButtons.OK)
            End If
        End If
    End Sub

    Private Sub btnReiniciar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReiniciar.ItemClick
        ' The clock drops the link when it restarts, so the screen goes back to disconnected
        ' without calling sta_DisConnect.
        If SDK.sta_btnRestartDevice() = True Then
            lblStatus.Caption = "El dispositivo se reinició"
            btnConectar.Caption = "Conectar"
            btnApagar.Enabled = False
            btnReiniciar.Enabled = False
            btnActualizarFirm.Enabled = False
            btnEliminaHuellas.Enabled = False
            btnEliminaLog.Enabled = False
            btnEliminaUsuarios.Enabled = False
            btnEliminaTodo.Enabled = False
            btnEstablecerTiempo.Enabled = False
            btnSincTime.Enabled = False
            dateHoraActual.EditValue = Now
            lblHoraActual.Caption = ""
        Else
            XtraMessageBox.Show("No se pudo conectar reiniciar reloj", "Error", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnApagar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnApagar.ItemClick
        ' Powering off also drops the link, so the screen is reset the same way as after a
        ' restart.
        If SDK.sta_btnPowerOffDevice() = True Then
            lblStatus.Caption = "El dispositivo se apagó"
            btnConectar.Caption = "Conectar"
            btnApagar.Enabled = False
            btnReiniciar.Enabled = False
            btnActualizarFirm.Enabled = False
            btnEliminaHuellas.Enabled = False
            btnEliminaLog.Enabled = False
            btnEliminaUsuarios.Enabled = False
            btnEliminaTodo.Enabled = False
            btnEstablecerTiempo.Enabled = False
            btnSincTime.Enabled = False
            dateHoraActual.EditValue = Now
            lblHoraActual.Caption = ""
        Else
            XtraMessageBox.Show("No se pudo conectar apagar reloj", "Error", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnActualizarFirm_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizarFirm.ItemClick
        ' A new dialog is created on every click, so settings from an earlier selection don't
        ' carry over.
        XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog

        XtraOpenFileDialog1.AddExtension = True
        XtraOpenFileDialog1.AllowDragDrop = True
        XtraOpenFileDialog1.Multiselect = False
        XtraOpenFileDialog1.Title = "Seleccionar archivo..."

        If XtraOpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If SDK.sta_btnUpdateFirmware(XtraOpenFileDialog1.FileName) = True Then
                lblStatus.Caption = "Se actualizo el firmware del reloj"
            Else
                XtraMessageBox.Show("No se pudo actualizar el firmware del reloj", "Error", MessageBoxButtons.OK)
            End If
        End If
    End Sub

    Private Sub btnEliminaHuellas_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminaHuellas.ItemClick
        Dim res As DialogResult = XtraMessageBox.Show("Se eliminaran todas las huellas registradas en el reloj, ¿Continuar?", "Confirmacion", MessageBoxButtons.YesNo)
        If res = DialogResult.Yes Then
            If SDK.sta_ClearAllFPs() = True Then
                lblStatus.Caption = "Se eliminaron todas las huellas registradas en el reloj"
            Else
                XtraMessageBox.Show("No se pudieron eliminar las huellas", "Error", MessageBoxButtons.OK)
            End If
        End If

    End Sub

    Private Sub btnEliminaLog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminaLog.ItemClick
        Dim res As DialogResult = XtraMessageBox.Show("Se eliminaran todas las checadas registradas en el reloj, ¿Continuar?", "Confirmacion", MessageBoxButtons.YesNo)
        If res = DialogResult.Yes Then
            If SDK.sta_DeleteAttLog() = True Then
                lblStatus.Caption = "Se eliminaron todas las checadas registradas en el reloj"
            Else
                XtraMessageBox.Show("No se pudieron eliminar las checadas", "Error", MessageBoxButtons.OK)
            End If
        End If
    End Sub

    Private Sub btnEliminaUsuarios_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminaUsuarios.ItemClick
        Dim res As DialogResult = XtraMessageBox.Show("Se eliminaran todas los usuarios registrados en el reloj, ¿Continuar?", "Confirmacion", MessageBoxButtons.YesNo)
        If res = DialogResult.Yes Then
            If SDK.sta_ClearAllUsers() = True Then
                lblStatus.Caption = "Se eliminaron todos los usuarios registrados en el reloj"
            Else
                XtraMessageBox.Show("No se pudieron eliminar los usuarios", "Error", MessageBoxButtons.OK)
            End If
        End If
    End Sub

    Private Sub btnEstablecerTiempo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEstablecerTiempo.ItemClick
        Dim horadispositivo As String = ""
        ' DirectCast needs EditValue to hold a Date. A null or any other type throws
        ' InvalidCastException.
        If SDK.sta_SetDeviceTime(DirectCast(dateHoraActual.EditValue, Date)) = True Then
            lblStatus.Caption = "Se establecio la hora"
        Else
            XtraMessageBox.Show("No se pudo establecer la hora", "Error", MessageBoxButtons.OK)
        End If

        ' The clock's time is read back whether or not setting it worked, so the label shows what
        ' the device really holds.
        If SDK.sta_GetDeviceTime(horadispositivo) = True Then
            lblHoraActual.Caption = "Hora del dispositivo: " & horadispositivo
        Else
            lblHoraActual.Caption = "No se pudo obtener la hora del reloj"
        End If
    End Sub

    Private Sub btnSincTime_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSincTime.ItemClick
        Dim horadispositivo As String = ""
        Dim horaservidor As String = ""
        If SDK.sta_SYNCTime(horaservidor) = True Then
            lblStatus.Caption = "Se sincronizo la hora"
        Else
            XtraMessageBox.Show("No se pudo sincronizar la hora", "Error", MessageBoxButtons.OK)
        End If

        ' The time is read back after the sync, whatever the result, so the label reflects the
        ' device.
        If SDK.sta_GetDeviceTime(horadispositivo) = True Then
            lblHoraActual.Caption = "Hora del dispositivo: " & horadispositivo
        Else
            lblHoraActual.Caption = "No se pudo obtener la hora del reloj"
        End If
    End Sub

    Private Sub RecentPinItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem5.ItemClick
        RibbonControl.HideApplicationButtonContentControl()
        ' Without RH_LISTA_ASISTE execute permission, only a status message is shown and nothing
        ' runs.
        If Not AdminNET.TienePermiso(UsuarioActivo, "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Ejecucion) Then
            Main.Eventos.MuestraStatus("No tiene privilegios para ejecutar esta opción")
            Exit Sub
        End If

        ' Counts attendance rows dated inside the open period (Estatus=0). If no period is open,
        ' both subqueries give NULL, BETWEEN matches nothing and the count is 0, so the code goes
        ' straight to calculating. If more than one period is open, the scalar subqueries make SQL
        ' Server raise an error, so exactly one open period is expected.
        Dim valPeriodos As Integer = AdminNET.Select_Int("select count(*) from ListaAsistencia where CONVERT(date,fecha) between (select FechaInicial from ListaAsistenciaPeriodos where estatus=0) and (select FechaFinal from ListaAsistenciaPeriodos where estatus=0)")

        Dim valPeriodo As Integer = 0
        Dim CierreNomina As New clsListaAsistencia
        ' A nonzero count means the open period was already calculated. It has to be closed before
        ' a new calculation, and declining the prompt leaves the whole process.
        If valPeriodos > 0 Then ' el periodo actual ya fue calculado, se va a pedir que lo cierre para comenzar uno nuevo
            valPeriodo = AdminNET.Select_Int("select IdPeriodo from ListaAsistenciaPeriodos where Estatus=0")
            Dim res As DialogResult = XtraMessageBox.Show("El periodo " & valPeriodo.ToString & " esta activo, ¿Deseas cerrarlo?", "Confirmación...", MessageBoxButtons.YesNo)
            If res = DialogResult.Yes Then
                lblStatus.Caption = "Cerrando el periodo No. " & valPeriodo & " de la lista de asistencia..."
                ' DoEvents lets the status label repaint before the long, blocking close starts.
                Application.DoEvents()
                ShowWaiter()
                Dim FechaInicial As Date = AdminNET.Select_Date("select fechainicial from listaasistenciaperiodos where IdPeriodo=" & valPeriodo)
                Dim FechaFinal As Date = AdminNET.Select_Date("select fechafinal from listaasistenciaperiodos where IdPeriodo=" & valPeriodo)

                ' Closes the period in the attendance data first, then raises the period-closed
                ' event, then reloads the periods grid so it shows the new status.
                CierreNomina.CierraPeriodo(FechaInicial, FechaFinal)

                Main.Eventos.CierraPeriodo(valPeriodo)

                Me.ListaAsistenciaPeriodosTableAdapter1.Fill(Me.AdminNETDataSet.ListaAsistenciaPeriodos)
                Me.GridControl4.RefreshDataSource()

                CloseWaitrer()
            Else
                lblStatus.Caption = "Se cancelo el proceso de calculo de una nueva lista de asistencia"
                Exit Sub
            End If
        End If

        lblStatus.Caption = "Calculando la lista de asistencia..."
        ' The same applies here: the label repaints before the calculation blocks the UI.
        Application.DoEvents()
        ShowWaiter()

        ' The open period is read again here instead of reusing FechaInicial and FechaFinal,
        ' because after a close the period with Estatus=0 may not be the one that was just closed.
        Dim FechaInicial_2 As Date = AdminNET.Select_Date("select fechainicial from listaasistenciaperiodos where estatus=0")
        Dim FechaFinal_2 As Date = AdminNET.Select_Date("select fechafinal from listaasistenciaperiodos where estatus=0")

        CierreNomina.CalcularPeriodo(FechaInicial_2, FechaFinal_2)

        ' IdPeriodo is read again after the calculation so the list form opens on whichever period
        ' is open now.
        valPeriodo = AdminNET.Select_Int("select IdPeriodo from ListaAsistenciaPeriodos where Estatus=0")

        lblStatus.Caption = "Listo"
        Application.DoEvents()
        CloseWaitrer()
        Dim ListaAsistencia As New frmListaAsistencia
        ListaAsistencia.IdPeriodo = valPeriodo
        ListaAsistencia.FechaFinal = FechaFinal_2
        ListaAsistencia.FechaInicial = FechaInicial_2
        ListaAsistencia.Estatus = 0
        ListaAsistencia.Show()

    End Sub


    Private Sub RecentPinItem1_ItemClick_1(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem1.ItemClick
        RibbonControl.HideApplicationButtonContentControl()
        ' Profiles above 1 cannot open user maintenance from here, and no message is shown.
        If IdPerfiles > 1 Then Exit Sub
        Dim usuarios As New frmUsuarios
        ' An empty name is passed here, while GridView4_RowClick passes the name of the clicked
        ' user.
        usuarios.NombreUsuario = ""
        usuarios.ShowDialog()

        If usuarios.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The grid is detached and attached again so it rebuilds from the binding source after
            ' the user form saved changes.
            GridControl5.DataSource = Nothing
            Me.UsuariosPerfilesTableAdapter.Fill(Me.AdminNETDataSet.UsuariosPerfiles)
            GridControl5.DataSource = UsuariosPerfilesBindingSource
            GridControl5.RefreshDataSource()
        End If
    End Sub

    Private Sub GridView4_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView4.RowClick
        RibbonControl.HideApplicationButtonContentControl()
        ' The name is taken from the focused row, and it is the only value passed to frmUsuarios.
        Dim Nombre As String = GridView4.GetRowCellValue(GridView4.FocusedRowHandle, "Usuario").ToString
        Dim usuarios As New frmUsuarios
        usuarios.NombreUsuario = Nombre
        usuarios.ShowDialog()

        If usuarios.DialogResult = Windows.Forms.DialogResult.OK Then
            GridControl5.DataSource = Nothing
            Me.UsuariosPerfilesTableAdapter.Fill(Me.AdminNETDataSet.UsuariosPerfiles)
            GridControl5.DataSource = UsuariosPerfilesBindingSource
            GridControl5.RefreshDataSource()
        End If
    End Sub


    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim frma As New frmAdministracionHorarios
        frma.ShowDialog()
    End Sub
    ''' <summary>
    ''' Pending-approval alert. Tipo 1 looks only at pending authorizations (Estatus=0) not yet
    ''' notified. Tipo 2 looks at every pending one, already notified or not.
    ''' </summary>
    Private Sub BuscaNuevasAutorizaciones(Tipo As Integer)
        ' The timer stays off while this runs so a tick can't start a second search during the
        ' database work and the toast.
        Timer1.Enabled = False
        Dim dtAuths As DataTable
        If Tipo = 1 Then
            dtAuths = AdminNET.Get_Data("select IdAuth,nombrelargo as Empleado,Descripcion as Sucursal, (select NombreLargo from empleados where idempleado=i.IdGerente) as Gerente, case when TipoMovimiento=1 then 'Permiso' else 'Descanso' end as Tipo from IncidentesAutorizaciones i inner join Empleados e on i.IdEmpleado=e.idempleado  inner join Departamentos d on e.iddepartamento=d.IdDepartamento where Estatus=0 and Notificada is null", "Data")
        Else
            dtAuths = AdminNET.Get_Data("select IdAuth,nombrelargo as Empleado,Descripcion as Sucursal, (select NombreLargo from empleados where idempleado=i.IdGerente) as Gerente, case when TipoMovimiento=1 then 'Permiso' else 'Descanso' end as Tipo from IncidentesAutorizaciones i inner join Empleados e on i.IdEmpleado=e.idempleado  inner join Departamentos d on e.iddepartamento=d.IdDepartamento where Estatus=0", "Data")
        End If


        If dtAuths.Rows.Count > 0 Then
            ' A new GUID each time, so every toast has its own ID.
            Dim IdNot As String = Guid.NewGuid.ToString
            ' A single authorization gets a detailed toast. Its toast ID is stored with the IdAuth
            ' in Notificaciones so the toast can be traced back to that authorization.
            If dtAuths.Rows.Count = 1 Then
                Dim er As DataRow = dtAuths.Rows(0)
                AdminNET.Execute_SQL("insert into Notificaciones (IdNotificacion,IdAuth) values ('" & IdNot & "'," & CInt(er("IdAuth")) & ")")
                AdminNET.Execute_SQL("update IncidentesAutorizaciones set Notificada=1 where IdAuth=" & CInt(er("IdAuth")))

                ' 1 marks a detailed single-authorization toast and 2 a summary toast for several.
                mTipoNotificacion = 1
                Dim Notif1 As New ToastNotification
                Notif1.ID = IdNot
                Notif1.Header = er("Sucursal").ToString
                Notif1.Body = er("Tipo").ToString & " - " & er("Empleado").ToString
                Notif1.Body2 = "Registrado por " & er("Gerente").ToString
                Notif1.AttributionText = "Autorizaciones pendientes"
                Notif1.Template = ToastNotificationTemplate.Generic
                ToastNotificationsManager1.ShowNotification(Notif1)
            Else
                mTipoNotificacion = 2
                Dim ids As String = ""
                For Each r As DataRow In dtAuths.Rows
                    ids &= If(ids = "", "", ",") & CInt(r("IdAuth")).ToString
                Next
                AdminNET.Execute_SQL("update IncidentesAutorizaciones set Notificada=1 where IdAuth in (" & ids & ")")
                Dim Notif1 As New ToastNotification
                Notif1.ID = IdNot
                Notif1.Header = ""
                Notif1.Body = "Tiene varioas autorizaciones pendientes"
                Notif1.AttributionText = "Autorizaciones pendientes"
                Notif1.Template = ToastNotificationTemplate.Text01

                ToastNotificationsManager1.ShowNotification(Notif1)
            End If
        Else
            ' If nothing new is found, it searches once more over all pending authorizations so
            ' they are announced again. Tipo 2 never recurses, so the depth is at most one.
            If Tipo = 1 Then
                BuscaNuevasAutorizaciones(2)
            End If
        End If
        ' The nested Tipo 2 call has already re-enabled the timer. This check keeps the outer call
        ' from setting it a second time.
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        End If
    End Sub
End Class
