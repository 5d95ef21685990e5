' Shows the overtime records of the open bonus period in a DevExpress grid, limited to the rows
' the signed-in user may see, and lets the user open one for editing, register a new one or export
' the grid. Each data handler first reads Mes and Anio from the BonosPeriodos row with estatus 0
' and turns them into a first-to-last-day range. The load, double-click and register handlers then
' choose one of several vTiempoExtra queries by UsuarioActivo and by whether the user's employee
' is the IdBonos, IdGerenteZona or idempleado of a department. Each fills the shared
' AdminNETDataSet.vTiempoExtra table, and after frmRegistraHorasExtra closes with OK that table is
' cleared and filled again the same way.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' Declares no fields of its own; the filled AdminNETDataSet.vTiempoExtra table and the global
''' UsuarioActivo, which is read but never changed here, are the state all handlers share.
''' </summary>
Public Class frmTiempoExtra
    ''' <summary>
    ''' Runs when the form opens. The three admin accounts first mark the period's captured overtime
    ''' as authorized and then see every department. Other users go through the IdBonos check, then
    ''' the zone-manager check, then their own department, and the first match picks the query.
    ''' </summary>
    Private Sub frmTiempoExtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim adp As SqlDataAdapter
        ' The connection is never opened explicitly; SqlDataAdapter.Fill opens a closed connection
        ' and closes it again after reading.
        Dim cn As New SqlConnection(AdminNET.Conexion)
        ' The open period is the BonosPeriodos row with estatus 0; Mes must be 1 to 12 or the Date
        ' constructor on the next line throws.
        Dim drP As DataRow = AdminNET.Get_Data("select Mes,Anio from BonosPeriodos where estatus=0")
        Dim fechaIni As Date = New Date(drP("Anio"), drP("Mes"), 1)
        ' Last day of the month: add one month to the first, then step back one day. For example,
        ' Mes 2 in a leap Anio gives the 1st of month 2, then the 1st of month 3, then day 29 of
        ' month 2.
        Dim fechaFin As Date = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, fechaIni))
        ' Only these three exact user names take the admin path.
        If UsuarioActivo = "ADMINUNO" Or UsuarioActivo = "ADMINDOS" Or UsuarioActivo = "ADMINTRES" Then
            ' Runs on every load by one of these accounts, before the fill. It touches only rows
            ' in the open period with Estatus 0 and HorasExtraCap above zero, so reopening the
            ' form sets Autorizado again on rows it already set.
            AdminNET.Execute_SQL("Update TiempoExtra set Autorizado=1 where Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "' And Estatus = 0 And HorasExtraCap > 0")
            ' Has no per-user filter: it takes every department whose idempleado belongs to an
            ' employee linked to any user row. The dates are sent as yyyyMMdd text and BETWEEN
            ' includes both ends.
            adp = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 AND iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado )) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
            ' Unlike the two refresh paths, the load does not clear the table before filling it.
            adp.Fill(AdminNETDataSet.vTiempoExtra)
        Else
            ' Counts departments whose IdBonos is the employee linked to the signed-in user.
            ' Single quotes in the name are doubled so that the name stays inside the SQL string
            ' literal.
            Dim existe As Integer = AdminNET.Select_Int("Select COUNT(IdDepartamento) from Departamentos where IdBonos In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
            ' The warehouse and collections accounts get in without that count.
            If existe <> 0 Or UsuarioActivo = "ALMACENUSR" Or UsuarioActivo = "COBRANZAUSR" Then
                ' The three If blocks below test the user name separately, but their conditions
                ' exclude one another, so exactly one fill runs in this branch.
                If UsuarioActivo = "COBRANZAUSR" Then
                    ' Filters by employee instead of by department. It keeps employees whose
                    ' estadoempleado is not 'B' and whose Puestos description is one of the three
                    ' listed, and those descriptions must match the stored text exactly.
                    adp = New SqlDataAdapter("SELECT IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus FROM vTiempoExtra WHERE HorasExtraCap>0 AND codigoempleado IN (select codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera'))) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                    adp.Fill(AdminNETDataSet.vTiempoExtra)
                End If
                ' Any other user who reaches this point has a nonzero count. That user sees
                ' employees currently assigned to departments whose IdBonos is the user's own
                ' employee.
                If UsuarioActivo <> "ALMACENUSR" And UsuarioActivo <> "COBRANZAUSR" Then
                    adp = New SqlDataAdapter("SELECT IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus FROM vTiempoExtra WHERE HorasExtraCap>0 AND codigoempleado IN (select codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "'))) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                    adp.Fill(AdminNETDataSet.vTiempoExtra)
                End If
                If UsuarioActivo = "ALMACENUSR" Then
                    ' Works like the collections query but with the three warehouse position
                    ' descriptions. The employee's current position decides which rows appear,
                    ' whatever the department.
                    adp = New SqlDataAdapter("SELECT IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus FROM vTiempoExtra WHERE HorasExtraCap>0 AND codigoempleado IN (SELECT codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer'))) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                    adp.Fill(AdminNETDataSet.vTiempoExtra)
                End If
            Else
                ' Reached only when the IdBonos count is 0 and the user is neither special
                ' account; zon counts the departments where the user's employee is IdGerenteZona.
                Dim zon As Integer = AdminNET.Select_Int("Select count(*) from Departamentos where IdGerenteZona In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
                If zon <> 0 Then
                    ' The OR sits inside the Departamentos subquery, so a zone manager sees the
                    ' departments they manage as zone manager plus any department whose idempleado
                    ' is their own employee.
                    adp = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.IdGerenteZona in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "') OR departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                    adp.Fill(AdminNETDataSet.vTiempoExtra)
                Else
                    ' Fallback for every other user: only departments whose idempleado is the
                    ' user's employee. If none match, the grid stays empty.
                    adp = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                    adp.Fill(AdminNETDataSet.vTiempoExtra)
                End If
            End If
        End If
        ' Shows the range the queries used, in day/month/year form.
        Me.lblPeriodoActivo.Caption = "Periodo activo del " & fechaIni.ToString("dd/MM/yyyy") & " al " & fechaFin.ToString("dd/MM/yyyy")
    End Sub

    ''' <summary>
    ''' Opens the focused record for editing only if its Fecha falls inside the open period, both
    ''' ends included. Otherwise it shows a notice and opens nothing.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim drP As DataRow = AdminNET.Get_Data("select Mes,Anio from BonosPeriodos where estatus=0")
        Dim fechaIni As Date = New Date(drP("Anio"), drP("Mes"), 1)
        Dim fechaFin As Date = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, fechaIni))

        ' Both values come from the focused row, not from the click position.
        Dim idHoraExtra As Integer = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IdHoraExtra")
        Dim fech As Date = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Fecha")

        ' For example, if the open period is month 3, a row dated the 31st of month 2 is earlier
        ' than fechaIni and is refused.
        If fech < fechaIni Or fech > fechaFin Then
            XtraMessageBox.Show("No puedes editar registros pertenecientes a periodos cerrados", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        Else
            ' ShowDialog blocks until the editor closes, and only an OK result leads to the
            ' refresh below.
            Dim nvo As New frmRegistraHorasExtra
            nvo.IdHoraExtra = idHoraExtra
            nvo.ShowDialog()
            If nvo.DialogResult = DialogResult.OK Then
                ' The table is cleared before refilling so that it holds only the rows of the
                ' query chosen below.
                Me.AdminNETDataSet.vTiempoExtra.Clear()
                Dim adp As SqlDataAdapter
                Dim cn As New SqlConnection(AdminNET.Conexion)

                ' Both dates are computed again from the same drP row read at the top, so the
                ' range equals the one used for the check above; the period is not queried again.
                fechaIni = New Date(drP("Anio"), drP("Mes"), 1)
                fechaFin = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, fechaIni))
                ' Unlike the load, this refresh runs no approval update.
                If UsuarioActivo = "ADMINUNO" Or UsuarioActivo = "ADMINDOS" Or UsuarioActivo = "ADMINTRES" Then
                    ' Same all-departments query as the load. Exit Sub keeps the non-admin checks
                    ' below from running.
                    adp = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado )) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                    adp.Fill(AdminNETDataSet.vTiempoExtra)
                    Exit Sub
                Else

                    Dim existe As Integer = AdminNET.Select_Int("Select COUNT(IdDepartamento) from Departamentos where IdBonos In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
                    ' Same rule as the load: a nonzero IdBonos count or one of the two special
                    ' accounts selects one of the three queries here.
                    If existe <> 0 Or UsuarioActivo = "ALMACENUSR" Or UsuarioActivo = "COBRANZAUSR" Then
                        If UsuarioActivo = "COBRANZAUSR" Then
                            adp = New SqlDataAdapter("SELECT IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus FROM vTiempoExtra WHERE HorasExtraCap>0 AND codigoempleado IN (select codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera'))) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                        ElseIf UsuarioActivo = "ALMACENUSR" Then
                            adp = New SqlDataAdapter("SELECT IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus FROM vTiempoExtra WHERE HorasExtraCap>0 AND codigoempleado IN (SELECT codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer'))) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                        Else
                            ' Reached by IdBonos users who are neither special account. It matches
                            ' the load's department-by-IdBonos query.
                            adp = New SqlDataAdapter("SELECT IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus FROM vTiempoExtra WHERE HorasExtraCap>0 AND codigoempleado IN (select codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "'))) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                        End If
                        ' One Fill serves whichever adapter the If chain built. Exit Sub then
                        ' skips the zone-manager queries, so they act as the Else of the existence
                        ' check.
                        adp.Fill(AdminNETDataSet.vTiempoExtra)
                        Exit Sub
                    End If
                    ' Only users with a zero IdBonos count who are not special accounts reach this
                    ' line. The zone and own-department queries match the load's.
                    Dim zon As Integer = AdminNET.Select_Int("Select count(*) from Departamentos where IdGerenteZona In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
                    If zon <> 0 Then
                        adp = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.IdGerenteZona in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "') OR departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                        adp.Fill(AdminNETDataSet.vTiempoExtra)
                    Else
                        adp = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                        adp.Fill(AdminNETDataSet.vTiempoExtra)
                    End If

                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the editor with IdHoraExtra and IdEmpleado both set to 0, unlike the double-click,
    ''' which passes the focused row's id. The table is refreshed only on OK, and no date check
    ''' applies here.
    ''' </summary>
    Private Sub btnRegistra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistra.ItemClick
        Dim nvo As New frmRegistraHorasExtra
        nvo.IdHoraExtra = 0
        nvo.IdEmpleado = 0
        nvo.ShowDialog()
        If nvo.DialogResult = DialogResult.OK Then
            Me.AdminNETDataSet.vTiempoExtra.Clear()
            Dim adp As SqlDataAdapter
            Dim cn As New SqlConnection(AdminNET.Conexion)
            ' The period is read when the button is clicked, so the refilled range follows
            ' whichever BonosPeriodos row has estatus 0 at that moment.
            Dim drP As DataRow = AdminNET.Get_Data("select Mes,Anio from BonosPeriodos where estatus=0")
            Dim fechaIni As New Date(drP("Anio"), drP("Mes"), 1)
            Dim fechaFin As Date = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, fechaIni))

            ' Admins get the all-departments query without the authorization update that the load
            ' runs.
            If UsuarioActivo = "ADMINUNO" Or UsuarioActivo = "ADMINDOS" Or UsuarioActivo = "ADMINTRES" Then
                adp = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado )) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                adp.Fill(AdminNETDataSet.vTiempoExtra)
            Else
                ' Here the zone count is checked before the IdBonos count, the reverse of the load
                ' and the double-click. A user who matches both, including either special account,
                ' gets the zone query in this refresh.
                Dim zon As Integer = AdminNET.Select_Int("Select count(*) from Departamentos where IdGerenteZona In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
                Dim dt As New SqlDataAdapter
                If zon <> 0 Then
                    dt = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.IdGerenteZona in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "') OR departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                    dt.Fill(AdminNETDataSet.vTiempoExtra)
                Else
                    Dim existe As Integer = AdminNET.Select_Int("Select COUNT(IdDepartamento) from Departamentos where IdBonos In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
                    If existe <> 0 Or UsuarioActivo = "ALMACENUSR" Or UsuarioActivo = "COBRANZAUSR" Then
                        If UsuarioActivo = "COBRANZAUSR" Then
                            ' This collections variant puts the position filter inside a
                            ' Departamentos subquery, so the employee's department must also exist
                            ' in Departamentos.
                            dt = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0  AND codigoempleado IN (select codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera'))))" & " And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                            dt.Fill(AdminNETDataSet.vTiempoExtra)
                        End If
                        ' Any other user with a nonzero IdBonos count sees employees in
                        ' departments whose IdBonos is the user's employee.
                        If UsuarioActivo <> "ALMACENUSR" And UsuarioActivo <> "COBRANZAUSR" Then
                            dt = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0  AND codigoempleado IN (select codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')))" & " And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                            dt.Fill(AdminNETDataSet.vTiempoExtra)
                        End If
                        If UsuarioActivo = "ALMACENUSR" Then
                            dt = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0  AND codigoempleado IN (SELECT codigoempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer')))" & " And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                            dt.Fill(AdminNETDataSet.vTiempoExtra)
                        End If
                    Else
                        ' Used when both counts are zero and the user is neither special account:
                        ' only departments whose idempleado is the user's employee.
                        dt = New SqlDataAdapter("select IdHoraExtra,IdDepartamento,Departamento,Puesto,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra where HorasExtraCap>0 and iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')) And Fecha BETWEEN  '" & fechaIni.ToString("yyyyMMdd") & "' And  '" & fechaFin.ToString("yyyyMMdd") & "'", cn)
                        dt.Fill(AdminNETDataSet.vTiempoExtra)
                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' When this form closes, the object held in fHorasExtras is disposed and that variable is set
    ''' to Nothing, so it no longer refers to the disposed object.
    ''' </summary>
    Private Sub frmTiempoExtra_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        fHorasExtras.Dispose()
        fHorasExtras = Nothing
    End Sub

    ''' <summary>
    ''' This handler registers nothing despite its name. It passes GridControl1 and fixed text
    ''' arguments to Functions.DescargarExcel, so what that method receives is whatever the grid
    ''' currently shows.
    ''' </summary>
    Private Sub btnRegistraVarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistraVarios.ItemClick
        Functions.DescargarExcel(Me.GridControl1, "Horas Extra", "Detallado de horas extra", "", "HorasExtra")
    End Sub
End Class
