' A form that records, edits and deletes overtime entries in TiempoExtra for one employee on one
' date inside the open attendance period. On load it reads that period to bound the date picker
' and fills the employee list according to the active user. It then either loads an entry by id or
' clears the form for a new one. Changing the date or the name looks for an existing entry for
' that pair and loads it. Guardar inserts or updates and then resets the form, mIsLoading silences
' the lookups during load, and mIdMovimientos decides the dialog result on closing.
Imports DataBase_Functions
Imports DevExpress.XtraEditors
Imports DX_AdminRelojes.frmListaAsistencia


Public Class frmRegistraHorasExtra

    ''' <summary>
    ''' Id of the entry on screen, where zero means none. It is set by the property before showing
    ''' or by the date and name lookups, and deletion uses it.
    ''' </summary>
    Private mIdHoraExtra As Integer
    ''' <summary>
    ''' Counts saves and deletions since load. Closing returns OK when it is above zero.
    ''' </summary>
    Private mIdMovimientos As Integer
    ''' <summary>
    ''' True while Load runs, so the date and name change handlers skip their lookups while the
    ''' controls are being filled.
    ''' </summary>
    Private mIsLoading As Boolean
    ''' <summary>
    ''' When nonzero, the name list is locked to this employee, Nuevo keeps the name, and Guardar
    ''' inserts with this id instead of resolving the name.
    ''' </summary>
    Private mIdEmpleado As Integer
    Public Property FechaInicial As Date
    Public Property FechaFinal As Date
    ''' <summary>
    ''' Set to 1 or 0 from CheckEdit1 just before each insert or update.
    ''' </summary>
    Dim Autorizado As Integer = 0

    ''' <summary>
    ''' Read only in Load, so it must be assigned before the form is shown.
    ''' </summary>
    Public WriteOnly Property IdHoraExtra As Integer
        Set(ByVal value As Integer)
            mIdHoraExtra = value
        End Set
    End Property

    Public WriteOnly Property IdEmpleado As Integer
        Set(ByVal value As Integer)
            mIdEmpleado = value
        End Set
    End Property

    ''' <summary>
    ''' Doubles each single quote so the text fits inside a quoted SQL literal, and turns Nothing
    ''' into an empty string. For example, O'Neil becomes O''Neil.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As String) As String
        Return If(valor, "").Replace("'", "''")
    End Function

    Private Sub frmRegistraHorasExtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tblEmpleados As DataTable = Nothing
        mIsLoading = True
        ' Takes the period row with estatus 0. Its bounds limit the date picker and fill the
        ' period caption.
        Dim rowDefault As DataRow = AdminNET.Get_Data("select FechaInicial,FechaFinal from ListaAsistenciaPeriodos where estatus=0")
        FechaInicial = Convert.ToDateTime(rowDefault.Item("FechaInicial"))
        FechaFinal = Convert.ToDateTime(rowDefault.Item("FechaFinal"))
        txtPeriod.Text = FechaInicial.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture) + " - " + FechaFinal.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
        datFecha.Properties.MinValue = FechaInicial
        datFecha.Properties.MaxValue = FechaFinal
        ' Counts departments whose IdBonos is the active user's employee. A nonzero count, or
        ' either of two account names, selects the first branch.
        Dim lValidaJefeDepartamento As Integer = AdminNET.Select_Int("Select COUNT(IdDepartamento) from Departamentos where IdBonos In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" + TextoSQL(UsuarioActivo) + "')")
        If lValidaJefeDepartamento <> 0 Or UsuarioActivo = "USRALMACEN" Or UsuarioActivo = "USRCOBRANZA" Then
            ' Each account gets its own list: USRCOBRANZA gets active staff in the listed
            ' collection posts, USRALMACEN gets the listed warehouse posts, and any other
            ' qualifying user gets staff of departments whose IdBonos is their employee.
            If UsuarioActivo = "USRCOBRANZA" Then tblEmpleados = AdminNET.Get_Data("select Nombrelargo from Empleados where estadoempleado<>'B' AND idempleado IN (select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera'))))", "Empleados")
            If UsuarioActivo <> "USRCOBRANZA" And UsuarioActivo <> "USRALMACEN" Then tblEmpleados = AdminNET.Get_Data("select Nombrelargo from Empleados where estadoempleado<>'B' AND idempleado IN (select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" + TextoSQL(UsuarioActivo) + "')))", "Empleados")
            If UsuarioActivo = "USRALMACEN" Then tblEmpleados = AdminNET.Get_Data("select Nombrelargo from Empleados where estadoempleado<>'B' AND idempleado IN (SELECT idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer')))", "Empleados")
        Else
            ' Profile 1 sees active employees of every department tied to any user's employee.
            ' Other profiles see only the departments tied to their own employee.
            If IdPerfiles = 1 Then
                tblEmpleados = AdminNET.Get_Data("select Nombrelargo from Empleados where estadoempleado<>'B' AND iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado)) ORDER BY Nombrelargo", "Empleados")
            Else
                tblEmpleados = AdminNET.Get_Data("select Nombrelargo from Empleados where estadoempleado<>'B' AND iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" + TextoSQL(UsuarioActivo) + "')) ORDER BY Nombrelargo", "Empleados")
            End If
        End If
        ' Only these three accounts see chkAutoriza.
        If UsuarioActivo = "USRAUTORIZA1" Or UsuarioActivo = "USRAUTORIZA2" Or UsuarioActivo = "USRAUTORIZA3" Then
            chkAutoriza.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            chkAutoriza.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ' The list holds names only. Ids are resolved later by matching the name.
        For Each rowEmpleado As DataRow In tblEmpleados.Rows
            lstNombre.Properties.Items.Add(rowEmpleado.Item("Nombrelargo"))
        Next
        ' An entry id loads that entry. Otherwise a preset employee is preselected and locked
        ' before the form is cleared.
        If mIdHoraExtra > 0 Then
            CargaRegistro()
        Else
            If mIdEmpleado > 0 Then
                Dim lNombre As String = AdminNET.Select_Str("select nombrelargo from empleados where idempleado=" & mIdEmpleado)
                lstNombre.SelectedItem = lNombre
                lstNombre.Enabled = False

            End If
            Nuevo()
        End If
        ' Starts at zero, so closing without saving or deleting yields Cancel.
        mIdMovimientos = 0
        lblStatus.Caption = "Listo"
        mIsLoading = False
    End Sub

    Private Sub CargaRegistro()

        ' Loading locks date and name so a later save targets the same pair, and it enables save
        ' and delete.
        Dim row As DataRow = AdminNET.Get_Data("select Fecha,Nombre,HorasExtraCap,Observaciones,Autorizado from vTiempoExtra where IdHoraExtra=" & mIdHoraExtra)
        datFecha.EditValue = CDate(row.Item("Fecha"))
        lstNombre.Text = row.Item("Nombre").ToString()
        txtTiempo.Value = CInt(row.Item("HorasExtraCap"))
        txtObservaciones.Text = row.Item("Observaciones").ToString()
        ' A value of 1 checks the box. Any other value leaves it unchecked.
        If CInt(row.Item("Autorizado")) = 1 Then
            CheckEdit1.Checked = True
        Else
            CheckEdit1.Checked = False
        End If
        datFecha.Enabled = False
        lstNombre.Enabled = False
        btnGuardar.Enabled = True
        btnEliminar.Enabled = True
        txtTiempo.Focus()
    End Sub

    ''' <summary>
    ''' Save and delete stay disabled until the hours and observation handlers enable save again.
    ''' The name is cleared only when no employee was preset.
    ''' </summary>
    Private Sub Nuevo()
        datFecha.EditValue = Nothing
        txtTiempo.Value = Decimal.Zero
        txtObservaciones.Text = ""
        CheckEdit1.Checked = False
        datFecha.Enabled = True
        btnGuardar.Enabled = False
        btnEliminar.Enabled = False
        If mIdEmpleado = 0 Then
            lstNombre.Text = ""
            lstNombre.Enabled = True
        End If
        datFecha.Focus()
    End Sub

    ''' <summary>
    ''' Rechecks the chosen date against the open period read again from the database, not against
    ''' the cached FechaInicial and FechaFinal.
    ''' </summary>
    Private Sub datFecha_EditValueChanged(sender As Object, e As EventArgs) Handles datFecha.EditValueChanged
        If mIsLoading Then Exit Sub
        If datFecha.EditValue Is Nothing Then Exit Sub
        Dim rowDefault As DataRow = AdminNET.Get_Data("select FechaInicial,FechaFinal from ListaAsistenciaPeriodos where estatus=0")
        Dim lFechaIni As Date = Convert.ToDateTime(rowDefault.Item("FechaInicial"))
        Dim lFechafin As Date = Convert.ToDateTime(rowDefault.Item("FechaFinal"))
        Dim lFechaVar As Date = CType(datFecha.EditValue, Date)
        ' Both bounds are inclusive. If the period ends on day 15, day 15 passes and day 16 is
        ' rejected. Clearing the value fires this handler again, which then stops at the Nothing
        ' check.
        If Not (lFechaVar >= lFechaIni And lFechaVar <= lFechafin) Then
            XtraMessageBox.Show("La fecha indicada no pertenece al periodo activo", "Aviso", MessageBoxButtons.OK)
            datFecha.EditValue = Nothing
            datFecha.Focus()
            Exit Sub
        End If
        ' Lookup runs only with a selected name longer than five characters.
        If lstNombre.SelectedItem Is Nothing OrElse Len(lstNombre.SelectedItem.ToString()) <= 5 Then Exit Sub
        ' Matches the name in upper case and the date as yyyyMMdd, and only rows with
        ' HorasExtraCap above zero. A zero result leaves the form ready for a new entry.
        mIdHoraExtra = AdminNET.Select_Int("select IdHoraExtra from TiempoExtra t inner join Empleados e on t.idempleado=e.idempleado where upper(nombrelargo)='" + TextoSQL(lstNombre.SelectedItem.ToString().ToUpper()) + "' and Fecha='" + CType(datFecha.EditValue, Date).ToString("yyyyMMdd") + "' and HorasExtraCap>0")
        If mIdHoraExtra > 0 Then
            CargaRegistro()
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as on a date change, so choosing the name and the date in either order finds an
    ''' existing entry.
    ''' </summary>
    Private Sub lstNombre_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstNombre.SelectedIndexChanged
        If mIsLoading Then Exit Sub
        If lstNombre.SelectedItem Is Nothing OrElse Len(lstNombre.SelectedItem.ToString()) <= 5 Then Exit Sub
        If datFecha.EditValue Is Nothing Then Exit Sub
        mIdHoraExtra = AdminNET.Select_Int("select IdHoraExtra from TiempoExtra t inner join Empleados e on t.idempleado=e.idempleado where upper(nombrelargo)='" + TextoSQL(lstNombre.SelectedItem.ToString().ToUpper()) + "' and Fecha='" + CType(datFecha.EditValue, Date).ToString("yyyyMMdd") + "' and HorasExtraCap>0")
        If mIdHoraExtra > 0 Then
            CargaRegistro()
        End If
    End Sub

    ''' <summary>
    ''' Together with the observations handler, this enables save only when the hours are nonzero
    ''' and the observations are longer than two characters. Hours 2 with "ok" stays disabled, and
    ''' "okay" enables it.
    ''' </summary>
    Private Sub txtTiempo_EditValueChanged(sender As Object, e As EventArgs) Handles txtTiempo.EditValueChanged
        If txtTiempo.Value = Decimal.Zero Then
            btnGuardar.Enabled = False
        ElseIf txtObservaciones.Text.Length > 2 Then
            btnGuardar.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Observations of two characters or fewer leave the save state as it was.
    ''' </summary>
    Private Sub txtObservaciones_EditValueChanged(sender As Object, e As EventArgs) Handles txtObservaciones.EditValueChanged
        If txtObservaciones.Text.Length > 2 Then
            If txtTiempo.Value = Decimal.Zero Then
                btnGuardar.Enabled = False
            Else
                btnGuardar.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Guardar()
    End Sub

    ''' <summary>
    ''' This lookup omits the HorasExtraCap condition, so an existing zero-hour row for that name
    ''' and date is updated rather than duplicated.
    ''' </summary>
    Private Sub Guardar()
        If lstNombre.SelectedItem Is Nothing Then
            XtraMessageBox.Show("Selecciona un empleado", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim lIdHoraExtra As Integer = AdminNET.Select_Int("select IdHoraExtra from TiempoExtra t inner join Empleados e on t.idempleado=e.idempleado where upper(nombrelargo)='" + TextoSQL(lstNombre.SelectedItem.ToString().ToUpper()) + "' and Fecha='" + CType(datFecha.EditValue, Date).ToString("yyyyMMdd") + "'")
        If lIdHoraExtra = 0 Then
            Dim lIdEmpleado As Integer = 0
            If mIdEmpleado = 0 Then
                lIdEmpleado = AdminNET.Select_Int("select IdEmpleado from Empleados where Nombrelargo='" + TextoSQL(lstNombre.SelectedItem.ToString()) + "'")
            Else
                lIdEmpleado = mIdEmpleado
            End If
            Dim lFecha As Date = CType(datFecha.EditValue, Date)
            ' Builds the period as year times 100 plus month. Year 1999 with month 7 gives 199907.
            Dim lPeriodo As Integer = (lFecha.Year * 100 + lFecha.Month)
            ' Copies the attendance minutes difference for that employee and date into
            ' MinutosExcluidos.
            Dim lMinExcluidos As Integer = AdminNET.Select_Int("select HoraFinal_LaboresDiferencia from ListaAsistencia where IdEmpleado=" & lIdEmpleado & " and Fecha='" & lFecha.ToString("yyyyMMdd") & "'")
            If CheckEdit1.Checked Then
                Autorizado = 1
            Else
                Autorizado = 0
            End If
            ' A new row starts with Estatus 0 and stores the hours value as entered.
            AdminNET.Insert_SQL("Insert into TiempoExtra (Periodo,Fecha,IdEmpleado,HorasExtraCap,MinutosExcluidos,Observaciones,Estatus,autorizado) values (" & lPeriodo & ",'" & lFecha.ToString("yyyyMMdd") & "'," & lIdEmpleado & "," & txtTiempo.Value & "," & lMinExcluidos & ",'" & TextoSQL(txtObservaciones.Text) & "',0," & Autorizado & ")")
        Else
            If CheckEdit1.Checked Then
                Autorizado = 1
            Else
                Autorizado = 0
            End If
            ' The update sets Estatus 1 and converts hours with Convert.ToInt32, which rounds half
            ' to even, so 2.5 becomes 2 and 3.5 becomes 4.
            AdminNET.Execute_SQL("UPDATE TiempoExtra set HorasExtraCap=" & Convert.ToInt32(txtTiempo.Value) & ",Observaciones='" & TextoSQL(txtObservaciones.Text) & "', Autorizado = " & Autorizado & ", Estatus = 1 where IdHoraExtra=" & lIdHoraExtra)
        End If
        ' After a save the form is cleared, the change count grows, and Timer1 later restores the
        ' "Listo" caption.
        Nuevo()
        mIdMovimientos += 1
        lblStatus.Caption = "Registro guardado"
        XtraMessageBox.Show("Se guardó el registro correctamente", "Registro de Tiempo Extra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Only Yes deletes, and No or Cancel do nothing. The row removed is the one whose id was last
    ''' loaded or looked up.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Dim Respuesta As DialogResult
        Respuesta = XtraMessageBox.Show("¿Deseas eliminar el registro?", "Aviso", MessageBoxButtons.YesNoCancel)
        If Respuesta = Windows.Forms.DialogResult.Yes Then
            AdminNET.Execute_SQL("Delete from TiempoExtra where IdHoraExtra=" & mIdHoraExtra)
            lblStatus.Caption = "Registro eliminado"
            XtraMessageBox.Show("Se eliminó el registro correctamente", "Registro de Tiempo Extra", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Nuevo()
            mIdMovimientos += 1
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        CambiaStatus()
    End Sub

    ''' <summary>
    ''' Disables the timer first so the caption resets once per save or delete.
    ''' </summary>
    Private Sub CambiaStatus()
        Timer1.Enabled = False
        lblStatus.Caption = "Listo"
    End Sub

    ''' <summary>
    ''' Tells the caller whether anything changed. The shared RegHoraExtra reference is cleared only
    ''' when it points to this form.
    ''' </summary>
    Private Sub frmRegistraHorasExtra_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If mIdMovimientos > 0 Then
            Me.DialogResult = DialogResult.OK
        Else
            Me.DialogResult = DialogResult.Cancel
        End If
        If RegHoraExtra Is Me Then RegHoraExtra = Nothing
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged

    End Sub
End Class
