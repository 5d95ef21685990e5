Imports System.IO
Imports System.Reflection
Imports DX_AdminRelojes
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Plantilla, expediente, departamentos y horarios: cada prueba abre la
''' ventana como lo hace el programa, llena sus editores y revisa la rejilla o la base.
''' </summary>
Public Class PruebasEmpleados

    ' ------------------------------------------------------------------ datos y ayudas

    ''' <summary>Da de alta un empleado con todos los datos que el expediente necesita.</summary>
    Private Shared Function NuevoEmpleado(Nombre As String, Depto As Integer, Optional Empresa As String = "PELLETIA", Optional Reloj As String = "0") As Integer
        ' Inserts one employee with every column the expediente forms read, so that opening either
        ' form does not depend on data it would otherwise lack. The values after the SQL text fill
        ' @p0 to @p5 in order. codigoempleado becomes '7' joined to the Unico() value, and
        ' nombrelargo becomes Nombre plus " Prueba Plantilla", which is the text other tests
        ' search for in name columns. The telephone '4770000000' is the value that
        ' ElExpedienteNoSeGuardaSinEstadoCivil expects to find unchanged.
        Sql("insert into Empleados (codigoempleado, nombre, apellidopaterno, apellidomaterno, nombrelargo, sexo, estadocivil, fechanacimiento, fechaalta, iddepartamento, idpuesto, sueldodiario, curpi, curpf, rfc, homoclave, EntidadFederativa, ClaveEmpresa, lugarnacimiento, numerosegurosocial, UMF, estadoempleado, tipocontrato, basecotizacionimss, tipoempleado, basepago, formapago, zonasalario, TipoRegimen, telefono, correoelectronico, codigopostal, direccion, poblacion, estado, idtipoperiodo, idturno, sUserID, cuentapagoelectronico, sucursalpagoelectronico, bancopagoelectronico, ClabeInterbancaria, nombrepadre, nombremadre, numeroafore, numerofonacot, EnviadoNominas) " &
                        "values ('7' || @p5, @p0, 'Prueba', 'Plantilla', @p1, 'M', 'S', '1990-05-10', '2020-01-06', @p2, 3, 500, 'PUPA', 'HGTRRS09', 'PUPA', 'AB1', 'GT', @p3, 'León', '12345678901', 12, 'A', '01', 'F', 'C', 'S', '03', 'A', 2, '4770000000', 'prueba@pelletia.example', 37000, 'Calle Juárez 1', 'León', 'GUA', 1, 1, @p4, '4000012345', 'Sucursal León', '002', '002225900000104729', '', '', '', '', 1)",
                        Nombre, Nombre & " Prueba Plantilla", Depto, Empresa, Reloj, Unico())
        ' Reads the id back by name and takes max(idempleado), so the newest row wins if a name
        ' was ever reused. Callers build Nombre with Unico(), so normally only one row matches.
        Return CInt(Sql("select max(idempleado) from Empleados where nombre = @p0", Nombre))
    End Function

    ''' <summary>
    ''' Scans the view's rows in order from 0 and returns the first whose cell equals Valor, or -1
    ''' when none does; tests assert "&gt;= 0" or "-1" on this result.
    ''' </summary>
    Private Shared Function FilaDe(Vista As GridView, Campo As String, Valor As Object) As Integer
        For i As Integer = 0 To Vista.RowCount - 1
            ' Object.Equals compares the boxed values with their types, so an Integer 14 does not
            ' match a cell that holds a Long or a Decimal 14. Valor must have the same type as the
            ' column's data.
            If Object.Equals(Vista.GetRowCellValue(i, Campo), Valor) Then Return i
        Next
        Return -1
    End Function

    ' ------------------------------------------------------------------ plantilla

    <Fact>
    Public Sub LaPlantillaDelGerenteMuestraSusDepartamentosYFiltraLosSinHorario()
        ' Logs in as GERENTE, whose list is limited by department: the test expects department 3
        ' to be visible and department 5 to be hidden.
        Comun.Ingresa("GERENTE")
        Dim Nombre = "Plantilla" & Unico()
        Dim IdPropio = NuevoEmpleado(Nombre, 3)                ' COBRANZA: el gerente es su gerente de zona
        Dim IdAjeno = NuevoEmpleado(Nombre & "B", 5)           ' PRODUCCION: no le toca
        Using Principal = AbrePrincipal()
            Assert.True(FilaDe(Principal.GridView1, "idempleado", IdPropio) >= 0)
            Assert.Equal(-1, FilaDe(Principal.GridView1, "idempleado", IdAjeno))
            ' Employee 14 is a fixed row that the test expects in this manager's list and expects
            ' to drop out under "sin horario", so it must keep an assigned schedule.
            Assert.True(FilaDe(Principal.GridView1, "idempleado", 14) >= 0)

            Principal.chAsignados.Checked = True               ' "Sin horario asignado"
            ' Espera's result is ignored here; the Assert that follows checks the same condition
            ' again, so a timeout still fails the test.
            Espera(Function() FilaDe(Principal.GridView1, "idempleado", 14) < 0, 2000)
            Assert.True(FilaDe(Principal.GridView1, "idempleado", IdPropio) >= 0)
            Assert.Equal(-1, FilaDe(Principal.GridView1, "idempleado", 14))

            Principal.chAsignados.Checked = False
            ' Marks the new employee as baja ('B') directly in the database. The open grid is not
            ' reloaded, so only the "Solo activos" filter can hide it.
            Sql("update Empleados set estadoempleado = 'B' where idempleado = @p0", IdPropio)
            Principal.BarCheckItem1.Checked = True             ' "Solo activos"
            Espera(Function() FilaDe(Principal.GridView1, "idempleado", IdPropio) < 0, 2000)
            Assert.Equal(-1, FilaDe(Principal.GridView1, "idempleado", IdPropio))
            Assert.True(FilaDe(Principal.GridView1, "idempleado", 14) >= 0)

            Principal.BarCheckItem1.Checked = False            ' todos los estados: vuelve la baja
            ' Clearing the filter brings the baja back without any reload, because the grid still
            ' holds the row.
            Assert.True(Espera(Function() FilaDe(Principal.GridView1, "idempleado", IdPropio) >= 0, 2000))
            ' The refresh reloads the list, and the test expects the reload to return active
            ' employees only. The baja therefore disappears even though no filter is checked.
            Principal.BarButtonItem1.PerformClick()            ' "Actualizar" lista solo los activos
            Assert.Equal(-1, FilaDe(Principal.GridView1, "idempleado", IdPropio))
            Principal.Close()
        End Using
    End Sub

    <Fact>
    Public Sub LaPlantillaYElCatalogoDeDepartamentosSeAbrenDesdeFrmNMain()
        Comun.Ingresa()
        Using Principal As New frmNMain()
            ' The main form is made an MDI container before it is shown. The lists it opens are
            ' then reached through the shared references in modFormularios rather than through the
            ' form itself.
            Principal.IsMdiContainer = True
            Principal.Show()
            Application.DoEvents()
            Principal.RecentPinItem1.PerformClick()            ' "Plantilla › Abrir"
            Assert.True(Espera(Function() modFormularios.Empleados IsNot Nothing AndAlso modFormularios.Empleados.Visible))
            Dim Lista = modFormularios.Empleados
            Dim Nombre = "Plantilla" & Unico()
            Dim IdEmpleado = NuevoEmpleado(Nombre, 4)
            ' The employee is inserted after the list has loaded, so it must be missing until the
            ' list is refreshed.
            Assert.Equal(-1, FilaDe(Lista.GridView1, "idempleado", IdEmpleado))
            Lista.btnRefrescar.PerformClick()                  ' "Inicio › Actualizar"
            Assert.True(FilaDe(Lista.GridView1, "idempleado", IdEmpleado) >= 0)
            Lista.Close()
            ' Closing the list is expected to clear modFormularios.Empleados, so that a later
            ' "Abrir" creates a new list.
            Assert.Null(modFormularios.Empleados)

            Principal.RecentPinItem4.PerformClick()            ' "Catálogos › Departamentos"
            Dim Deptos = modFormularios.CatalogoDeptos
            ' Deptos was read once, before the wait, so the lambda checks that captured reference
            ' rather than reading modFormularios again.
            Assert.True(Espera(Function() Deptos IsNot Nothing AndAlso Deptos.GridView1.RowCount > 0))
            Assert.True(FilaDe(Deptos.GridView1, "Departamento", "COBRANZA") >= 0)
            Deptos.Close()
            Assert.Null(modFormularios.CatalogoDeptos)
            Principal.Close()
        End Using
    End Sub

    ' ------------------------------------------------------------------ expediente

    Private Shared Function AbreExpedienteAlta(Principal As frmMain, IdEmpleado As Integer, Optional Actualiza As Boolean = True) As frmEmpleadosAlta
        ' Refreshes by default so that a newly inserted employee appears. Pass False when the grid
        ' already shows a row that a refresh would drop, such as a baja, because "Actualizar"
        ' lists active employees only.
        If Actualiza Then Principal.BarButtonItem1.PerformClick() ' "Actualizar"
        Dim Fila = FilaDe(Principal.GridView1, "idempleado", IdEmpleado)
        Assert.True(Fila >= 0)
        ' Double-clicking the name cell opens the frmEmpleadosAlta form. Last() picks the most
        ' recently opened one, and the next check confirms that it belongs to the requested
        ' employee.
        ClicCelda(Principal.GridView1, Fila, "nombre", Doble:=True)
        Dim Expediente = Application.OpenForms.OfType(Of frmEmpleadosAlta)().Last()
        Assert.Equal(IdEmpleado, Expediente.IdEmpleado)
        Return Expediente
    End Function

    <Fact>
    Public Sub ElExpedienteAbiertoDesdeLaPlantillaGuardaLosCambios()
        Comun.Ingresa()
        Dim Nombre = "Expediente" & Unico()
        ' Creates the employee with department 2 and company "Adecco". The form must show these as
        ' ADMINISTRACION and ADECCO.
        Dim IdEmpleado = NuevoEmpleado(Nombre, 2, "Adecco")
        Using Principal = AbrePrincipal()
            Dim Expediente = AbreExpedienteAlta(Principal, IdEmpleado)
            Assert.Equal("ADECCO", Expediente.lstEmpresa.SelectedItem)
            Assert.Equal("ADMINISTRACION", Expediente.lstDepartamento.SelectedItem)
            Expediente.txtTelefono.Text = "4771234567"
            ' The department is chosen by its caption; the test expects ALMACEN to be saved as
            ' iddepartamento 4.
            Expediente.lstDepartamento.SelectedItem = "ALMACEN"
            Expediente.btnGuardar.PerformClick()
            ' Saving may either hide or dispose the form, so the wait accepts both, with up to
            ' 5000 ms.
            Assert.True(Espera(Function() Expediente.IsDisposed OrElse Not Expediente.Visible, 5000))
            Principal.Close()
        End Using
        ' The database is read after the Using block, once both forms are closed.
        Dim Fila = Tabla("select telefono, iddepartamento from Empleados where idempleado = @p0", IdEmpleado).Rows(0)
        Assert.Equal("4771234567", Fila("telefono").ToString())
        Assert.Equal(4, CInt(Fila("iddepartamento")))
    End Sub

    <Fact>
    Public Sub ElExpedienteNoSeGuardaSinEstadoCivil()
        Comun.Ingresa()
        Dim IdEmpleado = NuevoEmpleado("SinCivil" & Unico(), 2, "Adecco")
        Using Principal = AbrePrincipal()
            Dim Expediente = AbreExpedienteAlta(Principal, IdEmpleado)
            ' "NO INDICADO" must block the save, so after one DoEvents the form is still visible.
            Expediente.lstEstadoCivil.SelectedItem = "NO INDICADO"
            Expediente.txtTelefono.Text = "4779999999"
            Expediente.btnGuardar.PerformClick()
            Application.DoEvents()
            Assert.True(Expediente.Visible)
            ' Cerrarlo (la X de la ventana) tampoco lo guarda, aunque ya tenga estado civil.
            Expediente.lstEstadoCivil.SelectedItem = "SOLTERO"
            ' Closing without pressing Guardar must discard the phone change, even though the
            ' marital status is now valid. The final check therefore expects the '4770000000' set
            ' by NuevoEmpleado.
            Expediente.Close()
            Principal.Close()
        End Using
        Assert.Equal("4770000000", Sql("select telefono from Empleados where idempleado = @p0", IdEmpleado).ToString())
    End Sub

    <Fact>
    Public Sub LaBajaYElReingresoCambianElEstadoDelEmpleado()
        Comun.Ingresa("GERENTE")
        Dim IdEmpleado = NuevoEmpleado("Baja" & Unico(), 4, "Adecco")
        Using Principal = AbrePrincipal()
            Dim Expediente = AbreExpedienteAlta(Principal, IdEmpleado)
            ' An active employee can only be given a baja: Baja is enabled and Reingresar is
            ' disabled.
            Assert.True(Expediente.btnBaja.Enabled)
            Assert.False(Expediente.btnReingresar.Enabled)
            Expediente.btnBaja.PerformClick()                  ' "Generar baja"
            ' The baja is written at once, so the state is checked while the forms are still open.
            Assert.Equal("B", Sql("select estadoempleado from Empleados where idempleado = @p0", IdEmpleado).ToString())
            Assert.False(Expediente.Visible)

            ' Sin "Solo activos" la plantilla del gerente muestra también las bajas.
            Principal.BarCheckItem1.Checked = True
            Principal.BarCheckItem1.Checked = False
            ' No refresh is done here, because a refresh would list active employees only and
            ' would drop the employee who now has a baja.
            Expediente = AbreExpedienteAlta(Principal, IdEmpleado, Actualiza:=False)
            ' After a baja the two buttons swap states, so only Reingresar can be used.
            Assert.False(Expediente.btnBaja.Enabled)
            Assert.True(Expediente.btnReingresar.Enabled)
            Expediente.btnReingresar.PerformClick()            ' "Reingresar"
            Assert.False(Expediente.Visible)
            Principal.Close()
        End Using
        Dim Fila = Tabla("select estadoempleado, FechaReingreso from Empleados where idempleado = @p0", IdEmpleado).Rows(0)
        ' A reingreso sets the state to 'R' and fills FechaReingreso.
        Assert.Equal("R", Fila("estadoempleado").ToString())
        Assert.False(IsDBNull(Fila("FechaReingreso")))
    End Sub

    ' ------------------------------------------------------------------ expediente (frmExpediente)

    Private Shared Function AbreExpediente(IdEmpleado As Integer) As frmExpediente
        ' Opens the plain employee list, registers it in modFormularios.Empleados, and shows it
        ' without any extra form, unlike AbrePrincipal.
        Dim Lista As New frmEmpleados()
        modFormularios.Empleados = Lista
        Lista.Show()
        Application.DoEvents()
        Dim Fila = FilaDe(Lista.GridView1, "idempleado", IdEmpleado)
        Assert.True(Fila >= 0)
        ' Double-clicking the name opens frmExpediente. The list is closed right after, so the
        ' caller's Using owns only the returned form.
        ClicCelda(Lista.GridView1, Fila, "nombre", Doble:=True)
        Dim Expediente = Application.OpenForms.OfType(Of frmExpediente)().Last()
        Lista.Close()
        Return Expediente
    End Function

    <Fact>
    Public Sub ElExpedienteGuardaDepartamentoYClaveDeRelojAlSalirDeInformacion()
        Comun.Ingresa()
        Dim Nombre = "Reloj" & Unico()
        Dim IdEmpleado = NuevoEmpleado(Nombre, 2, "PELLETIA", "0")
        ' Derives a payroll id from the new employee id, for example 1234 becomes 51234, and links
        ' the two through idempleadonominas.
        Dim IdNomina = IdEmpleado + 50000
        Sql("update Empleados set idempleadonominas = @p1 where idempleado = @p0", IdEmpleado, IdNomina)
        ' Adds the matching payroll row with department 2. Saving the expediente is expected to
        ' copy the new department into it as well.
        Sql("insert into ctpelletia_del_ba.nom10001 (idempleado, codigoempleado, nombre, apellidopaterno, apellidomaterno, nombrelargo, iddepartamento, idpuesto, estadoempleado) values (@p0, '9' || @p0, @p1, 'Prueba', 'Plantilla', @p1, 2, 3, 'A')", IdNomina, Nombre)
        Using Expediente = AbreExpediente(IdEmpleado)
            ' La clave 128 es de Juan Pérez: se elige en la búsqueda, que avisa que se le quitará a él.
            Dim Mensajes As New List(Of String)
            ' Clicks the first button of the key editor. The handler receives the search form that
            ' opens, and answers "Yes" to the reassignment question raised by the double-click.
            ConDialogos(Sub() Expediente.btnClaveReloj.PerformClick(Expediente.btnClaveReloj.Properties.Buttons(0)),
                New Action(Of Form)(Sub(f)
                                        Dim Busqueda = DirectCast(f, frmUsuariosRelojBusqueda)
                                        Dim Fila = FilaDe(Busqueda.GridView1, "ClaveReloj", 128)
                                        Busqueda.GridView1.FocusedRowHandle = Fila
                                        ' Reassigns the outer Mensajes so that the confirmation
                                        ' text from the inner dialog survives; the outer
                                        ' ConDialogos result is discarded.
                                        Mensajes = ConDialogos(Sub() ClicCelda(Busqueda.GridView1, Fila, "ClaveReloj", Doble:=True), "Yes")
                                    End Sub))
            Assert.Contains(Mensajes, Function(m) m.StartsWith("El usuario 128 sera desasignado"))
            Assert.Equal("128", Expediente.btnClaveReloj.Text)
            Expediente.lstDepartamento.SelectedItem = "VENTAS"
            Expediente.txtTelfono.Text = "4775550000"
            Assert.True(Expediente.btnGuardarExpediente.Enabled)
            ' Changing the tab raises the "Debes guardar los cambios" prompt, and both dialogs are
            ' answered "Yes". The database checks after the Using block expect that this saves
            ' department, key and phone.
            Mensajes = ConDialogos(Sub() Expediente.TabPane1.SelectedPage = Expediente.TabNavigationPage2, "Yes", "Yes")
            Assert.Contains(Mensajes, Function(m) m.StartsWith("Debes guardar los cambios"))
            Expediente.Close()
        End Using
        Dim Fila2 = Tabla("select iddepartamento, sUserID, telefono from Empleados where idempleado = @p0", IdEmpleado).Rows(0)
        ' The test expects the VENTAS caption to be stored as department 6, in both Empleados and
        ' the payroll row.
        Assert.Equal(6, CInt(Fila2("iddepartamento")))
        Assert.Equal("128", Fila2("sUserID").ToString())
        Assert.Equal("4775550000", Fila2("telefono").ToString())
        ' Employee 28 held key 128 before. Taking the key for the new employee must leave 28 with
        ' '0'.
        Assert.Equal("0", Sql("select sUserID from Empleados where idempleado = 28").ToString())
        Assert.Equal(6, CInt(Sql("select iddepartamento from ctpelletia_del_ba.nom10001 where idempleado = @p0", IdNomina)))
        ' Gives key 128 back to employee 28 and releases it from the test employee, so the
        ' reassignment can run again on the next run.
        Sql("update Empleados set sUserID = '128' where idempleado = 28")
        Sql("update Empleados set sUserID = '0' where idempleado = @p0", IdEmpleado)
    End Sub

    <Fact>
    Public Sub LosDocumentosDelEmpleadoSeAdjuntanDescarganYEliminan()
        Comun.Ingresa()
        Dim Nombre = "Archivos" & Unico()
        Dim IdEmpleado = NuevoEmpleado(Nombre, 2)
        ' The source file takes its name from Nombre, so each run writes a different temporary
        ' file.
        Dim Origen = Path.Combine(Path.GetTempPath(), "Contrato" & Nombre & ".txt")
        File.WriteAllText(Origen, "contrato de " & Nombre)
        Using Expediente = AbreExpediente(IdEmpleado)
            ' "Adjuntar nuevo archivo": se escribe la ruta en el diálogo de archivos y se pulsa Abrir.
            ConDialogos(Sub() Expediente.btnArchivoAdjunta.PerformClick(),
                        New Action(Of Form)(Sub(f)
                                                ' The file dialog is filled by writing the full path
                                                ' into its editable (DropDown) combo box and
                                                ' pressing the "Open" button.
                                                Controles(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Origen
                                                Pulsa(f, "Open")
                                            End Sub))
            ' The attachment's description is the file name without its extension, for example
            ' "ContratoArchivos…" for "ContratoArchivos….txt".
            Dim Fila = FilaDe(Expediente.GridView4, "Descripcion", Path.GetFileNameWithoutExtension(Origen))
            Assert.True(Fila >= 0)
            Assert.True(Expediente.btnArchivoDescarga.Enabled)
            Dim Mensajes = ConDialogos(Sub() Expediente.btnArchivoDescarga.PerformClick(), "OK")
            Assert.Contains(Mensajes, Function(m) m.StartsWith("Se descargaron los archivos correctamente"))
            ' Downloads go under Descargas\Archivos de <nombrelargo> in the startup folder.
            ' nombrelargo is Nombre plus " Prueba Plantilla", as inserted by NuevoEmpleado.
            Dim Carpeta = Path.Combine(Application.StartupPath, "Descargas", "Archivos de " & Nombre & " Prueba Plantilla")
            Assert.Equal("contrato de " & Nombre, File.ReadAllText(Path.Combine(Carpeta, Path.GetFileName(Origen))))

            ' The row is selected first, so that "Eliminar archivo" acts on it. It is the only
            ' attachment, so the grid must end up empty.
            ClicCelda(Expediente.GridView4, Fila, "Descripcion")
            Expediente.btnArchivoEliminar.PerformClick()       ' "Eliminar archivo"
            Assert.Equal(0, Expediente.GridView4.RowCount)
            Expediente.Close()
        End Using
        Assert.Equal(0, CInt(Sql("select count(*) from ArchivoEmpleados where IdEmpleado = @p0", IdEmpleado)))
    End Sub

    ' ------------------------------------------------------------------ departamentos

    <Fact>
    Public Sub UnDepartamentoNuevoSeGuardaConSuCentroDeCostos()
        Comun.Ingresa()
        Dim Nombre = "DEPTO " & Unico()
        Using Principal = AbrePrincipal()
            ' Sin horarios editados, dejar la plantilla no pregunta nada.
            Assert.Empty(ConDialogos(Sub() Principal.RibbonControl.SelectedPage = Principal.RibbonPage2))
            Principal.btnNuevoDepto.PerformClick()            ' "Nuevo departamento"
            Dim Vista = Principal.viewDepartamentos
            ' The new department row takes the focus, so its handle is read from FocusedRowHandle.
            Dim Fila = Vista.FocusedRowHandle
            Assert.True(EscribeCelda(Vista, Fila, "Departamento", Nombre))
            Assert.True(EscribeCelda(Vista, Fila, "CCostos", "776"))
            Principal.btnGuardarDepto.PerformClick()          ' "Guardar"
            ' Otro cambio al departamento recién guardado lo actualiza, no lo duplica.
            Assert.True(EscribeCelda(Vista, FilaDe(Vista, "Departamento", Nombre), "CCostos", "777"))
            Principal.btnGuardarDepto.PerformClick()
            Principal.Close()
        End Using
        ' The subquery returns the largest NumeroDepartamento in the table. Together with the row
        ' count, it shows a single row that received the highest number.
        Dim Depto = Tabla("select CCostos, NumeroDepartamento, (select max(NumeroDepartamento) from Departamentos) as Mayor from Departamentos where Descripcion = @p0", Nombre)
        Assert.Equal(1, Depto.Rows.Count)
        Assert.Equal(777, CInt(Depto.Rows(0)("CCostos")))
        Assert.Equal(CInt(Depto.Rows(0)("Mayor")), CInt(Depto.Rows(0)("NumeroDepartamento")))
    End Sub

    <Fact>
    Public Sub UnDepartamentoNuevoSinNombreNoSeGuarda()
        Comun.Ingresa()
        Dim Antes = CInt(Sql("select count(*) from Departamentos"))
        Using Principal = AbrePrincipal()
            ' "No" is supplied as the answer for a dialog raised by the page switch.
            ConDialogos(Sub() Principal.RibbonControl.SelectedPage = Principal.RibbonPage2, "No")
            Principal.btnNuevoDepto.PerformClick()
            Assert.True(EscribeCelda(Principal.viewDepartamentos, Principal.viewDepartamentos.FocusedRowHandle, "CCostos", "778"))
            Dim Mensajes = ConDialogos(Sub() Principal.btnGuardarDepto.PerformClick(), "OK")
            Assert.Contains("Debes indicar el nombre del departamento", Mensajes)
            ' Discards the unsaved row, so the count taken before must still hold afterwards.
            Principal.btnDescartarDepto.PerformClick()
            Principal.Close()
        End Using
        Assert.Equal(Antes, CInt(Sql("select count(*) from Departamentos")))
    End Sub

    ' ------------------------------------------------------------------ catálogo de horarios

    <Fact>
    Public Sub UnHorarioNuevoDelCatalogoSeGuardaConSuCodigo()
        Comun.Ingresa()
        ' Ticks \ 10000000 gives whole seconds, and Mod 50 + 5 keeps the minute between 5 and 54.
        ' For example, 123 seconds gives 123 Mod 50 = 23, plus 5 = 28, so the start is "06:28" and
        ' the code is "06281359LAB".
        Dim Minuto = CInt(Date.Now.Ticks \ 10000000 Mod 50) + 5
        Dim Inicio = "06:" & Minuto.ToString("00")
        Dim Codigo = "06" & Minuto.ToString("00") & "1359LAB"
        Using Principal = AbrePrincipal()
            Principal.RibbonControl.SelectedPage = Principal.RibbonPage3
            Principal.btnNuevoHorario.PerformClick()          ' "Nuevo horario"
            Dim Vista = Principal.viewHorarios
            Dim Fila = Vista.FocusedRowHandle
            Assert.True(EscribeCelda(Vista, Fila, "TipoHorario", "Labores"))
            Assert.True(EscribeCelda(Vista, Fila, "HoraInicial", Inicio))
            Assert.True(EscribeCelda(Vista, Fila, "HoraFinal", "13:59"))
            ' The code is built without any save: start HHMM, then end HHMM, then "LAB" for the
            ' Labores type.
            Assert.Equal(Codigo, Vista.GetRowCellValue(Fila, "CodigoHorario"))
            Principal.BarButtonItem23.PerformClick()          ' "Guardar"
            Assert.True(FilaDe(Vista, "CodigoHorario", Codigo) >= 0)
            Principal.Close()
        End Using
        Dim Horario = Tabla("select TipoHorario, Descripcion, TiempoTotal from HorariosListado where CodigoHorario = @p0", Codigo)
        Assert.Equal(1, Horario.Rows.Count)
        ' The total is the span in minutes. With minute 28 it is 13*60+59 - (6*60+28) = 839 - 388
        ' = 451.
        Assert.Equal(13 * 60 + 59 - (6 * 60 + Minuto), CInt(Horario.Rows(0)("TiempoTotal")))
        Assert.Equal(1, CInt(Horario.Rows(0)("TipoHorario")))
        Assert.Equal("Horario laboral de " & Inicio & " a 13:59", Horario.Rows(0)("Descripcion").ToString())
    End Sub

    <Fact>
    Public Sub UnHorarioQueIniciaDespuesDeTerminarSeRechaza()
        Comun.Ingresa()
        Using Principal = AbrePrincipal()
            Principal.RibbonControl.SelectedPage = Principal.RibbonPage3
            Principal.btnNuevoHorario.PerformClick()
            Dim Vista = Principal.viewHorarios
            Dim Fila = Vista.FocusedRowHandle
            Assert.True(EscribeCelda(Vista, Fila, "TipoHorario", "Labores"))
            Assert.True(EscribeCelda(Vista, Fila, "HoraInicial", "15:00"))
            ' EscribeCelda returns False when the grid rejects the value, here an end time earlier
            ' than the start, and the reason is left in the row's ErrorText.
            Assert.False(EscribeCelda(Vista, Fila, "HoraFinal", "07:00"))
            Assert.Equal("La hora inicial no puede ser mayor a la hora final", CeldaDe(Vista, Fila, "HoraFinal").OwningRow.ErrorText)
            ' Con la clave escrita a mano sigue faltando la hora final.
            Assert.True(EscribeCelda(Vista, Fila, "CodigoHorario", "15000700LAB"))
            Dim Mensajes = ConDialogos(Sub() Principal.BarButtonItem23.PerformClick(), "OK")
            Assert.Contains("Debes completar los datos solicitados", Mensajes)
            Principal.Close()
        End Using
        ' Neither the rejected end time nor the hand-typed code may reach HorariosListado.
        Assert.Equal(0, CInt(Sql("select count(*) from HorariosListado where HoraInicial = '15:00' and HoraFinal = '07:00'")))
    End Sub

    <Fact>
    Public Sub VolverAUnHorarioNuevoCalculaConSusPropiasHoras()
        Comun.Ingresa()
        Using Principal = AbrePrincipal()
            Principal.RibbonControl.SelectedPage = Principal.RibbonPage3
            Dim Vista = Principal.viewHorarios
            Principal.btnNuevoHorario.PerformClick()
            ' The first new row gets 05:10 to 05:40, so its code is 05100540LAB.
            Dim Primera = Vista.FocusedRowHandle
            Assert.True(EscribeCelda(Vista, Primera, "TipoHorario", "Labores"))
            Assert.True(EscribeCelda(Vista, Primera, "HoraInicial", "05:10"))
            Assert.True(EscribeCelda(Vista, Primera, "HoraFinal", "05:40"))
            Principal.btnNuevoHorario.PerformClick()
            Dim Segunda = Vista.FocusedRowHandle
            Assert.True(EscribeCelda(Vista, Segunda, "TipoHorario", "Labores"))
            Assert.True(EscribeCelda(Vista, Segunda, "HoraInicial", "05:20"))
            ' Returns to the first row through its code and sets its end to 05:50 while the second
            ' row holds 05:20. The result must be 05100550LAB, which uses the first row's own
            ' start, and not 05200550LAB.
            Assert.True(EscribeCelda(Vista, FilaDe(Vista, "CodigoHorario", "05100540LAB"), "HoraFinal", "05:50"))
            Assert.True(FilaDe(Vista, "CodigoHorario", "05100550LAB") >= 0)
            ' Discards both unsaved rows, so this test leaves nothing in the catalog.
            Principal.btnDescartarHorario.PerformClick()
            Principal.Close()
        End Using
    End Sub

    ' ------------------------------------------------------------------ asignación de horarios

    Private Shared Sub LlenaDias(Vista As GridView, Dias As Integer)
        ' Fills the first Dias rows with 07:30 to 16:30, whose catalog code is 07301630LAB; the
        ' other rows are left empty.
        For i As Integer = 0 To Dias - 1
            Assert.True(EscribeCelda(Vista, i, "HoraInicial", "07:30"))
            Assert.True(EscribeCelda(Vista, i, "HoraFinal", "16:30"))
        Next
    End Sub

    Private Shared Sub AsignaHorario(IdEmpleado As Integer, Nombre As String, Dias As Integer, Mensajes As List(Of String))
        Using Principal = AbrePrincipal()
            ' Mensajes collects the texts from both the outer dialog and the inner one, so callers
            ' can check either result.
            Mensajes.AddRange(ConDialogos(Sub() Principal.BarButtonItem3.PerformClick(),   ' "Asignar horarios"
                New Action(Of Form)(Sub(f)
                                        Dim Asignacion = DirectCast(f, frmAdministracionHorarios)
                                        ' Nombre must be the full name as the grid shows it, that
                                        ' is the name plus " Prueba Plantilla".
                                        Dim Fila = FilaDe(Asignacion.AdvBandedGridView1, "Nombre", Nombre)
                                        ClicCelda(Asignacion.AdvBandedGridView1, Fila, "Nombre")
                                        Asignacion.btnNueva.PerformClick()             ' "Nueva"
                                        ' Sin frecuencia elegida, "Guardar" la toma como Semanal.
                                        LlenaDias(Asignacion.AdvBandedGridView2, Dias)
                                        Mensajes.AddRange(ConDialogos(Sub() Asignacion.btnGuardar.PerformClick(), "OK"))   ' "Guardar"
                                        Asignacion.Close()
                                    End Sub)))
            Principal.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UnHorarioAsignadoDeSeisDiasQuedaEnLaBase()
        Comun.Ingresa()
        Dim Nombre = "Horario" & Unico()
        Dim IdEmpleado = NuevoEmpleado(Nombre, 2)
        Dim Mensajes As New List(Of String)
        AsignaHorario(IdEmpleado, Nombre & " Prueba Plantilla", 6, Mensajes)
        Assert.Contains("Horario agregado", Mensajes)
        ' extract(isodow) numbers Monday 1 through Sunday 7. The test expects the assignment to
        ' start on day 6 and to span 6 days up to FechaTermino.
        Dim Asignacion = Tabla("select IdHorarioAsignacion, Estatus, FrecuenciaRotacion, extract(isodow from FechaInicio) as Dia, datediff(day, FechaInicio, FechaTermino) as Dias from HorariosAsignacion where IdEmpleado = @p0", IdEmpleado)
        Assert.Equal(1, Asignacion.Rows.Count)
        Assert.Equal(1, CInt(Asignacion.Rows(0)("Estatus")))
        Assert.Equal("S", Asignacion.Rows(0)("FrecuenciaRotacion").ToString())
        Assert.Equal(6, CInt(Asignacion.Rows(0)("Dia")))
        Assert.Equal(6, CInt(Asignacion.Rows(0)("Dias")))
        ' Each filled day must produce one HorariosDefinicion row that points to the 07301630LAB
        ' catalog entry, so six in all.
        Assert.Equal(6, CInt(Sql("select count(*) from HorariosDefinicion d inner join HorariosListado l on d.IdHorario = l.IdHorario where d.IdHorarioAsignacion = @p0 and l.CodigoHorario = '07301630LAB'", Asignacion.Rows(0)("IdHorarioAsignacion"))))
    End Sub

    <Fact>
    Public Sub UnHorarioDeMenosDeCincoDiasNoSeGuarda()
        Comun.Ingresa()
        Dim Nombre = "Cuatro" & Unico()
        Dim IdEmpleado = NuevoEmpleado(Nombre, 2)
        Dim Mensajes As New List(Of String)
        AsignaHorario(IdEmpleado, Nombre & " Prueba Plantilla", 4, Mensajes)
        ' Four filled days is below the minimum of five, so the save is refused and no assignment
        ' row is written.
        Assert.Contains("Debe de asignar al menos 5 dias para poder guardar el horario", Mensajes)
        Assert.DoesNotContain("Horario agregado", Mensajes)
        Assert.Equal(0, CInt(Sql("select count(*) from HorariosAsignacion where IdEmpleado = @p0", IdEmpleado)))
    End Sub

    ' ------------------------------------------------------------------ horario desde el expediente

    <Fact>
    Public Sub ElHorarioSeEditaDesdeElExpedienteEligiendoloDelCatalogo()
        Comun.Ingresa()
        Dim IdEmpleado = NuevoEmpleado("Jornada" & Unico(), 2)
        Using Expediente = AbreExpediente(IdEmpleado)
            Expediente.TabPane1.SelectedPage = Expediente.TabNavigationPage3   ' "Horario"
            Dim Vista = Expediente.GridView1
            ' The Horario tab is expected to show six day rows for a new employee.
            Assert.Equal(6, Vista.RowCount)
            For i As Integer = 0 To 4
                ' Copies the loop index into a local declared inside the loop, so each handler
                ' captures its own row number.
                Dim Fila = i
                ConDialogos(Sub() ClicCelda(Vista, Fila, "HorasJornada"),
                    New Action(Of Form)(Sub(f)
                                            Dim Busqueda = DirectCast(f, frmHorariosBusqueda)
                                            Dim Opcion = FilaDe(Busqueda.GridView1, "CodigoHorario", "08001700LAB")
                                            Busqueda.GridView1.FocusedRowHandle = Opcion
                                            ' Double-clicking the focused code in the search form
                                            ' chooses 08001700LAB for the clicked day.
                                            ClicCelda(Busqueda.GridView1, Opcion, "CodigoHorario", Doble:=True)
                                        End Sub))
            Next
            ' 08:00 to 17:00 is shown as 17 - 8 = 9 hours.
            Assert.Equal(9, CInt(Vista.GetRowCellValue(0, "HorasJornada")))
            Assert.True(Expediente.tnGuardarHorarios.Enabled)
            Expediente.tnGuardarHorarios.PerformClick()        ' "Guardar cambios al horario"
            Expediente.Close()
        End Using
        ' Only rows 0 to 4 were given a schedule, so exactly five definitions must be saved; the
        ' sixth row stays unset.
        Assert.Equal(5, CInt(Sql("select count(*) from HorariosDefinicion d inner join HorariosAsignacion a on d.IdHorarioAsignacion = a.IdHorarioAsignacion where a.IdEmpleado = @p0", IdEmpleado)))
    End Sub

    ' ------------------------------------------------------------------ sincronización con nóminas

    <Fact>
    Public Sub LaSincronizacionTraeLosCambiosDeLaNomina()
        Comun.Ingresa()
        Dim Nombre = "Nomina" & Unico()
        ' The next free payroll id is one above the current maximum.
        Dim IdNomina = CInt(Sql("select max(idempleado) + 1 from ctpelletia_del_ba.nom10001"))
        ' A payroll-only employee with department 4. After synchronization it must exist in
        ' Empleados, linked through idempleadonominas.
        Sql("insert into ctpelletia_del_ba.nom10001 (idempleado, codigoempleado, nombre, apellidopaterno, apellidomaterno, nombrelargo, fechanacimiento, sexo, curpi, curpf, rfc, homoclave, fechaalta, estadoempleado, sueldodiario, iddepartamento, idpuesto, telefono) " &
            "values (@p0, '8' || @p2, @p1, 'Desde', 'Nomina', @p1 || ' Desde Nomina', '1991-02-03', 'F', 'DENO', 'MGTRRR01', 'DENO', 'XY1', '2024-02-05', 'A', 410, 4, 8, '4771112233')", IdNomina, Nombre, Unico())
        ' Changes payroll row 1001. The test expects this phone to reach Empleados row 1 after
        ' synchronization.
        Sql("update ctpelletia_del_ba.nom10001 set telefono = '4770001111' where idempleado = 1001")
        Using Principal = AbrePrincipal()
            ' "Importar › Importar desde Nóminas › Obtener" (el botón vive en la vista de archivo)
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Principal.SimpleButton2, {EventArgs.Empty})
            Assert.Equal("Registros obtenidos correctamente", Principal.lblStatus.Caption)
            ' Synchronization must have created the Empleados row and shown it in the main grid.
            Dim IdEmpleado = CInt(Sql("select idempleado from Empleados where idempleadonominas = @p0", IdNomina))
            Assert.True(FilaDe(Principal.GridView1, "idempleado", IdEmpleado) >= 0)
            Principal.Close()
        End Using
        Assert.Equal(4, CInt(Sql("select iddepartamento from Empleados where idempleadonominas = @p0", IdNomina)))
        Assert.Equal("4770001111", Sql("select telefono from Empleados where idempleado = 1").ToString())
    End Sub

End Class
