Imports DX_AdminRelojes
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' La lista de asistencia: calculo, semana, filtros, descansos y permisos, cierre del periodo,
''' autorizaciones, avisos de autorizaciones pendientes y el tablero de inicio. Cada prueba da de
''' alta sus empleados con horario y pone sus checadas en la tabla Checadas.
''' </summary>
Public Class PruebasAsistencia

    ' ---------------------------------------------------------------------------------------
    ' Datos de las pruebas
    ' ---------------------------------------------------------------------------------------

    ''' <summary>Primer sabado del mes: las semanas de la lista van de sabado a viernes.</summary>
    Private Shared Function Sabado(Anio As Integer, Mes As Integer) As Date
        ' Starts on day 1 and steps forward at most six days; for March 2004, whose 1st is a
        ' Monday, it returns the 6th, so that week runs from 6 to 12 March.
        Dim Dia As New Date(Anio, Mes, 1)
        While Dia.DayOfWeek <> DayOfWeek.Saturday
            Dia = Dia.AddDays(1)
        End While
        Return Dia
    End Function

    ''' <summary>
    ''' Alta de un empleado activo con clave de reloj y horario de lunes a viernes de 9 a 18 con
    ''' comida de 14 a 15 y sabado de 9 a 14, vigente desde Desde.
    ''' </summary>
    Private Shared Function NuevoEmpleado(Nombre As String, Departamento As Integer, Desde As Date) As Integer
        ' Inserts the employee and reads its new key through SCOPE_IDENTITY in the same batch;
        ' fechaalta is a year before Desde, so the hire date comes before every day the tests
        ' check.
        Dim Id As Integer = CInt(Sql("insert into Empleados (nombre, apellidopaterno, apellidomaterno, nombrelargo, fechaalta, iddepartamento, idpuesto, estadoempleado, TieneHorario) " &
                                     "values (@p0, 'Prueba', 'Asistencia', @p1, @p2, @p3, 3, 'A', 1); select SCOPE_IDENTITY()",
                                     Nombre, Nombre & " Prueba Asistencia", Desde.AddYears(-1), Departamento))
        ' The clock id is 70000 plus the new key, so key 125 gives "70125"; Checa copies sUserID
        ' into Checadas.UserID, which is how each check is tied to this employee.
        Sql("update Empleados set codigoempleado = @p1, sUserID = @p1 where idempleado = @p0", Id, (70000 + Id).ToString())
        ' One assignment row per employee, in effect from Desde; its key ties the day-by-day
        ' schedule rows inserted next to this assignment.
        Dim Asignacion As Integer = CInt(Sql("insert into HorariosAsignacion (IdEmpleado, OrdenAplicacion, FechaInicio, Estatus, FrecuenciaRotacion, HorarioAlimentos) " &
                                             "values (@p0, 1, @p1, 1, 'S', 3); select SCOPE_IDENTITY()", Id, Desde))
        ' Days 1 to 5 each get schedules 1 and 3, ten rows, and day 6 gets schedule 2, eleven rows
        ' in all; Sunday gets none, and the tests expect it to show as Descanso.
        Sql("insert into HorariosDefinicion (IdHorarioAsignacion, IdHorario, DiaSemana) " &
            "select @p0, h, d from generate_series(1, 5) d cross join (values (1), (3)) x(h) union all select @p0, 2, 6", Asignacion)
        Return Id
    End Function

    ''' <summary>Checadas del empleado en el reloj de oficinas, un dia, a las horas dadas ("08:55").</summary>
    Private Shared Sub Checa(IdEmpleado As Integer, Dia As Date, ParamArray Horas() As String)
        ' Each time becomes one Checadas row on clock 1 at Dia's date plus that time, so "09:25"
        ' on a Monday gives that Monday at 09:25. The insert selects from Empleados, so an unknown
        ' IdEmpleado inserts nothing instead of failing.
        For Each Hora In Horas
            Sql("insert into Checadas (IdReloj, UserID, FechaHora, TipoVerificacion, EstadoChecada, WorkCode) " &
                "select 1, sUserID, @p1, 1, 0, 0 from Empleados where idempleado = @p0", IdEmpleado, Dia.Date.Add(TimeSpan.Parse(Hora)))
        Next
    End Sub

    Private Shared Sub Calcula(Inicio As Date, IdEmpleado As Integer)
        ' Runs the stored procedure over the seven days from Inicio to Inicio + 6 for one employee
        ' only; tests call it once their checks are in place, and again after adding more.
        Sql("select sp_ListaAsistencia_Procesa(@p0, @p1, @p2)", Inicio.Date, Inicio.Date.AddDays(6), IdEmpleado)
    End Sub

    ''' <summary>Deja a los empleados de la prueba fuera de las listas de las demas.</summary>
    Private Shared Sub DaDeBaja(ParamArray Ids() As Integer)
        ' Marking employees 'B' leaves their rows in place but keeps them out of counts such as
        ' the active-employee total in ElTableroDelGerenteMuestraSoloSusDepartamentos.
        For Each Id In Ids
            Sql("update Empleados set estadoempleado = 'B' where idempleado = @p0", Id)
        Next
    End Sub

    Private Shared Function Sufijo() As String
        ' Six hex characters of a new GUID, so names from repeated runs rarely collide when rows
        ' are looked up by nombrelargo.
        Return Guid.NewGuid().ToString("N").Substring(0, 6)
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Manejo de las ventanas como lo hace el usuario
    ' ---------------------------------------------------------------------------------------

    ''' <summary>La fila de la cuadricula cuyo campo tiene el valor dado; -1 si no esta.</summary>
    Private Shared Function FilaDe(Vista As GridView, Campo As String, Valor As Object) As Integer
        ' Walks visible positions but returns the row handle, since GetRowCellValue and ClicCelda
        ' take handles; group rows count in RowCount too.
        For i As Integer = 0 To Vista.RowCount - 1
            Dim h = Vista.GetVisibleRowHandle(i)
            ' Both sides are compared as text, so an Integer key matches a cell that holds the
            ' same number in another numeric type, and a Nothing value becomes an empty string.
            If Object.Equals(CStr(Vista.GetRowCellValue(h, Campo) & ""), CStr(Valor)) Then Return h
        Next
        Return -1
    End Function

    Private Shared Function Semana(Lista As frmListaAsistencia, IdEmpleado As Integer) As String()
        Dim Vista = Lista.AdvBandedGridView1
        ' Fails the test at once instead of returning -1, because every caller needs the
        ' employee's row.
        Dim h = FilaDe(Vista, "idempleado", IdEmpleado)
        Assert.True(h >= 0, "el empleado " & IdEmpleado & " no esta en la lista")
        ' Columns dia1 to dia7 become indexes 0 to 6, Saturday to Friday; dia4, the Tuesday, is
        ' therefore element 3.
        Return Enumerable.Range(1, 7).Select(Function(d) CStr(Vista.GetRowCellValue(h, "dia" & d) & "")).ToArray()
    End Function

    Private Shared Function AbreLista(Inicio As Date, Estatus As Integer, Optional IdPeriodo As Integer = 0) As frmListaAsistencia
        ' The properties are set before Show, so they are in place when the form loads; IdPeriodo
        ' stays 0 when the test has no period row for that week.
        Dim Lista As New frmListaAsistencia With {.IdPeriodo = IdPeriodo, .FechaInicial = Inicio, .FechaFinal = Inicio.AddDays(6), .Estatus = Estatus}
        Lista.Show()
        Application.DoEvents()
        Return Lista
    End Function

    Private Shared Function Abierta(Of T As Form)() As T
        ' Takes the most recently opened form of that type, or Nothing when none is open; the
        ' permission tests rely on that Nothing.
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    Private Shared Sub Cierra(ParamArray Ventanas() As Form)
        For Each v In Ventanas
            ' Skips Nothing and disposed forms, so Finally blocks can pass forms that a failing
            ' test never created or that are already closed.
            If v IsNot Nothing AndAlso Not v.IsDisposed Then v.Close()
        Next
        ' Pumps messages once so the closing is processed before the cleanup SQL runs.
        Application.DoEvents()
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Nuevo calculo
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub NuevoCalculoCierraElPeriodoActivoYCalculaElSiguiente()
        Comun.Ingresa("ADMINISTRADOR")
        ' Assumes one period with Estatus 0; ExecuteScalar takes the first row if there are
        ' several, and CInt of no row gives 0.
        Dim Activo As Integer = CInt(Sql("select IdPeriodo from ListaAsistenciaPeriodos where Estatus = 0"))
        ' Any period the run creates gets a larger id, so the cleanup deletes every id above this
        ' one.
        Dim Ultimo As Integer = CInt(Sql("select max(IdPeriodo) from ListaAsistenciaPeriodos"))
        ' The new period is expected to begin the day after the latest one ends, so a period
        ' ending on a Friday gives the next Saturday; the employee's schedule starts that same
        ' day.
        Dim Siguiente As Date = CDate(Sql("select max(FechaFinal) from ListaAsistenciaPeriodos")).Date.AddDays(1)
        Dim Emp = NuevoEmpleado("Nuevo Calculo " & Sufijo(), 2, Siguiente)
        ' Asegura que el periodo activo ya tenga lista calculada.
        Sql("insert into ListaAsistencia (IdEmpleado, Fecha, MotivoAusencia, TipoIncidente) select @p0, FechaInicial::date, 'D', 0 from ListaAsistenciaPeriodos where IdPeriodo = @p1", Emp, Activo)
        ' El primer dia del periodo nuevo (sabado) el empleado llega a las 9:20.
        Checa(Emp, Siguiente, "09:20", "14:01")
        Dim Principal As frmMain = Nothing
        Dim Lista As frmListaAsistencia = Nothing
        Try
            Principal = New frmMain(UsuarioActivo)
            Principal.Show()
            Application.DoEvents()
            ' The single "Yes" confirms closing the active period; ConDialogos closes any later
            ' modal window unanswered.
            Dim Mensajes = ConDialogos(Sub() Principal.RecentPinItem5.PerformClick(), "Yes")
            Assert.Contains("El periodo " & Activo & " esta activo, ¿Deseas cerrarlo?", Mensajes)
            Assert.Equal(1, CInt(Sql("select Estatus from ListaAsistenciaPeriodos where IdPeriodo = @p0", Activo)))
            Dim Nuevo As Integer = CInt(Sql("select IdPeriodo from ListaAsistenciaPeriodos where Estatus = 0"))
            Assert.True(Nuevo > Ultimo)
            Assert.Equal(Siguiente, CDate(Sql("select FechaInicial from ListaAsistenciaPeriodos where IdPeriodo = @p0", Nuevo)).Date)
            Lista = Abierta(Of frmListaAsistencia)()
            Assert.NotNull(Lista)
            Dim Dias = Semana(Lista, Emp)
            ' 09:20 against the 09:00 start gives 20 minutes late on the first day.
            Assert.Equal("Retardo 20 min", Dias(0))
            ' Once the calculation is done, the status bar is expected to read "Listo".
            Assert.Equal("Listo", Principal.lblStatus.Caption)
        Finally
            Cierra(Lista, Principal)
            ' Deja los periodos como estaban para las demas pruebas.
            Sql("delete from ListaAsistenciaPeriodos where IdPeriodo > @p0", Ultimo)
            ' Reopens the original period so later tests still find it as the active one.
            Sql("update ListaAsistenciaPeriodos set Estatus = 0 where IdPeriodo = @p0", Activo)
            ' Removes the employee's list rows, including the one inserted for the active period,
            ' before marking the employee as a baja.
            Sql("delete from ListaAsistencia where IdEmpleado = @p0", Emp)
            DaDeBaja(Emp)
        End Try
    End Sub

    <Fact>
    Public Sub NuevoCalculoSinPermisoDeEjecucionNoHaceNada()
        ' GERENTE lacks the permission to run this option, so the click must stop before any
        ' confirmation appears.
        Comun.Ingresa("GERENTE")
        Dim Activo As Integer = CInt(Sql("select IdPeriodo from ListaAsistenciaPeriodos where Estatus = 0"))
        Dim Principal As frmMain = Nothing
        Try
            Principal = New frmMain(UsuarioActivo)
            Principal.Show()
            Application.DoEvents()
            Dim Mensajes = ConDialogos(Sub() Principal.RecentPinItem5.PerformClick())
            ' No modal window may open at all, since ConDialogos records the text of each one it
            ' sees.
            Assert.Empty(Mensajes)
            Assert.Equal("No tiene privilegios para ejecutar esta opción", Principal.lblStatus.Caption)
            ' The active period must keep Estatus 0.
            Assert.Equal(0, CInt(Sql("select Estatus from ListaAsistenciaPeriodos where IdPeriodo = @p0", Activo)))
            Assert.Null(Abierta(Of frmListaAsistencia)())
        Finally
            Cierra(Principal)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Semana de la lista desde la ventana principal
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub LaSemanaDelPeriodoMuestraCadaDiaSegunLasChecadas()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Inicio = Sabado(2004, 3)
        Dim Emp = NuevoEmpleado("Semana " & Sufijo(), 2, Inicio)
        Checa(Emp, Inicio, "08:55", "14:02")                              ' sabado
        Checa(Emp, Inicio.AddDays(2), "09:25", "14:00", "15:00", "18:05") ' lunes
        Checa(Emp, Inicio.AddDays(4), "08:50", "14:00", "15:00", "19:10") ' miercoles
        Checa(Emp, Inicio.AddDays(5), "08:58", "18:01")                   ' jueves
        Checa(Emp, Inicio.AddDays(6), "09:40", "18:00")                   ' viernes
        ' Computed before the period row exists; the list opened below shows these results.
        Calcula(Inicio, Emp)
        ' The period row is what makes this week appear in frmMain's GridView2.
        Dim Periodo As Integer = CInt(Sql("insert into ListaAsistenciaPeriodos (FechaInicial, FechaFinal, Estatus, Enviado) values (@p0, @p1, 1, 1); select SCOPE_IDENTITY()", Inicio, Inicio.AddDays(6)))
        Dim Principal As frmMain = Nothing
        Dim Lista As frmListaAsistencia = Nothing
        Try
            Principal = New frmMain(UsuarioActivo)
            Principal.Show()
            Application.DoEvents()
            ' Finds the new period's row by id; clicking its FechaInicial cell is how the user
            ' opens that week's list.
            Dim h = FilaDe(Principal.GridView2, "IdPeriodo", Periodo)
            Assert.True(h >= 0)
            ClicCelda(Principal.GridView2, h, "FechaInicial")
            Lista = Abierta(Of frmListaAsistencia)()
            Assert.NotNull(Lista)
            ' For Sabado(2004, 3), 6 March, this reads "Semana del 6 al 12 de Marzo de 2004".
            Assert.Equal("Semana del " & Inicio.Day & " al " & Inicio.AddDays(6).Day & " de Marzo de 2004", Lista.AdvBandedGridView1.ViewCaption)
            ' Saturday 08:55–14:02 attends; Sunday has no schedule; Monday 09:25 is 25 minutes
            ' late; Tuesday has no checks; Wednesday leaves at 19:10, 70 minutes after 18:00,
            ' expected as "H. Extra 1:00"; Thursday 08:58–18:01 attends without lunch checks;
            ' Friday 09:40 is 40 minutes late.
            Assert.Equal({"Asistencia", "Descanso", "Retardo 25 min", "Falta", "H. Extra 1:00", "Asistencia", "Retardo 40 min"}, Semana(Lista, Emp))

            ' El martes se corrige con la checada que faltaba y la lista se actualiza.
            Checa(Emp, Inicio.AddDays(3), "08:59", "18:02")
            ' The new checks count only after recalculating, which must happen before
            ' btnActualizar reloads the grid.
            Calcula(Inicio, Emp)
            Lista.btnActualizar.PerformClick()
            ' Index 3 is the Tuesday, now 08:59 to 18:02.
            Assert.Equal("Asistencia", Semana(Lista, Emp)(3))
        Finally
            Cierra(Lista, Principal)
            Sql("delete from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)
            DaDeBaja(Emp)
        End Try
    End Sub

    <Fact>
    Public Sub LaListaCerradaDejaLaSolicitudDeRecargaALaSiguiente()
        Comun.Ingresa("ADMINISTRADOR")
        ' Rows(0) throws when no period is active, so the test fails during setup.
        Dim Activo = Tabla("select IdPeriodo, FechaInicial from ListaAsistenciaPeriodos where Estatus = 0").Rows(0)
        Dim Lista = AbreLista(CDate(Activo("FechaInicial")).Date, 0, CInt(Activo("IdPeriodo")))
        ' The active period's list runs Timer1; the shorter interval lets it tick several times
        ' during the one-second wait below.
        Assert.True(Lista.Timer1.Enabled)
        Lista.Timer1.Interval = 200
        ' The form is closed before the request row exists, so only a timer still running after
        ' closing could act on it.
        Cierra(Lista)
        ' One ListaAsistenciaEstado row for the logged-in user stands for a reload request.
        Sql("insert into ListaAsistenciaEstado (IdUsuario) select IdUsuario from Usuarios where Usuario = @p0", UsuarioActivo)
        Try
            ' Pumps messages for a full second whatever happens, about five ticks at 200 ms.
            Espera(Function() False, 1000)
            ' The row must still be there, left for the next list that opens.
            Assert.Equal(1, CInt(Sql("select count(*) from ListaAsistenciaEstado l inner join Usuarios u on l.IdUsuario = u.IdUsuario where u.Usuario = @p0", UsuarioActivo)))
        Finally
            ' Runs even when an assertion fails, so the request does not linger for later tests.
            Sql("delete from ListaAsistenciaEstado where IdUsuario in (select IdUsuario from Usuarios where Usuario = @p0)", UsuarioActivo)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Filtros (la lista abierta desde frmNMain)
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElFiltroDeInasistenciasDejaSoloLasFaltas()
        Comun.Ingresa("ADMINISTRADOR")
        ' Sabado(2004, 4) gives 3 April 2004; each test takes a different month so the weeks do
        ' not overlap.
        Dim Inicio = Sabado(2004, 4)
        Dim Falta = NuevoEmpleado("Con Falta " & Sufijo(), 2, Inicio)
        Dim Cumple = NuevoEmpleado("Sin Falta " & Sufijo(), 2, Inicio)
        ' Day 1, the Sunday, is skipped for both; Saturday gets 08:55–14:00 and weekdays
        ' 08:55–18:03. Falta also misses d = 3, its Tuesday, so only Falta has an absence.
        For d As Integer = 0 To 6
            If d = 1 Then Continue For
            Dim Horas = If(d = 0, {"08:55", "14:00"}, {"08:55", "18:03"})
            Checa(Cumple, Inicio.AddDays(d), Horas)
            If d <> 3 Then Checa(Falta, Inicio.AddDays(d), Horas)
        Next
        Calcula(Inicio, Falta)
        Calcula(Inicio, Cumple)
        Dim Periodo As Integer = CInt(Sql("insert into ListaAsistenciaPeriodos (FechaInicial, FechaFinal, Estatus, Enviado) values (@p0, @p1, 1, 1); select SCOPE_IDENTITY()", Inicio, Inicio.AddDays(6)))
        Dim Principal As frmNMain = Nothing
        Dim Lista As frmListaAsistencia = Nothing
        Try
            ' frmNMain is made an MDI container before Show; the list it opens is then read from
            ' ListaAsistencia, not from the open forms.
            Principal = New frmNMain()
            Principal.IsMdiContainer = True
            Principal.Show()
            Application.DoEvents()
            Dim h = FilaDe(Principal.GridView2, "IdPeriodo", Periodo)
            Assert.True(h >= 0)
            ClicCelda(Principal.GridView2, h, "FechaInicial")
            Lista = ListaAsistencia
            Assert.NotNull(Lista)
            Dim Vista = Lista.AdvBandedGridView1
            Assert.True(FilaDe(Vista, "idempleado", Cumple) >= 0)

            ' The faltas filter should keep Falta and hide Cumple.
            Lista.chFaltas.PerformClick()
            Assert.True(Lista.chFaltas.Checked)
            Assert.True(FilaDe(Vista, "idempleado", Falta) >= 0)
            Assert.Equal(-1, FilaDe(Vista, "idempleado", Cumple))
            ' Every data row left must show "Falta" on one of its seven days, searched in the days
            ' joined with "|".
            For i As Integer = 0 To Vista.RowCount - 1
                Dim f = Vista.GetVisibleRowHandle(i)
                If f < 0 Then Continue For ' fila de grupo (departamento)
                Assert.Contains("Falta", String.Join("|", Enumerable.Range(1, 7).Select(Function(d) CStr(Vista.GetRowCellValue(f, "dia" & d) & ""))))
            Next

            ' Otro filtro desmarca el anterior y filtra por lo suyo.
            Lista.chPermisos.PerformClick()
            Assert.False(Lista.chFaltas.Checked)
            ' The permisos filter hides Falta, which has an absence but no permission.
            Assert.Equal(-1, FilaDe(Vista, "idempleado", Falta))

            Lista.chMostrarTodo.PerformClick()
            Assert.False(Lista.chFaltas.Checked)
            ' chMostrarTodo leaves the faltas filter unchecked and shows Cumple again.
            Assert.True(FilaDe(Vista, "idempleado", Cumple) >= 0)
        Finally
            Cierra(Lista, Principal)
            Sql("delete from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)
            DaDeBaja(Falta, Cumple)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Marcar descanso / permiso y revertir
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub UnaFaltaSeMarcaComoDescansoYSeRevierte()
        Comun.Ingresa("ADMINISTRADOR")
        ' Sabado(2004, 5) is 1 May 2004, so Martes is 4 May.
        Dim Inicio = Sabado(2004, 5)
        Dim Emp = NuevoEmpleado("Descanso " & Sufijo(), 2, Inicio)
        Checa(Emp, Inicio, "08:55", "14:00")
        ' Monday 09:30 is a late arrival that is marked as a permission later; Tuesday has no
        ' checks, so it starts as Falta.
        Checa(Emp, Inicio.AddDays(2), "09:30", "18:00")
        Calcula(Inicio, Emp)
        Dim Martes = Inicio.AddDays(3)
        Dim Lista = AbreLista(Inicio, 0)
        Try
            Dim Vista = Lista.AdvBandedGridView1
            Dim h = FilaDe(Vista, "idempleado", Emp)
            Assert.Equal("Falta", Semana(Lista, Emp)(3))

            ' Column dia4 is the Tuesday; for an absence, descanso must be offered and revert must
            ' not.
            ClicCelda(Vista, h, "dia4")
            Assert.True(Lista.PopupMenu1.Visible)
            Assert.True(Lista.btnMarcaDescanso.Enabled)
            Assert.False(Lista.btnRevierte.Enabled)
            ' The action fills the observation in frmObservaciones and presses Aceptar; Mensajes
            ' holds the text or title of each modal window that opened, checked against the
            ' employee's name below.
            Dim Mensajes = ConDialogos(Sub() Lista.btnMarcaDescanso.PerformClick(),
                                       New Action(Of Form)(Sub(f)
                                                               Dim Obs = DirectCast(f, frmObservaciones)
                                                               Obs.txtObservaciones.Text = "Cambio de turno"
                                                               Pulsa(Obs, "Aceptar")
                                                           End Sub))
            ' The popup is hidden explicitly before the next cell click.
            Lista.PopupMenu1.HidePopup()
            Assert.Contains("Descanso de " & CStr(Sql("select nombrelargo from Empleados where idempleado = @p0", Emp)), Mensajes)
            Assert.Equal("Descanso", Semana(Lista, Emp)(3))
            ' The descanso is stored both as an absence of type 'D' for that date and as a request
            ' with TipoMovimiento 2 carrying the typed observation.
            Assert.Equal("D", CStr(Sql("select Tipo from HorariosAusencias where IdEmpleado = @p0 and Fecha = @p1", Emp, Martes)))
            Dim Solicitud = Tabla("select TipoMovimiento, ObsGerente, Estatus from IncidentesAutorizaciones where IdEmpleado = @p0 and Fecha = @p1", Emp, Martes)
            Assert.Equal(1, Solicitud.Rows.Count)
            Assert.Equal(2, CInt(Solicitud.Rows(0)("TipoMovimiento")))
            Assert.Equal("Cambio de turno", CStr(Solicitud.Rows(0)("ObsGerente")))

            ' El retardo del lunes solo admite permiso.
            ClicCelda(Vista, h, "dia3")
            Assert.True(Lista.PopupMenu1.Visible)
            ' A late arrival enables only the permission option.
            Assert.False(Lista.btnMarcaDescanso.Enabled)
            Assert.True(Lista.btnMarcaPermiso.Enabled)
            ConDialogos(Sub() Lista.btnMarcaPermiso.PerformClick(), "Aceptar")
            Lista.PopupMenu1.HidePopup()
            Assert.Equal("Permiso", Semana(Lista, Emp)(2))
            ' The permission is stored as a request with TipoMovimiento 3 on the Monday.
            Assert.Equal(3, CInt(Sql("select TipoMovimiento from IncidentesAutorizaciones where IdEmpleado = @p0 and Fecha = @p1", Emp, Inicio.AddDays(2))))

            ' El descanso se revierte y vuelve a ser falta.
            ClicCelda(Vista, h, "dia4")
            Assert.True(Lista.btnRevierte.Enabled)
            Lista.btnRevierte.PerformClick()
            Lista.PopupMenu1.HidePopup()
            Assert.Equal("Falta", Semana(Lista, Emp)(3))
            ' This count covers every date of the employee, so the Monday permission must not have
            ' left a HorariosAusencias row either.
            Assert.Equal(0, CInt(Sql("select count(*) from HorariosAusencias where IdEmpleado = @p0", Emp)))
            Assert.Equal(0, CInt(Sql("select count(*) from IncidentesAutorizaciones where IdEmpleado = @p0 and Fecha = @p1", Emp, Martes)))
        Finally
            Cierra(Lista)
            ' Deletes the employee's requests on every date, including the Monday permission that
            ' the revert left.
            Sql("delete from IncidentesAutorizaciones where IdEmpleado = @p0", Emp)
            DaDeBaja(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Cerrar el periodo
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub CerrarElPeriodoLoDejaCerrado()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Inicio = Sabado(2004, 6)
        ' A new open, unsent period in June 2004, separate from the real active one.
        Dim Periodo As Integer = CInt(Sql("insert into ListaAsistenciaPeriodos (FechaInicial, FechaFinal, Estatus, Enviado) values (@p0, @p1, 0, 0); select SCOPE_IDENTITY()", Inicio, Inicio.AddDays(6)))
        Dim Lista As frmListaAsistencia = Nothing
        Try
            Lista = AbreLista(Inicio, 0, Periodo)
            Assert.True(Lista.btnCerrar.Enabled)
            Lista.btnCerrar.PerformClick()
            Assert.Equal(1, CInt(Sql("select Estatus from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)))
            ' After closing, both the calculate and close buttons are expected to be disabled.
            Assert.False(Lista.btnCalcular.Enabled)
            Assert.False(Lista.btnCerrar.Enabled)
        Finally
            Cierra(Lista)
            Sql("delete from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)
        End Try
    End Sub

    <Fact>
    Public Sub CerrarElPeriodoSinPermisoDeAdministrarNoLoCierra()
        Comun.Ingresa("GERENTE")
        Dim Inicio = Sabado(2004, 7)
        Dim Periodo As Integer = CInt(Sql("insert into ListaAsistenciaPeriodos (FechaInicial, FechaFinal, Estatus, Enviado) values (@p0, @p1, 0, 0); select SCOPE_IDENTITY()", Inicio, Inicio.AddDays(6)))
        Dim Avisos As New List(Of String)
        ' With no frmMain open, status texts are caught through eMuestraStatus on the clsEventos
        ' that Ingresa just created.
        Dim Aviso As clsEventos.eMuestraStatusEventHandler = Sub(t) Avisos.Add(t)
        AddHandler Main.Eventos.eMuestraStatus, Aviso
        Dim Lista As frmListaAsistencia = Nothing
        Try
            Lista = AbreLista(Inicio, 0, Periodo)
            Lista.btnCerrar.PerformClick()
            Assert.Contains("No tiene privilegios para ejecutar esta opción", Avisos)
            Assert.Equal(0, CInt(Sql("select Estatus from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)))
        Finally
            ' Detached even when an assertion fails.
            RemoveHandler Main.Eventos.eMuestraStatus, Aviso
            Cierra(Lista)
            Sql("delete from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)
        End Try
    End Sub

    <Fact>
    Public Sub CerrarElPeriodoConAutorizacionesPendientesNoLoCierra()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Inicio = Sabado(2004, 8)
        Dim Emp = NuevoEmpleado("Pendiente " & Sufijo(), 2, Inicio)
        Dim Periodo As Integer = CInt(Sql("insert into ListaAsistenciaPeriodos (FechaInicial, FechaFinal, Estatus, Enviado) values (@p0, @p1, 0, 0); select SCOPE_IDENTITY()", Inicio, Inicio.AddDays(6)))
        ' One pending request (Estatus 0) inside the week, on Inicio + 3, is enough to block
        ' closing.
        Sql("insert into IncidentesAutorizaciones (IdEmpleado, IdGerente, Fecha, TipoMovimiento, ObsGerente, Estatus) values (@p0, 10, @p1, 1, 'Pendiente', 0)", Emp, Inicio.AddDays(3))
        Dim Lista As frmListaAsistencia = Nothing
        Try
            Lista = AbreLista(Inicio, 0, Periodo)
            ' The blocking message box is answered "OK".
            Dim Mensajes = ConDialogos(Sub() Lista.btnCerrar.PerformClick(), "OK")
            Assert.Contains("Existen autorizaciones pendientes de aplicar. No se puede cerrar el periodo", Mensajes)
            Assert.Equal(0, CInt(Sql("select Estatus from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)))
        Finally
            Cierra(Lista)
            Sql("delete from ListaAsistenciaPeriodos where IdPeriodo = @p0", Periodo)
            Sql("delete from IncidentesAutorizaciones where IdEmpleado = @p0", Emp)
            DaDeBaja(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Autorizaciones pendientes
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub LasAutorizacionesPendientesSeAutorizanYSeRechazan()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Inicio = Sabado(2004, 9)
        Dim Emp = NuevoEmpleado("Autoriza " & Sufijo(), 2, Inicio)
        ' Two pending requests, Monday and Tuesday: the first is authorized and the second
        ' rejected.
        Dim Autoriza As Integer = CInt(Sql("insert into IncidentesAutorizaciones (IdEmpleado, IdGerente, Fecha, TipoMovimiento, ObsGerente, Estatus) values (@p0, 10, @p1, 1, 'Cita medica', 0); select SCOPE_IDENTITY()", Emp, Inicio.AddDays(2)))
        Dim Rechaza As Integer = CInt(Sql("insert into IncidentesAutorizaciones (IdEmpleado, IdGerente, Fecha, TipoMovimiento, ObsGerente, Estatus) values (@p0, 10, @p1, 2, 'Descanso', 0); select SCOPE_IDENTITY()", Emp, Inicio.AddDays(3)))
        Dim Lista = AbreLista(Inicio, 0)
        Dim Quedan As New List(Of Integer)
        Try
            Assert.True(Lista.btnAutorizaciones.Enabled)
            ' The action runs from ConDialogos's timer while frmListaAutorizaciones is shown
            ' modally; Quedan is filled before f.Close() ends that display and lets the button
            ' click return.
            ConDialogos(Sub() Lista.btnAutorizaciones.PerformClick(),
                        New Action(Of Form)(Sub(f)
                                                Dim Pendientes = DirectCast(f, frmListaAutorizaciones)
                                                Dim Vista = Pendientes.GridView1
                                                ClicCelda(Vista, FilaDe(Vista, "IdAuth", Autoriza), "Autorizar")
                                                ClicCelda(Vista, FilaDe(Vista, "IdAuth", Rechaza), "Rechazar")
                                                For i As Integer = 0 To Vista.RowCount - 1
                                                    Quedan.Add(CInt(Vista.GetRowCellValue(Vista.GetVisibleRowHandle(i), "IdAuth")))
                                                Next
                                                f.Close()
                                            End Sub))
            ' Neither decided request may stay in the pending grid.
            Assert.DoesNotContain(Autoriza, Quedan)
            Assert.DoesNotContain(Rechaza, Quedan)
            ' Authorizing sets Estatus 1, the text "Incidencia Autorizada" and a FechaAuth;
            ' rejecting sets Estatus -1 and "Incidencia Negada".
            Dim Fila = Tabla("select Estatus, ObsAutoriza, FechaAuth from IncidentesAutorizaciones where IdAuth = @p0", Autoriza).Rows(0)
            Assert.Equal(1, CInt(Fila("Estatus")))
            Assert.Equal("Incidencia Autorizada", CStr(Fila("ObsAutoriza")))
            Assert.False(IsDBNull(Fila("FechaAuth")))
            Fila = Tabla("select Estatus, ObsAutoriza from IncidentesAutorizaciones where IdAuth = @p0", Rechaza).Rows(0)
            Assert.Equal(-1, CInt(Fila("Estatus")))
            Assert.Equal("Incidencia Negada", CStr(Fila("ObsAutoriza")))
        Finally
            Cierra(Lista)
            Sql("delete from IncidentesAutorizaciones where IdEmpleado = @p0", Emp)
            DaDeBaja(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Avisos de autorizaciones pendientes
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElAvisoDeUnaAutorizacionNuevaAbreLasPendientes()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Emp = NuevoEmpleado("Aviso " & Sufijo(), 2, Sabado(2004, 10))
        ' Las demas ya se avisaron: el aviso es solo de la nueva.
        Sql("update IncidentesAutorizaciones set Notificada = 1 where Notificada is null")
        ' Notificada stays null on the new request, so it alone is due for an aviso.
        Dim Nueva As Integer = CInt(Sql("insert into IncidentesAutorizaciones (IdEmpleado, IdGerente, Fecha, TipoMovimiento, ObsGerente, Estatus) values (@p0, 10, @p1, 1, 'Tramite', 0); select SCOPE_IDENTITY()", Emp, Sabado(2004, 10)))
        Dim Principal As frmMain = Nothing
        Try
            Principal = New frmMain(UsuarioActivo)
            Principal.Show()
            Application.DoEvents()
            Assert.True(Principal.Timer1.Enabled)
            ' The shorter poll lets the aviso appear within the 15-second default of Espera.
            Principal.Timer1.Interval = 200
            ' Avisos are found by type name among the visible open forms, evaluated again on each
            ' call.
            Dim Avisos As Func(Of IEnumerable(Of Form)) = Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "VentanaAviso" AndAlso f.Visible).ToList()
            Assert.True(Espera(Function() Avisos().Any()), "no aparecio el aviso")
            Dim Aviso = Avisos().First()
            Dim Textos = String.Join("|", Controles(Aviso).OfType(Of Label)().Select(Function(l) l.Text))
            ' A request with TipoMovimiento 1 is announced as "Permiso - " followed by the
            ' employee's full name.
            Assert.Contains("Permiso - " & CStr(Sql("select nombrelargo from Empleados where idempleado = @p0", Emp)), Textos)
            ' Showing the aviso sets Notificada = 1 on the request and adds a Notificaciones row
            ' for it.
            Assert.Equal(1, CInt(Sql("select Notificada from IncidentesAutorizaciones where IdAuth = @p0", Nueva)))
            Dim IdAviso As String = CStr(Sql("select IdNotificacion from Notificaciones where IdAuth = @p0", Nueva))
            ' Stopped so that no new aviso opens while the buttons are pressed.
            Principal.Timer1.Enabled = False

            Pulsa(Aviso, "Autorizar")
            ' Autorizar on the aviso records Evento 1 on the notification.
            Assert.Equal(1, CInt(Sql("select Evento from Notificaciones where IdNotificacion = @p0", IdAviso)))
            ' La solicitud sigue pendiente: se decide en la lista de autorizaciones.
            Assert.Equal(0, CInt(Sql("select Estatus from IncidentesAutorizaciones where IdAuth = @p0", Nueva)))

            ' Un segundo aviso (todas las pendientes) y su boton Abrir.
            Dim Vistos As New HashSet(Of Form)(Avisos())
            ' Enabled only until an aviso is visible, then stopped again before Abrir is pressed.
            Principal.Timer1.Enabled = True
            Assert.True(Espera(Function() Avisos().Any()), "no aparecio el segundo aviso")
            Principal.Timer1.Enabled = False
            Dim Abrir = Avisos().First()
            Dim Encontrada As Boolean = False
            ' Abrir should open frmListaAutorizaciones modally with the new request among its
            ' rows; the action checks that and closes it.
            ConDialogos(Sub() Pulsa(Abrir, "Abrir"),
                        New Action(Of Form)(Sub(f)
                                                Dim Pendientes = DirectCast(f, frmListaAutorizaciones)
                                                Encontrada = FilaDe(Pendientes.GridView1, "IdAuth", Nueva) >= 0
                                                f.Close()
                                            End Sub))
            Assert.True(Encontrada)
        Finally
            ' The timer stops before the avisos are closed, so no new one opens during cleanup.
            If Principal IsNot Nothing Then Principal.Timer1.Enabled = False
            For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "VentanaAviso").ToList()
                f.Close()
            Next
            Cierra(Principal)
            ' Notifications go first, because their subquery finds the employee's requests, which
            ' the next statement deletes.
            Sql("delete from Notificaciones where IdAuth in (select IdAuth from IncidentesAutorizaciones where IdEmpleado = @p0)", Emp)
            Sql("delete from IncidentesAutorizaciones where IdEmpleado = @p0", Emp)
            DaDeBaja(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Tablero de inicio
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElTableroDelGerenteMuestraSoloSusDepartamentos()
        Comun.Ingresa("GERENTE")
        Dim Hoy = Date.Today
        Dim Suyo = NuevoEmpleado("Tablero Suyo " & Sufijo(), 2, Hoy.AddDays(-30))
        Dim Ajeno = NuevoEmpleado("Tablero Ajeno " & Sufijo(), 6, Hoy.AddDays(-30))
        For Each Emp In {Suyo, Ajeno}
            ' Both employees get an 'F' absence today with TipoIncidente 2; only the one in
            ' department 2 may appear.
            Sql("insert into ListaAsistencia (IdEmpleado, Fecha, MotivoAusencia, TipoIncidente) values (@p0, @p1, 'F', 2)", Emp, Hoy)
        Next
        ' Counted after NuevoEmpleado, so Suyo is included; bajas from other tests are left out by
        ' estadoempleado <> 'B'.
        Dim Personas As Integer = CInt(Sql("select count(*) from Empleados where estadoempleado <> 'B' and iddepartamento = 2"))
        Dim Principal As frmNMain = Nothing
        Try
            Principal = New frmNMain()
            Principal.IsMdiContainer = True
            Principal.Show()
            Application.DoEvents()
            Dim Tablero = TableroInicial
            Assert.NotNull(Tablero)
            ' With 12 such employees the tile reads "<size=18>12<br><size=9> Personas a cargo".
            Assert.Equal("<size=18>" & Personas & "<br><size=9> Personas a cargo", Tablero.tileNoEmpleados.Elements(0).Text)
            Dim Vista = DirectCast(Tablero.GridControl2.MainView, GridView)
            ' Full names from each visible row of the dashboard's incident grid.
            Dim Incidentes = Enumerable.Range(0, Vista.RowCount).Select(Function(i) CStr(Vista.GetRowCellValue(Vista.GetVisibleRowHandle(i), "nombrelargo"))).ToList()
            Assert.Contains(CStr(Sql("select nombrelargo from Empleados where idempleado = @p0", Suyo)), Incidentes)
            Assert.DoesNotContain(CStr(Sql("select nombrelargo from Empleados where idempleado = @p0", Ajeno)), Incidentes)
            Assert.StartsWith("Lista de asistencia ", Tablero.tileListaAsistencia.Elements(0).Text)

            ' MainMenu is cleared before the tile click, which must then open the Empleados form
            ' and leave it visible.
            MainMenu = Nothing
            Tablero.tileNoEmpleados.PerformItemClick()
            Assert.NotNull(Empleados)
            Assert.True(Empleados.Visible)
        Finally
            ' Empleados is closed only if the click created it.
            If Empleados IsNot Nothing Then Cierra(Empleados)
            Cierra(Principal)
            Sql("delete from ListaAsistencia where IdEmpleado in (@p0, @p1)", Suyo, Ajeno)
            DaDeBaja(Suyo, Ajeno)
        End Try
    End Sub

End Class
