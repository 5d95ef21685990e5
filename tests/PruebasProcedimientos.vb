Imports DX_AdminRelojes

''' <summary>
''' Los procedimientos almacenados de la base, llamados por las clases del programa como él las llama.
''' </summary>
Public Class PruebasProcedimientos

    ''' <summary>
    ''' xUnit creates a fresh instance of the class for every test, so Comun.Ingresa runs before
    ''' each test rather than once for the whole class.
    ''' </summary>
    Public Sub New()
        Comun.Ingresa()
    End Sub

    ''' <summary>Da de alta un empleado por sp_EmpleadosInsertar (clsEmpleados.GuardarEmpleado).</summary>
    Private Function AltaEmpleado(Curp As String, Nombre As String, Alta As Date) As clsEmpleados
        ' The record starts from clsEmpleados(0) and every field is filled so GuardarEmpleado gets
        ' a complete employee; calling this helper twice with the same CURP is how the tests reach
        ' the update path.
        Dim Registro As New clsEmpleados(0)
        Dim E = Registro.Empleado
        E.Nombre = Nombre : E.ApellidoPaterno = "Prueba" : E.ApellidoMaterno = "Datos"
        E.NSS = "12345678901" : E.UMF = 1 : E.EstadoCivil = "SOLTERO" : E.FechaNacimiento = New Date(1990, 1, 1)
        E.Sexo = "MASCULINO" : E.EntidadFederativa = "JALISCO" : E.LugarNacimiento = "GUADALAJARA"
        ' RFC is the first ten characters of the CURP plus a fixed suffix, e.g. PUDA900101HJCRTL01
        ' gives PUDA900101AB1; a CURP shorter than ten characters makes Substring throw.
        E.RFC = Curp.Substring(0, 10) & "AB1" : E.CURP = Curp : E.Telefono = "3300000000"
        E.CorreoElectronico = "prueba@correo.example" : E.CodigoPostal = 44100 : E.Calle = "Juarez" : E.NumeroExt = "1"
        E.NumeroInt = "" : E.Colonia = "Centro" : E.Ciudad = "Guadalajara" : E.Poblacion = "Guadalajara" : E.Estado = "JALISCO"
        E.FechaAlta = Alta : E.TipoContrato = "" : E.TipoEmpleado = "" : E.ClaveEmpresa = "PELLETIA"
        E.Departamento = "(NINGUNO)" : E.Puesto = "(NINGUNO)" : E.Turno = "MIXTO" : E.TipoRegimen = "" : E.TipoPeriodo = "SEMANAL"
        E.Sueldo = 300 : E.BaseCotizacion = "" : E.BasePago = "" : E.ZonaSalario = "" : E.FormaPago = ""
        E.BancoPago = "" : E.SucursalPago = "" : E.CuentaPago = "" : E.ClabeInterbancaria = ""
        ' E is written back before saving so the filled values reach Registro even if the Empleado
        ' property hands out a copy.
        Registro.Empleado = E
        Registro.GuardarEmpleado()
        Return Registro
    End Function

    <Fact>
    Public Sub ElAltaCreaAlEmpleadoYLuegoLoActualizaPorSuCurp()
        Dim Alta = AltaEmpleado("PUDA900101HJCRTL01", "Alta", New Date(2020, 1, 1))
        Dim Id = Alta.Empleado.IdEmpleado
        ' The first save must assign a positive IdEmpleado and fill in a CodigoEmpleado.
        Assert.True(Id > 0)
        Assert.False(String.IsNullOrEmpty(Alta.Empleado.CodigoEmpleado))
        ' Same CURP and alta date with a different name: the save must find the existing row and
        ' update it rather than insert a second one.
        Dim Cambio = AltaEmpleado("PUDA900101HJCRTL01", "Cambiado", New Date(2020, 1, 1))
        Assert.Equal(Id, Cambio.Empleado.IdEmpleado)
        Assert.Equal("Cambiado", CStr(Sql("select nombre from Empleados where IdEmpleado = @p0", Id)))
        ' The CURP is stored split; this matches its first four and last eight characters, and
        ' exactly one row proves no duplicate was inserted.
        Assert.Equal(1, CInt(Sql("select count(*) from Empleados where curpi = 'PUDA' and curpf = 'HJCRTL01'")))
    End Sub

    <Fact>
    Public Sub LaListaCalculaAsistenciaRetardoFaltaTiempoExtraYDescanso()
        Dim Id = AltaEmpleado("PUDC850505HJCRTL02", "Checador", New Date(2020, 1, 1)).Empleado.IdEmpleado
        ' sUserID 9902 ties the employee to the Checadas rows inserted below, and the deletes
        ' clear checadas, vacations and schedule assignments left by an earlier run so the results
        ' depend only on this test's data.
        Sql("update Empleados set sUserID = '9902' where IdEmpleado = @p0", Id)
        Sql("delete from Checadas where UserID = '9902'")
        Sql("delete from ControlVacacionesDias where IdPeriodo in (select IdPeriodo from ControlVacaciones where IdEmpleado = @p0)", Id)
        Sql("delete from ControlVacaciones where IdEmpleado = @p0", Id)
        Sql("delete from HorariosAsignacion where IdEmpleado = @p0", Id)
        ' A 09:00 to 18:00 schedule; TiempoTotal 540 is those nine hours in minutes.
        Dim Horario = CInt(Sql("insert into HorariosListado (CodigoHorario, Descripcion, TipoHorario, HoraInicial, HoraFinal, TiempoTotal) values ('09001800LAB', 'Prueba', 1, '09:00:00', '18:00:00', 540); select SCOPE_IDENTITY()"))
        ' The assignment starts before the tested week and gets the schedule for DiaSemana 1 to 5,
        ' which the assertions treat as Monday to Friday; the weekend has no definition.
        Dim Asignacion = CInt(Sql("insert into HorariosAsignacion (IdEmpleado, OrdenAplicacion, FechaInicio, Estatus, FrecuenciaRotacion) values (@p0, 1, '20250101', 1, 'S'); select SCOPE_IDENTITY()", Id))
        For Dia As Integer = 1 To 5
            Sql("insert into HorariosDefinicion (IdHorarioAsignacion, IdHorario, DiaSemana) values (@p0, @p1, @p2)", Asignacion, Horario, Dia)
        Next
        ' Lunes 3 de marzo de 2025 a viernes 7.
        For Each Checada In {"2025-03-03 08:58", "2025-03-03 18:02", "2025-03-04 09:40", "2025-03-04 18:01",
                             "2025-03-06 08:55", "2025-03-06 20:10", "2025-03-07 08:57", "2025-03-07 18:00"}
            ' Parsing with the invariant culture keeps the yyyy-MM-dd HH:mm strings independent of
            ' the machine's regional settings.
            Sql("insert into Checadas (IdReloj, UserID, FechaHora) values (1, '9902', @p0)", Date.Parse(Checada, Globalization.CultureInfo.InvariantCulture))
        Next
        Dim Lista As New clsListaAsistencia(Id)
        ' CalcularPeriodo covers Monday to Sunday and must run before the table function is read.
        Lista.CalcularPeriodo(New Date(2025, 3, 3), New Date(2025, 3, 9))

        ' One row with columns dia1 to dia7 for the seven dates. Monday 08:58 to 18:02 is on time;
        ' Tuesday arrives at 09:40, forty minutes late; Wednesday has no checadas; Thursday leaves
        ' at 20:10, two hours ten minutes past 18:00.
        Dim Semana = Tabla("select * from dbo.fn_ObtieneTablaAsistenciaEmpleado(@p0, '20250303', '20250309')", Id).Rows(0)
        Assert.Equal("Asistencia", CStr(Semana("dia1")))
        Assert.StartsWith("Retardo", CStr(Semana("dia2")))
        Assert.Equal("Falta", CStr(Semana("dia3")))
        Assert.StartsWith("H. Extra", CStr(Semana("dia4")))

        ' El miércoles marcado como descanso deja de ser falta.
        Assert.True(Lista.AplicaPermisoAusencia(New Date(2025, 3, 5), "D", Id) > 0)
        ' Read again without recalculating, so applying the D permit by itself must turn Wednesday
        ' into Descanso.
        Semana = Tabla("select * from dbo.fn_ObtieneTablaAsistenciaEmpleado(@p0, '20250303', '20250309')", Id).Rows(0)
        Assert.Equal("Descanso", CStr(Semana("dia3")))
        ' Y al revertirlo vuelve a ser falta.
        Assert.True(Lista.ReviertePermiso(New Date(2025, 3, 5), Id))
        ' Reverting the permit by itself must bring Wednesday back to Falta.
        Semana = Tabla("select * from dbo.fn_ObtieneTablaAsistenciaEmpleado(@p0, '20250303', '20250309')", Id).Rows(0)
        Assert.Equal("Falta", CStr(Semana("dia3")))

        ' Un día de vacaciones registrado en el periodo vacacional.
        Dim Periodo = CInt(Sql("insert into ControlVacaciones (IdEmpleado, NoAnio, FechaInicial, FechaFinal, FechaVence, DiasVacaciones, Estatus) values (@p0, 5, '20240101', '20241231', '20260630', 12, 1); select SCOPE_IDENTITY()", Id))
        ' One vacation day on the Friday of the tested week, inside a period granted 12 days.
        Sql("insert into ControlVacacionesDias (IdPeriodo, FechaInicial, FechaFinal, DiasVacaciones, DiasDescanso) values (@p0, '20250307', '20250307', 1, 0)", Periodo)
        ' Recalculating is needed for Friday to show Vacaciones, while the balance already drops
        ' from 12 to 11 from the insert alone.
        Lista.CalcularPeriodo(New Date(2025, 3, 3), New Date(2025, 3, 9))
        Semana = Tabla("select * from dbo.fn_ObtieneTablaAsistenciaEmpleado(@p0, '20250303', '20250309')", Id).Rows(0)
        Assert.Equal("Vacaciones", CStr(Semana("dia5")))
        Assert.Equal(11, CInt(Sql("select SaldoDias from ControlVacaciones where IdPeriodo = @p0", Periodo)))
    End Sub

    <Fact>
    Public Sub CerrarElPeriodoAbreElSiguiente()
        ' Takes the oldest open period, Estatus 0 with the lowest IdPeriodo; with no open period
        ' Rows(0) throws before anything changes.
        Dim Abierto = Tabla("select IdPeriodo, FechaInicial, FechaFinal from ListaAsistenciaPeriodos where Estatus = 0 order by IdPeriodo").Rows(0)
        Dim Inicio = CDate(Abierto("FechaInicial")), Fin = CDate(Abierto("FechaFinal"))
        Try
            ' Closing must mark the period Estatus 1 and open one from the day after Fin through
            ' Fin plus seven days, e.g. a period ending on a Sunday is followed by Monday to the
            ' next Sunday.
            Call New clsListaAsistencia().CierraPeriodo(Inicio, Fin)
            Assert.Equal(1, CInt(Sql("select Estatus from ListaAsistenciaPeriodos where IdPeriodo = @p0", Abierto("IdPeriodo"))))
            Dim Nuevo = Tabla("select FechaInicial, FechaFinal from ListaAsistenciaPeriodos where Estatus = 0 and FechaInicial = @p0", Fin.Date.AddDays(1))
            Assert.Equal(1, Nuevo.Rows.Count)
            Assert.Equal(Fin.Date.AddDays(1), CDate(Nuevo.Rows(0)("FechaInicial")).Date)
            Assert.Equal(Fin.Date.AddDays(7), CDate(Nuevo.Rows(0)("FechaFinal")).Date)
        Finally
            ' Deja la base con el periodo original abierto para las demás pruebas.
            Sql("delete from ListaAsistenciaPeriodos where Estatus = 0 and IdPeriodo <> @p0", Abierto("IdPeriodo"))
            ' Runs even when an assertion fails: other open periods, including the new one, are
            ' deleted first and the original is reopened, so only it stays open for the other
            ' tests.
            Sql("update ListaAsistenciaPeriodos set Estatus = 0 where IdPeriodo = @p0", Abierto("IdPeriodo"))
        End Try
    End Sub

    <Fact>
    Public Sub LosPeriodosVacacionalesSalenDeLaAntiguedadYElSaldoSigueLosDiasTomados()
        ' An alta three years and ten days ago gives three completed years, so the procedure must
        ' produce exactly three periods for this employee.
        Dim Id = AltaEmpleado("PUDV800202HJCRTL03", "Vacaciones", Date.Today.AddYears(-3).AddDays(-10)).Empleado.IdEmpleado
        AdminNET.Execute_SQL("sp_GeneraPeriodosVacacionales")
        Dim Periodos = Tabla("select IdPeriodo, NoAnio, DiasVacaciones, SaldoDias from ControlVacaciones where IdEmpleado = @p0 order by NoAnio", Id)
        Assert.Equal(3, Periodos.Rows.Count)
        Dim Ultimo = Periodos.Rows(2)
        Dim Dias = CInt(Ultimo("DiasVacaciones"))
        Assert.True(Dias > CInt(Periodos.Rows(0)("DiasVacaciones")))
        ' Taking two days today must lower SaldoDias by two, and deleting that row must restore
        ' the balance, with only the insert and delete in between.
        Dim Dia = CInt(Sql("insert into ControlVacacionesDias (IdPeriodo, FechaInicial, FechaFinal, DiasVacaciones, DiasDescanso) values (@p0, @p1, @p1, 2, 0); select SCOPE_IDENTITY()", Ultimo("IdPeriodo"), Date.Today))
        Assert.Equal(CInt(Ultimo("SaldoDias")) - 2, CInt(Sql("select SaldoDias from ControlVacaciones where IdPeriodo = @p0", Ultimo("IdPeriodo"))))
        Sql("delete from ControlVacacionesDias where IdControlDia = @p0", Dia)
        Assert.Equal(CInt(Ultimo("SaldoDias")), CInt(Sql("select SaldoDias from ControlVacaciones where IdPeriodo = @p0", Ultimo("IdPeriodo"))))
    End Sub

    <Fact>
    Public Sub RegistrarUsuariosEncolaACadaEmpleadoUnaVezPorReloj()
        Dim Id = AltaEmpleado("PUDR700303HJCRTL04", "Enrolado", New Date(2020, 1, 1)).Empleado.IdEmpleado
        ' The clave 9904 and its earlier queue rows are cleared so the counts below see only this
        ' run.
        Sql("update Empleados set sUserID = '9904' where IdEmpleado = @p0", Id)
        Sql("delete from UsuariosRelojRegistro where IdEmpleado = @p0 or UserID = '9904'", Id)
        Dim Relojes = CInt(Sql("select count(*) from RelojesChecadores"))
        ' Both calls share one connection: the first must queue at least one row per clock, since
        ' the new employee is missing from all of them, and the second must return 0, showing
        ' nothing is queued twice.
        Using Conexion As New SqlClient.SqlConnection(AdminNET.Conexion)
            Dim Comando As New SqlClient.SqlCommand("sp_RegistraUsuarios", Conexion) With {.CommandType = CommandType.StoredProcedure}
            Conexion.Open()
            Assert.True(CInt(Comando.ExecuteScalar()) >= Relojes)
            Assert.Equal(0, CInt(Comando.ExecuteScalar()))
        End Using
        ' Exactly one distinct clock per clock in the catalog holds a queued row for this
        ' employee.
        Assert.Equal(Relojes, CInt(Sql("select count(distinct IdReloj) from UsuariosRelojRegistro where IdEmpleado = @p0 or UserID = '9904'", Id)))
    End Sub

End Class
