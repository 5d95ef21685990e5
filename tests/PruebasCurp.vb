Imports DX_AdminRelojes

''' <summary>
''' El CURP: la plantilla de frmMain y el alta de empleado consultan el servicio de
''' CURP (sustituto en 127.0.0.1) y guardan lo que éste responde.
''' </summary>
Public Class PruebasCurp

    ' CURPs que el servicio tiene registrados (stubs/CurpService/curps.txt).
    Private Const CurpRegistrado As String = "RUSL780925MGTZNC08"   ' RUIZ SÁNCHEZ LUCÍA, Guanajuato, León
    ''' <summary>
    ''' Its first four and last eight characters are the curpi and curpf values that the
    ''' registration test queries to find the saved row, so changing it means changing that query
    ''' too.
    ''' </summary>
    Private Const CurpAlta As String = "PEGJ850312HJCXMS09"         ' PEÑA GÓMEZ JOSÉ, Jalisco, Guadalajara

    ''' <summary>Un empleado activo del departamento 2 con el CURP partido en curpi y curpf, sin RFC.</summary>
    Private Shared Function NuevoEmpleado(Nombre As String, Curpi As String, Curpf As String) As Integer
        ' The code is the highest existing code cast to integer plus one, so every stored
        ' codigoempleado must be numeric. The CURP's six date digits are not stored: the tests
        ' build a full CURP from curpi, the yyMMdd of fechanacimiento (900510 for 1990-05-10) and
        ' curpf.
        Sql("insert into Empleados (codigoempleado, nombre, apellidopaterno, apellidomaterno, nombrelargo, sexo, fechanacimiento, curpi, curpf, rfc, homoclave, EntidadFederativa, ClaveEmpresa, iddepartamento, idpuesto, estadoempleado) " &
            "values ((select max(cast(codigoempleado as integer)) + 1 from Empleados), @p0, 'Prueba', 'Curp', @p1, 'M', '1990-05-10', @p2, @p3, null, null, 'GT', 'PELLETIA', 2, 3, 'A')",
            Nombre, Nombre & " Prueba Curp", Curpi, Curpf)
        ' The lookup is by name, so callers pass names made unique with Unico() or this would read
        ' an arbitrary match.
        Return CInt(Sql("select idempleado from Empleados where nombre = @p0", Nombre))
    End Function

    ''' <summary>Escribe el CURP en la plantilla y devuelve los mensajes mostrados.</summary>
    Private Shared Function CapturaCurp(IdEmpleado As Integer, Curp As String, ByRef Estado As String) As List(Of String)
        ' The form is closed in Finally, so a missing row or a failed edit does not leave it open
        ' for the next test.
        Dim Principal = AbrePrincipal()
        Try
            Dim Vista = Principal.GridView1
            ' First throws if the grid has no row for the employee, so the row must be inserted
            ' before the form opens and loads its data.
            Dim Fila = Enumerable.Range(0, Vista.RowCount).First(Function(i) CInt(Vista.GetRowCellValue(i, "IdEmpleado")) = IdEmpleado)
            ' Dialogs raised by the cell edit are answered with OK, and their texts are returned.
            ' An empty list means the edit raised no dialog.
            Dim Mensajes = ConDialogos(Sub() EscribeCelda(Vista, Fila, "CURP", Curp), "OK")
            ' The status caption is copied out here because the form is closed before the caller
            ' can read it.
            Estado = Principal.lblStatus.Caption
            Return Mensajes
        Finally
            Principal.Close()
        End Try
    End Function

    ' ------------------------------------------------------------------ CURP en la plantilla

    <Fact>
    Public Sub UnCurpBienFormadoLlenaLaFechaElSexoYElEstadoDelEmpleado()
        Comun.Ingresa()
        ' The unique suffix keeps NuevoEmpleado's lookup by name down to this one row.
        Dim Nombre = "Curp" & Unico()
        ' El empleado ya tiene ese CURP con otra fecha: corregir la fecha no es un duplicado.
        Dim Id = NuevoEmpleado(Nombre, "RUSL", "MGTZNC08")
        Try
            Dim Estado As String = ""
            Dim Mensajes = CapturaCurp(Id, CurpRegistrado, Estado)

            ' No dialog means the CURP passed both the length check and the duplicate check.
            Assert.Empty(Mensajes)
            Assert.Equal("Datos generales actualizados", Estado)
            Dim Empleado = Tabla("select nombre, apellidopaterno, fechanacimiento, sexo, EntidadFederativa, lugarnacimiento, curpi, curpf from Empleados where idempleado = @p0", Id).Rows(0)
            ' The date comes from the CURP digits 780925. The CURP's sex letter M becomes a stored
            ' F, replacing the inserted 'M'. State code, place and given name come from the
            ' service's answer.
            Assert.Equal(New Date(1978, 9, 25), CDate(Empleado("fechanacimiento")))
            Assert.Equal("F", Empleado("sexo"))
            Assert.Equal("11", Empleado("EntidadFederativa"))        ' Guanajuato, clave del servicio
            Assert.Equal("León", Empleado("lugarnacimiento"))
            Assert.Equal("Lucía", Empleado("nombre"))
            Assert.Equal("RUSL", Empleado("curpi"))
            Assert.Equal("MGTZNC08", Empleado("curpf"))
        Finally
            Sql("delete from Empleados where idempleado = @p0", Id)
        End Try
    End Sub

    <Fact>
    Public Sub UnCurpDeOtraLongitudSeRechaza()
        Comun.Ingresa()
        Dim Nombre = "Corto" & Unico()
        Dim Id = NuevoEmpleado(Nombre, "XBXX", "HGTXXX01")
        Try
            Dim Estado As String = ""
            ' This is 17 characters, one short of a full CURP. The unchanged curpi checked below
            ' shows nothing was written.
            Dim Mensajes = CapturaCurp(Id, "RUSL780925MGTZNC0", Estado)
            Assert.Equal({"El CURP no cumple con la longitud requerida"}, Mensajes)
            Assert.Equal("XBXX", Sql("select curpi from Empleados where idempleado = @p0", Id))
        Finally
            Sql("delete from Empleados where idempleado = @p0", Id)
        End Try
    End Sub

    <Fact>
    Public Sub UnCurpYaRegistradoSeRechaza()
        Comun.Ingresa()
        Dim Nombre = "Doble" & Unico()
        ' This curpf ends in the unique name's last character, so the CURP typed below equals this
        ' employee's curpi, birth date and curpf exactly.
        Dim Otro = NuevoEmpleado(Nombre & "A", "DOBL", "HGTXXX0" & Nombre.Substring(Nombre.Length - 1))
        Dim Id = NuevoEmpleado(Nombre, "XCXX", "HGTXXX01")
        Try
            Dim Estado As String = ""
            ' DOBL + 900510 (the yyMMdd of the shared 1990-05-10 birth date) + the other
            ' employee's curpf gives that employee's full CURP.
            Dim Mensajes = CapturaCurp(Id, "DOBL900510" & "HGTXXX0" & Nombre.Substring(Nombre.Length - 1), Estado)
            Assert.Equal({"El CURP indicado ya se encuentra registrado"}, Mensajes)
            Assert.Equal("XCXX", Sql("select curpi from Empleados where idempleado = @p0", Id))
        Finally
            Sql("delete from Empleados where idempleado in (@p0, @p1)", Id, Otro)
        End Try
    End Sub

    <Fact>
    Public Sub ElRfcDeUnEmpleadoSinCurpCompletoSeGuardaYAjustaSuFechaDeNacimiento()
        Comun.Ingresa()
        Dim Nombre = "Rfc" & Unico()
        ' Both CURP halves are null, which puts this employee in the no-full-CURP case that the
        ' RFC edits exercise.
        Dim Id = NuevoEmpleado(Nombre, Nothing, Nothing)
        Dim Principal = AbrePrincipal()
        Dim Empleado As DataRow
        Try
            Dim Vista = Principal.GridView1
            Dim Fila = Enumerable.Range(0, Vista.RowCount).First(Function(i) CInt(Vista.GetRowCellValue(i, "IdEmpleado")) = Id)
            ' Con la fecha de nacimiento del empleado sólo se guarda el RFC.
            Assert.Empty(ConDialogos(Sub() EscribeCelda(Vista, Fila, "RFC", "PRCU900510AB1"), "OK"))
            Assert.Equal("RFC actualizado", Principal.lblStatus.Caption)
            ' Con otra fecha y el mismo RFC propio, Sí ajusta la fecha de nacimiento a la del RFC.
            Dim Mensajes = ConDialogos(Sub() EscribeCelda(Vista, Fila, "RFC", "PRCU900612AB1"), "Yes")
            Assert.Equal({"La fecha de RFC no corresponde a la fecha de nacimiento, por lo cual esta sera actualizada, ¿Continuar?"}, Mensajes)
            Assert.Equal("RFC y fecha de nacimiento actualizados", Principal.lblStatus.Caption)
            ' Un NSS borrado queda vacío.
            EscribeCelda(Vista, Fila, "NSS", "12345678901")
            ' Clearing the caption first proves that the empty edit on the next line sets the
            ' status itself.
            Principal.lblStatus.Caption = ""
            EscribeCelda(Vista, Fila, "NSS", "")
            Assert.Equal("Número de seguridad social actualizado", Principal.lblStatus.Caption)
        Finally
            Principal.Close()
            ' The row is read before the delete, which must run even when a step fails. The
            ' assertions then check this in-memory DataRow.
            Empleado = Tabla("select fechanacimiento, rfc, homoclave, curpi, curpf, numerosegurosocial from Empleados where idempleado = @p0", Id).Rows(0)
            Sql("delete from Empleados where idempleado = @p0", Id)
        End Try
        Assert.Equal(New Date(1990, 6, 12), CDate(Empleado("fechanacimiento")))
        ' Appending "" turns DBNull into an empty string, so null and empty columns compare alike.
        ' The RFC is stored split, with PRCU in rfc and AB1 in homoclave.
        Assert.Equal({"PRCU", "AB1", "", "", ""}, {"rfc", "homoclave", "curpi", "curpf", "numerosegurosocial"}.Select(Function(c) Empleado(c) & "").ToArray())
    End Sub

    ' ------------------------------------------------------------------ alta de empleado

    <Fact>
    Public Sub ElAltaDeEmpleadoLlenaSusDatosDesdeElCurp()
        Comun.Ingresa()
        Dim Principal = AbrePrincipal()
        Try
            ' The click path below goes through a group on this ribbon page, so the page must be
            ' the selected one.
            Assert.Same(Principal.RibbonPage1, Principal.RibbonControl.SelectedPage)
            Principal.RibbonPageGroup7.ItemLinks.Single(Function(l) l.Item Is Principal.BarButtonItem5).Elemento.PerformClick() ' Plantilla › Acciones › Abrir expediente
            Dim Alta = ExpedienteEmpleado
            Assert.NotNull(Alta)
            Assert.Equal("Alta de empleado", Alta.Text)
            ' The address field is disabled until a CURP lookup succeeds, as the later assertion
            ' shows.
            Assert.False(Alta.txtDirección.Enabled)

            Alta.txtCurp.Text = CurpAlta
            ' Clicking the editor's first button starts the lookup. DoEvents lets pending messages
            ' run before the fields are read.
            Alta.txtCurp.PerformClick(Alta.txtCurp.Properties.Buttons(0))
            Application.DoEvents()

            Assert.Equal("PEÑA GÓMEZ JOSÉ", Alta.txtNombre.Text)
            Assert.Equal("MASCULINO", Alta.txtSexo.Text)
            Assert.Equal(New Date(1985, 3, 12), CDate(Alta.datNacimiento.EditValue))
            Assert.Equal("GUADALAJARA, JALISCO", Alta.txtLugarNacimiento.Text)
            Assert.True(Alta.txtDirección.Enabled)
            ' An IdEmpleado of 0 shows the record has not been saved yet.
            Assert.Equal(0, Alta.IdEmpleado)

            ' El resto de la ficha, con un código postal de la Ciudad de México (empieza en cero).
            Alta.txtHomoclave.Text = "AB1"
            Alta.txtUMF.Text = "12"
            Alta.txtEmail.Text = "jose.pena@pelletia.example"
            ' The code 06600 is entered as the number 6600 and is read back as that integer at the
            ' end.
            Alta.txtPostal.Value = 6600
            Alta.txtDirección.Text = "Calle Londres"
            Alta.txtNumero.Text = "10"
            Alta.txtColonia.Text = "Juárez"
            Alta.lstEstadoCivil.SelectedItem = "SOLTERO"
            Alta.datFechaAlta.EditValue = Date.Today
            Alta.lstDepartamento.SelectedItem = "VENTAS"
            Alta.lstPuesto.SelectedItem = "COBRADOR"
            Alta.txtSueldo.Value = 300
            Alta.btnGuardar.PerformClick()
            ' Saving closes or hides the form. Espera returns False if neither happens within the
            ' 5000 limit.
            Assert.True(Espera(Function() Alta.IsDisposed OrElse Not Alta.Visible, 5000))
        Finally
            Principal.Close()
        End Try
        ' Once the main form is closed, no registration form instance remains.
        Assert.Null(ExpedienteEmpleado)
        ' The new row has no test-made name, so it is found by its CURP halves.
        Dim Id = CInt(Sql("select idempleado from Empleados where curpi = 'PEGJ' and curpf = 'HJCXMS09'"))
        Dim Postal = CInt(Sql("select codigopostal from Empleados where idempleado = @p0", Id))
        ' Address rows for the employee are removed before the employee row itself.
        Sql("delete from EmpleadosDirecciones where idempleado = @p0", Id)
        Sql("delete from Empleados where idempleado = @p0", Id)
        ' The postal value is asserted after the cleanup, so a failing check still leaves no test
        ' rows behind.
        Assert.Equal(6600, Postal)
    End Sub

End Class
