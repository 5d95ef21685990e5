' Stand-in for Microsoft.Office.Interop.Excel (Excel is a host program): workbooks are real .xls/.xlsx files read and written through NPOI.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.XSSF.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlHAlign
        xlHAlignCenter = -4108
    End Enum

    Public Enum XlVAlign
        xlVAlignCenter = -4108
    End Enum

    ''' <summary>
    ''' An Excel instance. While it is Visible its workbooks are shown: each is saved to its file
    ''' and opened with xdg-open (where there is one) once it has been still for a moment. Quit
    ''' saves what is pending, as a user answering "save" would.
    ''' </summary>
    Public Class Application
        Private mostrar As Boolean

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
        Public Property UserControl As Boolean

        Public Property Visible As Boolean
            Get
                Return mostrar
            End Get
            Set(valor As Boolean)
                mostrar = valor
                If valor Then Workbooks.Lista.ForEach(Sub(l) l.Mostrar())
            End Set
        End Property

        ''' <summary>A sheet of the active (last added or opened) workbook, by name or 1-based number.</summary>
        Public ReadOnly Property Worksheets(Index As Object) As Worksheet
            Get
                Return Workbooks.Lista.Last().Hoja(Index)
            End Get
        End Property

        Public Sub Quit()
            Workbooks.Lista.ForEach(Sub(l) l.Cerrar())
            Workbooks.Lista.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application
        Friend ReadOnly Lista As New List(Of Workbook)
        Private Shared numero As Integer

        Friend Sub New(a As Application)
            app = a
        End Sub

        ''' <summary>A new book "LibroN.xlsx" with the sheet Hoja1, in the folder named by EXCEL_LIBROS (default: "Libros" in the temporary folder).</summary>
        Public Function Add() As Workbook
            Dim carpeta = Environment.GetEnvironmentVariable("EXCEL_LIBROS")
            If String.IsNullOrEmpty(carpeta) Then carpeta = Path.Combine(Path.GetTempPath(), "Libros")
            Directory.CreateDirectory(carpeta)
            Dim ruta As String
            Do
                ruta = Path.Combine(carpeta, "Libro" & Interlocked.Increment(numero) & ".xlsx")
            Loop While File.Exists(ruta)
            Dim libro As New XSSFWorkbook()
            libro.CreateSheet("Hoja1")
            Return Agrega(New Workbook(app, libro, ruta))
        End Function

        Public Function Open(Filename As String) As Workbook
            Dim ruta = If(File.Exists(Filename) OrElse Path.DirectorySeparatorChar = "\"c, Filename, Filename.Replace("\"c, "/"c))
            ' The file is read into memory and not kept open, so unlike Excel, which locks a
            ' workbook it has open, this stub leaves the file free for other programs.
            Return Agrega(New Workbook(app, WorkbookFactory.Create(New MemoryStream(File.ReadAllBytes(ruta))), ruta))
        End Function

        Private Function Agrega(libro As Workbook) As Workbook
            Lista.Add(libro)
            If app.Visible Then libro.Cambia(Sub() Return)
            Return libro
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly app As Application
        Friend ReadOnly Libro As IWorkbook
        Private ruta As String
        Private ReadOnly hojas As List(Of Worksheet)
        Private ReadOnly estilos As New Dictionary(Of String, ICellStyle)
        Private ReadOnly espera As Timer
        Private pendiente, abierto As Boolean

        Friend Sub New(a As Application, l As IWorkbook, r As String)
            app = a : Libro = l : ruta = r
            hojas = Enumerable.Range(0, l.NumberOfSheets).Select(Function(i) New Worksheet(Me, l.GetSheetAt(i))).ToList()
            espera = New Timer(Sub(o) Mostrar(), Nothing, Timeout.Infinite, Timeout.Infinite)
            ' When the process exits, a visible book is written to its file, whereas Excel does
            ' not save a client's unsaved workbook when the client process ends.
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub(s, e) If app.Visible Then Guardar()
        End Sub

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return hojas(Libro.ActiveSheetIndex)
            End Get
        End Property

        Friend Function Hoja(indice As Object) As Worksheet
            Dim h = If(TypeOf indice Is String,
                       hojas.FirstOrDefault(Function(x) String.Equals(x.Hoja.SheetName, CStr(indice), StringComparison.OrdinalIgnoreCase)),
                       hojas.ElementAtOrDefault(CInt(indice) - 1))
            If h Is Nothing Then Throw New System.Runtime.InteropServices.COMException("Subíndice fuera del intervalo", &H8002000B)
            Return h
        End Function

        ''' <summary>Runs a change under the book's lock; a shown book is saved once it has been still for 1.5 s.</summary>
        Friend Sub Cambia(accion As Action)
            SyncLock Me
                accion()
                pendiente = True
            End SyncLock
            If app.Visible Then espera.Change(1500, Timeout.Infinite)
        End Sub

        Friend Function Lee(lectura As Func(Of Object)) As Object
            SyncLock Me
                Return lectura()
            End SyncLock
        End Function

        Private Sub Guardar()
            SyncLock Me
                If Not pendiente AndAlso File.Exists(ruta) Then Return
                hojas.ForEach(Sub(h) h.Hoja.ForceFormulaRecalculation = True)
                Using m As New MemoryStream()
                    Libro.Write(m)
                    File.WriteAllBytes(ruta, m.ToArray())
                End Using
                pendiente = False
            End SyncLock
        End Sub

        Public Sub Save()
            SaveAs(ruta)
        End Sub

        Public Sub SaveAs(Filename As Object)
            ruta = CStr(Filename)
            pendiente = True
            Guardar()
        End Sub

        Friend Sub Mostrar()
            Guardar()
            If abierto Then Return
            abierto = True
            Try
                Process.Start(New ProcessStartInfo("xdg-open", """" & ruta & """") With {.UseShellExecute = False})
            Catch ex As Exception
            End Try
        End Sub

        Friend Sub Cerrar()
            espera.Change(Timeout.Infinite, Timeout.Infinite)
            Guardar()
        End Sub

        ''' <summary>Gives the cell a copy of its style changed by cambio; the same change of the same style shares one copy.</summary>
        Friend Sub Estilo(celda As ICell, clave As String, cambio As Action(Of ICellStyle))
            Dim k = celda.CellStyle.Index & "|" & clave
            Dim nuevo As ICellStyle = Nothing
            If Not estilos.TryGetValue(k, nuevo) Then
                nuevo = Libro.CreateCellStyle()
                nuevo.CloneStyleFrom(celda.CellStyle)
                cambio(nuevo)
                estilos(k) = nuevo
            End If
            celda.CellStyle = nuevo
        End Sub

        Friend Sub Fuente(celda As ICell, clave As String, cambio As Action(Of IFont))
            Estilo(celda, "f" & clave, Sub(st)
                                           Dim o = st.GetFont(Libro), f = Libro.CreateFont()
                                           f.FontName = o.FontName : f.FontHeight = o.FontHeight : f.IsBold = o.IsBold
                                           f.IsItalic = o.IsItalic : f.Underline = o.Underline : f.Color = o.Color
                                           Dim c = TryCast(o, XSSFFont)?.GetXSSFColor()
                                           If c IsNot Nothing Then DirectCast(f, XSSFFont).SetColor(c)
                                           cambio(f)
                                           st.SetFont(f)
                                       End Sub)
        End Sub

        ''' <summary>Excel takes a colour or an RGB number (red + green * 256 + blue * 65536).</summary>
        Friend Sub PonColor(valor As Object, xssf As Action(Of XSSFColor), hssf As Action(Of Short))
            Dim c = If(TypeOf valor Is System.Drawing.Color, DirectCast(valor, System.Drawing.Color),
                       System.Drawing.Color.FromArgb(CInt(valor) And &HFF, (CInt(valor) >> 8) And &HFF, (CInt(valor) >> 16) And &HFF))
            If TypeOf Libro Is HSSFWorkbook Then
                hssf(DirectCast(Libro, HSSFWorkbook).GetCustomPalette().FindSimilarColor(c.R, c.G, c.B).Indexed)
            Else
                xssf(New XSSFColor(New Byte() {c.R, c.G, c.B}))
            End If
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Libro As Workbook
        Friend ReadOnly Hoja As ISheet
        Private patriarca As IDrawing

        Friend Sub New(l As Workbook, h As ISheet)
            Libro = l : Hoja = h
        End Sub

        Public Property Name As String
            Get
                Return Hoja.SheetName
            End Get
            Set(value As String)
                Libro.Libro.SetSheetName(Libro.Libro.GetSheetIndex(Hoja), value)
            End Set
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, Libro.Libro.SpreadsheetVersion.MaxRows, Libro.Libro.SpreadsheetVersion.MaxColumns)
            End Get
        End Property

        ''' <summary>Addresses such as "A5", "A5:L5" or "D:D"; with Cell2, the block from Cell1 to Cell2.</summary>
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Dim a = Limites(CStr(Cell1)), b = If(Cell2 Is Nothing, a, Limites(CStr(Cell2)))
                Return New Range(Me, Math.Min(a(0), b(0)), Math.Min(a(1), b(1)), Math.Max(a(2), b(2)), Math.Max(a(3), b(3)))
            End Get
        End Property

        ''' <summary>First row, first column, last row, last column (1-based) of an address.</summary>
        Private Function Limites(direccion As String) As Integer()
            Dim v = Libro.Libro.SpreadsheetVersion
            Dim r = {Integer.MaxValue, Integer.MaxValue, 0, 0}
            For Each parte In direccion.Split(":"c)
                Dim m = Regex.Match(parte.Trim(), "^\$?([A-Za-z]*)\$?(\d*)$")
                ' Only a cell, a row or column block, or a colon pair is accepted, so a
                ' comma-separated union or a defined name raises this error, unlike Excel, which
                ' resolves both.
                If Not m.Success OrElse m.Value = "" Then Throw New System.Runtime.InteropServices.COMException("Dirección no válida: " & direccion)
                Dim col = If(m.Groups(1).Value = "", 0, CellReference.ConvertColStringToIndex(m.Groups(1).Value) + 1)
                Dim fila = If(m.Groups(2).Value = "", 0, CInt(m.Groups(2).Value))
                r(0) = Math.Min(r(0), If(fila = 0, 1, fila)) : r(2) = Math.Max(r(2), If(fila = 0, v.MaxRows, fila))
                r(1) = Math.Min(r(1), If(col = 0, 1, col)) : r(3) = Math.Max(r(3), If(col = 0, v.MaxColumns, col))
            Next
            Return r
        End Function

        Friend Function Celda(fila As Integer, col As Integer) As ICell
            Dim r = If(Hoja.GetRow(fila - 1), Hoja.CreateRow(fila - 1))
            Return If(r.GetCell(col - 1), r.CreateCell(col - 1))
        End Function

        Friend Function Dibujo() As IDrawing
            If patriarca Is Nothing Then patriarca = Hoja.CreateDrawingPatriarch()
            Return patriarca
        End Function
    End Class

    Public Class Range
        Friend ReadOnly Hoja As Worksheet
        Private ReadOnly f1, c1, f2, c2 As Integer

        Friend Sub New(h As Worksheet, fila1 As Integer, col1 As Integer, fila2 As Integer, col2 As Integer)
            Hoja = h : f1 = fila1 : c1 = col1 : f2 = fila2 : c2 = col2
        End Sub

        ''' <summary>The cells, made where missing; a whole-column range covers only the rows in use.</summary>
        Private Iterator Function Celdas() As IEnumerable(Of ICell)
            Dim ultima = If(f2 - f1 > 100000, Math.Min(f2, Hoja.Hoja.LastRowNum + 1), f2)
            For f = f1 To ultima
                For c = c1 To c2
                    Yield Hoja.Celda(f, c)
                Next
            Next
        End Function

        Private Sub Aplica(accion As Action(Of ICell))
            Hoja.Libro.Cambia(Sub()
                                  For Each celda In Celdas()
                                      accion(celda)
                                  Next
                              End Sub)
        End Sub

        Friend Sub PonEstilo(clave As String, cambio As Action(Of ICellStyle))
            Aplica(Sub(celda) Hoja.Libro.Estilo(celda, clave, cambio))
        End Sub

        Friend Sub PonFuente(clave As String, cambio As Action(Of IFont))
            Aplica(Sub(celda) Hoja.Libro.Fuente(celda, clave, cambio))
        End Sub

        ''' <summary>The cell at row, column counted from the range's first cell; setting it sets the cell's value.</summary>
        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Dim f = f1 + CInt(RowIndex) - 1, c = c1 + CInt(ColumnIndex) - 1
                Return New Range(Hoja, f, c, f, c)
            End Get
            Set(valor As Object)
                DirectCast(Item(RowIndex, ColumnIndex), Range).Value = valor
            End Set
        End Property

        ''' <summary>Reads the first cell (a Date for date-formatted numbers, Nothing when empty); a value set fills every cell. Text that reads as a number is stored as a number, text starting with "=" as a formula, as Excel does.</summary>
        Public Property Value As Object
            Get
                ' Only the first cell is read, while Excel returns a two-dimensional array of
                ' values for a multi-cell range.
                Return Hoja.Libro.Lee(Function() ValorDe(Hoja.Hoja.GetRow(f1 - 1)?.GetCell(c1 - 1)))
            End Get
            Set(valor As Object)
                Aplica(Sub(celda) PonValor(celda, valor))
            End Set
        End Property

        Private Shared Function ValorDe(celda As ICell) As Object
            If celda Is Nothing Then Return Nothing
            Select Case If(celda.CellType = CellType.Formula, celda.CachedFormulaResultType, celda.CellType)
                Case CellType.Numeric : Return If(DateUtil.IsCellDateFormatted(celda), CObj(celda.DateCellValue), celda.NumericCellValue)
                Case CellType.String : Return celda.StringCellValue
                Case CellType.Boolean : Return celda.BooleanCellValue
                ' An error cell or a formula cached as an error gives Nothing here, while Excel
                ' returns the error as an Integer code.
                Case Else : Return Nothing
            End Select
        End Function

        Private Sub PonValor(celda As ICell, valor As Object)
            Dim n As Double
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then
                celda.SetBlank()
            ElseIf TypeOf valor Is Date Then
                Dim d = CDate(valor)
                celda.SetCellValue(d)
                Dim formato = If(d.TimeOfDay = TimeSpan.Zero, "dd/mm/yyyy", "dd/mm/yyyy hh:mm")
                If Not DateUtil.IsCellDateFormatted(celda) Then Hoja.Libro.Estilo(celda, "n=" & formato, Sub(st) st.DataFormat = Hoja.Libro.Libro.CreateDataFormat().GetFormat(formato))
            ElseIf TypeOf valor Is Boolean Then
                celda.SetCellValue(CBool(valor))
            ElseIf TypeOf valor Is String OrElse TypeOf valor Is Char Then
                Dim s = CStr(valor)
                If s.StartsWith("=") Then
                    celda.SetCellFormula(s.Substring(1))
                ElseIf Double.TryParse(s, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, n) AndAlso Not (Double.IsNaN(n) OrElse Double.IsInfinity(n)) Then
                    celda.SetCellValue(n)
                Else
                    celda.SetCellValue(s)
                End If
            Else
                celda.SetCellValue(Convert.ToDouble(valor, CultureInfo.InvariantCulture))
            End If
        End Sub

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Me)
            End Get
        End Property

        Public WriteOnly Property ColumnWidth As Object
            Set(valor As Object)
                Hoja.Libro.Cambia(Sub()
                                      For c = c1 To c2
                                          ' A width above 255 is cut to 255 here, while Excel
                                          ' refuses such a width with an error.
                                          Hoja.Hoja.SetColumnWidth(c - 1, CInt(Math.Min(255, CDbl(valor)) * 256))
                                      Next
                                  End Sub)
            End Set
        End Property

        Public WriteOnly Property NumberFormat As Object
            Set(valor As Object)
                PonEstilo("n=" & CStr(valor), Sub(st) st.DataFormat = Hoja.Libro.Libro.CreateDataFormat().GetFormat(CStr(valor)))
            End Set
        End Property

        Public WriteOnly Property WrapText As Object
            Set(valor As Object)
                PonEstilo("w=" & CStr(CBool(valor)), Sub(st) st.WrapText = CBool(valor))
            End Set
        End Property

        ''' <summary>Degrees, -90 to 90.</summary>
        Public WriteOnly Property Orientation As Object
            Set(valor As Object)
                PonEstilo("o=" & CStr(CInt(valor)), Sub(st) st.Rotation = CShort(valor))
            End Set
        End Property

        Public WriteOnly Property HorizontalAlignment As Object
            Set(valor As Object)
                ' Only xlHAlignCenter is mapped, and any other constant such as left or right
                ' gives General alignment, unlike Excel, which applies it.
                PonEstilo("h=" & CStr(CInt(valor)), Sub(st) st.Alignment = If(CInt(valor) = XlHAlign.xlHAlignCenter, NPOI.SS.UserModel.HorizontalAlignment.Center, NPOI.SS.UserModel.HorizontalAlignment.General))
            End Set
        End Property

        Public WriteOnly Property VerticalAlignment As Object
            Set(valor As Object)
                ' Only xlVAlignCenter is mapped, and top, justify or any other constant gives
                ' Bottom here, unlike Excel, which applies it.
                PonEstilo("v=" & CStr(CInt(valor)), Sub(st) st.VerticalAlignment = If(CInt(valor) = XlVAlign.xlVAlignCenter, NPOI.SS.UserModel.VerticalAlignment.Center, NPOI.SS.UserModel.VerticalAlignment.Bottom))
            End Set
        End Property

        ''' <summary>An R1C1 formula ("=TEXT(R[-1]C,""DDD"")"), turned into each cell's A1 form.</summary>
        Public WriteOnly Property FormulaR1C1 As Object
            Set(valor As Object)
                Dim s = CStr(valor)
                Aplica(Sub(celda)
                           If s.StartsWith("=") Then celda.SetCellFormula(A1(s.Substring(1), celda.RowIndex + 1, celda.ColumnIndex + 1)) Else PonValor(celda, s)
                       End Sub)
            End Set
        End Property

        Private Shared Function A1(formula As String, fila As Integer, col As Integer) As String
            Return Regex.Replace(formula, "(?<![A-Za-z_\d])R(\[-?\d+\]|\d+)?C(\[-?\d+\]|\d+)?(?![A-Za-z_\d(])",
                                 Function(m) Referencia(m.Groups(2).Value, col, True) & Referencia(m.Groups(1).Value, fila, False))
        End Function

        Private Shared Function Referencia(texto As String, base As Integer, esColumna As Boolean) As String
            Dim n = If(texto = "", base, If(texto.StartsWith("["), base + CInt(texto.Trim("["c, "]"c)), CInt(texto)))
            Dim absoluta = If(texto <> "" AndAlso Not texto.StartsWith("["), "$", "")
            Return absoluta & If(esColumna, CellReference.ConvertNumToColString(n - 1), CStr(n))
        End Function

        Public Sub [Select]()
            Hoja.Libro.Cambia(Sub() Hoja.Hoja.ActiveCell = New CellAddress(f1 - 1, c1 - 1))
        End Sub

        ''' <summary>A note on the range's first cell; NPOI files a note under its anchor's first cell, so the anchor starts there.</summary>
        Public Sub AddComment(Text As Object)
            Hoja.Libro.Cambia(Sub()
                                  Dim ayuda = Hoja.Libro.Libro.GetCreationHelper()
                                  Dim ancla = ayuda.CreateClientAnchor()
                                  ancla.Col1 = c1 - 1 : ancla.Col2 = c1 + 2 : ancla.Row1 = f1 - 1 : ancla.Row2 = f1 + 3
                                  Dim nota = Hoja.Dibujo().CreateCellComment(ancla)
                                  nota.String = ayuda.CreateRichTextString(CStr(Text))
                                  Hoja.Celda(f1, c1).CellComment = nota
                              End Sub)
        End Sub
    End Class

    Public Class Font
        Private ReadOnly rango As Range

        Friend Sub New(r As Range)
            rango = r
        End Sub

        Public WriteOnly Property Bold As Object
            Set(valor As Object)
                rango.PonFuente("b=" & CStr(CBool(valor)), Sub(f) f.IsBold = CBool(valor))
            End Set
        End Property

        Public WriteOnly Property Size As Object
            Set(valor As Object)
                rango.PonFuente("s=" & CStr(CDbl(valor)), Sub(f) f.FontHeightInPoints = CDbl(valor))
            End Set
        End Property

        Public WriteOnly Property Color As Object
            Set(valor As Object)
                Dim libro = rango.Hoja.Libro
                rango.PonFuente("c=" & valor.ToString(), Sub(f) libro.PonColor(valor, Sub(x) DirectCast(f, XSSFFont).SetColor(x), Sub(i) f.Color = i))
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly rango As Range

        Friend Sub New(r As Range)
            rango = r
        End Sub

        Public WriteOnly Property Color As Object
            Set(valor As Object)
                Dim libro = rango.Hoja.Libro
                rango.PonEstilo("i=" & valor.ToString(), Sub(st)
                                                             st.FillPattern = FillPattern.SolidForeground
                                                             libro.PonColor(valor, Sub(x) DirectCast(st, XSSFCellStyle).SetFillForegroundColor(x), Sub(i) st.FillForegroundColor = i)
                                                         End Sub)
            End Set
        End Property
    End Class
End Namespace
