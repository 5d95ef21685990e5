Imports System.Reflection
Imports DX_AdminRelojes

''' <summary>Vacaciones (consulta, programación, registro desde el expediente, antigüedad) y usuarios.</summary>
Public Class PruebasVacaciones

    ' ---------------------------------------------------------------------------------------
    ' Datos de cada prueba
    ' ---------------------------------------------------------------------------------------

    ''' <summary>Da de alta un empleado activo (puesto Cobrador) con un nombre propio de la prueba.</summary>
    Private Shared Function NuevoEmpleado(Nombre As String, Alta As Date) As Integer
        ' The payroll id and code are offset by Environment.TickCount so that successive inserts
        ' get different values. nombrelargo is the name plus " Prueba", which is why the lookups
        ' below append " Prueba". SCOPE_IDENTITY returns the new employee id.
        Dim Id = CInt(Sql("insert into Empleados (idempleadonominas, codigoempleado, nombre, apellidopaterno, nombrelargo, fechaalta, iddepartamento, idpuesto, estadoempleado, fechanacimiento, sexo, codigopostal) " &
                          "values (@p0, @p1, @p2, 'Prueba', @p3, @p4, 3, 5, 'A', '19900101', 'F', 37000); select SCOPE_IDENTITY()",
                          900000 + Environment.TickCount Mod 99999, CStr(800000 + Environment.TickCount Mod 99999), Nombre, Nombre & " Prueba", Alta))
        Return Id
    End Function

    ''' <summary>Un nombre que ninguna otra prueba ni corrida usa (la consulta de frmVacaciones busca con LIKE).</summary>
    Private Shared Function Unico(Nombre As String) As String
        ' The 2 ms pause makes sure two calls in a row get different HHmmssfff stamps. The user
        ' tests also take this stamp, the part after the space, as the unique part of a login
        ' name.
        Threading.Thread.Sleep(2)
        Return Nombre & " " & Date.Now.ToString("HHmmssfff")
    End Function

    ''' <summary>Un periodo vacacional del empleado; devuelve su IdPeriodo.</summary>
    Private Shared Function NuevoPeriodo(IdEmpleado As Integer, NoAnio As Integer, Inicio As Date, Dias As Integer, Estatus As Integer) As Integer
        ' FechaFinal is one year minus a day after Inicio, and FechaVence is 18 months after that.
        ' Example: Inicio 1 Mar 2024 gives FechaFinal 28 Feb 2025 and FechaVence 31 Aug 2026. Used
        ' days start at 0.
        Return CInt(Sql("insert into ControlVacaciones (IdEmpleado, NoAnio, FechaInicial, FechaFinal, FechaVence, DiasVacaciones, DiasAnteriores, DiasDisfrutados, Estatus) " &
                        "values (@p0, @p1, @p2, @p3, @p4, @p5, 0, 0, @p6); select SCOPE_IDENTITY()",
                        IdEmpleado, NoAnio, Inicio, Inicio.AddYears(1).AddDays(-1), Inicio.AddYears(1).AddMonths(18).AddDays(-1), Dias, Estatus))
    End Function

    ''' <summary>El primer lunes desde la fecha dada sin días feriados de ese lunes al siguiente.</summary>
    Private Shared Function LunesSinFeriados(Desde As Date) As Date
        ' (8 - DayOfWeek) Mod 7 is the number of days to the next Monday, and 0 if the date is
        ' already a Monday: Sunday (0) gives 1, Monday (1) gives 0, Tuesday (2) gives 6.
        Dim Lunes = Desde.Date.AddDays((8 - CInt(Desde.DayOfWeek)) Mod 7)
        ' The check covers Monday through the following Monday (eight dates), so both the
        ' Monday-to-Friday ranges and the Tuesday-to-Monday range of the file tests are free of
        ' holidays. Each holiday found moves the search one whole week on.
        While CInt(Sql("select count(*) from DiasFeriados where Fecha between @p0 and @p1", Lunes, Lunes.AddDays(7))) > 0
            Lunes = Lunes.AddDays(7)
        End While
        Return Lunes
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Lo que hace el usuario con el ratón
    ' ---------------------------------------------------------------------------------------

    ''' <summary>La tabla en pantalla de una vista de la rejilla.</summary>
    Private Shared Function TablaDe(Vista As DevExpress.XtraGrid.Views.Base.BaseView) As DataGridView
        ' Among the DataGridViews inside the grid control, the one whose private Vista field holds
        ' this view is the table on screen. First throws if none does.
        Return Controles(Vista.GridControl).OfType(Of DataGridView)().First(
            Function(t) t.GetType().GetField("Vista", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(t) Is Vista)
    End Function

    ''' <summary>Un control privado del formulario (los del diseñador de frmVacaciones lo son).</summary>
    Private Shared Function De(Of T)(Objeto As Object, Nombre As String) As T
        ' The property is looked up by name whether it is public or not. A wrong name makes
        ' GetProperty return Nothing, so the call fails at GetValue.
        Return CType(Objeto.GetType().GetProperty(Nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(Objeto), T)
    End Function

    Private Shared Sub Llama(Objeto As Object, Tipo As Type, Metodo As String, ParamArray Argumentos() As Object)
        ' The method is looked up on Tipo rather than on the object's runtime type, so protected
        ' base methods such as Control.OnDoubleClick can be called. The form's own event handlers
        ' then run as they would for real input.
        Tipo.GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Objeto, Argumentos)
    End Sub

    ''' <summary>La fila de la vista cuyo campo tiene el valor dado.</summary>
    Private Shared Function Fila(Vista As DevExpress.XtraGrid.Views.Grid.GridView, Campo As String, Valor As Object) As Integer
        For h = 0 To Vista.RowCount - 1
            ' Object.Equals needs the boxed types to match: an Integer IdPeriodo matches only an
            ' Integer cell value. The first match wins, and no match throws.
            If Object.Equals(Vista.GetRowCellValue(h, Campo), Valor) Then Return h
        Next
        Throw New Exception("no hay fila con " & Campo & " = " & CStr(Valor))
    End Function

    ''' <summary>Clic en la primera celda de la fila.</summary>
    Private Shared Sub ClicFila(Vista As DevExpress.XtraGrid.Views.Grid.GridView, Handle As Integer)
        Dim Tabla = TablaDe(Vista)
        Dim Raton As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        ' The table counts displayed rows while the view addresses rows by handle, so the handle
        ' is converted to a visible index. Column 0 is clicked at (2,2) with a left click.
        Llama(Tabla, GetType(DataGridView), "OnCellMouseClick", New DataGridViewCellMouseEventArgs(0, Vista.GetVisibleIndex(Handle), 2, 2, Raton))
    End Sub

    ''' <summary>Doble clic en la fila.</summary>
    Private Shared Sub DobleClicFila(Vista As DevExpress.XtraGrid.Views.Grid.GridView, Handle As Integer)
        ' The row is focused first so that the double-click handler, which gets no row of its own,
        ' acts on it.
        Vista.FocusedRowHandle = Handle
        Llama(TablaDe(Vista), GetType(Control), "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>Elige una fecha en el calendario y lo cierra.</summary>
    Private Shared Sub EligeFecha(Editor As DevExpress.XtraEditors.DateEdit, Fecha As Date)
        Editor.EditValue = Fecha
        ' Setting EditValue alone does not act like a calendar pick. Raising OnClosed with a
        ' normal close runs the code the form uses once the calendar closes, which is where the
        ' tests see warnings.
        Llama(Editor, GetType(DevExpress.XtraEditors.DateEdit), "OnClosed", New DevExpress.XtraEditors.Controls.ClosedEventArgs(DevExpress.XtraEditors.Controls.PopupCloseMode.Normal))
    End Sub

    ''' <summary>Responde un frmMensaje con Aceptar y anota su texto.</summary>
    Private Shared Function Acepta(Textos As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   ' The text is trimmed and then recorded, because the tests compare it exactly.
                   Textos.Add(DirectCast(f, frmMensaje).lblMensaje.Text.Trim())
                   DirectCast(f, frmMensaje).cmdAceptar.PerformClick()
               End Sub
    End Function


    ''' <summary>
    ''' Abre frmMain como lo deja el inicio y pulsa "Administrar Vacaciones"; la acción atiende a
    ''' frmVacaciones (las ventanas que abra se atienden con otro Responde dentro de ella).
    ''' </summary>
    Private Shared Function EnVacaciones(Accion As Action(Of Form)) As List(Of String)
        ' Each call opens its own main window, and Finally closes it even if the action throws.
        ' The list returned is the dialog texts ConDialogos collected.
        Dim Principal As New frmMain(UsuarioActivo)
        Try
            Principal.Show()
            Return ConDialogos(Sub() Principal.BarButtonItem13.PerformClick(), Accion)
        Finally
            Principal.Close()
        End Try
    End Function

    ''' <summary>Los mensajes que recibió el servidor SMTP local desde el momento dado, como texto con sus partes decodificadas.</summary>
    Private Shared Function CorreosDesde(Momento As Date) As List(Of String)
        ' The mailbox is found relative to the test binaries. If the folder is missing, an empty
        ' list is returned, so Espera simply polls again.
        Dim Buzon = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "correo", "buzon", "new")
        Dim Correos As New List(Of String)
        If Not IO.Directory.Exists(Buzon) Then Return Correos
        For Each Archivo In IO.Directory.GetFiles(Buzon)
            ' One second of slack lets through mail whose write time is slightly before the
            ' recorded start.
            If IO.File.GetLastWriteTime(Archivo) < Momento.AddSeconds(-1) Then Continue For
            Dim Texto = IO.File.ReadAllText(Archivo)
            ' Las partes en base64 (cuerpo y adjunto) se agregan decodificadas.
            For Each Parte In Text.RegularExpressions.Regex.Split(Texto, "content-transfer-encoding: base64", Text.RegularExpressions.RegexOptions.IgnoreCase).Skip(1)
                ' A part's data comes after its first blank line and ends at the first '-', which
                ' begins the MIME boundary line; '-' is not a base64 character.
                Dim Datos = Parte.Trim().Split({vbLf & vbLf, vbCrLf & vbCrLf}, 2, StringSplitOptions.None).Last().Split("-"c)(0)
                Try
                    ' Line breaks are removed before decoding, and HtmlDecode turns entities back
                    ' into letters so that assertions on accented text match. Data that is not
                    ' valid base64 is skipped, and the raw text is kept either way.
                    Texto &= vbLf & Net.WebUtility.HtmlDecode(Text.Encoding.UTF8.GetString(Convert.FromBase64String(Datos.Replace(vbCr, "").Replace(vbLf, "").Trim())))
                Catch ex As FormatException
                End Try
            Next
            Correos.Add(Texto)
        Next
        Return Correos
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Consultar los periodos vacacionales de un empleado
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ConsultaLosPeriodosVacacionalesDelEmpleado()
        Comun.Ingresa()
        Dim Nombre = Unico("Consulta")
        ' The employee was hired two years and ten days ago, so the seniority field shows "2
        ' Años". The period (year 2) has 14 days.
        Dim Id = NuevoEmpleado(Nombre, Date.Today.AddYears(-2).AddDays(-10))
        Dim Periodo = NuevoPeriodo(Id, 2, Date.Today.AddYears(-1).AddDays(-10), 14, 1)
        ' One past range of 3 days is scheduled, so the expected SaldoDias is 14 - 3 = 11.
        Sql("insert into ControlVacacionesDias (IdPeriodo, FechaInicial, FechaFinal, DiasVacaciones, DiasDescanso) values (@p0, @p1, @p2, 3, 0)", Periodo, Date.Today.AddDays(-40), Date.Today.AddDays(-38))

        Dim Detalle As String = Nothing, Saldo As Object = Nothing, Filas As Integer, Dias As Object = Nothing
        EnVacaciones(
            Sub(f)
                Dim Personas = De(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "AdvBandedGridView1")
                Dim Periodos = De(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "grdPeriodosVacaciones")
                ' Clicking the employee row fills the detail fields and the periods grid that are
                ' read just below.
                ClicFila(Personas, Fila(Personas, "Nombre", Nombre & " Prueba"))
                Detalle = String.Join("|", {"txtNombre", "txtPuesto", "txtAntiguedad"}.Select(Function(n) De(Of Control)(f, n).Text))
                Filas = Periodos.RowCount
                Saldo = Periodos.GetRowCellValue(0, "SaldoDias")
                ' Clic en el "+" del periodo: sus días programados quedan debajo.
                Dim Renglon = TablaDe(Periodos).GetRowDisplayRectangle(0, False)
                ' The click lands 5 px inside the first row's left edge, where the expand button
                ' is. Detail view 0 of row 0 then holds that period's scheduled ranges.
                Llama(TablaDe(Periodos), GetType(Control), "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, Renglon.Top + 5, 0))
                Dias = DirectCast(Periodos.GetDetailView(0, 0), DevExpress.XtraGrid.Views.Grid.GridView).GetRowCellValue(0, "DiasVacaciones")
                De(Of DevExpress.XtraBars.BarButtonItem)(f, "BarButtonItem3").PerformClick()
            End Sub)
        Assert.Equal(Nombre & " Prueba|Cobrador|2 Años", Detalle)
        Assert.Equal(1, Filas)
        Assert.Equal(11, CInt(Saldo))
        Assert.Equal(3, CInt(Dias))
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Programar, cambiar o eliminar días de vacaciones; la solicitud sale por correo
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ProgramaVacacionesGuardaLosDiasYEnviaLaSolicitudPorCorreo()
        Comun.Ingresa()
        Dim Nombre = Unico("Solicitud")
        ' The employee was hired a year and 20 days ago, and period 1 has 14 days. The Monday is
        ' at least a week ahead, so the chosen range lies in the future.
        Dim Id = NuevoEmpleado(Nombre, Date.Today.AddYears(-1).AddDays(-20))
        Dim Periodo = NuevoPeriodo(Id, 1, Date.Today.AddYears(-1).AddDays(-20), 14, 1)
        Dim Lunes = LunesSinFeriados(Date.Today.AddDays(7))
        ' The start time is taken before the UI acts, so that CorreosDesde sees only mail from
        ' this run.
        Dim Inicio = Date.Now
        Dim Restantes As String = Nothing
        Dim Textos As New List(Of String)

        EnVacaciones(
            Sub(f)
                Dim Personas = De(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "AdvBandedGridView1")
                ClicFila(Personas, Fila(Personas, "Nombre", Nombre & " Prueba"))
                Dim Periodos = De(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "grdPeriodosVacaciones")
                ' Double-clicking the period opens frmAdministracionVacaciones modally; the nested
                ' responder works on it.
                ConDialogos(Sub() DobleClicFila(Periodos, Fila(Periodos, "IdPeriodo", Periodo)),
                            New Action(Of Form)(Sub(a)
                                                    Dim Adm = DirectCast(a, frmAdministracionVacaciones)
                                                    ' La fecha final que trae el formulario es anterior al inicio: se cierra su aviso.
                                                    ConDialogos(Sub() EligeFecha(Adm.datInicial, Lunes))
                                                    ' Monday to Friday is five days.
                                                    EligeFecha(Adm.datFinal, Lunes.AddDays(4))
                                                    ConDialogos(Sub() Adm.btnAgregar.PerformClick(), Acepta(Textos))
                                                    ' The remaining balance is read before the form
                                                    ' closes: 14 - 5 = 9.
                                                    Restantes = Adm.txtDiasSaldo.Text
                                                    ' SimpleButton1 closes the administration form, as
                                                    ' it does in EnPeriodo.
                                                    Adm.SimpleButton1.PerformClick()
                                                End Sub))
                De(Of DevExpress.XtraBars.BarButtonItem)(f, "BarButtonItem3").PerformClick()
            End Sub)

        Assert.Equal({"Las vacaciones se registraron correctamente."}, Textos)
        Dim Dias = Tabla("select FechaInicial, FechaFinal, DiasVacaciones from ControlVacacionesDias where IdPeriodo = @p0", Periodo)
        Assert.Equal(1, Dias.Rows.Count)
        Assert.Equal(Lunes, CDate(Dias.Rows(0)("FechaInicial")))
        Assert.Equal(5, CInt(Dias.Rows(0)("DiasVacaciones")))
        Assert.Equal("9", Restantes)
        Assert.Equal(9, CInt(Sql("select SaldoDias from ControlVacaciones where IdPeriodo = @p0", Periodo)))

        ' Mail reaches the mailbox folder some time after the save, so the folder is polled for up
        ' to 5 seconds.
        Assert.True(Espera(Function() CorreosDesde(Inicio).Any(Function(c) c.Contains(Nombre)), 5000), "el servidor SMTP no recibió la solicitud")
        Dim Correo = CorreosDesde(Inicio).First(Function(c) c.Contains(Nombre))
        Assert.Contains("Solicitud de Vacaciones", Correo)
        ' The mail must go to both configured recipients and must not include the address marked
        ' as the previous one.
        Assert.Contains("roberto.hernandez@pelletia.example", Correo)
        Assert.Contains("rh@pelletia.example", Correo)
        Assert.DoesNotContain("anterior@pelletia.example", Correo)
        ' The dd/MM/yyyy date is matched inside its HTML table cell, which only appears after the
        ' body is decoded.
        Assert.Contains("<b>Fecha de inicio</b></td><td>" & Lunes.ToString("dd/MM/yyyy") & "</td>", Correo)
        Assert.Contains("<b>Días solicitados</b></td><td>5</td>", Correo)
    End Sub

    ''' <summary>Abre frmAdministracionVacaciones con doble clic en el periodo del empleado, desde frmVacaciones.</summary>
    Private Shared Sub EnPeriodo(Nombre As String, Periodo As Integer, Accion As Action(Of frmAdministracionVacaciones))
        EnVacaciones(
            Sub(f)
                Dim Personas = De(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "AdvBandedGridView1")
                ClicFila(Personas, Fila(Personas, "Nombre", Nombre & " Prueba"))
                Dim Periodos = De(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "grdPeriodosVacaciones")
                ConDialogos(Sub() DobleClicFila(Periodos, Fila(Periodos, "IdPeriodo", Periodo)),
                            New Action(Of Form)(Sub(a)
                                                    Accion(DirectCast(a, frmAdministracionVacaciones))
                                                    ' The form is always closed after Accion, so
                                                    ' ConDialogos can return even when the action leaves
                                                    ' the form open.
                                                    DirectCast(a, frmAdministracionVacaciones).SimpleButton1.PerformClick()
                                                End Sub))
                De(Of DevExpress.XtraBars.BarButtonItem)(f, "BarButtonItem3").PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub CambiaUnRangoProgramado()
        Comun.Ingresa()
        Dim Nombre = Unico("Cambio")
        Dim Id = NuevoEmpleado(Nombre, Date.Today.AddYears(-1).AddDays(-20))
        Dim Periodo = NuevoPeriodo(Id, 1, Date.Today.AddYears(-1).AddDays(-20), 14, 1)
        Dim Lunes = LunesSinFeriados(Date.Today.AddDays(7))
        ' A Monday-to-Friday range of 5 days is already scheduled.
        Sql("insert into ControlVacacionesDias (IdPeriodo, FechaInicial, FechaFinal, DiasVacaciones, DiasDescanso) values (@p0, @p1, @p2, 5, 0)", Periodo, Lunes, Lunes.AddDays(4))
        Dim Textos As New List(Of String)
        Dim Restantes As String = Nothing

        EnPeriodo(Nombre, Periodo,
            Sub(Adm)
                ' Doble clic en el rango: se carga para cambiarlo; termina el miércoles.
                DobleClicFila(Adm.grdVacationsPeriod, 0)
                ' The range now ends on Wednesday, which makes it 3 days.
                EligeFecha(Adm.datFinal, Lunes.AddDays(2))
                ConDialogos(Sub() Adm.btnAgregar.PerformClick(), Acepta(Textos))
                Restantes = Adm.txtDiasSaldo.Text
            End Sub)

        Assert.Equal({"Las vacaciones se registraron correctamente."}, Textos)
        ' 11 = 14 - 3, not 14 - 5 - 3 = 6. This shows the changed range replaced the old one; the
        ' single remaining row below confirms it.
        Assert.Equal("11", Restantes)
        Dim Dias = Tabla("select FechaInicial, FechaFinal, DiasVacaciones from ControlVacacionesDias where IdPeriodo = @p0", Periodo)
        Assert.Equal(1, Dias.Rows.Count)
        Assert.Equal(Lunes.AddDays(2), CDate(Dias.Rows(0)("FechaFinal")))
        Assert.Equal(3, CInt(Dias.Rows(0)("DiasVacaciones")))
        Assert.Equal(11, CInt(Sql("select SaldoDias from ControlVacaciones where IdPeriodo = @p0", Periodo)))
    End Sub

    <Fact>
    Public Sub NoProgramaMasDiasQueElSaldo()
        Comun.Ingresa()
        Dim Nombre = Unico("Saldo")
        Dim Id = NuevoEmpleado(Nombre, Date.Today.AddYears(-1).AddDays(-20))
        ' This period has only 3 days, so a five-day range must be refused.
        Dim Periodo = NuevoPeriodo(Id, 1, Date.Today.AddYears(-1).AddDays(-20), 3, 1)
        Dim Lunes = LunesSinFeriados(Date.Today.AddDays(7))
        Dim Textos As New List(Of String)
        Dim Agregar As Boolean = True

        EnPeriodo(Nombre, Periodo,
            Sub(Adm)
                ConDialogos(Sub() EligeFecha(Adm.datInicial, Lunes))
                ' The warning comes as soon as the end date is picked, before Agregar is pressed,
                ' and the button is left disabled.
                ConDialogos(Sub() EligeFecha(Adm.datFinal, Lunes.AddDays(4)), Acepta(Textos))
                Agregar = Adm.btnAgregar.Enabled
            End Sub)

        Assert.Equal({"Los días solicitados(5) superan los días restantes(3)."}, Textos)
        Assert.False(Agregar)
        Assert.Equal(0, CInt(Sql("select count(*) from ControlVacacionesDias where IdPeriodo = @p0", Periodo)))
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Registrar días de vacaciones desde el expediente
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub RegistraVacacionesDesdeElExpediente()
        Comun.Ingresa()
        ' Cumplió un año hace 20 días: al abrir el expediente se genera su primer periodo (12 días).
        Dim Id = NuevoEmpleado(Unico("Expediente"), Date.Today.AddYears(-1).AddDays(-20))
        Dim Lunes = LunesSinFeriados(Date.Today.AddDays(7))
        Dim Habilitado As Boolean, Resultado As DialogResult

        Dim Expediente As New frmExpediente
        Try
            Expediente.IdEmpleado = Id
            Expediente.Show()
            ' The button's state is read before the click, so the test checks that it was
            ' available for this employee.
            Habilitado = Expediente.btnRegistraVacaciones.Enabled
            ConDialogos(Sub() Expediente.btnRegistraVacaciones.PerformClick(),
                     New Action(Of Form)(Sub(f)
                                             Dim Registro = DirectCast(f, frmRegistraVacaciones)
                                             ' Martes al lunes siguiente: siete días, uno de ellos lunes de descanso.
                                             Registro.datFechaIniciaVacacion.EditValue = Lunes.AddDays(1)
                                             ' Tuesday to the next Monday is seven days: 6
                                             ' vacation days plus 1 rest Monday. The balance
                                             ' becomes 12 - 6 = 6.
                                             Registro.datTerminaVacacion.EditValue = Lunes.AddDays(7)
                                             Registro.btnGuardar.PerformClick()
                                             Resultado = Registro.DialogResult
                                         End Sub))
        Finally
            Expediente.Close()
        End Try

        Assert.True(Habilitado)
        Assert.Equal(DialogResult.OK, Resultado)
        Dim Dias = Tabla("select d.FechaInicial, d.DiasVacaciones, d.DiasDescanso, v.SaldoDias from ControlVacacionesDias d join ControlVacaciones v on v.IdPeriodo = d.IdPeriodo where v.IdEmpleado = @p0", Id)
        Assert.Equal(1, Dias.Rows.Count)
        Assert.Equal(Lunes.AddDays(1), CDate(Dias.Rows(0)("FechaInicial")))
        Assert.Equal(6, CInt(Dias.Rows(0)("DiasVacaciones")))
        Assert.Equal(1, CInt(Dias.Rows(0)("DiasDescanso")))
        Assert.Equal(6, CInt(Dias.Rows(0)("SaldoDias")))
    End Sub

    <Fact>
    Public Sub ElExpedienteNoRegistraMasDiasQueElSaldo()
        Comun.Ingresa()
        Dim Id = NuevoEmpleado(Unico("Excede"), Date.Today.AddYears(-1).AddDays(-20))
        Dim Lunes = LunesSinFeriados(Date.Today.AddDays(7))
        Dim Avisos As New List(Of String)
        Dim Guardar As Boolean = True

        Dim Expediente As New frmExpediente
        Try
            Expediente.IdEmpleado = Id
            Expediente.Show()
            ConDialogos(Sub() Expediente.btnRegistraVacaciones.PerformClick(),
                     New Action(Of Form)(Sub(f)
                                             Dim Registro = DirectCast(f, frmRegistraVacaciones)
                                             ' Tres semanas contra un saldo de 12 días.
                                             Registro.datFechaIniciaVacacion.EditValue = Lunes.AddDays(1)
                                             ' Tuesday to Lunes+21 is 21 calendar days against a
                                             ' balance of 12. The warning appears as soon as the
                                             ' end date is set and is answered with OK.
                                             Avisos.AddRange(ConDialogos(Sub() Registro.datTerminaVacacion.EditValue = Lunes.AddDays(21), "OK"))
                                             Guardar = Registro.btnGuardar.Enabled
                                             ' The form is closed without saving, which the count
                                             ' of 0 below confirms.
                                             Registro.Close()
                                         End Sub))
        Finally
            Expediente.Close()
        End Try

        Assert.Equal({"Los dias seleccionados, exceden la cantidad de dias restantes"}, Avisos)
        Assert.False(Guardar)
        Assert.Equal(0, CInt(Sql("select count(*) from ControlVacacionesDias d join ControlVacaciones v on v.IdPeriodo = d.IdPeriodo where v.IdEmpleado = @p0", Id)))
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Fijar la antigüedad de un empleado
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ActualizaLaAntiguedadDelEmpleado()
        Comun.Ingresa()
        Dim Nombre = Unico("Antiguedad")
        Dim Id = NuevoEmpleado(Nombre, Date.Today.AddYears(-1).AddDays(-20))
        NuevoPeriodo(Id, 1, Date.Today.AddYears(-1).AddDays(-20), 12, 1)
        Dim Textos As New List(Of String)

        EnVacaciones(
            Sub(f)
                Dim Personas = De(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "AdvBandedGridView1")
                ClicFila(Personas, Fila(Personas, "Nombre", Nombre & " Prueba"))
                De(Of DevExpress.XtraEditors.CheckButton)(f, "CheckAmp").Checked = True
                ' The date is read back from Empleados.FechaAntigua after the form closes.
                De(Of DevExpress.XtraEditors.DateEdit)(f, "FechAntig").EditValue = New Date(2019, 3, 15)
                ConDialogos(Sub() De(Of DevExpress.XtraEditors.SimpleButton)(f, "btnAgregar").PerformClick(), Acepta(Textos))
                De(Of DevExpress.XtraBars.BarButtonItem)(f, "BarButtonItem3").PerformClick()
            End Sub)

        Assert.Equal({"Se agregó la antigüedad al empleado."}, Textos)
        Assert.Equal(New Date(2019, 3, 15), CDate(Sql("select FechaAntigua from Empleados where idempleado = @p0", Id)))
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Crear un usuario; cambiar su perfil, estado o contraseña, o eliminarlo
    ' ---------------------------------------------------------------------------------------

    ''' <summary>
    ''' Abre frmMain, muestra el backstage en la pestaña Usuarios y atiende frmUsuarios, abierto con la
    ''' acción dada sobre la ventana principal.
    ''' </summary>
    Private Shared Function EnUsuarios(Abre As Action(Of frmMain), ParamArray Respuestas() As Object) As List(Of String)
        Dim Principal As New frmMain(UsuarioActivo)
        Try
            Principal.Show()
            ' The backstage is opened and switched to the users tab. DoEvents lets it lay out its
            ' grid before Abre clicks in it.
            Principal.RibbonControl.ShowApplicationButtonContentControl()
            Principal.BackstageViewControl1.SelectedTab = Principal.BackstageViewTabItem3
            Application.DoEvents()
            Return ConDialogos(Sub() Abre(Principal), Respuestas)
        Finally
            Principal.Close()
        End Try
    End Function

    ''' <summary>Llena frmUsuarios como nuevo usuario, pulsa Guardar y devuelve los avisos.</summary>
    Private Shared Function LlenaNuevo(Colaborador As String, Usuario As String, Clave As String, Confirmacion As String, Avisos As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   Dim Forma = DirectCast(f, frmUsuarios)
                   ' List items show nombrelargo, so callers pass the name plus " Prueba".
                   Forma.lstEmpleados.SelectedItem = Colaborador
                   Forma.txtUsuario.Text = Usuario
                   Forma.lstPerfil.SelectedItem = "Supervisor"
                   Forma.txtPass.Text = Clave
                   Forma.txtConfirmPass.Text = Confirmacion
                   ' Any warnings are answered with OK and recorded. If the save failed, the form
                   ' is still visible, and BarButtonItem3 closes it so ConDialogos can return.
                   Avisos.AddRange(ConDialogos(Sub() Forma.BarButtonItem1.PerformClick(), "OK"))
                   If Forma.Visible Then Forma.BarButtonItem3.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub CreaUnUsuarioQuePuedeIniciarSesion()
        Comun.Ingresa()
        Dim Nombre = Unico("Usuario")
        NuevoEmpleado(Nombre, Date.Today.AddYears(-3))
        ' The login is a letter plus the timestamp part of the unique name, so it differs on each
        ' run.
        Dim Usuario = "U" & Nombre.Split(" "c)(1)
        Dim Avisos As New List(Of String)

        Dim Listado As Boolean
        EnUsuarios(Sub(p)
                       p.RecentPinItem1.PerformClick()
                       ' This runs after the modal form has closed, so it shows whether the user
                       ' grid was refreshed with the new user.
                       Listado = Enumerable.Range(0, p.GridView4.RowCount).Any(Function(h) Object.Equals(p.GridView4.GetRowCellValue(h, "Usuario"), Usuario))
                   End Sub, LlenaNuevo(Nombre & " Prueba", Usuario, "clave9", "clave9", Avisos))

        Assert.Empty(Avisos)
        Assert.True(Listado)
        Dim Fila = Tabla("select Perfil, Estatus from Usuarios where Usuario = @p0", Usuario)
        ' The "Supervisor" profile chosen in the form is stored as Perfil 4, and a new user is
        ' saved as active (Estatus 1).
        Assert.Equal(4, CInt(Fila.Rows(0)("Perfil")))
        Assert.Equal(1, CInt(Fila.Rows(0)("Estatus")))
        ' ValidaUsuario with the plain password checks that the new user can actually log in.
        Assert.True(ValidaUsuario(Usuario, "clave9"))
    End Sub

    <Fact>
    Public Sub NoCreaUnUsuarioConContrasenasDistintas()
        Comun.Ingresa()
        Dim Nombre = Unico("Distintas")
        NuevoEmpleado(Nombre, Date.Today.AddYears(-3))
        Dim Usuario = "D" & Nombre.Split(" "c)(1)
        Dim Avisos As New List(Of String)

        EnUsuarios(Sub(p) p.RecentPinItem1.PerformClick(), LlenaNuevo(Nombre & " Prueba", Usuario, "clave9", "clave8", Avisos))

        Assert.Equal({"Las contraseñas no coinciden"}, Avisos)
        Assert.Equal(0, CInt(Sql("select count(*) from Usuarios where Usuario = @p0", Usuario)))
    End Sub

    <Fact>
    Public Sub NoCreaUnUsuarioConUnNombreEnUso()
        Comun.Ingresa()
        Dim Nombre = Unico("Repetido")
        Dim Id = NuevoEmpleado(Nombre, Date.Today.AddYears(-3))
        Dim Avisos As New List(Of String)

        ' "gerente" is a login name already in use, so no user row may be created for this
        ' employee.
        EnUsuarios(Sub(p) p.RecentPinItem1.PerformClick(), LlenaNuevo(Nombre & " Prueba", "gerente", "clave9", "clave9", Avisos))

        Assert.Equal({"El nombre de usuario seleccionado ya esta en uso"}, Avisos)
        Assert.Equal(0, CInt(Sql("select count(*) from Usuarios where IdEmpleado = @p0", Id)))
    End Sub

    ''' <summary>Un usuario de la prueba (perfil Gerente, activo, clave 1234).</summary>
    Private Shared Function NuevoUsuario(Prefijo As String) As String
        Dim Nombre = Unico(Prefijo)
        Dim Id = NuevoEmpleado(Nombre, Date.Today.AddYears(-3))
        Dim Usuario = Prefijo.Substring(0, 1) & Nombre.Split(" "c)(1)
        ' The password is stored through AdminNET.Encriptar, in the same form the application
        ' compares against. Perfil 2 and Estatus 1 match the summary above.
        Sql("insert into Usuarios (IdEmpleado, Usuario, ClaveAcceso, Estatus, EstaConectado, Perfil) values (@p0, @p1, @p2, 1, 0, 2)", Id, Usuario, AdminNET.Encriptar("1234"))
        Return Usuario
    End Function

    ''' <summary>Clic en el usuario en la lista de usuarios del backstage.</summary>
    Private Shared Sub ClicUsuario(Principal As frmMain, Usuario As String)
        ClicFila(Principal.GridView4, Fila(Principal.GridView4, "Usuario", Usuario))
    End Sub

    <Fact>
    Public Sub CambiaPerfilEstadoYContrasenaDeUnUsuario()
        Comun.Ingresa()
        Dim Usuario = NuevoUsuario("Cambio")
        Dim Clave As String = Nothing

        EnUsuarios(Sub(p) ClicUsuario(p, Usuario),
                   New Action(Of Form)(Sub(f)
                                           Dim Forma = DirectCast(f, frmUsuarios)
                                           ' The password box is read when the form opens; for an
                                           ' existing user it must be empty.
                                           Clave = Forma.txtPass.Text
                                           Forma.lstPerfil.SelectedItem = "Nóminas"
                                           Forma.chActivo.Checked = False
                                           ' btnCambiarPass is pressed before the new password is
                                           ' typed.
                                           Forma.btnCambiarPass.PerformClick()
                                           Forma.txtPass.Text = "nueva5"
                                           Forma.txtConfirmPass.Text = "nueva5"
                                           Forma.BarButtonItem1.PerformClick()
                                       End Sub))

        Assert.Equal("", Clave)
        Dim Fila = Tabla("select Perfil, Estatus, ClaveAcceso from Usuarios where Usuario = @p0", Usuario)
        ' "Nóminas" is stored as Perfil 3 and the unchecked Activo box as Estatus 0. The stored
        ' password must equal Encriptar("nueva5").
        Assert.Equal(3, CInt(Fila.Rows(0)("Perfil")))
        Assert.Equal(0, CInt(Fila.Rows(0)("Estatus")))
        Assert.Equal(AdminNET.Encriptar("nueva5"), CStr(Fila.Rows(0)("ClaveAcceso")))
    End Sub

    <Fact>
    Public Sub EliminaUnUsuario()
        Comun.Ingresa()
        Dim Usuario = NuevoUsuario("Baja")
        Dim Avisos As New List(Of String)

        Dim Listado As Boolean = True
        EnUsuarios(Sub(p)
                       ClicUsuario(p, Usuario)
                       ' This runs after the form has closed, so False means the grid was reloaded
                       ' without the deleted user.
                       Listado = Enumerable.Range(0, p.GridView4.RowCount).Any(Function(h) Object.Equals(p.GridView4.GetRowCellValue(h, "Usuario"), Usuario))
                   End Sub,
                   New Action(Of Form)(Sub(f) Avisos.AddRange(ConDialogos(Sub() DirectCast(f, frmUsuarios).btnEliminar.PerformClick(), "Yes"))))

        Assert.Equal({"El usuario sera eliminado de la base de datos ,¿Continuar?"}, Avisos)
        Assert.False(Listado)
        Assert.Equal(0, CInt(Sql("select count(*) from Usuarios where Usuario = @p0", Usuario)))
    End Sub

End Class
