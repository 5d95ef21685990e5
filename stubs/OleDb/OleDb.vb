' Stand-in for System.Data.OleDb over Excel sheets (the Jet/ACE providers are Windows DLLs): reads the sheet a query names from the workbook the connection string names, through NPOI.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.IO
Imports System.Linq
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>The workbook named by Data Source.</summary>
        Friend Function Archivo() As String
            Dim ruta = CStr(New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}("Data Source")).Trim()
            Return If(File.Exists(ruta) OrElse Path.DirectorySeparatorChar = "\"c, ruta, ruta.Replace("\"c, "/"c))
        End Function
    End Class

    ''' <summary>
    ''' Fill answers "SELECT * FROM [Sheet$]" as the Excel providers do without HDR: the first row
    ''' of the sheet's used range gives the column names (F1, F2... where blank), and each column
    ''' takes the type most of its first eight values have (Double, DateTime for date-formatted
    ''' numbers, Boolean or String). A value that does not fit its column's type is converted
    ''' where it can be, else it is DBNull. Wholly blank rows are left out.
    ''' </summary>
    Public Class OleDbDataAdapter
        Private ReadOnly consulta As String
        Private ReadOnly conexion As OleDbConnection

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            consulta = selectCommandText
            conexion = selectConnection
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Dim m = Regex.Match(consulta, "^\s*SELECT\s+\*\s+FROM\s+\[([^\]]+)\$\]\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New InvalidOperationException("Consulta no admitida: " & consulta)
            Dim libro = WorkbookFactory.Create(New MemoryStream(File.ReadAllBytes(conexion.Archivo())))
            Dim hoja = libro.GetSheet(m.Groups(1).Value)
            If hoja Is Nothing Then Throw New InvalidOperationException("El motor de base de datos no encontró el objeto '" & m.Groups(1).Value & "$'.")
            Dim filas = Enumerable.Range(hoja.FirstRowNum, hoja.LastRowNum - hoja.FirstRowNum + 1).
                        Select(Function(i) hoja.GetRow(i)).Where(Function(r) r IsNot Nothing).ToList()
            If filas.Count = 0 Then Return 0
            Dim c1 = filas.Min(Function(r) If(r.FirstCellNum < 0, Integer.MaxValue, CInt(r.FirstCellNum)))
            Dim c2 = filas.Max(Function(r) CInt(r.LastCellNum)) - 1
            Dim formato As New DataFormatter()
            Dim valores = filas.Select(Function(r) Enumerable.Range(c1, Math.Max(0, c2 - c1 + 1)).Select(Function(c) Valor(r.GetCell(c))).ToArray()).ToList()
            Dim datos = valores.Skip(1).Where(Function(v) v.Any(Function(x) x IsNot Nothing)).ToList()
            Dim columnas As New List(Of DataColumn)
            For c = 0 To c2 - c1
                Dim titulo = If(valores(0)(c) Is Nothing, "", formato.FormatCellValue(filas(0).GetCell(c + c1)).Trim())
                If titulo = "" Then
                    titulo = "F" & (c + 1)
                ElseIf columnas.Any(Function(x) String.Equals(x.ColumnName, titulo, StringComparison.OrdinalIgnoreCase)) Then
                    titulo &= (c + 1)
                End If
                Dim k = c
                Dim tipo = datos.Take(8).Select(Function(v) v(k)).Where(Function(x) x IsNot Nothing).
                           GroupBy(Function(x) x.GetType()).OrderByDescending(Function(g) g.Count()).
                           ThenBy(Function(g) If(g.Key Is GetType(String), 0, 1)).Select(Function(g) g.Key).FirstOrDefault()
                Dim columna = If(dataTable.Columns(titulo), dataTable.Columns.Add(titulo, If(tipo, GetType(String))))
                columnas.Add(columna)
            Next
            For Each v In datos
                Dim fila = dataTable.NewRow()
                For c = 0 To columnas.Count - 1
                    fila(columnas(c)) = Convierte(v(c), columnas(c).DataType)
                Next
                dataTable.Rows.Add(fila)
            Next
            Return datos.Count
        End Function

        Private Shared Function Valor(celda As ICell) As Object
            If celda Is Nothing Then Return Nothing
            Select Case If(celda.CellType = CellType.Formula, celda.CachedFormulaResultType, celda.CellType)
                Case CellType.Numeric : Return If(DateUtil.IsCellDateFormatted(celda), CObj(celda.DateCellValue), celda.NumericCellValue)
                Case CellType.String : Return If(celda.StringCellValue = "", Nothing, celda.StringCellValue)
                Case CellType.Boolean : Return celda.BooleanCellValue
                Case Else : Return Nothing
            End Select
        End Function

        Private Shared Function Convierte(valor As Object, tipo As Type) As Object
            If valor Is Nothing Then Return DBNull.Value
            If tipo Is GetType(String) Then Return If(TypeOf valor Is Double, CDbl(valor).ToString("R"), valor.ToString())
            Try
                Return Convert.ChangeType(valor, tipo)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                Return DBNull.Value
            End Try
        End Function
    End Class
End Namespace
