Imports System.IO
Imports DX_AdminRelojes

''' <summary>
''' Reportes de la lista de asistencia: carpeta de salida, hojas de tiempo en PDF por empleado,
''' lista a Excel y reporte de incidencias de un periodo cerrado.
''' </summary>
Public Class PruebasReportes

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this check runs before each one and stops it
    ''' at once if the shared output folder is missing.
    ''' </summary>
    Public Sub New()
        Assert.True(Directory.Exists(PruebasExcel.Carpeta))
    End Sub

    ''' <summary>
    ''' Una semana propia (sábado a viernes) cerrada o abierta, con faltas de Pedro Martínez (30) y
    ''' de Laura Díaz (34) y solo un retardo de Ana López (32); devuelve la lista abierta como lo hace
    ''' la ventana principal.
    ''' </summary>
    Private Shared Function AbreLista(Inicio As Date, Estatus As Integer) As frmListaAsistencia
        ' Deleting the week's attendance rows and any period with the same start lets a test run
        ' again with the same date. The range Inicio to Inicio+6 is the same seven days the new
        ' period covers.
        Sql("delete from ListaAsistencia where Fecha between @p0 and @p1; delete from ListaAsistenciaPeriodos where FechaInicial = @p0", Inicio, Inicio.AddDays(6))
        ' SCOPE_IDENTITY returns the new period's id, which the form needs in IdPeriodo. Estatus
        ' is passed through unchanged: the tests pass 0 for an open week and 1 for the closed week
        ' the incident report reads.
        Dim IdPeriodo = CInt(Sql("insert into ListaAsistenciaPeriodos (FechaInicial, FechaFinal, Estatus, Enviado) values (@p0, @p1, @p2, 0) select SCOPE_IDENTITY()", Inicio, Inicio.AddDays(6), Estatus))
        For d = 0 To 6
            For Each Empleado In {30, 32, 34}
                ' Tipo 2 marks an absence, 1 a lateness and 0 a normal day. Trace for a 7 May 2033
                ' start: employee 30 is absent on d=2 and d=4 (9 and 11 May), employee 34 on d=3
                ' (10 May), and employee 32 is late on d=2.
                Dim Tipo = If(Empleado = 30 AndAlso (d = 2 OrElse d = 4), 2, If(Empleado = 34 AndAlso d = 3, 2, If(Empleado = 32 AndAlso d = 2, 1, 0)))
                ' Only incident rows get data: 12 minutes for the lateness, and motive "F" plus an
                ' observation for each absence. Every other row leaves these columns null.
                Sql("insert into ListaAsistencia (IdEmpleado, Fecha, HoraInicial_LaboresFija, HoraFinal_LaboresFija, MinutosRetardo, HorasAsignadas, MotivoAusencia, TipoIncidente, Observaciones) " &
                    "values (@p0, @p1, '09:00', '18:00', @p2, 9, @p3, @p4, @p5)",
                    Empleado, Inicio.AddDays(d), If(Tipo = 1, 12, 0), If(Tipo = 2, "F", Nothing), Tipo, If(Tipo = 2, "Faltó sin aviso", Nothing))
            Next
        Next
        Dim Lista As New frmListaAsistencia
        Lista.IdPeriodo = IdPeriodo
        Lista.FechaFinal = Inicio.AddDays(6)
        Lista.FechaInicial = Inicio
        Lista.Estatus = Estatus
        ' Show is not modal, so the method returns the live form at once. Every caller closes it
        ' in its Finally block.
        Lista.Show()
        Return Lista
    End Function

    ''' <summary>Contesta el cuadro de elegir carpeta seleccionando la ruta y pulsando OK.</summary>
    Private Shared Function EligeCarpeta(Ruta As String) As Action(Of Form)
        Return Sub(f)
                   ' The folder picker is reached through its TreeView. Its owning dialog sits in
                   ' the tree's private parentDialog field, and writing the dialog's private
                   ' selectedPath picks the folder without any clicks in the tree.
                   Dim Arbol = Controles(f).OfType(Of TreeView)().First()
                   Dim Privado = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   Dim Dialogo = Arbol.GetType().GetField("parentDialog", Privado).GetValue(Arbol)
                   Dialogo.GetType().GetField("selectedPath", Privado).SetValue(Dialogo, Ruta)
                   ' Setting DialogResult to OK closes the modal picker the same way its OK button
                   ' does.
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>Texto de un PDF del reporte, con las secuencias de escape de sus cadenas resueltas.</summary>
    Private Shared Function TextoPdf(Ruta As String) As String
        Dim Ansi = Text.Encoding.GetEncoding(1252)
        ' The file is read as code page 1252, which maps each byte to exactly one character, so
        ' accented letters inside PDF string literals stay as they are.
        Dim Crudo = Ansi.GetString(File.ReadAllBytes(Ruta))
        ' A three-digit octal escape becomes its byte decoded in 1252, for example \351 (octal) =
        ' 233 = é. Any other escaped character becomes itself, so \( turns into ( and "(Falta)"
        ' can be found below.
        Dim Resuelve As Text.RegularExpressions.MatchEvaluator =
            Function(m) If(m.Groups(1).Value.Length = 3, Ansi.GetString({Convert.ToByte(m.Groups(1).Value, 8)}), m.Groups(1).Value)
        Return Text.RegularExpressions.Regex.Replace(Crudo, "\\([0-7]{3}|.)", Resuelve)
    End Function

    <Fact>
    Public Sub HojasDeTiempoSeDescarganEnLaCarpetaDeSalidaUnaPorEmpleadoConFaltas()
        Comun.Ingresa()
        Dim Salida = Path.Combine(PruebasExcel.Carpeta, "salida_hojas")
        ' The folder is recreated empty so that the file listing later in the test sees only the
        ' PDFs from this run.
        If Directory.Exists(Salida) Then Directory.Delete(Salida, True)
        Directory.CreateDirectory(Salida)
        ' 7 May 2033 is a Saturday, which fits the Saturday-to-Friday week. The year also falls
        ' under the cleanup filter FechaInicial >= 20330101.
        Dim Inicio As New Date(2033, 5, 7)
        Dim Lista = AbreLista(Inicio, 0)
        Try
            ' BarButtonItem1 opens the folder picker, and EligeCarpeta answers it with the fresh
            ' output folder.
            ConDialogos(Sub() Lista.BarButtonItem1.PerformClick(), EligeCarpeta(Salida))
            Assert.Equal("La ruta de salida de reportes se actualizó", Lista.lblStatus.Caption)
            Assert.Equal(Salida, CStr(Lista.txtSalidaReportes.EditValue))
            ' The new path must be saved in the settings row of the ADMINISTRADOR user, not only
            ' shown in the editor.
            Assert.Equal(Salida, CStr(Sql("select SalidaReportes from UsuariosConfiguracion c join Usuarios u on u.IdUsuario = c.IdUsuario where u.Usuario = 'ADMINISTRADOR'")))

            ' The boxes are answered in the order they appear: "Yes" to the confirmation, then
            ' "OK" to the completion notice. Their texts are returned and checked below. The wait
            ' allows up to 60 s for the status text.
            Dim Mensajes = ConDialogos(Sub()
                                           Lista.btnDescarga.PerformClick()
                                           Espera(Function() Lista.lblStatus.Caption = "Se descargaron los reportes", 60000)
                                       End Sub, "Yes", "OK")
            Assert.Equal({"El proceso de descarga puede durar varios minutos, ¿Continuar?", "Reporte Terminado"}, Mensajes)
            Assert.Equal("Se descargaron los reportes", Lista.lblStatus.Caption)
            ' The folder name is built from the week: days 7 to 13, the month name and the year.
            Dim Carpeta = Path.Combine(Salida, "ReportesIncidencias_7_13_Mayo_2033")
            ' Paths are cut down to relative paths and sorted, so the result does not depend on
            ' file-system order. Only employees with absences (30 and 34) get a PDF, each in a
            ' department subfolder; employee 32, who was only late, gets none.
            Dim Archivos = Directory.GetFiles(Carpeta, "*.pdf", SearchOption.AllDirectories).Select(Function(a) a.Substring(Carpeta.Length + 1)).OrderBy(Function(a) a).ToArray()
            Assert.Equal({"ALMACEN/Pedro Martínez Soto.pdf", "VENTAS/Laura Díaz Fuentes.pdf"}, Archivos)
            ' After sorting, Archivos(0) is the ALMACEN file, which belongs to employee 30.
            Dim Pedro = TextoPdf(Path.Combine(Carpeta, Archivos(0)))
            Assert.Contains("Pedro Martínez Soto", Pedro)
            Assert.Contains("09/05/2033", Pedro)
            Assert.Contains("11/05/2033", Pedro)
            ' Two "(Falta)" entries, one for each absence day on 9 and 11 May.
            Assert.Equal(2, Text.RegularExpressions.Regex.Matches(Pedro, "\(Falta\)").Count)
            Assert.DoesNotContain("Laura", Pedro)
        Finally
            Lista.Close()
            ' This removes every period from 2033 on that the tests created. AbreLista clears the
            ' week's attendance rows itself on its next call.
            Sql("delete from ListaAsistenciaPeriodos where FechaInicial >= '20330101'")
        End Try
    End Sub

    <Fact>
    Public Sub ListaDeAsistenciaAExcelLlenaLaPlantillaConLaRejilla()
        Comun.Ingresa()
        Dim Salida = Path.Combine(PruebasExcel.Carpeta, "salida_lista")
        If Directory.Exists(Salida) Then Directory.Delete(Salida, True)
        Directory.CreateDirectory(Salida)
        Sql("update UsuariosConfiguracion set SalidaReportes = @p0 where IdUsuario = (select IdUsuario from Usuarios where Usuario = 'ADMINISTRADOR')", Salida)
        ' The output folder is set directly in the database here, so the export writes under
        ' Salida without using the picker.
        Dim Lista = AbreLista(New Date(2033, 5, 14), 0)
        Try
            Lista.btnExportar.PerformClick()
            Assert.True(Espera(Function() Lista.lblStatus.Caption = "Se descargo a excel", 60000))
            ' The workbook goes to a fixed subfolder and is named after the week, days 14 to 20.
            Dim Libro = Path.Combine(Salida, "Reportes Incidencias PELLETIA", "ListaAsistencia_14_a_20_Mayo_2033.xlsx")
            Dim Hoja = PruebasExcel.LeeHoja(Libro)
            Assert.Equal("14 al 20 de Mayo de 2033", Hoja(3)(5))
            ' Row 5, from column 5 on, holds the seven day numbers of the week in order.
            Assert.Equal({"14", "15", "16", "17", "18", "19", "20"}, Hoja(5).Skip(5).Take(7).ToArray())
            Dim Vista = Lista.AdvBandedGridView1
            ' Only data rows count; group rows in the grid are skipped, and the sheet has six
            ' header rows before the data, as checked on the next line.
            Dim Datos = Enumerable.Range(0, Vista.RowCount).Where(Function(i) Vista.IsDataRow(i)).ToList()
            Assert.Equal(Datos.Count, Hoja.Count - 6)
            For n = 0 To Datos.Count - 1
                Assert.Equal(CStr(Vista.GetRowCellValue(Datos(n), "nombrelargo")), Hoja(6 + n)(2))
                ' The grid column dia3 lands in sheet column 7, which means day columns start at
                ' column 4.
                Assert.Equal(CStr(Vista.GetRowCellValue(Datos(n), "dia3")), Hoja(6 + n)(7))
            Next
        Finally
            Lista.Close()
            Sql("delete from ListaAsistenciaPeriodos where FechaInicial >= '20330101'")
        End Try
    End Sub

    <Fact>
    Public Sub ReporteDeIncidenciasMuestraLasDelPeriodoCerrado()
        Comun.Ingresa()
        ' Estatus 1 creates the week as closed, which the incident report reads.
        Dim Lista = AbreLista(New Date(2033, 6, 4), 1)
        Try
            Dim Filas As New List(Of String)
            Dim Titulo As String = Nothing
            ConDialogos(Sub() Lista.btnReporteIncidencias.PerformClick(),
                        New Action(Of Form)(Sub(f)
                                                Dim Reporte = DirectCast(f, frmReporteInci)
                                                Titulo = Reporte.lblPeriodo.Text
                                                For i = 0 To Reporte.GridView1.RowCount - 1
                                                    ' Each row is flattened to "name dd/MM incident" so
                                                    ' the whole report can be compared as one ordered
                                                    ' array.
                                                    Filas.Add(CStr(Reporte.GridView1.GetRowCellValue(i, "Nombre")) & " " & CDate(Reporte.GridView1.GetRowCellValue(i, "Fecha")).ToString("dd/MM") & " " & CStr(Reporte.GridView1.GetRowCellValue(i, "Incidencia")))
                                                Next
                                                ' The report is closed inside the responder so that
                                                ' ConDialogos can return.
                                                Reporte.Close()
                                            End Sub))
            Assert.EndsWith("del 04/06/2033 al 10/06/2033", Titulo)
            ' Expected rows: employee 30 on 6 and 8 June (d=2 and d=4), employee 32 late on 6
            ' June, and employee 34 on 7 June, in the order the grid shows them.
            Assert.Equal({"Pedro Martínez Soto 06/06 Falta", "Pedro Martínez Soto 08/06 Falta", "Ana López Hernández 06/06 Retardo", "Laura Díaz Fuentes 07/06 Falta"}, Filas)
        Finally
            Lista.Close()
            Sql("delete from ListaAsistenciaPeriodos where FechaInicial >= '20330101'")
        End Try
    End Sub

End Class
