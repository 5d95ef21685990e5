Imports System.IO
Imports DX_AdminRelojes
Imports NPOI.SS.UserModel

''' <summary>
''' Importaciones desde Excel (empleados, horarios) y descargas a Excel (vistas, bonos, horas
''' extra, lista de asistencia, vacaciones), sobre libros hechos aquí y leídos de vuelta con NPOI.
''' </summary>
Public Class PruebasExcel

    ''' <summary>Carpeta propia de las pruebas.</summary>
    Friend Shared ReadOnly Carpeta As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "PruebasExcel_" & Process.GetCurrentProcess().Id)).FullName
    ''' <summary>Lo que el programa abrió, según la bitácora del abridor (stubs/xdg-open) en salida/.</summary>
    Friend Shared ReadOnly Abiertos As String = Path.GetFullPath(Path.Combine(System.Windows.Forms.Application.StartupPath, "..", "abiertos.log"))

    ''' <summary>
    ''' Llena un formato descargado: cada fila pone sus valores bajo el encabezado del mismo nombre
    ''' del primer renglón de Hoja1 (fechas con formato de fecha, números como número, lo demás texto).
    ''' </summary>
    Friend Shared Sub Llena(Ruta As String, ParamArray Filas As Dictionary(Of String, Object)())
        ' The workbook is loaded inside this Using block so the read stream is closed before
        ' File.Create truncates and rewrites the same path at the end of the method.
        Dim l As IWorkbook
        Using s = File.OpenRead(Ruta)
            l = WorkbookFactory.Create(s)
        End Using
        Dim h = l.GetSheet("Hoja1")
        ' Maps each header caption in row 0 to its column index. Every header cell must hold text,
        ' and no caption may repeat, because ToDictionary throws on a duplicate key.
        Dim Encabezados = h.GetRow(0).Cells.ToDictionary(Function(c) c.StringCellValue, Function(c) c.ColumnIndex)
        ' A single date style is created per call and shared by every date cell written below,
        ' rather than one style per cell.
        Dim Fecha = l.CreateCellStyle()
        Fecha.DataFormat = l.CreateDataFormat().GetFormat("dd/mm/yyyy")
        For f = 0 To Filas.Length - 1
            ' Data starts at row index 1 because row 0 holds the headers, so the first dictionary
            ' goes to row 1 and the second to row 2.
            Dim r = h.CreateRow(f + 1)
            For Each v In Filas(f)
                ' A key with no matching header fails the test right away and names the column, so
                ' a misspelt key cannot silently drop a value.
                Assert.True(Encabezados.ContainsKey(v.Key), "el formato no tiene la columna " & v.Key)
                Dim celda = r.CreateCell(Encabezados(v.Key))
                ' Only Date and Double get typed cells. Everything else goes through CStr and is
                ' written as text, so codes such as "9101" stay text while 350.5 becomes a number.
                ' An Integer value would also end up as text.
                If TypeOf v.Value Is Date Then
                    celda.SetCellValue(CDate(v.Value))
                    celda.CellStyle = Fecha
                ElseIf TypeOf v.Value Is Double Then
                    celda.SetCellValue(CDbl(v.Value))
                Else
                    celda.SetCellValue(CStr(v.Value))
                End If
            Next
        Next
        ' The whole workbook, including the rows just added, is written back over the downloaded
        ' file.
        Using s = File.Create(Ruta)
            l.Write(s)
        End Using
    End Sub

    ''' <summary>Pulsa el botón que descarga un formato; devuelve la copia que dejó en Descargas.</summary>
    Friend Shared Function DescargaFormato(Boton As DevExpress.XtraBars.BarButtonItem, Nombre As String) As String
        ' Downloaded layouts are looked for in a Descargas folder beside the executable.
        Dim Descargas = Path.Combine(System.Windows.Forms.Application.StartupPath, "Descargas")
        ' Files that already match are recorded so the new download can be found by difference. If
        ' the folder does not exist yet, the list is empty.
        Dim Antes = If(Directory.Exists(Descargas), Directory.GetFiles(Descargas, Nombre & "*.xls"), New String() {})
        Threading.Thread.Sleep(1000) ' el nombre lleva la hora al segundo
        Try
            ' The layout file must already be in Descargas when the click returns, even if the
            ' click ends in the swallowed exception below.
            Boton.PerformClick()
        Catch ex As System.ComponentModel.Win32Exception
            ' Abrir la carpeta necesita el explorador de archivos del escritorio, que Mono no halla aquí.
        End Try
        ' Single requires exactly one new matching file. No new file, or several, throws and fails
        ' the test.
        Dim Nuevo = Directory.GetFiles(Descargas, Nombre & "*.xls").Except(Antes).Single()
        Dim Copia = Path.Combine(Carpeta, Path.GetFileName(Nuevo))
        ' Moving the file out of Descargas keeps the next call's before/after comparison down to
        ' files that call creates.
        File.Move(Nuevo, Copia)
        Return Copia
    End Function

    ''' <summary>El libro nuevo que el programa dejó en la carpeta y abrió (las descargas de Descargas\ o los libros de Excel).</summary>
    Friend Shared Function LibroAbierto(Carpeta As String, Antes As String()) As String
        ' Nuevo is assigned inside the lambda, so the path returned is the one found by the last
        ' check that passed.
        Dim Nuevo As String = Nothing
        Assert.True(Espera(Function()
                               Nuevo = Directory.GetFiles(Carpeta, "*.xlsx").Except(Antes).FirstOrDefault()
                               ' A new .xlsx counts only once the opener's log also contains its
                               ' full path, which separates "written" from "opened". The check is
                               ' a substring search over the whole log.
                               Return Nuevo IsNot Nothing AndAlso File.Exists(Abiertos) AndAlso File.ReadAllText(Abiertos).Contains(Nuevo)
                           End Function), "no se abrió un libro nuevo en " & Carpeta)
        Return Nuevo
    End Function

    ''' <summary>Un clic en la celda de la rejilla, en el renglón visible indicado.</summary>
    Friend Shared Sub ClicCelda(Rejilla As DevExpress.XtraGrid.GridControl, Renglon As Integer)
        ' The click goes to the first DataGridView found among the controls under the grid.
        Dim t = Controles(Rejilla).OfType(Of DataGridView)().First()
        ' Waits until the requested row exists, since the grid's rows may arrive after the form is
        ' shown.
        Assert.True(Espera(Function() t.Rows.Count > Renglon))
        ' Uses the first visible column in collection order, which is not necessarily display
        ' order.
        Dim c = t.Columns.Cast(Of DataGridViewColumn)().First(Function(x) x.Visible).Index
        ' OnCellMouseClick is protected, so reflection is used to raise the same CellMouseClick a
        ' real left click would. The (5, 5) point is an offset inside the cell.
        Dim Metodo = GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Metodo.Invoke(t, {New DataGridViewCellMouseEventArgs(c, Renglon, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
    End Sub

    ''' <summary>Los valores de una hoja como texto, [renglón][columna] desde 0.</summary>
    Friend Shared Function LeeHoja(Ruta As String, Optional Hoja As Integer = 0) As List(Of String())
        ' With InvariantCulture, each cell comes out as its own number or date format renders it,
        ' independent of the machine's culture. That lets tests compare literal strings such as
        ' "$500.00" or "09/02/2032".
        Dim Formato As New DataFormatter(Globalization.CultureInfo.InvariantCulture)
        Dim Resultado As New List(Of String())
        Using s = File.OpenRead(Ruta)
            Dim h = WorkbookFactory.Create(s).GetSheetAt(Hoja)
            ' LastRowNum is the index of the last row, so the loop is inclusive. Missing rows
            ' become empty arrays, which keeps Resultado(n) aligned with sheet row n; tests rely
            ' on this when they read Hoja(4) as the header row.
            For f = 0 To h.LastRowNum
                Dim r = h.GetRow(f)
                ' LastCellNum is one past the last cell index, or negative for a row with no
                ' cells.
                If r Is Nothing OrElse r.LastCellNum < 0 Then
                    Resultado.Add(New String() {})
                Else
                    ' Gaps inside a row become "", so each array has LastCellNum entries and
                    ' position c is column c.
                    Resultado.Add(Enumerable.Range(0, r.LastCellNum).Select(Function(c) If(r.GetCell(c) Is Nothing, "", Formato.FormatCellValue(r.GetCell(c)))).ToArray())
                End If
            Next
        End Using
        Return Resultado
    End Function

    ''' <summary>Contesta el cuadro de abrir archivo escribiendo la ruta y pulsando Abrir.</summary>
    Friend Shared Function EligeArchivo(Ruta As String) As Action(Of Form)
        ' The returned handler fills the first editable (DropDown-style) combo box with the path
        ' and then clicks the form's AcceptButton. It throws if the form has no AcceptButton.
        Return Sub(f)
                   Dim Nombre = Controles(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   Nombre.Text = Ruta
                   DirectCast(f.AcceptButton, IButtonControl).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Contesta un mensaje con el botón y, ya cerrado, hace la acción en la ventana que queda
    ''' (un error en ella queda en Falla).
    ''' </summary>
    Friend Shared Function PulsaYLuego(Boton As String, Accion As Action) As Action(Of Form)
        ' The message is answered first. The action is then postponed with a 100 ms WinForms
        ' timer, so it runs on the UI thread after the message box has closed and the window
        ' behind it is active again.
        Return Sub(f)
                   Pulsa(f, Boton)
                   Dim Reloj As New Timer With {.Interval = 100}
                   AddHandler Reloj.Tick, Sub()
                                              ' The timer stops and disposes itself on its first
                                              ' tick, so the action runs exactly once.
                                              Reloj.Stop()
                                              Reloj.Dispose()
                                              Try
                                                  Accion()
                                              Catch ex As Exception
                                                  ' The exception is kept in Falla instead of being
                                                  ' thrown from the Tick handler, where it would not
                                                  ' reach the test. Tests assert that Falla is Nothing
                                                  ' afterwards.
                                                  Falla = ex
                                              End Try
                                          End Sub
                   Reloj.Start()
               End Sub
    End Function

    ''' <summary>
    ''' This field is shared and keeps its value between tests, so both tests that use PulsaYLuego
    ''' set it to Nothing before starting.
    ''' </summary>
    Friend Shared Falla As Exception

    ''' <summary>La ventana principal como la abre IniciaSistema, sin esperar a que se cierre.</summary>
    Friend Shared Function AbrePrincipal() As frmMain
        ' The form is opened with Show rather than ShowDialog so the test keeps control, which
        ' means the caller must Close it in a Finally block.
        Dim Principal As New frmMain(UsuarioActivo)
        Principal.IsMdiContainer = True
        Principal.Show()
        Return Principal
    End Function

    ''' <summary>
    ''' Keys match the captions of the employee layout's header row. The e-mail address is the
    ''' lower-cased name at a fixed domain.
    ''' </summary>
    Private Shared Function FilaEmpleado(Codigo As String, CURP As String, Nombre As String) As Dictionary(Of String, Object)
        Dim Fila As New Dictionary(Of String, Object) From {
            {"CodigoEmpleado", Codigo}, {"ApellidoPaterno", "Importado"}, {"ApellidoMaterno", "Prueba"}, {"Nombre", Nombre},
            {"Entidad", "Guanajuato"}, {"FechaNacimiento", New Date(1990, 3, 5)}, {"LugarNacimiento", "Celaya"}, {"Sexo", "Masculino"},
            {"EstadoCivil", "Soltero"}, {"Homoclave", "AB1"}, {"Departamento", "COBRANZA"}, {"Puesto", "Cobrador"},
            {"FechaAlta", New Date(2024, 1, 8)}, {"SueldoDiario", 350.5}, {"CuentaPagoElectronico", "1234567890"},
            {"CorreoElectronico", Nombre.ToLower() & "@ejemplo.mx"}, {"Calle", "Hidalgo"}, {"NumExt", "12"}, {"Colonia", "Centro"}}
        ' CURP is added only when one is given, so passing Nothing leaves that cell blank in the
        ' filled layout.
        If CURP IsNot Nothing Then Fila("CURP") = CURP
        Return Fila
    End Function

    <Fact>
    Public Sub ImportarEmpleadosSeñalaLaFilaSinCURPEImportaAlCorregirla()
        Comun.Ingresa()
        Falla = Nothing
        Dim Principal = AbrePrincipal()
        Try
            ' The layout is downloaded through the real button and then filled with two rows: the
            ' first is complete and the second has no CURP.
            Dim Archivo = DescargaFormato(Principal.btnDescargaLayoutEmpleados, "LayoutEmpleados")
            Llena(Archivo, FilaEmpleado("9101", "IMPA900305HGTMRN01", "Anselmo"), FilaEmpleado("9102", Nothing, "Bartolo"))
            Dim Importacion As frmImportarEmpleados = Nothing
            Dim Observaciones As String() = Nothing
            Dim ImportarAntes As Boolean = True
            ' ConDialogos receives the click that starts the import, followed by one handler per
            ' expected dialog in order: the file chooser, the import form (captured here), and the
            ' message that is answered with OK before the grid is edited.
            Dim Mensajes = ConDialogos(
                Sub() Principal.btnCargaEmpleados.PerformClick(),
                EligeArchivo(Archivo),
                New Action(Of Form)(Sub(f) Importacion = DirectCast(f, frmImportarEmpleados)),
                PulsaYLuego("OK",
                    Sub()
                        Dim Vista = Importacion.AdvBandedGridView1
                        ' The observations are read before any edit, so they show what the import
                        ' form produced from the file as loaded.
                        Observaciones = Enumerable.Range(0, Vista.RowCount).Select(Function(i) CStr(Vista.GetRowCellValue(i, "Observaciones"))).ToArray()
                        ImportarAntes = Importacion.btnImportar.Enabled
                        ' El usuario escribe el CURP que faltaba en la fila señalada e importa.
                        Vista.FocusedRowHandle = 1
                        Vista.SetRowCellValue(1, "CURP", "IMPB900305HGTMRN02")
                        Importacion.btnImportar.PerformClick()
                    End Sub))
            Assert.Null(Falla)
            Assert.Contains("Revise los errores encontrados para continuar con la importación", Mensajes)
            ' The first row has an empty observation and the second gets the missing-CURP message,
            ' in the exact wording the form uses.
            Assert.Equal({"", "No se especifico el CURP"}, Observaciones)
            Assert.False(ImportarAntes)
            ' DialogResult OK shows that the import form closed after a successful import.
            Assert.Equal(DialogResult.OK, Importacion.DialogResult)
            Dim Importados = Tabla("select codigoempleado, nombre, curpi, curpf from Empleados where codigoempleado in ('9101','9102') order by codigoempleado")
            Assert.Equal(2, Importados.Rows.Count)
            Assert.Equal("Anselmo", Importados.Rows(0)("nombre"))
            Assert.Equal("Bartolo", Importados.Rows(1)("nombre"))
            ' The imported employee must also appear in the main form's Plantilla table, not only
            ' in the database.
            Assert.Equal(1, Principal.AdminNETDataSet.Tables("Plantilla").Select("nombre = 'Bartolo'").Length)
        Finally
            Principal.Close()
        End Try
    End Sub


    <Fact>
    Public Sub ImportarEmpleadosRechazaUnCURPYaRegistradoYUnaClaveNoNumerica()
        Comun.Ingresa()
        Falla = Nothing
        ' Rebuilds employee 36's full CURP from stored parts. Style 112 gives yyyymmdd, and
        ' characters 3 to 8 give yymmdd, so a birth date of 1990-03-05 contributes "900305"
        ' between curpi and curpf.
        Dim Registrado = CStr(Sql("select curpi + SUBSTRING(CONVERT(varchar, fechanacimiento, 112), 3, 6) + curpf from Empleados where idempleado = 36"))
        Dim Principal = AbrePrincipal()
        Try
            Dim Archivo = DescargaFormato(Principal.btnDescargaLayoutEmpleados, "LayoutEmpleados")
            ' The first row repeats an already registered CURP. The second has the non-numeric
            ' code "A12" with an unused CURP.
            Llena(Archivo, FilaEmpleado("9103", Registrado, "Casimiro"), FilaEmpleado("A12", "IMPC900305HGTMRN03", "Damian"))
            Dim Observacion As String = Nothing, ObservacionClave As String = Nothing
            Dim Importar As Boolean = True
            ConDialogos(Sub() Principal.btnCargaEmpleados.PerformClick(),
                        EligeArchivo(Archivo),
                        New Action(Of Form)(Sub(f) Return),
                        PulsaYLuego("OK", Sub()
                                              Dim Importacion = Application.OpenForms.OfType(Of frmImportarEmpleados)().Single()
                                              Observacion = CStr(Importacion.AdvBandedGridView1.GetRowCellValue(0, "Observaciones"))
                                              ObservacionClave = CStr(Importacion.AdvBandedGridView1.GetRowCellValue(1, "Observaciones"))
                                              Importar = Importacion.btnImportar.Enabled
                                              ' Closing the form without importing keeps the
                                              ' database unchanged, which the count below checks.
                                              Importacion.Close()
                                          End Sub))
            Assert.Null(Falla)
            Assert.Equal("El CURP ya se encuentra registrado", Observacion)
            Assert.Equal("La clave del empleado es incorrecta", ObservacionClave)
            Assert.False(Importar)
            Assert.Equal(0, CInt(Sql("select count(*) from Empleados where codigoempleado = '9103'")))
        Finally
            Principal.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ImportarHorariosAsignaElHorarioDelFormato()
        Comun.Ingresa()
        Dim Principal = AbrePrincipal()
        Try
            ' Uses employee 37's code so the result can be checked against its id below.
            Dim Codigo = CStr(Sql("select codigoempleado from Empleados where idempleado = 37"))
            Dim Archivo = DescargaFormato(Principal.btnLayoutHorariosEmpleados, "LayoutHorariosEmpleados")
            ' A single layout row lists two day codes, and the import form expands it into two
            ' grid rows, which the test checks through DataRowCount.
            Llena(Archivo, New Dictionary(Of String, Object) From {{"CodigoEmpleado", Codigo}, {"CodigoHorario", "08001700LAB"}, {"Dia", "LU,MI"}})
            Dim Filas As Integer
            ConDialogos(Sub() Principal.btnCargaHorarios.PerformClick(),
                        EligeArchivo(Archivo),
                        New Action(Of Form)(Sub(f)
                                                Dim Importa = DirectCast(f, frmImportarHorarios)
                                                Filas = Importa.GridView1.DataRowCount
                                                ' chBorrar is checked before Actualizar runs.
                                                Importa.chBorrar.Checked = True
                                                Importa.btnActualizar.PerformClick()
                                            End Sub))
            Assert.Equal(2, Filas)
            Assert.Equal("Horarios asignados correctamente", Principal.lblStatus.Caption)
            Dim Dias = Tabla("select d.DiaSemana from HorariosDefinicion d join HorariosAsignacion a on a.IdHorarioAsignacion = d.IdHorarioAsignacion " &
                             "join HorariosListado l on l.IdHorario = d.IdHorario where a.IdEmpleado = 37 and l.CodigoHorario = '08001700LAB' order by 1")
            ' The two codes are stored as DiaSemana 1 and 3, returned in ascending order by the
            ' query.
            Assert.Equal({1, 3}, Dias.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).ToArray())
            ' Assigning a schedule also sets the employee's TieneHorario flag to 1.
            Assert.Equal(1, CInt(Sql("select TieneHorario from Empleados where idempleado = 37")))
        Finally
            Principal.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DescargarVistaActualEscribeLasColumnasYRenglonesDeLaRejilla()
        Comun.Ingresa()
        Dim Principal = AbrePrincipal()
        Try
            Dim Descargas = Path.Combine(System.Windows.Forms.Application.StartupPath, "Descargas")
            ' The folder is created first so that listing its files cannot fail before the first
            ' download.
            Directory.CreateDirectory(Descargas)
            Dim Antes = Directory.GetFiles(Descargas, "*.xlsx")
            Principal.BarButtonItem2.PerformClick()
            Dim Hoja = LeeHoja(LibroAbierto(Descargas, Antes))
            Dim Vista = Principal.GridView1
            ' Visible columns in display order. They are compared with sheet row 3, using the
            ' caption or, when the caption is empty, the field name.
            Dim Columnas = Vista.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            Assert.Equal("Plantilla de personal", Hoja(0)(0))
            Assert.Equal("Pelletia del Bajío", Hoja(1)(0))
            Assert.Equal(Columnas.Select(Function(c) If(c.Caption = "", c.FieldName, c.Caption)).ToArray(), Hoja(3).Take(Columnas.Count).ToArray())
            ' Solo los renglones de datos, sin los de grupo, en el orden de la vista.
            Dim Filas = Enumerable.Range(0, Vista.RowCount).Where(Function(i) Vista.IsDataRow(i)).ToList()
            ' The sheet has four rows before the data starts, so the number of data rows equals
            ' Hoja.Count - 4. Group rows in the view do not appear in the sheet.
            Assert.Equal(Filas.Count, Hoja.Count - 4)
            Dim Nombre = Columnas.FindIndex(Function(c) c.FieldName = "nombre")
            Dim CURP = Columnas.FindIndex(Function(c) c.FieldName = "CURP")
            For n = 0 To Filas.Count - 1
                ' Concatenating with "" turns Nothing into "", so empty grid values and empty
                ' cells compare equal.
                Assert.Equal(Vista.GetRowCellValue(Filas(n), "nombre") & "", Hoja(n + 4)(Nombre) & "")
                Assert.Equal(Vista.GetRowCellValue(Filas(n), "CURP") & "", Hoja(n + 4)(CURP) & "")
            Next
        Finally
            Principal.Close()
        End Try
    End Sub

    ''' <summary>Un periodo de bonos propio (noviembre de 2030, cerrado) con bonos y horas extra de Pedro Martínez (30).</summary>
    Private Shared Function AbrePeriodos(Principal As frmMain) As frmPeriodos
        ' Earlier rows for period 203011 are removed, the detail rows before the period row, so
        ' reruns start from the same data. The key 203011 pairs with Anio 2030 and Mes 11 below.
        Sql("delete from BonosDetalle where Periodo = 203011; delete from TiempoExtra where Periodo = 203011; delete from BonosPeriodos where Periodo = 203011")
        Sql("insert into BonosPeriodos (Periodo, Mes, Anio, Estatus) values (203011, 11, 2030, 1)")
        ' Two bonuses for employee 30: IdBono 1 worth 150 with a comment and IdBono 3 worth 500
        ' without one. The bonus export expects them under Puntualidad and Productividad
        ' respectively.
        Sql("insert into BonosDetalle (IdBono, IdEmpleado, Periodo, PorcBono, Monto, FechaRegistro, IdGerente, Estatus, Observaciones) values " &
            "(1, 30, 203011, 50, 150, '2030-11-28', 12, 1, 'Dos retardos'), (3, 30, 203011, 100, 500, '2030-11-28', 12, 1, '')")
        ' Three overtime hours on the 14th and two on the 15th, for a total of 5 in the month.
        Sql("insert into TiempoExtra (Periodo, Fecha, IdEmpleado, HorasExtraCap, MinutosExcluidos, Observaciones, Estatus, Autorizado) values " &
            "(203011, '2030-11-14', 30, 3, 0, 'Inventario', 1, 1), (203011, '2030-11-15', 30, 2, 0, 'Inventario', 1, 1)")
        Principal.btnCerrarPeriodo.PerformClick()
        Dim Periodos = FPeriodos
        ' Finds the row handle of period 203011, then converts it to a visible index because
        ' ClicCelda counts the rows that are shown.
        Dim Fila = Enumerable.Range(0, Periodos.GridView1.RowCount).First(Function(i) CInt(Periodos.GridView1.GetRowCellValue(i, "Periodo")) = 203011)
        ClicCelda(Periodos.GridControl1, Periodos.GridView1.GetVisibleIndex(Fila))
        Return Periodos
    End Function

    <Fact>
    Public Sub DescargarBonosEscribeUnRenglonPorEmpleadoConCadaBono()
        Comun.Ingresa()
        ' The folder named by EXCEL_LIBROS is created if it is missing; CreateDirectory also
        ' returns a folder that already exists.
        Dim Libros = Directory.CreateDirectory(Environment.GetEnvironmentVariable("EXCEL_LIBROS")).FullName
        Dim Antes = Directory.GetFiles(Libros, "*.xlsx")
        Dim Principal = AbrePrincipal()
        Try
            Dim Periodos = AbrePeriodos(Principal)
            Assert.True(Periodos.btnDescargaBonos.Enabled)
            Periodos.btnDescargaBonos.PerformClick()
            Dim Hoja = LeeHoja(LibroAbierto(Libros, Antes))
            Assert.Equal("Periodo: Noviembre de 2030", Hoja(2)(0))
            Dim Encabezados = Hoja(4)
            ' The bonus columns start at column 7 and are followed by the total and the comments.
            Assert.Equal({"Asistencia", "Cobranza", "Otros", "Productividad", "Puntualidad", "Bono a entregar", "Comentarios"}, Encabezados.Skip(7).ToArray())
            Dim Renglon = Hoja(5)
            ' Columns 0, 1 and 3 to 6 are checked; column 2 is left out.
            Assert.Equal({"1030", "1", "Pedro Martínez Soto", "ALMACEN", "Almacenista", "300"}, {Renglon(0), Renglon(1), Renglon(3), Renglon(4), Renglon(5), Renglon(6)})
            Assert.Equal("$500.00", Renglon(Array.IndexOf(Encabezados, "Productividad")))
            Assert.Equal("$150.00", Renglon(Array.IndexOf(Encabezados, "Puntualidad")))
            Assert.Equal("$0.00", Renglon(Array.IndexOf(Encabezados, "Asistencia")))
            ' The total is 500 + 150 = 650. Asistencia has no detail row, so it shows $0.00.
            Assert.Equal("$650.00", Renglon(Array.IndexOf(Encabezados, "Bono a entregar")))
            ' Only the bonus that has an observation adds to the comments, prefixed with its bonus
            ' name; the empty observation adds nothing.
            Assert.Equal("Puntualidad: Dos retardos", Renglon(Array.IndexOf(Encabezados, "Comentarios")))
            ' Five heading rows plus one employee row, so only employee 30 appears in the export.
            Assert.Equal(6, Hoja.Count)
        Finally
            ' The null-conditional call covers the case where AbrePeriodos failed before the
            ' periods form was opened.
            FPeriodos?.Close()
            Principal.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DescargarHorasExtraPoneLasHorasDeCadaDiaDelMes()
        Comun.Ingresa()
        Dim Libros = Directory.CreateDirectory(Environment.GetEnvironmentVariable("EXCEL_LIBROS")).FullName
        Dim Antes = Directory.GetFiles(Libros, "*.xlsx")
        Dim Principal = AbrePrincipal()
        Try
            Dim Periodos = AbrePeriodos(Principal)
            Periodos.btnDescargaHoras.PerformClick()
            Dim Hoja = LeeHoja(LibroAbierto(Libros, Antes))
            Assert.Equal("Horas extra del 01/11/2030 al 30/11/2030", Hoja(2)(0))
            ' Six fixed columns are followed by one column per day, so day d sits at 6 + d - 1.
            ' November's 30 days fill columns 6 to 35, and the total is at 36.
            Assert.Equal("Total horas", Hoja(4)(6 + 30))
            ' The five heading rows are skipped. The length check keeps short or empty rows from
            ' throwing when index 3 is read.
            Dim Renglon = Hoja.Skip(5).Single(Function(r) r.Length > 3 AndAlso r(3) = "Pedro Martínez Soto")
            Assert.Equal("3", Renglon(6 + 13))
            Assert.Equal("2", Renglon(6 + 14))
            ' The 16th has no overtime and shows 0 rather than an empty cell.
            Assert.Equal("0", Renglon(6 + 15))
            Assert.Equal("5", Renglon(6 + 30))
        Finally
            FPeriodos?.Close()
            Principal.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReporteDeVacacionesDescargaLosDiasTomadosEnElRango()
        Comun.Ingresa()
        ' Days already recorded in February 2032 are removed so that only the entry inserted below
        ' falls in the report's range.
        Sql("delete from ControlVacacionesDias where FechaInicial between '2032-02-01' and '2032-02-29'")
        ' The insert and SCOPE_IDENTITY run in one batch, so the scalar returned is the new
        ' period's id.
        Dim Periodo = CInt(Sql("insert into ControlVacaciones (IdEmpleado, NoAnio, FechaInicial, FechaFinal, FechaVence, DiasVacaciones) values (34, 9, '2031-06-01', '2032-05-31', '2033-05-31', 14) select SCOPE_IDENTITY()"))
        Sql("insert into ControlVacacionesDias (IdPeriodo, FechaInicial, FechaFinal, DiasVacaciones) values (@p0, '2032-02-09', '2032-02-13', 5)", Periodo)
        Dim Descargas = Path.Combine(System.Windows.Forms.Application.StartupPath, "Descargas")
        Directory.CreateDirectory(Descargas)
        Dim Antes = Directory.GetFiles(Descargas, "*.xlsx")
        Dim Vacaciones As New frmVacaciones()
        Try
            Vacaciones.Show()
            ' February 1 to 29 covers the whole month, since 2032 is a leap year.
            Vacaciones.BarEditItem5.EditValue = New Date(2032, 2, 1)
            Vacaciones.BarEditItem6.EditValue = New Date(2032, 2, 29)
            Vacaciones.BarButtonItem5.PerformClick()
            Dim Hoja = LeeHoja(LibroAbierto(Descargas, Antes))
            Assert.Equal("Reporte Días Tomados", Hoja(0)(0))
            ' Four heading rows plus the single entry inserted above.
            Assert.Equal(5, Hoja.Count)
            Assert.Contains("Laura Díaz Fuentes", Hoja(4))
            Assert.Contains("09/02/2032", Hoja(4))
        Finally
            Vacaciones.Close()
        End Try
    End Sub

End Class
