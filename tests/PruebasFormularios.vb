Imports System.Reflection
Imports DX_AdminRelojes
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>La administración de horarios (frmAdministracionHorarios), abierta desde frmNMain.</summary>
Public Class PruebasFormularios

    ''' <summary>Un empleado activo sin horario, con nombre propio; devuelve su id y su nombre largo.</summary>
    Private Shared Function NuevoEmpleado() As Tuple(Of Integer, String)
        ' Six hex characters from a new GUID make the name unique, so the search by name later
        ' finds only this employee.
        Dim Nombre = "Horario" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' No schedule is inserted, so the employee starts without one. The insert and
        ' SCOPE_IDENTITY run in one batch and return the new id.
        Dim Id = CInt(Sql("insert into Empleados (nombre, apellidopaterno, apellidomaterno, nombrelargo, fechaalta, iddepartamento, idpuesto, estadoempleado) " &
                          "values (@p0, 'Prueba', 'Formularios', @p1, @p2, 2, 3, 'A'); select SCOPE_IDENTITY()",
                          Nombre, Nombre & " Prueba Formularios", Date.Today.AddYears(-1)))
        Return Tuple.Create(Id, Nombre & " Prueba Formularios")
    End Function

    ''' <summary>Abre frmNMain y, desde su backstage, la administración de horarios.</summary>
    Private Shared Function AbreHorarios(ByRef Principal As frmNMain) As frmAdministracionHorarios
        ' Principal is passed ByRef so the caller's Finally can close the main form even when the
        ' wait below fails.
        Principal = New frmNMain() With {.IsMdiContainer = True}
        Principal.Show()
        ' DoEvents lets the main form finish processing its pending messages before the backstage
        ' item is clicked.
        Application.DoEvents()
        Principal.RecentPinItem5.PerformClick()
        ' CatalogoHorarios is shared; the test waits until it refers to a form that is shown.
        Assert.True(Espera(Function() CatalogoHorarios IsNot Nothing AndAlso CatalogoHorarios.Visible))
        Return CatalogoHorarios
    End Function

    Private Shared Sub Cierra(Principal As frmNMain)
        ' The schedule form is closed before the main form. DoEvents then processes the pending
        ' close messages before the next test starts.
        If CatalogoHorarios IsNot Nothing Then CatalogoHorarios.Close()
        If Principal IsNot Nothing Then Principal.Close()
        Application.DoEvents()
    End Sub

    ''' <summary>Elige en la lista de personas al empleado por su nombre.</summary>
    Private Shared Sub EligeEmpleado(Horarios As frmAdministracionHorarios, Nombre As String)
        Dim Vista = Horarios.AdvBandedGridView1
        ' First throws if no row has exactly this name.
        Dim Fila = Enumerable.Range(0, Vista.RowCount).First(Function(i) CStr(Vista.GetRowCellValue(i, "Nombre")) = Nombre)
        ClicCelda(Vista, Fila, "Nombre")
    End Sub

    <Fact>
    Public Sub NuevoHorarioGuardaLaFrecuenciaYLasHorasEscritasEnLaCuadricula()
        Comun.Ingresa()
        Dim Empleado = NuevoEmpleado()
        ' The query must return the end date of the single open period (Estatus 0).
        Dim FinPeriodo = CDate(Sql("select FechaFinal from ListaAsistenciaPeriodos where Estatus = 0"))
        ' The start is the first Saturday strictly after the period's end: if the period ends on a
        ' Friday the start is the next day, and if it ends on a Saturday the start is a week
        ' later.
        Dim Sabado = FinPeriodo.Date.AddDays(1)
        Do While Sabado.DayOfWeek <> DayOfWeek.Saturday
            Sabado = Sabado.AddDays(1)
        Loop
        Dim Principal As frmNMain = Nothing
        Try
            Dim Horarios = AbreHorarios(Principal)
            EligeEmpleado(Horarios, Empleado.Item2)
            Horarios.btnNueva.PerformClick()
            ' La frecuencia se elige en su caja, como con el ratón, que le da el foco.
            Horarios.lstFrecuencia.Focus()
            Horarios.lstFrecuencia.SelectedItem = "Semanal"
            Application.DoEvents()
            Assert.Equal(Sabado, CDate(Horarios.datInicial.EditValue).Date)
            ' A weekly rotation spans Saturday through the following Friday, six days after the
            ' start.
            Assert.Equal(Sabado.AddDays(6), CDate(Horarios.datFinal.EditValue).Date)
            ' Otro sábado elegido en el calendario, que tiene el foco, recalcula el término.
            Horarios.datInicial.Focus()
            Horarios.datInicial.EditValue = Sabado.AddDays(7)
            ' OnClosed is protected, so reflection raises it as if the calendar popup had closed
            ' normally. The new end date is the new start plus 6, which is Sabado + 13.
            GetType(DevExpress.XtraEditors.DateEdit).GetMethod("OnClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Horarios.datInicial,
                {New DevExpress.XtraEditors.Controls.ClosedEventArgs(DevExpress.XtraEditors.Controls.PopupCloseMode.Normal)})
            Assert.Equal(Sabado.AddDays(13), CDate(Horarios.datFinal.EditValue).Date)

            Dim Dias = Horarios.AdvBandedGridView2
            ' Days 1 to 5 each get 07:30 to 16:30, which must produce 9 hours in HorasJornada.
            For Each Dia In {1, 2, 3, 4, 5}
                Dim Fila = Enumerable.Range(0, Dias.RowCount).First(Function(i) CInt(Dias.GetRowCellValue(i, "Dia")) = Dia)
                Assert.True(EscribeCelda(Dias, Fila, "HoraInicial", "07:30"))
                Assert.True(EscribeCelda(Dias, Fila, "HoraFinal", "16:30"))
                Assert.Equal(New TimeSpan(7, 30, 0), CType(Dias.GetRowCellValue(Fila, "HoraInicial"), TimeSpan))
                Assert.Equal(9, CInt(Dias.GetRowCellValue(Fila, "HorasJornada")))
            Next
            Dim Mensajes = ConDialogos(Sub() Horarios.btnGuardar.PerformClick(), "OK")
            Assert.Contains("Horario agregado", Mensajes)
        Finally
            Cierra(Principal)
        End Try

        ' The database is checked after Cierra, once the forms are closed.
        Dim Asignacion = Tabla("select IdHorarioAsignacion, FechaInicio, FechaTermino, FrecuenciaRotacion, Estatus from HorariosAsignacion where IdEmpleado = @p0", Empleado.Item1)
        Assert.Equal(1, Asignacion.Rows.Count)
        Assert.Equal(Sabado.AddDays(7), CDate(Asignacion.Rows(0)("FechaInicio")).Date)
        Assert.Equal(Sabado.AddDays(13), CDate(Asignacion.Rows(0)("FechaTermino")).Date)
        Assert.Equal("S", CStr(Asignacion.Rows(0)("FrecuenciaRotacion")))
        ' Only definition rows whose schedule has exactly 07:30 to 16:30 and TipoHorario 1 are
        ' counted.
        Dim Definidos = Tabla("select d.DiaSemana from HorariosDefinicion d inner join HorariosListado h on d.IdHorario = h.IdHorario " &
                              "where d.IdHorarioAsignacion = @p0 and h.TipoHorario = 1 and h.HoraInicial = '07:30:00' and h.HoraFinal = '16:30:00' order by d.DiaSemana",
                              Asignacion.Rows(0)("IdHorarioAsignacion"))
        Assert.Equal({1, 2, 3, 4, 5}, Definidos.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub LaAsignacionElegidaEsLaQueSeMuestraSeGuardaYQuedaAlBorrarLaOtra()
        Comun.Ingresa()
        Dim Uno = NuevoEmpleado()
        Dim Dos = NuevoEmpleado()
        ' Inserts an assignment and one definition row per day 1 to 5. Fin is an Object so that
        ' Nothing can be passed as a null end date.
        Dim Asigna = Function(Empleado As Integer, Orden As Integer, Inicio As Date, Fin As Object, Estatus As Integer, Horario As Integer)
                         Dim Id = CInt(Sql("insert into HorariosAsignacion (IdEmpleado, OrdenAplicacion, FechaInicio, FechaTermino, Estatus, FrecuenciaRotacion) " &
                                           "values (@p0, @p1, @p2, @p3, @p4, 'S'); select SCOPE_IDENTITY()", Empleado, Orden, Inicio, Fin, Estatus))
                         Sql("insert into HorariosDefinicion (IdHorarioAsignacion, IdHorario, DiaSemana) select @p0, @p1, d from generate_series(1, 5) d", Id, Horario)
                         Return Id
                     End Function
        Asigna(Uno.Item1, 1, New Date(2026, 1, 3), New Date(2026, 1, 9), 1, 1)
        ' The second employee gets an active assignment with schedule 4 and, below, an inactive
        ' open-ended one with schedule 6.
        Dim Activa = Asigna(Dos.Item1, 1, New Date(2026, 2, 7), New Date(2026, 2, 13), 1, 4)
        Asigna(Dos.Item1, 2, New Date(2027, 3, 6), Nothing, 0, 6)
        Dim Principal As frmNMain = Nothing
        Try
            Dim Horarios = AbreHorarios(Principal)
            EligeEmpleado(Horarios, Uno.Item2)
            Assert.True(Espera(Function() Horarios.btnEliminar.Enabled, 3000))
            ' Con dos asignaciones no queda elegida ninguna, tampoco la del empleado anterior.
            EligeEmpleado(Horarios, Dos.Item2)
            Assert.True(Espera(Function() Not Horarios.btnEliminar.Enabled, 3000))
            ' Con la lista ordenada se muestra el renglón pulsado: la inactiva, sin fecha de término.
            Dim Asignaciones = Horarios.GridView2
            ' With a descending sort on No, visible row 0 is the assignment with the highest No.
            Asignaciones.Columns("No").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            ClicCelda(Asignaciones, 0, "No")
            Assert.Equal("Inactivo", Horarios.lstEstatus.Text)
            Assert.Null(Horarios.datFinal.EditValue)
            Assert.Contains("Horario agregado", ConDialogos(Sub() Horarios.btnGuardar.PerformClick(), "OK"))
            ' Al borrar la activa se muestran los días de la que queda.
            ClicCelda(Asignaciones, Enumerable.Range(0, Asignaciones.RowCount).First(Function(i) CInt(Asignaciones.GetRowCellValue(i, "IdHorarioAsignacion")) = Activa), "No")
            ConDialogos(Sub() Horarios.btnEliminar.PerformClick(), "Yes")
            Dim Dias = Horarios.AdvBandedGridView2
            Dim Lunes = Enumerable.Range(0, Dias.RowCount).First(Function(i) CInt(Dias.GetRowCellValue(i, "Dia")) = 1)
            ' After the deletion, Monday shows the 08:00 start of the remaining assignment.
            Assert.Equal(New TimeSpan(8, 0, 0), CType(Dias.GetRowCellValue(Lunes, "HoraInicial"), TimeSpan))
            Assert.Null(Horarios.datFinal.EditValue)
        Finally
            Cierra(Principal)
        End Try
        Dim Queda = Tabla("select FechaInicio, FechaTermino from HorariosAsignacion where IdEmpleado = @p0", Dos.Item1)
        Assert.Equal(1, Queda.Rows.Count)
        Assert.Equal(New Date(2027, 3, 6), CDate(Queda.Rows(0)("FechaInicio")))
        Assert.True(IsDBNull(Queda.Rows(0)("FechaTermino")))
    End Sub

    <Fact>
    Public Sub EliminarUnHorarioContestandoNoLoConserva()
        Comun.Ingresa()
        Dim Empleado = NuevoEmpleado()
        ' An active assignment started a month ago with no end date, followed by five definition
        ' rows.
        Dim Asignacion = CInt(Sql("insert into HorariosAsignacion (IdEmpleado, OrdenAplicacion, FechaInicio, Estatus, FrecuenciaRotacion) " &
                                  "values (@p0, 1, @p1, 1, 'S'); select SCOPE_IDENTITY()", Empleado.Item1, Date.Today.AddMonths(-1)))
        Sql("insert into HorariosDefinicion (IdHorarioAsignacion, IdHorario, DiaSemana) select @p0, 1, d from generate_series(1, 5) d", Asignacion)
        Dim Principal As frmNMain = Nothing
        Try
            Dim Horarios = AbreHorarios(Principal)
            EligeEmpleado(Horarios, Empleado.Item2)
            Assert.True(Espera(Function() Horarios.btnEliminar.Enabled, 3000), "Eliminar no se habilita con el horario del empleado")
            Dim Mensajes = ConDialogos(Sub() Horarios.btnEliminar.PerformClick(), "No")
            Assert.True(Mensajes.Any(Function(m) m.StartsWith("Se eliminara la asignación del horario")))
        Finally
            Cierra(Principal)
        End Try
        ' Answering No leaves both the assignment and its five day rows in place.
        Assert.Equal(1, CInt(Sql("select count(*) from HorariosAsignacion where IdHorarioAsignacion = @p0", Asignacion)))
        Assert.Equal(5, CInt(Sql("select count(*) from HorariosDefinicion where IdHorarioAsignacion = @p0", Asignacion)))
    End Sub

    <Fact>
    Public Sub LaPlantillaResaltaALosEmpleadosSinClaveDeReloj()
        Comun.Ingresa()
        Dim Principal As New frmMain(UsuarioActivo)
        Principal.Show()
        Try
            Dim Vista = Principal.GridView1
            ' Rows without a clock key are those whose text is exactly "0". Since Val("") is 0, an
            ' empty key counts neither here nor as having one.
            Dim SinReloj = Enumerable.Range(0, Vista.RowCount).First(Function(h) Vista.IsDataRow(h) AndAlso CStr(Vista.GetRowCellValue(h, "ClaveReloj") & "") = "0")
            Dim ConReloj = Enumerable.Range(0, Vista.RowCount).First(Function(h) Vista.IsDataRow(h) AndAlso Val(Vista.GetRowCellValue(h, "ClaveReloj") & "") > 0)
            ' El formato que la cuadrícula aplica al pintar la celda del nombre de cada renglón.
            Dim Estilo = Function(Fila As Integer)
                             Dim Celda = CeldaDe(Vista, Fila, "nombre")
                             Dim Tabla = Celda.DataGridView
                             Dim Formato As New DataGridViewCellFormattingEventArgs(Celda.ColumnIndex, Celda.RowIndex, Nothing, GetType(String), New DataGridViewCellStyle(Tabla.DefaultCellStyle))
                             GetType(DataGridView).GetMethod("OnCellFormatting", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Tabla, {Formato})
                             Return Formato.CellStyle
                         End Function
            ' ToArgb is compared because Color equality also compares names and known-color state,
            ' not only the colour values.
            Assert.Equal(System.Drawing.Color.FromArgb(140, 140, 140).ToArgb(), Estilo(SinReloj).ForeColor.ToArgb())
            Assert.True(Estilo(SinReloj).Font.Bold)
            Assert.NotEqual(System.Drawing.Color.FromArgb(140, 140, 140).ToArgb(), Estilo(ConReloj).ForeColor.ToArgb())
        Finally
            Principal.Close()
        End Try
    End Sub

End Class
