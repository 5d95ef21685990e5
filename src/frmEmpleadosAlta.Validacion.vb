' Checks and saves the employee entry form. Leaving the CURP box with exactly 18 characters runs
' Validar, which either loads the employee found by that key or splits the key into name, sex,
' birth date and birthplace, fills those boxes and unlocks the rest of the form. Each Validating
' handler then sends focus to the next box and cancels the move while a required list has no
' selection, so Tab walks both tab pages in a fixed order that ends at the CLABE box, which clicks
' save. Save checks permission for an existing employee, then ValidaCampos checks the fields and
' calls Guardar, which copies the boxes into Empleado, stores it through empleado_Funciones and
' closes the form with OK. mintIdEmpleado is the shared state: zero means a new employee, and
' Guardar replaces it with the stored id.
Imports System.ServiceModel.Security.Tokens
Imports DataBase_Functions.AdminNet.TablaClientes
Imports DataBase_Functions.AdminNet.TablaEmpleados

Partial Public Class frmEmpleadosAlta
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs from the CURP Validating handler. An empty box leaves quietly, and a key shorter than
    ''' 18 characters keeps the cursor in the box. BuscaEmpleado chooses the path: when it returns
    ''' True, empleado_Funciones is rebuilt from mintIdEmpleado and InicializaEmpleado fills the
    ''' form; otherwise the key is split to prefill a new employee.
    ''' </summary>
    Private Sub Validar()
        If txtCurp.Text.Length = 0 Then Exit Sub
        If txtCurp.Text.Length < 18 Then txtCurp.Focus() : Exit Sub
        Dim i As Integer = 0

        Dim blnResultado As Boolean = BuscaEmpleado(txtCurp.Text)

        If blnResultado Then
            empleado_Funciones = New clsEmpleados(mintIdEmpleado)
            InicializaEmpleado()
        Else
            Dim Funciones As New clsFunciones
            Dim Curp As New clsFunciones.CURP_DocumentoProbatorio
            Dim resultado As Boolean

            ' The freshly built object is dropped, so Curp holds only what CURP_Desarmar hands
            ' back. When the split returns False, nothing is read from Curp.
            Curp = Nothing
            resultado = Funciones.CURP_Desarmar(txtCurp.Text, Curp)

            If resultado Then
                Empleado.Nombre = Curp.Nombre
                Empleado.ApellidoPaterno = Curp.Paterno
                Empleado.ApellidoMaterno = Curp.Materno
                ' Only the first letter of the sex text, upper-cased, is tested. Anything starting
                ' with M gives MASCULINO, and every other value, an empty one included, gives
                ' FEMENINO.
                If Mid(UCase(Curp.Sexo), 1, 1) = "M" Then
                    Empleado.Sexo = "MASCULINO"
                Else
                    Empleado.Sexo = "FEMENINO"
                End If

                Empleado.EntidadFederativa = UCase(Curp.Estado)
                Empleado.LugarNacimiento = UCase(Curp.Municipio)
                Empleado.FechaNacimiento = Curp.FechaNacimiento

                ' The first ten characters of the CURP replace the start of the RFC box, and
                ' anything the box held from position 11 on is kept. With a 13-character RFC the
                ' result is the CURP's first ten characters plus the old last three. With ten or
                ' fewer characters in the box, Mid returns an empty string, so only the CURP part
                ' remains.
                txtRFC.Text = Mid(txtCurp.Text, 1, 10) & Mid(txtRFC.Text, 11)
                ' The name is shown surnames first, paternal then maternal, then the given name,
                ' separated by single spaces.
                txtNombre.Text = Empleado.ApellidoPaterno & " " & Empleado.ApellidoMaterno & " " & Empleado.Nombre
                datNacimiento.EditValue = Empleado.FechaNacimiento.Date.ToShortDateString
                txtSexo.Text = Empleado.Sexo
                txtLugarNacimiento.Text = Empleado.LugarNacimiento & ", " & Empleado.EntidadFederativa

                ' The remaining controls are enabled only on this branch, after a key that was not
                ' found has been split successfully.
                txtDirección.Enabled = True
                lstCiudad.Enabled = True
                txtPostal.Enabled = True
                txtColonia.Enabled = True
                txtEmail.Enabled = True
                lstEstado.Enabled = True
                txtHomoclave.Enabled = True
                txtInterior.Enabled = True
                lstMunicipio.Enabled = True
                txtNSS.Enabled = True
                txtNumero.Enabled = True
                txtSucursal.Enabled = True
                txtTelefono.Enabled = True
                txtUMF.Enabled = True
                lstBanco.Enabled = True
                lstBaseCotizacion.Enabled = True
                lstBasePago.Enabled = True
                txtClabeBancaria.Enabled = True
                lstDepartamento.Enabled = True
                lstEmpresa.Enabled = True
                lstEstadoCivil.Enabled = True
                lstMetodoPago.Enabled = True
                lstPeriodoPago.Enabled = True
                lstPuesto.Enabled = True
                lstRegimen.Enabled = True
                txtSueldo.Enabled = True
                lstTipoContrato.Enabled = True
                lstTipoEmpleado.Enabled = True
                lstTurno.Enabled = True
                lstZonaSalario.Enabled = True
                ' The first ten RFC characters now come from the key, so the cursor goes to the
                ' homoclave box, which supplies the rest of the RFC.
                txtHomoclave.Focus()

                ' Save becomes available here, once the split has succeeded.
                btnGuardar.Enabled = True
            Else
                ' A key that cannot be split keeps the cursor in the CURP box, and the other
                ' controls are not enabled.
                txtCurp.Focus()
            End If

        End If


    End Sub

    ' Permite al flujo del cursor llegar al teclado y no quedarse en botones
    Private Sub SendFocus()
        ' The timer is switched off before focusing, so each start of the timer moves the cursor
        ' only once.
        Timer1.Enabled = False
        If txtCurp.Enabled = True Then
            txtCurp.Focus()
        Else
            txtUMF.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The checks run in roughly the tab order and stop at the first failure. That field's tab page
    ''' is shown and the field is focused, with no message, and the form stays open. Guardar runs
    ''' only when every check passes.
    ''' </summary>
    Private Sub ValidaCampos()
        ' Ficha personal
        If lstEstadoCivil.SelectedItem.ToString = "NO INDICADO" Then
            ' The placeholder NO INDICADO counts as no marital status chosen.
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            lstEstadoCivil.Focus()
            Exit Sub
        End If

        If txtHomoclave.Text.Length < 3 Then
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txtRFC.Focus()
            Exit Sub
        End If

        If txtCurp.Text.Length < 18 Then
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txtCurp.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtUMF.Text) Then
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txtUMF.Focus()
            Exit Sub
        End If

        If txtEmail.Text.Length = 0 Then
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txtEmail.Focus()
            Exit Sub
        End If
        If (txtEmail.Text.Contains("@") = False) And ((txtEmail.Text.Contains(".com") = False Or txtEmail.Text.Contains(".net") = False)) Then


            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txtEmail.Focus()
            Exit Sub
        End If
        ' Postal code and address parts are required only when adding an employee. An existing
        ' employee can be saved with them empty.
        If mintIdEmpleado = 0 Then
            ' The numeric value must fit in five digits. A leading zero is not kept by the value,
            ' so 04410 is held as 4410 and passes.
            If CDec(txtPostal.Value) <= 0 Or CDec(txtPostal.Value) > 99999 Then
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                txtPostal.Focus()
                Exit Sub
            End If

            If txtDirección.Text.Length = 0 Then
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                txtDirección.Focus()
                Exit Sub
            End If

            If txtNumero.Text.Length = 0 Then
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                txtNumero.Focus()
                Exit Sub
            End If

            If txtColonia.Text.Length = 0 Then
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                txtColonia.Focus()
                Exit Sub
            End If
        End If


        'Ficha Laboral
        If datFechaAlta.EditValue Is Nothing Then
            ' The Validating handler of the date box enforces the same rule while the user tabs
            ' through the form.
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            datFechaAlta.Focus()
            Exit Sub
        End If

        ' (NINGUNO) is the placeholder entry. Leaving it selected blocks the save.
        If lstDepartamento.SelectedItem.ToString = "(NINGUNO)" Then
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            lstDepartamento.Focus()
            Exit Sub
        End If

        If lstPuesto.SelectedItem.ToString = "(NINGUNO)" Then
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            lstPuesto.Focus()
            Exit Sub
        End If

        ' Only a zero salary is rejected here. The salary box's own Validating handler also
        ' refuses negative amounts while tabbing.
        If CDec(txtSueldo.Value) = 0 Then
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            txtSueldo.Focus()
            Exit Sub
        End If

        ' This applies only to a new employee. The question must be answered Yes to go on. Any
        ' other answer returns the cursor to the company list.
        If mintIdEmpleado = 0 Then
            ' One specific company entry needs confirmation. The tab and the company list are
            ' focused before the box appears, so the user sees which choice is being questioned.
            If lstEmpresa.SelectedItem.ToString = "PELLETIA" Then
                XtraTabControl1.SelectedTabPage = XtraTabPage2
                lstEmpresa.Focus()
                Dim intResultado As Integer = MsgBox("La politica de la empresa indica que los nuevos ingresos deben de ser registrados como parte de Adecco. ¿Continuar con el alta como parte de Pelletia?", MsgBoxStyle.YesNo, "Atención...")
                If intResultado <> MsgBoxResult.Yes Then
                    XtraTabControl1.SelectedTabPage = XtraTabPage2
                    lstEmpresa.Focus()
                    Exit Sub
                End If

            End If
        End If

        ' Reached only when every check above has passed.
        Guardar()

    End Sub

    ''' <summary>
    ''' Copies every field into Empleado, saves it and keeps the returned id. It then updates the
    ''' photo if it changed and closes the form with OK, unless the photo update fails.
    ''' </summary>
    Private Sub Guardar()


        ' Dashes are stripped before storing, so an entry typed as 12-34-56 is stored as 123456.
        Empleado.NSS = Replace(txtNSS.Text, "-", "")
        ' ValidaCampos has already checked that the UMF text is numeric, so CInt can convert
        ' it.
        Empleado.UMF = CInt(txtUMF.Text)
        Empleado.EstadoCivil = lstEstadoCivil.SelectedItem.ToString
        ' The stored RFC is the RFC box followed by the homoclave: ten characters plus three gives
        ' the full thirteen.
        Empleado.RFC = txtRFC.Text & txtHomoclave.Text
        Empleado.CURP = txtCurp.Text
        Empleado.Telefono = txtTelefono.Text
        Empleado.CorreoElectronico = txtEmail.Text
        Empleado.Calle = txtDirección.Text
        Empleado.CodigoPostal = Convert.ToInt32(txtPostal.Value)
        Empleado.NumeroExt = txtNumero.Text
        Empleado.NumeroInt = txtInterior.Text
        Empleado.Colonia = txtColonia.Text
        Empleado.Ciudad = lstCiudad.SelectedItem.ToString
        Empleado.Poblacion = lstMunicipio.SelectedItem.ToString
        Empleado.Estado = lstEstado.SelectedItem.ToString
        Empleado.FechaAlta = CDate(datFechaAlta.EditValue)
        Empleado.TipoEmpleado = lstTipoEmpleado.SelectedItem.ToString
        Empleado.TipoContrato = lstTipoContrato.SelectedItem.ToString
        Empleado.ClaveEmpresa = lstEmpresa.SelectedItem.ToString
        Empleado.Departamento = lstDepartamento.SelectedItem.ToString
        Empleado.Puesto = lstPuesto.SelectedItem.ToString
        Empleado.Turno = lstTurno.SelectedItem.ToString
        ' An empty selection in the optional regime list is stored as an empty string instead of
        ' Nothing. The bank list below is handled the same way.
        Empleado.TipoRegimen = If(String.IsNullOrEmpty(lstRegimen.SelectedItem), "", lstRegimen.SelectedItem)
        Empleado.TipoPeriodo = lstPeriodoPago.SelectedItem.ToString
        Empleado.Sueldo = Convert.ToDouble(txtSueldo.Value)
        Empleado.BaseCotizacion = lstBaseCotizacion.SelectedItem.ToString
        Empleado.BasePago = lstBasePago.SelectedItem.ToString
        Empleado.ZonaSalario = lstZonaSalario.SelectedItem.ToString
        Empleado.FormaPago = lstMetodoPago.SelectedItem.ToString
        Empleado.BancoPago = If(String.IsNullOrEmpty(lstBanco.SelectedItem), "", lstBanco.SelectedItem)
        Empleado.SucursalPago = txtSucursal.Text
        Empleado.CuentaPago = txtCuentabancaria.Text
        Empleado.ClabeInterbancaria = txtClabeBancaria.Text

        Dim blnNuevo As Boolean
        blnNuevo = False
        If mintIdEmpleado = 0 Then
            blnNuevo = True
        End If

        ' The filled Empleado must be handed over before GuardarEmpleado, which stores whatever
        ' empleado_Funciones holds.
        empleado_Funciones.Empleado = Empleado

        ' The returned id replaces mintIdEmpleado, so for a new employee the photo update below
        ' targets the row just created.
        mintIdEmpleado = empleado_Funciones.GuardarEmpleado

        ' The picture is written only when CambioImagen says it changed. An untouched photo is
        ' left as stored.
        If CambioImagen Then
            If mPicture.Image Is Nothing Then
                ' A cleared picture empties the photo column of this employee's row directly.
                AdminNET.Execute_SQL("update empleados set fotografia=null where idempleado=" & mintIdEmpleado)
            Else
                Dim resultado As Boolean
                resultado = empleado_Funciones.ActualizaImagen(mintIdEmpleado, mPicture)
                ' When the photo update fails, the employee data is already saved and
                ' mintIdEmpleado holds the stored id. The form stays open, and a second save goes
                ' down the existing-employee path, including the permission check.
                If resultado = False Then
                    MsgBox("No se pudo actualizar la fotografía del empleado.", MsgBoxStyle.Exclamation, "Atención...")
                    Exit Sub
                End If
            End If
        End If

        ' The OK result lets the caller refresh its data. It also stops
        ' txtClabeBancaria_Validating from clicking save again while the form closes.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        SendFocus()
    End Sub

    ''' <summary>
    ''' Only a key of exactly 18 characters runs Validar. Any other length, an empty box included,
    ''' cancels validation, so the cursor cannot leave the box until the key is complete.
    ''' </summary>
    Private Sub txtCurp_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtCurp.Validating
        If txtCurp.Text.Length = 18 Then
            Validar()
        Else
            e.Cancel = True
        End If

    End Sub

    Private Sub txtRFC_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtRFC.Validating

    End Sub

    Private Sub txtHomoclave_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtHomoclave.Validating

    End Sub

    Private Sub txtNSS_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtNSS.Validating
        ' The NSS box is not checked while tabbing. Leaving it always moves the cursor to the UMF
        ' box.
        txtUMF.Focus()
    End Sub

    ''' <summary>
    ''' The UMF box is not checked here. Its numeric check happens in ValidaCampos when saving.
    ''' </summary>
    Private Sub txtUMF_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtUMF.Validating
        lstEstadoCivil.Focus()
    End Sub

    Private Sub lstEstadoCivil_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstEstadoCivil.Validating
        ' The list handlers share one rule: with no selection the move is cancelled; otherwise
        ' focus jumps to the next control in the chain.
        If lstEstadoCivil.SelectedItem IsNot Nothing Then
            txtTelefono.Focus()
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub txtTelefono_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtTelefono.Validating
        txtEmail.Focus()
    End Sub

    Private Sub txtEmail_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtEmail.Validating
        ' An empty email keeps the cursor in the box. Any non-empty text moves on to the postal
        ' code, and the format is checked only when saving.
        If txtEmail.Text.Length > 0 Then txtPostal.Focus() Else e.Cancel = True

    End Sub

    Private Sub txtPostal_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtPostal.Validating
        txtDirección.Focus()


    End Sub

    Private Sub lstEstado_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstEstado.Validating

    End Sub

    Private Sub lstCiudad_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstCiudad.Validating

    End Sub

    Private Sub lstMunicipio_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstMunicipio.Validating

    End Sub

    Private Sub txtDirección_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtDirección.Validating
        txtNumero.Focus()
    End Sub

    Private Sub txtNumero_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtNumero.Validating
        txtInterior.Focus()
    End Sub

    Private Sub txtInterior_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtInterior.Validating
        txtColonia.Focus()
    End Sub

    Private Sub txtColonia_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtColonia.Validating
        ' Leaving the last address box switches to the labor tab and focuses the first enabled
        ' control among the hire date, the contract type and the department.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
        If datFechaAlta.Enabled Then
            datFechaAlta.Focus()
        Else
            If lstTipoContrato.Enabled Then
                lstTipoContrato.Focus()
            Else
                lstDepartamento.Focus()
            End If
        End If
    End Sub

    Private Sub datFechaAlta_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles datFechaAlta.Validating
        ' A missing hire date cancels the move, matching the check in ValidaCampos.
        If datFechaAlta.EditValue IsNot Nothing Then lstTipoContrato.Focus() Else e.Cancel = True
    End Sub

    Private Sub lstTipoContrato_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstTipoContrato.Validating
        If lstTipoContrato.SelectedItem IsNot Nothing Then
            If lstTipoEmpleado.Enabled Then
                lstTipoEmpleado.Focus()
            Else
                ' When the employee type is disabled, the cursor goes to the salary if it is
                ' enabled, and otherwise to the department.
                If txtSueldo.Enabled Then txtSueldo.Focus() Else lstDepartamento.Focus()
            End If
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub lstTipoEmpleado_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstTipoEmpleado.Validating
        If lstTipoEmpleado.SelectedItem IsNot Nothing Then lstEmpresa.Focus() Else e.Cancel = True
    End Sub

    Private Sub lstEmpresa_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstEmpresa.Validating
        If lstEmpresa.SelectedItem IsNot Nothing Then lstDepartamento.Focus() Else e.Cancel = True
    End Sub

    Private Sub lstRegimen_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstRegimen.Validating
        If lstRegimen.SelectedItem IsNot Nothing Then lstPeriodoPago.Focus() Else e.Cancel = True

    End Sub

    Private Sub lstPeriodoPago_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstPeriodoPago.Validating
        If lstPeriodoPago.SelectedItem IsNot Nothing Then txtSueldo.Focus() Else e.Cancel = True
    End Sub

    Private Sub txtSueldo_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtSueldo.Validating
        ' The salary must be above zero to move on, so zero and negative amounts both keep the
        ' cursor here.
        If CDec(txtSueldo.Value) > 0 Then
            If lstBaseCotizacion.Enabled Then lstBaseCotizacion.Focus() Else lstDepartamento.Focus()
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub lstBaseCotizacion_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstBaseCotizacion.Validating
        If lstBaseCotizacion.SelectedItem IsNot Nothing Then lstBasePago.Focus() Else e.Cancel = True

    End Sub

    Private Sub lstBasePago_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstBasePago.Validating
        If lstBasePago.SelectedItem IsNot Nothing Then lstZonaSalario.Focus() Else e.Cancel = True
    End Sub

    Private Sub lstZonaSalario_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstZonaSalario.Validating
        If lstZonaSalario.SelectedItem IsNot Nothing Then lstMetodoPago.Focus() Else e.Cancel = True
    End Sub

    Private Sub lstDepartamento_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstDepartamento.Validating
        If lstDepartamento.SelectedItem IsNot Nothing Then lstPuesto.Focus() Else e.Cancel = True

    End Sub

    Private Sub lstPuesto_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstPuesto.Validating
        If lstPuesto.SelectedItem IsNot Nothing Then lstTurno.Focus() Else e.Cancel = True
    End Sub

    Private Sub lstTurno_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstTurno.Validating
        If lstTurno.SelectedItem IsNot Nothing Then
            ' From the shift, the cursor goes to the regime, then to the bank, then to the save
            ' button, taking the first of these that is enabled.
            If lstRegimen.Enabled Then
                lstRegimen.Focus()
            Else
                If lstBanco.Enabled Then
                    lstBanco.Focus()
                Else
                    btnGuardar.Focus()
                End If
            End If
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub lstMetodoPago_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstMetodoPago.Validating
        If lstMetodoPago.SelectedItem IsNot Nothing Then lstBanco.Focus() Else e.Cancel = True

    End Sub

    Private Sub lstBanco_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles lstBanco.Validating
        If lstBanco.SelectedItem IsNot Nothing Then txtSucursal.Focus() Else e.Cancel = True
    End Sub

    Private Sub txtSucursal_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtSucursal.Validating
        ' The branch and account boxes are not checked and always move on to the CLABE box.
        txtCuentabancaria.Focus()

    End Sub

    Private Sub txtCuentabancaria_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtCuentabancaria.Validating
        txtClabeBancaria.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the CLABE box clicks save, so tabbing out of the last field runs the permission
    ''' check and the field checks. Once Guardar or Cancelar has set the result, the form is
    ''' closing and its validation must not save again.
    ''' </summary>
    Private Sub txtClabeBancaria_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtClabeBancaria.Validating
        If Me.DialogResult = DialogResult.None Then btnGuardar.PerformClick()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click


        ' The permission check applies only to an existing employee, and a new one skips it.
        ' Without permission the click ends with no message and nothing is saved.
        If mintIdEmpleado > 0 Then
            ' Verificamos si el usuario activo tiene permisos para modificar perfiles de usuario
            Dim blnPermiso = AdminNET.TienePermiso(UsuarioActivo, "RH_EMPLEADOS", DataBase_Functions.AdminNet.PermisosSistema.ModificarInfo)

            If blnPermiso = False Then
                Exit Sub
            End If
        End If

        ' ValidaCampos decides whether Guardar runs.
        ValidaCampos()

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        ' Setting Cancel before closing also stops the CLABE box's validation from clicking save
        ' while the form closes.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReingresar.ItemClick
        ' Marks the current employee as rejoined with the database server's current date. Nothing
        ' from the boxes is saved first, so unsaved edits are lost when the form closes.
        AdminNET.Execute_SQL("Update empleados set estadoempleado='R',FechaReingreso=getdate() WHERE IdEmpleado=" & mintIdEmpleado)

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnBaja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBaja.ItemClick
        ' Marks the current employee as discharged with the database server's current date, and
        ' closes the form without saving the boxes.
        AdminNET.Execute_SQL("Update empleados set estadoempleado='B',FechaBaja=getdate() WHERE IdEmpleado=" & mintIdEmpleado)

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

End Class
