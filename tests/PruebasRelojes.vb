Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports DX_AdminRelojes

''' <summary>
''' Los relojes checadores: el catálogo de relojes y sus usuarios (frmRelojesAdministracion,
''' frmRelojChecador, frmUsuariosRelojes), el reingreso desde el expediente y las herramientas del
''' reloj en la página Departamentos de frmMain, contra relojes del sustituto hechos por la prueba.
''' </summary>
Public Class PruebasRelojes

    ''' <summary>
    ''' One shared generator for IPs and names, so rows left by earlier runs are unlikely to collide
    ''' with new ones.
    ''' </summary>
    Private Shared ReadOnly Azar As New Random()
    Private Shared _carpeta As String

    ''' <summary>La carpeta de los relojes de estas pruebas; el sustituto la lee en cada conexión.</summary>
    Private Shared Function Carpeta() As String
        ' Created once per process: the folder name carries the process id, and ZKEM_RELOJES
        ' points at it; ArchivoReloj calls this before writing, so the variable is set before any
        ' connection is attempted.
        If _carpeta Is Nothing Then
            _carpeta = Path.Combine(Path.GetTempPath(), "relojes_pruebas_" & Process.GetCurrentProcess().Id)
            Directory.CreateDirectory(_carpeta)
            Environment.SetEnvironmentVariable("ZKEM_RELOJES", _carpeta)
        End If
        Return _carpeta
    End Function

    Private Shared Function NuevaIP() As String
        ' Random.Next excludes its upper bound, so each octet is 1 to 254 and the address always
        ' lies in the 127 loopback range, e.g. 127.14.200.3.
        Return "127." & Azar.Next(1, 255) & "." & Azar.Next(1, 255) & "." & Azar.Next(1, 255)
    End Function

    Private Shared Function Nombre(Prefijo As String) As String
        ' The suffix runs from 100000 to 999998, always six digits, so names differ between tests
        ' with high probability.
        Return Prefijo & " " & Azar.Next(100000, 999999)
    End Function

    ''' <summary>El archivo del reloj con su contenido (usuarios, huellas, registros).</summary>
    Private Shared Function ArchivoReloj(Ip As String, ParamArray Contenido() As Object) As String
        ' The file takes the IP that the clock row stores; its puerto attribute matches the 4370
        ' written by AltaReloj, and each item of Contenido becomes a child element.
        Dim Archivo = Path.Combine(Carpeta(), Ip & ".xml")
        Call New XElement("reloj", New XAttribute("puerto", 4370), Contenido).Save(Archivo)
        Return Archivo
    End Function

    Private Shared Function AltaReloj(Descripcion As String, Ip As String) As Integer
        ' Registers the clock only in the database, with TipoConexion 1, port 4370 and the IP
        ' repeated as NombreDominio; the new IdReloj comes from SCOPE_IDENTITY.
        Return CInt(Sql("insert into RelojesChecadores (Descripcion,TipoConexion,IP,PuertoSerial,Puerto,VelocidadTransferencia,NumeroMaquina,NombreDominio,DifTiempo,LeerDatos,ActualizarDatos) values (@p0,1,@p1,1,4370,115200,1,@p1,0,1,1) SELECT SCOPE_IDENTITY()", Descripcion, Ip))
    End Function

    ''' <summary>Un empleado del departamento (NINGUNO) con una clave de reloj nueva; devuelve la clave.</summary>
    Private Shared Function AltaEmpleado(Nombre As String, Estado As String, ByRef IdEmpleado As Integer) As Integer
        ' Next numeric clave below 90000 taken across both employees and fingerprint users, so it
        ' clashes with neither; e.g. a highest clave of 120 gives 121, and no rows at all give 1.
        Dim Clave = CInt(Sql("select coalesce(max(cast(sUserID as integer)),0) + 1 from (select sUserID from Empleados union all select UserID from UsuariosHuellas) c where cast(sUserID as integer) < 90000"))
        ' The clave goes in as text to both codigoempleado and sUserID, with departamento and
        ' puesto fixed at 1; Estado comes from the test, and the depuration test passes B.
        IdEmpleado = CInt(Sql("insert into Empleados (codigoempleado,nombre,apellidopaterno,apellidomaterno,nombrelargo,fechanacimiento,lugarnacimiento,estadocivil,sexo,estadoempleado,fechaalta,codigopostal,iddepartamento,idpuesto,sUserID) values (@p0,@p1,'RELOJ','PRUEBA',@p2,'1990-01-15','MEXICO','S','M',@p3,'2020-01-01',64000,1,1,@p0) SELECT SCOPE_IDENTITY()",
                              CStr(Clave), Nombre, Nombre & " RELOJ PRUEBA", Estado))
        Return Clave
    End Function

    Private Shared Function AltaHuella(Clave As Integer, Nombre As String) As Integer
        ' One fingerprint row for the clave with origin clock 1; the returned IdUsuario is what
        ' the grid lookups search for.
        Return CInt(Sql("insert into UsuariosHuellas (UserID,Nombre,FingerIndex,Flag,FP,IdRelojOrigen) values (@p0,@p1,6,1,'UExBTlRJTExB',1) SELECT SCOPE_IDENTITY()", CStr(Clave), Nombre))
    End Function

    Private Shared Function Cuenta(Texto As String, ParamArray Valores() As Object) As Integer
        ' The ParamArray is passed on to Sql as a single array.
        Return CInt(Sql(Texto, Valores))
    End Function

    ''' <summary>
    ''' Ejecuta los pasos sobre la ventana modal fuera del aviso del temporizador, para que los
    ''' mensajes que abran los contesten las respuestas que siguen; cierra la ventana al terminar.
    ''' </summary>
    Private Shared Function EnVentana(Of T As Form)(Pasos As Action(Of T)) As Action(Of Form)
        ' The returned action receives the open modal form; BeginInvoke queues the steps on that
        ' form's message loop so they run after the code that reported the form has returned.
        Return Sub(f)
                   f.BeginInvoke(New MethodInvoker(
                       Sub()
                           Try
                               Pasos(DirectCast(f, T))
                           Catch ex As Exception
                               ' An exception thrown here cannot reach the test directly, so it is
                               ' kept for SinErrores.
                               Errores.Add(ex)
                           Finally
                               ' Closing in Finally lets the modal call return even when a step
                               ' fails, so the test never waits on an open window.
                               f.Close()
                           End Try
                       End Sub))
               End Sub
    End Function

    ''' <summary>
    ''' Shared by every test in the class; SinErrores empties it.
    ''' </summary>
    Private Shared ReadOnly Errores As New List(Of Exception)

    Private Shared Sub SinErrores()
        If Errores.Count = 0 Then Exit Sub
        Dim Primero = Errores(0)
        ' Cleared before throwing so the next test does not inherit these errors; only the first
        ' one is rethrown, as the inner exception.
        Errores.Clear()
        Throw New Exception("falló dentro de la ventana", Primero)
    End Sub

    Private Shared Sub DobleClic(Vista As DevExpress.XtraGrid.Views.Grid.GridView, Fila As Integer)
        ' The row is focused first so the double-click acts on it.
        Vista.FocusedRowHandle = Fila
        Dim Tabla = Controles(Vista.GridControl).OfType(Of DataGridView)().First()
        ' OnDoubleClick is protected on Control, so reflection raises the event on the first
        ' DataGridView inside the grid control; in the edit test this opens frmRelojChecador on
        ' the focused clock.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Tabla, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Function Renglon(Vista As DevExpress.XtraGrid.Views.Grid.GridView, Campo As String, Valor As Object) As Integer
        ' Waits until the view has rows, then compares as strings so an integer cell matches an
        ' integer value and DBNull reads as empty; -1 means not found, and callers assert on it.
        Espera(Function() Vista.RowCount > 0)
        For h As Integer = 0 To Vista.RowCount - 1
            If Object.Equals(Convert.ToString(Vista.GetRowCellValue(h, Campo)), Convert.ToString(Valor)) Then Return h
        Next
        Return -1
    End Function

    ''' <summary>Abre el catálogo de relojes como frmNMain ("Catálogos › Relojes"), ejecuta la acción y cierra.</summary>
    Private Shared Sub EnCatalogo(Accion As Action(Of frmRelojesAdministracion))
        Comun.Ingresa()
        Dim Principal As New frmNMain()
        ' frmNMain becomes an MDI container before Show; clicking RecentPinItem7 opens the clock
        ' catalog that CatalogoRelojes then returns.
        Principal.IsMdiContainer = True
        Principal.Show()
        Try
            Principal.RecentPinItem7.PerformClick()
            Dim Catalogo = CatalogoRelojes
            Assert.NotNull(Catalogo)
            Accion(Catalogo)
        Finally
            Principal.Close()
            Principal.Dispose()
            ' Runs after the window is disposed, so a failure inside a modal window still fails
            ' the test without leaving forms open.
            SinErrores()
        End Try
    End Sub

    ''' <summary>
    ''' Deja un departamento con el reloj de la IP, abre frmMain como el inicio, pasa a la página
    ''' Departamentos, hace clic en la celda Reloj del departamento y ejecuta los pasos.
    ''' </summary>
    Private Shared Sub EnHerramientas(Ip As String, Pasos As Action(Of frmMain))
        ' A new clock and a uniquely named department pointing at it, so its row and Reloj cell
        ' can be found by name.
        Dim IdReloj = AltaReloj(Nombre("Reloj"), Ip)
        Dim Departamento = Nombre("DEPTO RELOJ")
        Sql("insert into Departamentos (iddepartamentoNominas,NumeroDepartamento,Descripcion,IdReloj,CCostos) values (0,0,@p0,@p1,0)", Departamento, IdReloj)
        Comun.Ingresa()
        Dim Principal As New frmMain(UsuarioActivo)
        Principal.IsMdiContainer = True
        Principal.Show()
        Try
            ' Al dejar la primera página el programa pregunta si guarda los horarios.
            ConDialogos(Sub() Principal.RibbonControl.SelectedPage = Principal.RibbonPage2, "No")
            ' The department list must show the new department; Renglon returns -1 otherwise.
            Dim Fila = Renglon(Principal.viewDepartamentos, "Departamento", Departamento)
            Assert.True(Fila >= 0, "no está el departamento " & Departamento)
            ' Clicking the Reloj cell must make RibbonPage5 visible, and its buttons are the ones
            ' the steps press.
            ClicCelda(Principal.viewDepartamentos, Fila, "Reloj")
            Assert.True(Principal.RibbonPage5.Visible)
            Pasos(Principal)
        Finally
            ' The caption doubles as the connection state, so a connection the steps left open is
            ' closed before the window goes.
            If Principal.btnConectar.Caption = "Desconectar" Then Principal.btnConectar.PerformClick()
            Principal.Close()
            Principal.Dispose()
            ' Only the department is removed; the clock row stays in RelojesChecadores.
            Sql("delete from Departamentos where Descripcion = @p0", Departamento)
        End Try
    End Sub

    ' ------------------------------------------------------------------ el catálogo

    <Fact>
    Public Sub UnRelojNuevoConIPRepetidaSeRechazaYUnoBuenoSeGuardaYEncolaALosEmpleados()
        Comun.Ingresa()
        Dim Dentro As New List(Of String)
        Dim IpOcupada = NuevaIP()
        ' The first clock takes IpOcupada so the new clock's first save runs into the duplicate-IP
        ' check.
        AltaReloj(Nombre("Reloj"), IpOcupada)
        Dim IdEmpleado As Integer
        ' An employee who must end up queued for the new clock.
        Dim Clave = AltaEmpleado(Nombre("ALTA"), "A", IdEmpleado)
        Dim Descripcion = Nombre("Nuevo")
        Dim IpNueva = NuevaIP()
        Dim Filas As Integer

        EnCatalogo(
            Sub(Catalogo)
                ' EnVentana drives the editor: the first save with the occupied IP must be refused
                ' with the message asserted below, the second with IpNueva must store the clock;
                ' the strings answer the message boxes in order.
                Dentro = ConDialogos(Sub() Catalogo.btnNuevoReloj.PerformClick(),
                            EnVentana(Of frmRelojChecador)(
                                Sub(Reloj)
                                    Reloj.txtDescripcion.Text = Descripcion
                                    Reloj.txtIP.Text = IpOcupada
                                    Reloj.btnGuardar.PerformClick()
                                    Reloj.txtIP.Text = IpNueva
                                    Reloj.btnGuardar.PerformClick()
                                End Sub), "Yes", "OK", "Yes")
                ' Read after the editor closes, so it shows whether the catalog list was
                ' refreshed.
                Filas = Renglon(Catalogo.GridView1, "Descripcion", Descripcion)
            End Sub)

        Assert.Contains("La dirección ip indicada, ya se encuentra asignada a otro reloj", Dentro)
        Dim Nuevo = Tabla("select IdReloj, IP, Puerto from RelojesChecadores where Descripcion = @p0", Descripcion)
        Assert.Equal(1, Nuevo.Rows.Count)
        Assert.Equal(IpNueva, Nuevo.Rows(0)("IP"))
        Assert.Equal(4370, CInt(Nuevo.Rows(0)("Puerto")))
        Assert.True(Filas >= 0, "la lista no se actualizó")
        ' Saving the clock must queue this employee for it exactly once, with Estatus 0.
        Assert.Equal(1, Cuenta("select count(*) from UsuariosRelojRegistro where IdEmpleado = @p0 and IdReloj = @p1 and Estatus = 0", IdEmpleado, Nuevo.Rows(0)("IdReloj")))
    End Sub

    <Fact>
    Public Sub AlEditarUnRelojSeRechazanUnaIPMalFormadaYUnaDescripcionDeOtroReloj()
        Comun.Ingresa()
        Dim Dentro As New List(Of String)
        Dim Uno = Nombre("Reloj"), Otro = Nombre("Reloj")
        Dim IpUno = NuevaIP()
        Dim IdUno = AltaReloj(Uno, IpUno)
        AltaReloj(Otro, NuevaIP())

        EnCatalogo(
            Sub(Catalogo)
                Dim Fila = Renglon(Catalogo.GridView1, "Descripcion", Uno)
                ' Double-clicking the row opens the editor on clock Uno, whose IP must be loaded.
                Dentro = ConDialogos(Sub() DobleClic(Catalogo.GridView1, Fila),
                            EnVentana(Of frmRelojChecador)(
                                Sub(Reloj)
                                    Assert.Equal(IpUno, Reloj.txtIP.Text)
                                    ' Only three octets, so the format check must refuse it.
                                    Reloj.txtIP.Text = "10.0.0"
                                    Reloj.btnGuardar.PerformClick()
                                    Reloj.txtIP.Text = IpUno
                                    ' A valid IP but the other clock's description, so the
                                    ' duplicate-description check must refuse it and the stored
                                    ' row keeps its values.
                                    Reloj.txtDescripcion.Text = Otro
                                    Reloj.btnGuardar.PerformClick()
                                End Sub), "OK", "OK")
            End Sub)

        Assert.Contains("La dirección IP indicada no tiene el formato correcto", Dentro)
        Assert.Contains("La descripción indicada, ya se encuentra asignada a otro reloj", Dentro)
        Assert.Equal(Uno, Sql("select Descripcion from RelojesChecadores where IdReloj = @p0", IdUno))
        Assert.Equal(IpUno, Sql("select IP from RelojesChecadores where IdReloj = @p0", IdUno))
    End Sub

    <Fact>
    Public Sub RegistrarUsuariosEncolaEnCadaRelojALosEmpleadosQueFaltan()
        Comun.Ingresa()
        Dim IdEmpleado As Integer
        AltaEmpleado(Nombre("REGISTRO"), "A", IdEmpleado)
        ' Queue size before the click, compared with the count reported in the final message.
        Dim Antes = Cuenta("select count(*) from UsuariosRelojRegistro")

        Dim Mensajes As New List(Of String)
        EnCatalogo(Sub(Catalogo) Mensajes = ConDialogos(Sub() Catalogo.btnRegistrarUsuarios.PerformClick(), "OK"))

        ' The message reports how many rows were queued, and the number must equal the table's
        ' growth, e.g. three clocks with only this employee missing gives 3.
        Dim Aviso = Regex.Match(String.Join("|", Mensajes), "Se realizaron (\d+) registros")
        Assert.True(Aviso.Success, String.Join("|", Mensajes))
        Assert.Equal(Cuenta("select count(*) from UsuariosRelojRegistro") - Antes, CInt(Aviso.Groups(1).Value))
        ' The new employee is queued once on every clock.
        Assert.Equal(Cuenta("select count(*) from RelojesChecadores"), Cuenta("select count(*) from UsuariosRelojRegistro where IdEmpleado = @p0 and Estatus = 0", IdEmpleado))
    End Sub

    <Fact>
    Public Sub DepurarEncolaLaBajaDeLosUsuariosDeEmpleadosDadosDeBaja()
        Comun.Ingresa()
        Dim IdEmpleado As Integer
        Dim Persona = Nombre("BAJA")
        ' Estado B plus a fingerprint row make this employee a target of the depuration.
        Dim Clave = AltaEmpleado(Persona, "B", IdEmpleado)
        AltaHuella(Clave, Persona)

        Dim Mensajes As New List(Of String)
        EnCatalogo(Sub(Catalogo) Mensajes = ConDialogos(Sub() Catalogo.btnDepurar.PerformClick(), "Yes", "OK"))

        ' The first message, the confirmation answered Yes, mentions users of employees con baja.
        Assert.Contains("usuarios de empleados con baja", Mensajes(0))
        Assert.Contains("Los registros de usuarios han sido depurados correctamente", Mensajes)
        ' The deletion is queued once per clock, the fingerprint row goes and the employee's
        ' sUserID is reset to "0".
        Assert.Equal(Cuenta("select count(*) from RelojesChecadores"), Cuenta("select count(*) from UsuariosRelojEliminar where UserID = @p0 and Estatus = 0", CStr(Clave)))
        Assert.Equal(0, Cuenta("select count(*) from UsuariosHuellas where UserID = @p0", CStr(Clave)))
        Assert.Equal("0", Sql("select sUserID from Empleados where idempleado = @p0", IdEmpleado))
    End Sub

    <Fact>
    Public Sub EliminarUnUsuarioDelDetalleLoQuitaDeLaBaseYEncolaSuBaja()
        Comun.Ingresa()
        Dim Dentro As New List(Of String)
        Dim IdEmpleado As Integer
        Dim Persona = Nombre("DETALLE")
        Dim Clave = AltaEmpleado(Persona, "A", IdEmpleado)
        Dim IdUsuario = AltaHuella(Clave, Persona)
        ' Registration and control rows on every clock with Estatus 1, so the test can check that
        ' deleting the user removes them.
        Sql("insert into UsuariosRelojRegistro (IdEmpleado,IdReloj,Estatus) select @p0, IdReloj, 1 from RelojesChecadores", IdEmpleado)
        Sql("insert into ControlHuellas (IdUsuario,IdReloj,Estatus) select @p0, IdReloj, 1 from RelojesChecadores", IdUsuario)
        Dim Queda As Integer = 0

        EnCatalogo(
            Sub(Catalogo)
                Dentro = ConDialogos(Sub() Catalogo.btnUsuarios.PerformClick(),
                            EnVentana(Of frmUsuariosRelojes)(
                                Sub(Usuarios)
                                    Dim Fila = Renglon(Usuarios.GridView1, "IdUsuario", IdUsuario)
                                    ' Clicking the Nombre cell selects the user's row before
                                    ' deleting.
                                    ClicCelda(Usuarios.GridView1, Fila, "Nombre")
                                    Usuarios.btnEliminar.PerformClick()
                                    ' -1 after deleting shows the grid no longer lists the user.
                                    Queda = Renglon(Usuarios.GridView1, "IdUsuario", IdUsuario)
                                End Sub), "Yes")
            End Sub)

        Assert.Contains(Dentro, Function(m) m.StartsWith("Se eliminara el usuario seleccionado de todos los relojes checadores"))
        Assert.Equal(-1, Queda)
        ' One queued deletion per clock carrying both the user id and the clave.
        Assert.Equal(Cuenta("select count(*) from RelojesChecadores"), Cuenta("select count(*) from UsuariosRelojEliminar where IdUsuario = @p0 and UserID = @p1 and Estatus = 0", IdUsuario, CStr(Clave)))
        Assert.Equal(0, Cuenta("select count(*) from UsuariosHuellas where IdUsuario = @p0", IdUsuario))
        Assert.Equal(0, Cuenta("select count(*) from ControlHuellas where IdUsuario = @p0", IdUsuario))
        Assert.Equal(0, Cuenta("select count(*) from UsuariosRelojRegistro where IdEmpleado = @p0", IdEmpleado))
    End Sub

    <Fact>
    Public Sub ResetearUnUsuarioSinEmpleadoAvisaQueNoSePuedeRegistrar()
        Comun.Ingresa()
        Dim Dentro As New List(Of String)
        ' Five thousand above the highest fingerprint clave, e.g. 120 gives 5121, so the user has
        ' no employee; the test relies on no employee holding that clave.
        Dim Clave = CInt(Sql("select coalesce(max(cast(UserID as integer)),0) + 1 from UsuariosHuellas where cast(UserID as integer) < 90000")) + 5000
        Dim IdUsuario = AltaHuella(Clave, Nombre("HUERFANO"))

        EnCatalogo(
            Sub(Catalogo)
                Dentro = ConDialogos(Sub() Catalogo.btnUsuarios.PerformClick(),
                            EnVentana(Of frmUsuariosRelojes)(
                                Sub(Usuarios)
                                    ClicCelda(Usuarios.GridView1, Renglon(Usuarios.GridView1, "IdUsuario", IdUsuario), "Nombre")
                                    Usuarios.btnResetear.PerformClick()
                                End Sub), "Yes", "OK")
            End Sub)

        Assert.Contains("No se pudo realizar el registro del usuario ya que no se encuentra asignado a ningún empleado", Dentro)
        ' The refused reset leaves the fingerprint row in place.
        Assert.Equal(1, Cuenta("select count(*) from UsuariosHuellas where IdUsuario = @p0", IdUsuario))
    End Sub

    <Fact>
    Public Sub ResetearUnUsuarioEncolaSuBajaYLoVuelveARegistrar()
        Comun.Ingresa()
        Dim IdEmpleado As Integer
        Dim Persona = Nombre("RESET")
        Dim Clave = AltaEmpleado(Persona, "A", IdEmpleado)
        Dim IdUsuario = AltaHuella(Clave, Persona)

        EnCatalogo(
            Sub(Catalogo)
                ConDialogos(Sub() Catalogo.btnUsuarios.PerformClick(),
                            EnVentana(Of frmUsuariosRelojes)(
                                Sub(Usuarios)
                                    ClicCelda(Usuarios.GridView1, Renglon(Usuarios.GridView1, "IdUsuario", IdUsuario), "Nombre")
                                    Usuarios.btnResetear.PerformClick()
                                End Sub), "Yes")
            End Sub)

        ' Reset must queue a deletion and a fresh registration on every clock, and remove the
        ' fingerprint row.
        Dim Relojes = Cuenta("select count(*) from RelojesChecadores")
        Assert.Equal(Relojes, Cuenta("select count(*) from UsuariosRelojEliminar where IdUsuario = @p0 and UserID = @p1 and Estatus = 0", IdUsuario, CStr(Clave)))
        Assert.Equal(0, Cuenta("select count(*) from UsuariosHuellas where IdUsuario = @p0", IdUsuario))
        Assert.Equal(Relojes, Cuenta("select count(*) from UsuariosRelojRegistro where IdEmpleado = @p0 and Estatus = 0", IdEmpleado))
    End Sub

    <Fact>
    Public Sub ReingresarDesdeElExpedienteEliminaLasHuellasYEncolaLaBajaEnCadaReloj()
        Comun.Ingresa()
        Dim IdEmpleado As Integer
        Dim Persona = Nombre("EXPEDIENTE")
        Dim Clave = AltaEmpleado(Persona, "A", IdEmpleado)
        Dim IdUsuario = AltaHuella(Clave, Persona)
        ' Registrations with Estatus 1 on every clock, which the reingreso must clear.
        Sql("insert into UsuariosRelojRegistro (IdEmpleado,IdReloj,Estatus) select @p0, IdReloj, 1 from RelojesChecadores", IdEmpleado)

        Using Expediente As New frmExpediente()
            ' IdEmpleado is set before Show so the expediente opens on this employee.
            Expediente.IdEmpleado = IdEmpleado
            Expediente.Show()
            ' The reingreso button must be enabled for this employee before it is pressed.
            Assert.True(Expediente.btnReingresa2.Enabled)
            Expediente.btnReingresa2.PerformClick()
            Expediente.Close()
        End Using

        Assert.Equal(Cuenta("select count(*) from RelojesChecadores"), Cuenta("select count(*) from UsuariosRelojEliminar where IdUsuario = @p0 and Estatus = 0", IdUsuario))
        Assert.Equal(0, Cuenta("select count(*) from UsuariosHuellas where IdUsuario = @p0", IdUsuario))
        ' Afterwards no registration row of the employee has an Estatus other than 0.
        Assert.Equal(0, Cuenta("select count(*) from UsuariosRelojRegistro where IdEmpleado = @p0 and Estatus <> 0", IdEmpleado))
    End Sub

    ' ------------------------------------------------------------------ el dispositivo

    <Fact>
    Public Sub EstablecerLaHoraYLeerlaDevuelveLaHoraEstablecida()
        Dim Ip = NuevaIP()
        ' A clock file with no users or records is enough to connect.
        ArchivoReloj(Ip)
        Dim Mensajes As New List(Of String)
        Dim Conectado As String = "", Leida As String = "", Estado As String = ""

        EnHerramientas(Ip,
            Sub(Principal)
                ' No answers are given, and the Assert.Empty below requires that connecting and
                ' setting the time raise no dialog at all.
                Mensajes.AddRange(ConDialogos(Sub() Principal.btnConectar.PerformClick()))
                Conectado = Principal.btnConectar.Caption
                ' A fixed time with nonzero seconds, so a misplaced field shows up in the
                ' comparison.
                Principal.dateHoraActual.EditValue = New Date(2024, 3, 5, 10, 20, 30)
                Mensajes.AddRange(ConDialogos(Sub() Principal.btnEstablecerTiempo.PerformClick()))
                Estado = Principal.lblStatus.Caption
                Leida = Principal.lblHoraActual.Caption
            End Sub)

        Assert.Empty(Mensajes)
        Assert.Equal("Desconectar", Conectado)
        Assert.Equal("Se establecio la hora", Estado)
        ' The label reads day/month/year hours:minutes:seconds, so group 3 is the year, group 2
        ' the month and group 1 the day.
        Dim Hora = Regex.Match(Leida, "^Hora del dispositivo: (\d+)/(\d+)/(\d+) (\d+):(\d+):(\d+)$")
        Assert.True(Hora.Success, Leida)
        Dim Valor As New Date(CInt(Hora.Groups(3).Value), CInt(Hora.Groups(2).Value), CInt(Hora.Groups(1).Value), CInt(Hora.Groups(4).Value), CInt(Hora.Groups(5).Value), CInt(Hora.Groups(6).Value))
        ' The time read back may trail the one set by up to five seconds but never precede it.
        Assert.InRange((Valor - New Date(2024, 3, 5, 10, 20, 30)).TotalSeconds, 0, 5)
    End Sub

    <Fact>
    Public Sub ConectarAUnaIPSinRelojAvisaQueNoSePudoConectar()
        Dim Mensajes As New List(Of String)
        Dim Caption As String = ""

        ' The database lists the clock but no file exists for this IP, so connecting must fail.
        EnHerramientas(NuevaIP(),
            Sub(Principal)
                Mensajes = ConDialogos(Sub() Principal.btnConectar.PerformClick(), "OK")
                Caption = Principal.btnConectar.Caption
            End Sub)

        ' Exactly one message, and the caption stays Conectar.
        Assert.Equal(New String() {"No se pudo conectar al reloj"}, Mensajes.ToArray())
        Assert.Equal("Conectar", Caption)
    End Sub

    <Fact>
    Public Sub ApagarElRelojLoDejaApagadoYLaPantallaDesconectada()
        Dim Ip = NuevaIP()
        ' The file path is kept to read the encendido attribute back after the shutdown.
        Dim Archivo = ArchivoReloj(Ip)
        Dim Estado As String = "", Caption As String = ""
        Dim Habilitado As Boolean = True

        EnHerramientas(Ip,
            Sub(Principal)
                Principal.btnConectar.PerformClick()
                Principal.btnApagar.PerformClick()
                Estado = Principal.lblStatus.Caption
                Caption = Principal.btnConectar.Caption
                ' Read while the window is still open; after the shutdown the log button must be
                ' disabled.
                Habilitado = Principal.btnEliminaLog.Enabled
            End Sub)

        Assert.Equal("El dispositivo se apagó", Estado)
        Assert.Equal("Conectar", Caption)
        Assert.False(Habilitado)
        ' The shutdown must be written to the clock file as encendido="0".
        Assert.Equal("0", XDocument.Load(Archivo).Root.Attribute("encendido").Value)
    End Sub

    <Fact>
    Public Sub EliminarLasChecadasVaciaElRegistroDelReloj()
        Dim Ip = NuevaIP()
        ' One user and two records belonging to that user.
        Dim Archivo = ArchivoReloj(Ip,
            New XElement("usuario", New XAttribute("id", "7"), New XAttribute("nombre", "ANA")),
            New XElement("registro", New XAttribute("usuario", "7"), New XAttribute("fecha", "2024-05-02 08:01:00")),
            New XElement("registro", New XAttribute("usuario", "7"), New XAttribute("fecha", "2024-05-02 18:03:00")))
        Dim Mensajes As New List(Of String)
        Dim Estado As String = ""

        EnHerramientas(Ip,
            Sub(Principal)
                Principal.btnConectar.PerformClick()
                ' The single confirmation is answered Yes.
                Mensajes = ConDialogos(Sub() Principal.btnEliminaLog.PerformClick(), "Yes")
                Estado = Principal.lblStatus.Caption
            End Sub)

        Assert.Equal(New String() {"Se eliminaran todas las checadas registradas en el reloj, ¿Continuar?"}, Mensajes.ToArray())
        Assert.Equal("Se eliminaron todas las checadas registradas en el reloj", Estado)
        Dim Reloj = XDocument.Load(Archivo).Root
        ' Deleting the log removes every record but leaves the user in place.
        Assert.Empty(Reloj.Elements("registro"))
        Assert.Single(Reloj.Elements("usuario"))
    End Sub

End Class
