' Shows the employees the current user may manage, lists each clicked employee's assigned and
' unassigned bonuses, and lets the user move bonuses between two lists before saving. The load
' handler fills the grid by one of several queries, chosen by department links, hard-coded user
' names and IdPerfiles. A row click sets IdEmpleado and fills both lists. The move buttons set
' mbolRealizoCambios, and Guardar rewrites that employee's BonosRelacion rows from lstAsignados. A
' row must be clicked before saving, because IdEmpleado stays 0 until then.
Imports DevExpress.XtraEditors

Public Class frmAdministracionBonos
    ''' <summary>
    ''' True after any move since the last save or discard. The next row click reads it to decide
    ''' whether to prompt.
    ''' </summary>
    Dim mbolRealizoCambios As Boolean
    ''' <summary>
    ''' Employee whose bonuses are in the lists. It is 0 after load and is replaced on each row
    ''' click.
    ''' </summary>
    Dim IdEmpleado As Int32

    Private Sub frmAdministracionBonos_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Counts departments whose IdBonos equals the employee linked to the current user's login.
        ' Doubling apostrophes keeps the name inside the SQL string literal.
        Dim mintDepto As Integer = AdminNET.Select_Int("Select COUNT(IdDepartamento) from Departamentos where IdBonos In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" + Replace(UsuarioActivo, "'", "''") + "')")
        ' Users with such departments, and the two named users, get a custom query. Everyone else
        ' falls through to the profile-based branch.
        If mintDepto <> 0 Or UsuarioActivo = "USUARIO01" Or UsuarioActivo = "USUARIO02" Then
            Dim mcnxDatos As New SqlClient.SqlConnection(AdminNET.Conexion)
            Dim sqlDatos As New SqlClient.SqlDataAdapter
            ' USUARIO02 gets active employees (estadoempleado other than 'B') whose position
            ' description is one of the three listed ones.
            If UsuarioActivo = "USUARIO02" Then
                sqlDatos = New SqlClient.SqlDataAdapter("select nombrelargo as Nombre,p.descripcion as Puesto,D.Descripcion as Departamento from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto inner join Departamentos d on d.IdDepartamento = e.iddepartamento where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera')))", mcnxDatos)
            End If


            ' The three conditions exclude each other, so exactly one adapter replaces the empty
            ' one created above. Department bonus managers see the active staff of the departments
            ' they manage.
            If UsuarioActivo <> "USUARIO01" And UsuarioActivo <> "USUARIO02" Then
                sqlDatos = New SqlClient.SqlDataAdapter("select nombrelargo as Nombre,p.descripcion as Puesto,D.Descripcion as Departamento from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto inner join Departamentos d on d.IdDepartamento = e.iddepartamento where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" + Replace(UsuarioActivo, "'", "''") + "'))", mcnxDatos)
            End If

            ' USUARIO01 is filtered by position only, regardless of department, even if that user
            ' also manages departments.
            If UsuarioActivo = "USUARIO01" Then
                sqlDatos = New SqlClient.SqlDataAdapter("SELECT nombrelargo as Nombre,p.descripcion as Puesto,D.Descripcion as Departamento from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto inner join Departamentos d on d.IdDepartamento = e.iddepartamento where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer'))", mcnxDatos)
            End If
            ' The connection is not opened here. SqlDataAdapter.Fill opens a closed connection and
            ' closes it again afterward.
            sqlDatos.Fill(Me.AdminNETDataSet.Personas)
        Else

            ' Profile 2 users see the active staff of departments they lead. Any other profile
            ' gets the TableAdapter's default query.
            If IdPerfiles = 2 Then
                Dim mcnxDatos As New SqlClient.SqlConnection(AdminNET.Conexion)
                Dim sqlDatos As SqlClient.SqlDataAdapter
                Dim mstrUsuario As String = Replace(UsuarioActivo, "'", "''")
                ' A nonzero count means the user is a zone manager. The query then also includes
                ' departments where the user is IdGerenteZona, not only where they are the
                ' department's idempleado.
                Dim contarGtentes As Int32 = AdminNET.Select_Int("Select count(*) from Departamentos where IdGerenteZona In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" + mstrUsuario + "')")
                If contarGtentes <> 0 Then
                    ' These queries return only Nombre and Puesto, with no Departamento column.
                    sqlDatos = New SqlClient.SqlDataAdapter("select nombrelargo as Nombre,descripcion as Puesto from Empleados e inner join Puestos p on e.idpuesto=p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdGerenteZona in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" + mstrUsuario + "') OR departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u on X.idempleado=u.idempleado where usuario='" + mstrUsuario + "'))", mcnxDatos)
                Else
                    sqlDatos = New SqlClient.SqlDataAdapter("select nombrelargo as Nombre,descripcion as Puesto from Empleados e inner join Puestos p on e.idpuesto=p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" + mstrUsuario + "'))", mcnxDatos)
                End If
                sqlDatos.Fill(Me.AdminNETDataSet.Personas)
            Else
                Me.PersonasTableAdapter.Fill(Me.AdminNETDataSet.Personas)
            End If

        End If

        ' Starts with no employee selected and nothing to save.
        IdEmpleado = 0
        mbolRealizoCambios = False
        btnGuardar.Enabled = False
    End Sub

    Private Sub AdvBandedGridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles AdvBandedGridView1.RowCellClick
        ' Runs before IdEmpleado changes, so choosing Yes saves the lists against the previously
        ' shown employee. Cancel leaves the lists and employee unchanged. No drops the pending
        ' edits.
        If mbolRealizoCambios Then
            Dim mRespuesta As DialogResult = XtraMessageBox.Show("¿Deseas guardar los cambios", "Aviso", MessageBoxButtons.YesNoCancel)
            If mRespuesta = Windows.Forms.DialogResult.Yes Then
                Guardar()
            ElseIf mRespuesta = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                mbolRealizoCambios = False
            End If
        End If

        ' The grid has no id column, so the employee is found again by matching the full name
        ' among active employees.
        Dim mstrNombre As String = AdvBandedGridView1.GetRowCellValue(e.RowHandle, "Nombre").ToString
        lstAsignados.Items.Clear()
        lstDisponibles.Items.Clear()

        IdEmpleado = AdminNET.Select_Int("select IdEmpleado from Empleados where NombreLargo='" + Replace(mstrNombre, "'", "''") + "' and estadoempleado<>'B'")

        ' Assigned bonuses are read through BonosRelacion joined to BonosCatalogo for their
        ' descriptions.
        Dim mtblRecords As DataTable = AdminNET.Get_Data("select Descripcion from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono where IdEmpleado=" & IdEmpleado, "Bonos")
        For Each objXrow As DataRow In mtblRecords.Rows
            lstAsignados.Items.Add(objXrow.Item("Descripcion").ToString)
        Next

        ' Available bonuses are the catalog entries not related to this employee. Together the two
        ' lists split the whole catalog.
        mtblRecords = AdminNET.Get_Data("select Descripcion from bonoscatalogo where idbono not in (select idbono from BonosRelacion where IdEmpleado=" & IdEmpleado & ")", "Bonos")
        For Each objXrow As DataRow In mtblRecords.Rows
            lstDisponibles.Items.Add(objXrow.Item("Descripcion").ToString)
        Next

        ValidaBotones()
    End Sub

    ''' <summary>
    ''' Replace-all save: deletes every relation for IdEmpleado, then inserts one row per item left
    ''' in lstAsignados. Each IdBono is looked up by Descripcion, so list text must match a catalog
    ''' description exactly.
    ''' </summary>
    Private Sub Guardar()
        Dim mConsulta As String
        mConsulta = "Delete from BonosRelacion where IdEmpleado=" & IdEmpleado
        AdminNET.Execute_SQL(mConsulta)

        For mConta As Int32 = 0 To lstAsignados.Items.Count - 1
            mConsulta = "insert into BonosRelacion (IdBono,IdEmpleado) values ((select IdBono from BonosCatalogo where Descripcion='" & Replace(lstAsignados.Items(mConta).ToString, "'", "''") & "')," & IdEmpleado & ")"
            AdminNET.Execute_SQL(mConsulta)
        Next

        XtraMessageBox.Show("Se guardaron todos los registros correctamente", "Asignación de Bonos", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Clearing the flag stops the next row click from prompting again for these same edits.
        mbolRealizoCambios = False
    End Sub

    Private Sub btnAsignar_Click(sender As Object, e As EventArgs) Handles btnAsignar.Click
        ' Reads lstDisponibles.SelectedItem, so an item must be selected. The "Otros" bonus can be
        ' moved only by USUARIO04 or USUARIO05; for anyone else it stays in lstDisponibles.
        If lstDisponibles.SelectedItem.ToString = "Otros" Then
            If UsuarioActivo = "USUARIO04" Or UsuarioActivo = "USUARIO05" Then


                lstAsignados.Items.Add(lstDisponibles.SelectedItem.ToString)
                lstDisponibles.Items.Remove(lstDisponibles.SelectedItem)

            Else
                XtraMessageBox.Show("No tienes privilegios para Asignar el bono", "Asignación de Bonos", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If


        Else

            lstAsignados.Items.Add(lstDisponibles.SelectedItem.ToString)
            lstDisponibles.Items.Remove(lstDisponibles.SelectedItem)
        End If

        ' Any button state set here is recalculated by ValidaBotones at the end of the handler.
        If btnDesasignar.Enabled = False Then
            btnDesasignar.Enabled = True
            btnDesasignarTodos.Enabled = False
        End If
        mbolRealizoCambios = True
        btnGuardar.Enabled = True

        ValidaBotones()
    End Sub

    Private Sub btnAsignarTodos_Click(sender As Object, e As EventArgs) Handles btnAsignarTodos.Click
        ' Privileged users move everything. For other users "Otros" is held back. Example: with
        ' Disponibles [A, Otros, B] and an unprivileged user, Asignados gains A and B, Disponibles
        ' becomes [Otros], and one error is shown.
        Dim mbolPuedeOtros As Boolean = (UsuarioActivo = "USUARIO04" Or UsuarioActivo = "USUARIO05")
        Dim mlstPendientes As New List(Of Object)
        For mConta As Int32 = 0 To lstDisponibles.Items.Count - 1
            If lstDisponibles.Items(mConta).ToString = "Otros" AndAlso Not mbolPuedeOtros Then
                mlstPendientes.Add(lstDisponibles.Items(mConta))
            Else
                lstAsignados.Items.Add(lstDisponibles.Items(mConta))
            End If
        Next
        ' Items are not removed inside the indexed loop, because that would shift the indexes. The
        ' list is cleared, and the held-back items are added again.
        lstDisponibles.Items.Clear()
        For Each mItem As Object In mlstPendientes
            lstDisponibles.Items.Add(mItem)
        Next
        If mlstPendientes.Count > 0 Then
            XtraMessageBox.Show("No tienes privilegios para Asignar el bono", "Asignación de Bonos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        mbolRealizoCambios = True
        btnGuardar.Enabled = True

        ValidaBotones()


    End Sub

    ''' <summary>
    ''' Unassigning has no privilege check, so "Otros" can always be moved back to lstDisponibles.
    ''' Needs a selected item in lstAsignados.
    ''' </summary>
    Private Sub btnDesasignar_Click(sender As Object, e As EventArgs) Handles btnDesasignar.Click

        lstDisponibles.Items.Add(lstAsignados.SelectedItem.ToString)
        lstAsignados.Items.Remove(lstAsignados.SelectedItem)


        mbolRealizoCambios = True
        btnGuardar.Enabled = True
        ValidaBotones()
    End Sub

    Private Sub btnDesasignarTodos_Click(sender As Object, e As EventArgs) Handles btnDesasignarTodos.Click
        ' Copies every item across first, then clears the source list in one step.
        For mConta As Int32 = 0 To lstAsignados.Items.Count - 1
            lstDisponibles.Items.Add(lstAsignados.Items(mConta))
        Next
        lstAsignados.Items.Clear()
        mbolRealizoCambios = True
        btnGuardar.Enabled = True
        ValidaBotones()
    End Sub

    ''' <summary>
    ''' Disposes and clears the global fBonos if it is set; otherwise it does the same to
    ''' AsignaBonos.
    ''' </summary>
    Private Sub frmAdministracionBonos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If fBonos IsNot Nothing Then
            fBonos.Dispose()
            fBonos = Nothing
        Else

            AsignaBonos.Dispose()
            AsignaBonos = Nothing
        End If

    End Sub

    Private Sub lstDisponibles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstDisponibles.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enables buttons from the list counts. The unassign buttons stay off while no bonus is
    ''' assigned.
    ''' </summary>
    Private Sub ValidaBotones()
        ' Assign buttons depend on the lstDisponibles count: 0 disables both, 1 enables only
        ' Asignar, and 2 or more enable both. For example, Disponibles 1 and Asignados 1 gives
        ' Asignar on, AsignarTodos off, and both unassign buttons on.
        If lstDisponibles.Items.Count = 0 Then
            btnAsignar.Enabled = False
            btnAsignarTodos.Enabled = False

            btnDesasignar.Enabled = lstAsignados.Items.Count > 0
            btnDesasignarTodos.Enabled = lstAsignados.Items.Count > 0
        ElseIf lstDisponibles.Items.Count = 1 Then
            btnAsignar.Enabled = True
            btnAsignarTodos.Enabled = False

            btnDesasignar.Enabled = lstAsignados.Items.Count > 0
            btnDesasignarTodos.Enabled = lstAsignados.Items.Count > 0
        ElseIf lstDisponibles.Items.Count > 1 Then
            btnAsignar.Enabled = True
            btnAsignarTodos.Enabled = True
            ' With two or more available items, the unassign buttons follow the same count rule: 0
            ' assigned disables both, 1 enables only Desasignar, and 2 or more enable both.
            If lstAsignados.Items.Count = 0 Then
                btnDesasignar.Enabled = False
                btnDesasignarTodos.Enabled = False
            ElseIf lstAsignados.Items.Count = 1 Then
                btnDesasignar.Enabled = True
                btnDesasignarTodos.Enabled = False
            Else
                btnDesasignar.Enabled = True
                btnDesasignarTodos.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Save is disabled again until the next move sets it back on.
    ''' </summary>
    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Guardar()
        btnGuardar.Enabled = False
    End Sub
End Class
