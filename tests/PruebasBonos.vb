Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DX_AdminRelojes

''' <summary>Tiempo extra y bonos, desde las ventanas principales del programa.</summary>
Public Class PruebasBonos

    ' ---------------------------------------------------------------------------------------
    ' Historial de horas extra del mes abierto
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElHistorialDeHorasExtraMuestraLasDeSusDepartamentosYSeDescarga()
        Comun.Ingresa("GERENTE")
        Dim Propio = NuevoEmpleado("Tadeo Prueba Historial", 2, 3)
        Dim Ajeno = NuevoEmpleado("Ulises Prueba Historial", 5, 10)
        Dim Dia = InicioBonos()
        ' The row is inserted straight into TiempoExtra rather than through a form. Periodo is
        ' built as year times 100 plus month, the same encoding that InicioBonos decodes, so the
        ' row falls in the open bonus month.
        Sql("insert into TiempoExtra (Periodo,Fecha,IdEmpleado,HorasExtraCap,MinutosExcluidos,Observaciones,Estatus,Autorizado) values (@p0,@p1,@p2,4,0,'Cierre contable',0,0)", Dia.Year * 100 + Dia.Month, Dia, Propio)
        Sql("insert into TiempoExtra (Periodo,Fecha,IdEmpleado,HorasExtraCap,MinutosExcluidos,Observaciones,Estatus,Autorizado) values (@p0,@p1,@p2,2,0,'Mantenimiento',0,0)", Dia.Year * 100 + Dia.Month, Dia, Ajeno)
        ' Principal starts as Nothing so the Finally block can still call Cierra if AbrePrincipal
        ' throws, because Cierra returns early on Nothing.
        Dim Principal As frmMain = Nothing
        Try
            Principal = AbrePrincipal()
            ' The click is expected to create the window and store it in the shared fHorasExtras
            ' reference, which is read on the next line.
            Principal.btnHorasExtra.PerformClick()
            Dim Historial = fHorasExtras
            Assert.NotNull(Historial)
            Dim Vista = Historial.GridView1
            Assert.True(FilaDe(Vista, "Nombre", "Tadeo Prueba Historial") >= 0)
            ' A result of -1 from FilaDe means no visible row matched, so the employee in the
            ' other department must be filtered out for this signed-in role.
            Assert.Equal(-1, FilaDe(Vista, "Nombre", "Ulises Prueba Historial"))
            ' Dia is day 1 of the open month, and AddMonths(1).AddDays(-1) gives that month's last
            ' day. For a 31-day month the caption ends on day 31, and the same expression also
            ' gives the right last day in February.
            Assert.Equal("Periodo activo del " & Dia.ToString("dd/MM/yyyy") & " al " & Dia.AddMonths(1).AddDays(-1).ToString("dd/MM/yyyy"), Historial.lblPeriodoActivo.Caption)

            ' The file is deleted first, so the existence check after the click proves that this
            ' click wrote it and not an earlier run.
            Dim Archivo = Path.Combine(Application.StartupPath, "Descargas", "HorasExtra.xlsx")
            If File.Exists(Archivo) Then File.Delete(Archivo)
            Historial.btnRegistraVarios.PerformClick()
            Assert.True(File.Exists(Archivo))
            ' Closing the window must also clear the shared reference, which the next assertion
            ' checks.
            Historial.Close()
            Assert.Null(fHorasExtras)
        Finally
            ' Windows are closed before the employees are deleted, so no open grid still shows
            ' rows that are being removed.
            Cierra(Principal)
            BorraEmpleado(Propio)
            BorraEmpleado(Ajeno)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Registro, cambio y baja de una captura de tiempo extra
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElTiempoExtraSeRegistraSeCorrigeYSeElimina()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Emp = NuevoEmpleado("Valeria Prueba Extra", 2, 3)
        ' Dia is the start date of the attendance period with Estatus 0. That keeps the capture
        ' inside the range the registration form accepts, which the next test checks from the
        ' other side.
        Dim Dia = CDate(Sql("select FechaInicial from ListaAsistenciaPeriodos where Estatus=0"))
        Dim Principal As frmNMain = Nothing
        Try
            Principal = AbrePrincipalN()
            ' This pinned item on the alternate main window must open the registration form as an
            ' MDI child of that window, as the next assertions check.
            Principal.RecentPinItem12.PerformClick()
            Dim Registro = RegHoraExtra
            Assert.NotNull(Registro)
            Assert.Same(Principal, Registro.MdiParent)

            Registro.lstNombre.SelectedItem = "Valeria Prueba Extra"
            Registro.datFecha.EditValue = Dia
            Registro.txtTiempo.Value = 3
            Registro.txtObservaciones.Text = "Inventario anual"
            ' Save must become enabled only once name, date, time and observations are all filled
            ' in.
            Assert.True(Registro.btnGuardar.Enabled)
            ' The message boxes raised by the click are answered with "OK", and their texts are
            ' collected for the check below.
            Dim Mensajes = ConDialogos(Sub() Registro.btnGuardar.PerformClick(), "OK")
            Assert.Contains("Se guardó el registro correctamente", Mensajes)
            Dim Fila = Tabla("select IdHoraExtra,Periodo,HorasExtraCap,Observaciones,Estatus from TiempoExtra where IdEmpleado=@p0", Emp)
            Assert.Equal(1, Fila.Rows.Count)
            ' The stored Periodo follows the same year times 100 plus month encoding, taken from
            ' the capture date.
            Assert.Equal(Dia.Year * 100 + Dia.Month, CInt(Fila.Rows(0)("Periodo")))
            Assert.Equal(3, CInt(Fila.Rows(0)("HorasExtraCap")))
            ' A newly created capture is stored with Estatus 0.
            Assert.Equal(0, CInt(Fila.Rows(0)("Estatus")))

            ' El mismo nombre y fecha traen la captura guardada; se corrige.
            Registro.lstNombre.SelectedItem = "Valeria Prueba Extra"
            ' Choosing the same name and date again must reload the saved capture into the fields,
            ' which the next two assertions check before the edit.
            Registro.datFecha.EditValue = Dia
            Assert.Equal(3D, Registro.txtTiempo.Value)
            Assert.Equal("Inventario anual", Registro.txtObservaciones.Text)
            Registro.txtTiempo.Value = 5
            ConDialogos(Sub() Registro.btnGuardar.PerformClick(), "OK")
            Fila = Tabla("select HorasExtraCap,Estatus from TiempoExtra where IdEmpleado=@p0", Emp)
            Assert.Equal(1, Fila.Rows.Count)
            Assert.Equal(5, CInt(Fila.Rows(0)("HorasExtraCap")))
            ' Still exactly one row, so the save updated the capture instead of adding one, and
            ' the edited capture now has Estatus 1.
            Assert.Equal(1, CInt(Fila.Rows(0)("Estatus")))

            Registro.lstNombre.SelectedItem = "Valeria Prueba Extra"
            Registro.datFecha.EditValue = Dia
            ' Two dialogs are expected in order: the confirmation is answered "Yes" and the result
            ' message "OK"; the order of the returned texts is asserted.
            Mensajes = ConDialogos(Sub() Registro.btnEliminar.PerformClick(), "Yes", "OK")
            Assert.Equal({"¿Deseas eliminar el registro?", "Se eliminó el registro correctamente"}, Mensajes.ToArray())
            Assert.Equal(0, CInt(Sql("select count(*) from TiempoExtra where IdEmpleado=@p0", Emp)))
            Registro.Close()
            ' Closing must clear the shared RegHoraExtra reference, just as with the other
            ' windows.
            Assert.Null(RegHoraExtra)
        Finally
            Cierra(Principal)
            BorraEmpleado(Emp)
        End Try
    End Sub

    <Fact>
    Public Sub ElTiempoExtraRechazaUnaFechaFueraDelPeriodoAbierto()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Dia = CDate(Sql("select FechaInicial from ListaAsistenciaPeriodos where Estatus=0"))
        ' The form is built directly, without a main window; Using disposes it even if an
        ' assertion fails.
        Using Registro As New frmRegistraHorasExtra()
            Registro.Show()
            ' Index 0 picks any employee, so only the date check is exercised.
            Registro.lstNombre.SelectedIndex = 0
            ' Setting a date one day before the period start is expected to raise the message
            ' during the value change itself.
            Dim Mensajes = ConDialogos(Sub() Registro.datFecha.EditValue = Dia.AddDays(-1), "OK")
            Assert.Equal({"La fecha indicada no pertenece al periodo activo"}, Mensajes.ToArray())
            ' After rejecting the date the form must clear the editor and keep Save disabled.
            Assert.Null(Registro.datFecha.EditValue)
            Assert.False(Registro.btnGuardar.Enabled)
            Registro.Close()
        End Using
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Comparativo de horas extra
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElComparativoMuestraLasHorasCapturadasContraLasCalculadas()
        Comun.Ingresa("SUPERVISOR")
        Dim Emp = NuevoEmpleado("Wenceslao Prueba Comparativo", 5, 10)
        ' Day 2 of the open month is used, so the row is distinguishable from day-1 data.
        Dim Dia = InicioBonos().AddDays(1)
        ' The captured hours are 5 and the automatic hours are 2, the inputs of the comparison.
        Sql("insert into TiempoExtra (Periodo,Fecha,IdEmpleado,HorasExtraCap,HorasExtraAuto,MinutosExcluidos,Observaciones,Estatus,Autorizado) values (@p0,@p1,@p2,5,2,0,'Pedido urgente',0,0)", Dia.Year * 100 + Dia.Month, Dia, Emp)
        Dim Principal As frmMain = Nothing
        Try
            Principal = AbrePrincipal()
            Principal.btnComparativo.PerformClick()
            Dim Comparativo = FComparativoHE
            Assert.NotNull(Comparativo)
            Dim Vista = Comparativo.GridView1
            Dim h = FilaDe(Vista, "Nombre", "Wenceslao Prueba Comparativo")
            Assert.True(h >= 0)
            Assert.Equal(Dia, CDate(Vista.GetRowCellValue(h, "Fecha")))
            ' DiferenciaHoras is expected to be captured minus automatic: 5 - 2 = 3.
            Assert.Equal({5, 2, 3}, {CInt(Vista.GetRowCellValue(h, "HorasExtraCap")), CInt(Vista.GetRowCellValue(h, "HorasExtraAuto")), CInt(Vista.GetRowCellValue(h, "DiferenciaHoras"))})
            Comparativo.Close()
            Assert.Null(FComparativoHE)
        Finally
            Cierra(Principal)
            BorraEmpleado(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Catalogo de bonos
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElCatalogoDeBonosDaDeAltaYCambiaUnBono()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Principal As frmMain = Nothing
        Try
            Principal = AbrePrincipal()
            ' The backstage menu has to be open and tab item 4 selected before the pinned item
            ' that opens the new-bonus form can be clicked.
            Principal.RibbonControl.ShowApplicationButtonContentControl()
            Principal.BackstageViewTabItem4.Selected = True
            ' With an Action(Of Form) instead of button answers, the form opened by the click is
            ' handed to the lambda. The fields are filled and saved inside it because the window
            ' blocks until it closes.
            Dim Mensajes = ConDialogos(Sub() Principal.RecentPinItem2.PerformClick(),
                                       New Action(Of Form)(Sub(f)
                                                               Dim Bono = DirectCast(f, frmNuevoBono)
                                                               Bono.txtDescripcion.Text = "Bono de prueba calidad"
                                                               Bono.txtMonto.Text = "250"
                                                               Bono.chEsFijo.Checked = True
                                                               Bono.btnGuardar.PerformClick()
                                                           End Sub))
            Dim Guardado = Tabla("select IdBono,Monto,EsFijo from BonosCatalogo where Descripcion=@p0", "Bono de prueba calidad")
            Assert.Equal(1, Guardado.Rows.Count)
            ' EsFijo is read as a decimal so that a checked box is compared as 1D next to the
            ' amount.
            Assert.Equal({250D, 1D}, {CDec(Guardado.Rows(0)("Monto")), CDec(Guardado.Rows(0)("EsFijo"))})
            ' The catalog grid on the main window must reload after the save, otherwise the new
            ' bonus would not be found.
            Dim h = FilaDe(Principal.GridView5, "Descripcion", "Bono de prueba calidad")
            Assert.True(h >= 0, "el catalogo no se recargo")

            ' Un clic en el renglon abre el bono para cambiarlo.
            ConDialogos(Sub() ClicCelda(Principal.GridView5, h, "Descripcion"),
                        New Action(Of Form)(Sub(f)
                                                Dim Bono = DirectCast(f, frmNuevoBono)
                                                Assert.Equal("Bono de prueba calidad", Bono.txtDescripcion.Text)
                                                ' The text "275.50" is expected to be stored as
                                                ' 275.5, and the fixed flag to be cleared to 0.
                                                Bono.txtMonto.Text = "275.50"
                                                Bono.chEsFijo.Checked = False
                                                Bono.btnGuardar.PerformClick()
                                            End Sub))
            Guardado = Tabla("select Monto,EsFijo from BonosCatalogo where Descripcion=@p0", "Bono de prueba calidad")
            Assert.Equal({275.5D, 0D}, {CDec(Guardado.Rows(0)("Monto")), CDec(Guardado.Rows(0)("EsFijo"))})
            h = FilaDe(Principal.GridView5, "Descripcion", "Bono de prueba calidad")
            ' The grid must show the new amount too, so the catalog is reloaded after an edit as
            ' well as after an insert.
            Assert.Equal(275.5D, CDec(Principal.GridView5.GetRowCellValue(h, "Monto")))
        Finally
            Cierra(Principal)
            ' The bonus is removed by description, because it is not tied to a test employee that
            ' BorraEmpleado would clean up.
            Sql("delete from BonosCatalogo where Descripcion=@p0", "Bono de prueba calidad")
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Asignacion de bonos
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub LaAsignacionDeBonosGuardaLosBonosDelEmpleado()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Emp = NuevoEmpleado("Ximena Prueba Asignacion", 4, 8)
        Dim Principal As frmMain = Nothing
        Try
            Principal = AbrePrincipal()
            Principal.BarButtonItem12.PerformClick()
            Dim Asignacion = fBonos
            Assert.NotNull(Asignacion)
            Dim Vista = Asignacion.AdvBandedGridView1
            Dim h = FilaDe(Vista, "Nombre", "Ximena Prueba Asignacion")
            Assert.True(h >= 0)
            ' Clicking the name loads that employee's assigned bonuses; a newly created employee
            ' starts with none.
            ClicCelda(Vista, h, "Nombre")
            Assert.Equal(0, Asignacion.lstAsignados.Items.Count)
            Asignacion.lstDisponibles.SelectedItem = "Productividad"
            Asignacion.btnAsignar.PerformClick()
            Asignacion.lstDisponibles.SelectedItem = "Puntualidad"
            Asignacion.btnAsignar.PerformClick()
            ' "Otros" solo lo asignan USUARIO04 y USUARIO05.
            Asignacion.lstDisponibles.SelectedItem = "Otros"
            ' The refused assignment answers a single message, and "Otros" must not end up among
            ' the assigned bonuses.
            Dim Mensajes = ConDialogos(Sub() Asignacion.btnAsignar.PerformClick(), "OK")
            Assert.Equal({"No tienes privilegios para Asignar el bono"}, Mensajes.ToArray())
            Mensajes = ConDialogos(Sub() Asignacion.btnGuardar.PerformClick(), "OK")
            Assert.Equal({"Se guardaron todos los registros correctamente"}, Mensajes.ToArray())
            ' Order by the first column sorts by description, so the expected array is in
            ' alphabetical order.
            Dim Bonos = Tabla("select c.Descripcion from BonosRelacion r join BonosCatalogo c on c.IdBono=r.IdBono where r.IdEmpleado=@p0 order by 1", Emp)
            ' Exactly the two allowed bonuses are saved, which confirms that the refused one was
            ' not added.
            Assert.Equal({"Productividad", "Puntualidad"}, Bonos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
            Asignacion.Close()
            Assert.Null(fBonos)
        Finally
            Cierra(Principal)
            BorraEmpleado(Emp)
        End Try
    End Sub

    <Fact>
    Public Sub ElContactoDeBonosAsignaALosEmpleadosDeSuDepartamento()
        ' BONOSUSR es el contacto de bonos de COBRANZA.
        Comun.Ingresa("BONOSUSR")
        ' The new employee is expected to be in the list this contact user sees.
        Dim Emp = NuevoEmpleado("Yolanda Prueba Contacto", 3, 5)
        Dim Principal As frmMain = Nothing
        Try
            Principal = AbrePrincipal()
            Principal.BarButtonItem12.PerformClick()
            Dim Vista = fBonos.AdvBandedGridView1
            Assert.True(FilaDe(Vista, "Nombre", "Yolanda Prueba Contacto") >= 0)
            ' The distinct departments over all visible rows must be exactly one value, so no
            ' employee outside that department is listed.
            Assert.Equal({"COBRANZA"}, Enumerable.Range(0, Vista.RowCount).Select(Function(h) CStr(Vista.GetRowCellValue(h, "Departamento"))).Distinct().ToArray())
            fBonos.Close()
        Finally
            Cierra(Principal)
            BorraEmpleado(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Registro de bonos del mes (todos los empleados)
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElRegistroDeBonosDelMesGuardaElPorcentajeYElMonto()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Emp = NuevoEmpleado("Yolanda Prueba Registro", 4, 8)
        ' Two bonus assignments are inserted directly, so the monthly grid shows two rows for this
        ' employee.
        Sql("insert into BonosRelacion (IdBono,IdEmpleado) values (3,@p0),(1,@p0)", Emp)
        Dim Periodo = CInt(Sql("select Periodo from BonosPeriodos where Estatus=0"))
        Dim MesAnterior = InicioBonos().AddMonths(-1)
        ' A closed attendance period with the fixed id 900 is added to the previous month.
        ' MesAnterior is day 1, so it covers day 8 through day 14, a week inside that month for
        ' the chooser below.
        Sql("insert into ListaAsistenciaPeriodos (IdPeriodo,FechaInicial,FechaFinal,Estatus,Enviado) values (900,@p0,@p1,1,1)", MesAnterior.AddDays(7), MesAnterior.AddDays(13))
        Dim Principal As frmMain = Nothing
        Try
            Principal = AbrePrincipal()
            Principal.BarButtonItem11.PerformClick()
            Dim Registro = fBonosRegistro
            Assert.NotNull(Registro)
            Dim Vista = Registro.GridView1
            ' FilaDe is given two field pairs because the grid has one row per employee and bonus.
            Dim h = FilaDe(Vista, "nombrelargo", "Yolanda Prueba Registro", "Descripcion", "Productividad")
            Assert.True(h >= 0)
            ' EscribeCelda returning True means the grid accepted the value.
            Assert.True(EscribeCelda(Vista, h, "PorcBono", "60"))
            ' The amount must be recalculated as soon as the percentage is written, before any
            ' save.
            Assert.Equal(300D, CDec(Vista.GetRowCellValue(h, "Monto")))
            Dim Mensajes = ConDialogos(Sub() Registro.btnGuarda.PerformClick(), "OK")
            Assert.Contains("Se guardaron todos los registros correctamente", Mensajes)
            Assert.Equal("Guardado", Registro.lblStatus.Caption)
            Dim Guardado = Tabla("select c.Descripcion,d.PorcBono,d.Monto from BonosDetalle d join BonosCatalogo c on c.IdBono=d.IdBono where d.IdEmpleado=@p0 and d.Periodo=@p1 order by 1", Emp, Periodo)
            ' Both assigned bonuses are stored, not only the edited one.
            Assert.Equal(2, Guardado.Rows.Count)
            ' The numbers are formatted with "0" so the check does not depend on the decimal scale
            ' of the columns.
            Assert.Equal({"Productividad", "60", "300"}, {CStr(Guardado.Rows(0)(0)), CDec(Guardado.Rows(0)(1)).ToString("0"), CDec(Guardado.Rows(0)(2)).ToString("0")})

            ' El mes anterior se elige por una semana suya de la lista de asistencia ya cerrada.
            ConDialogos(Sub() Registro.BarButtonItem1.PerformClick(),
                        New Action(Of Form)(Sub(f)
                                                Dim Elige = DirectCast(f, frmEligePeriodo)
                                                ClicCelda(Elige.GridView2, FilaDe(Elige.GridView2, "IdPeriodo", 900), "FechaInicial")
                                            End Sub))
            ' This row is data that already exists for the previous month, so its percentage and
            ' amount show that the reload read that month.
            h = FilaDe(Vista, "nombrelargo", "Héctor Domínguez Rojas", "Descripcion", "Productividad")
            Assert.True(h >= 0)
            Assert.Equal({80D, 400D}, {CDec(Vista.GetRowCellValue(h, "PorcBono")), CDec(Vista.GetRowCellValue(h, "Monto"))})
            Registro.Close()
            Assert.Null(fBonosRegistro)
        Finally
            Cierra(Principal)
            ' Every detail row in the open period is deleted, not only this employee's.
            Sql("delete from BonosDetalle where Periodo=@p0", Periodo)
            Sql("delete from ListaAsistenciaPeriodos where IdPeriodo=900")
            BorraEmpleado(Emp)
        End Try
    End Sub

    <Fact>
    Public Sub ElRegistroDeBonosRechazaUnPorcentajeNegativo()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Emp = NuevoEmpleado("Zacarias Prueba Negativo", 4, 8)
        Sql("insert into BonosRelacion (IdBono,IdEmpleado) values (3,@p0)", Emp)
        Dim Registro As frmBonosRegistro = Nothing
        Try
            ' The form is assigned to the shared fBonosRegistro before Show, and DoEvents lets its
            ' load run before the grid is read.
            fBonosRegistro = New frmBonosRegistro()
            Registro = fBonosRegistro
            Registro.Show()
            Application.DoEvents()
            Dim Vista = Registro.GridView1
            Dim h = FilaDe(Vista, "nombrelargo", "Zacarias Prueba Negativo")
            ' A negative value must be refused, with the error text placed on the row of the cell.
            Assert.False(EscribeCelda(Vista, h, "PorcBono", "-10"))
            Assert.Equal("No puedes establecer un porcentaje en negativo", CeldaDe(Vista, h, "PorcBono").OwningRow.ErrorText)
            ' Hiding the editor discards the rejected input, so the cell keeps its earlier value
            ' of 0.
            Vista.HideEditor()
            Assert.Equal(0D, CDec(Vista.GetRowCellValue(h, "PorcBono")))
        Finally
            ' Registro is still Nothing if the constructor failed, so the check keeps the Finally
            ' block from throwing.
            If Registro IsNot Nothing Then Registro.Close()
            BorraEmpleado(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Registro de bonos de un empleado
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElRegistroDeBonosDeUnEmpleadoGuardaDesdeSuExpediente()
        Comun.Ingresa("ADMINISTRADOR")
        Dim Emp = NuevoEmpleado("Abigail Prueba Expediente", 3, 5)
        Sql("insert into BonosRelacion (IdBono,IdEmpleado) values (4,@p0),(2,@p0)", Emp)
        Dim Periodo = CInt(Sql("select Periodo from BonosPeriodos where Estatus=0"))
        ' IdEmpleado is set before Show so the employee record loads the test employee.
        Dim Expediente As New frmExpediente()
        Try
            Expediente.IdEmpleado = Emp
            Expediente.Show()
            Application.DoEvents()
            Dim Pantalla As String = ""
            ' The bonus window opens modally from the employee record. The lambda reads the status
            ' caption before any edit, writes 40 percent on one bonus and saves; the amount is
            ' expected to become 320.
            ConDialogos(Sub() Expediente.btnNuevoBon.PerformClick(),
                        New Action(Of Form)(Sub(f)
                                                Dim Bonos = DirectCast(f, frmRegistraBonos)
                                                Pantalla = Bonos.lblStatus.Caption
                                                Dim Vista = Bonos.GridView1
                                                Dim h = FilaDe(Vista, "Descripcion", "Cobranza")
                                                Assert.True(EscribeCelda(Vista, h, "PorcBono", "40"))
                                                Assert.Equal(320D, CDec(Vista.GetRowCellValue(h, "Monto")))
                                                Bonos.btnGuarda.PerformClick()
                                            End Sub))
            ' Pantalla carries the caption out of the lambda, because the window is closed by the
            ' time the assertion runs.
            Assert.Equal("Listo", Pantalla)
            Dim Guardado = Tabla("select c.Descripcion,d.PorcBono,d.Monto,d.IdGerente from BonosDetalle d join BonosCatalogo c on c.IdBono=d.IdBono where d.IdEmpleado=@p0 and d.Periodo=@p1 order by 1", Emp, Periodo)
            Assert.Equal(2, Guardado.Rows.Count)
            ' Strings are kept and numbers formatted with "0", so 100.00 compares as "100". Rows
            ' sort by description, so the untouched bonus, saved at 100 percent, is row 0.
            Assert.Equal({"Asistencia", "100", "300", "11"}, Guardado.Rows(0).ItemArray.Select(Function(v) If(TypeOf v Is String, CStr(v), CDec(v).ToString("0"))).ToArray())
            Assert.Equal({"Cobranza", "40", "320", "11"}, Guardado.Rows(1).ItemArray.Select(Function(v) If(TypeOf v Is String, CStr(v), CDec(v).ToString("0"))).ToArray())
        Finally
            ' The employee record is not attached to a main window, so it is closed and disposed
            ' here.
            Expediente.Close()
            Expediente.Dispose()
            BorraEmpleado(Emp)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Cierre del periodo de bonos y horas extra
    ' ---------------------------------------------------------------------------------------

    <Fact>
    Public Sub ElCierreDelPeriodoAbreElMesSiguiente()
        Comun.Ingresa("SUPERVISOR")
        Dim Abierto = CInt(Sql("select Periodo from BonosPeriodos where Estatus=0"))
        ' Abierto is year times 100 plus month, so \ 100 gives the year and Mod 100 the month.
        Dim Inicio As New Date(Abierto \ 100, Abierto Mod 100, 1)
        ' Siguiente is built with AddMonths, so month 12 rolls into month 1 of the next year
        ' instead of becoming 13.
        Dim Siguiente = Inicio.AddMonths(1).Year * 100 + Inicio.AddMonths(1).Month
        Dim Principal As frmMain = Nothing
        Try
            Principal = AbrePrincipal()
            Principal.btnCerrarPeriodo.PerformClick()
            Dim Cierre = FPeriodos
            Assert.NotNull(Cierre)
            Dim Mensajes = ConDialogos(Sub() Cierre.btnCerrar.PerformClick(), "Yes")
            ' The confirmation text names the closing month through Mes and its year; a "Yes"
            ' answer lets the close proceed.
            Assert.Equal({"Ya no podran registrarse movimientos de bonos y horas extra en el periodo de " & Mes(Inicio.Month) & " de " & Inicio.Year & ". ¿Deseas continuar?"}, Mensajes.ToArray())
            Assert.Equal(1, CInt(Sql("select Estatus from BonosPeriodos where Periodo=@p0", Abierto)))
            ' Exactly one open period is expected afterwards, the next month, because CInt reads a
            ' single value.
            Assert.Equal(Siguiente, CInt(Sql("select Periodo from BonosPeriodos where Estatus=0")))
            Dim h = FilaDe(Cierre.GridView1, "Periodo", Siguiente)
            Assert.True(h >= 0)
            Assert.Equal("Abierto", CStr(Cierre.GridView1.GetRowCellValue(h, "Estatus")))
            Cierre.Close()
            Assert.Null(FPeriodos)
        Finally
            Cierra(Principal)
            ' The new period is deleted before the old one is reopened, which leaves a single
            ' period with Estatus 0 for the other tests that read it.
            Sql("delete from BonosPeriodos where Periodo=@p0", Siguiente)
            Sql("update BonosPeriodos set Estatus=0 where Periodo=@p0", Abierto)
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------

    ''' <summary>Abre frmMain como IniciaSistema, sin esperar a que se cierre.</summary>
    Private Shared Function AbrePrincipal() As frmMain
        ' The window is stored in the shared MainMenu and is not shown modally, so the test keeps
        ' control after Show.
        MainMenu = New frmMain(UsuarioActivo)
        MainMenu.IsMdiContainer = True
        MainMenu.Show()
        ' DoEvents lets the load handlers fill the grids before the test reads them.
        Application.DoEvents()
        Return MainMenu
    End Function

    ''' <summary>Abre frmNMain como el inicio con /nmain.</summary>
    Private Shared Function AbrePrincipalN() As frmNMain
        ' The alternate main window is kept only in a local variable; no shared reference is set.
        Dim Principal As New frmNMain()
        Principal.IsMdiContainer = True
        Principal.Show()
        Application.DoEvents()
        Return Principal
    End Function

    Private Shared Sub Cierra(Ventana As Form)
        ' Returning on Nothing or on an already disposed window lets every Finally block call this
        ' without checking first.
        If Ventana Is Nothing OrElse Ventana.IsDisposed Then Return
        ' MDI children are closed first, so each one runs its own closing code before the parent
        ' goes away.
        For Each Hija In Ventana.MdiChildren
            Hija.Close()
        Next
        Ventana.Close()
        Ventana.Dispose()
        Application.DoEvents()
    End Sub

    ''' <summary>El primer dia del mes de bonos y horas extra abierto.</summary>
    Private Shared Function InicioBonos() As Date
        Dim Periodo = CInt(Sql("select Periodo from BonosPeriodos where Estatus=0"))
        ' For a Periodo whose month part is 3, Mod 100 gives 3 and \ 100 gives the year, so the
        ' date is day 1 of that month.
        Return New Date(Periodo \ 100, Periodo Mod 100, 1)
    End Function

    Private Shared Function NuevoEmpleado(Nombre As String, IdDepartamento As Integer, IdPuesto As Integer) As Integer
        ' The full name must have at least three words: the first three fill the given name and
        ' the two surnames, and fewer words make Split index past the end. The same @p1 date is
        ' used for birth date and hire date.
        Sql("insert into Empleados (nombre,apellidopaterno,apellidomaterno,nombrelargo,fechanacimiento,codigopostal,estadoempleado,fechaalta,iddepartamento,idpuesto,tienehorario) values (@p4,@p5,@p6,@p0,@p1,'64000','A',@p1,@p2,@p3,0)",
            Nombre, Date.Today.AddYears(-25), IdDepartamento, IdPuesto, Nombre.Split(" "c)(0), Nombre.Split(" "c)(1), Nombre.Split(" "c)(2))
        ' max(idempleado) takes the newest row with that name if an earlier run left one behind.
        Return CInt(Sql("select max(idempleado) from Empleados where nombrelargo=@p0", Nombre))
    End Function

    Private Shared Sub BorraEmpleado(IdEmpleado As Integer)
        ' Dependent rows in the overtime and bonus tables are deleted before the employee row, so
        ' none is left pointing at a removed employee.
        Sql("delete from TiempoExtra where IdEmpleado=@p0", IdEmpleado)
        Sql("delete from BonosDetalle where IdEmpleado=@p0", IdEmpleado)
        Sql("delete from BonosRelacion where IdEmpleado=@p0", IdEmpleado)
        Sql("delete from Empleados where idempleado=@p0", IdEmpleado)
    End Sub

    ''' <summary>La fila de la cuadricula cuyos campos tienen los valores dados (campo, valor, campo, valor...); -1 si no esta.</summary>
    Private Shared Function FilaDe(Vista As GridView, ParamArray CamposYValores() As Object) As Integer
        ' Loops over visible row indexes and converts each one to a row handle.
        For i As Integer = 0 To Vista.RowCount - 1
            Dim h = Vista.GetVisibleRowHandle(i)
            ' Negative handles belong to group rows in a DevExpress grid; they are skipped because
            ' they have no data cells.
            If h < 0 Then Continue For
            Dim Coincide = True
            ' The arguments are read in pairs, a field name then a value, so the count must be
            ' even.
            For k As Integer = 0 To CamposYValores.Length - 1 Step 2
                ' Values are compared as strings, so 900 matches "900". The & "" turns an empty
                ' cell into an empty string before CStr.
                If CStr(Vista.GetRowCellValue(h, CStr(CamposYValores(k))) & "") <> CStr(CamposYValores(k + 1)) Then Coincide = False
            Next
            ' The first matching row wins; later duplicates are never returned.
            If Coincide Then Return h
        Next
        Return -1
    End Function

End Class
