' Stand-in for the Crystal Reports renderer (CrystalDecisions.*): a report keeps its data source and exports it as a plain PDF listing.
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.IO

Namespace CrystalDecisions.[Shared]
    Public Enum ExportDestinationType
        DiskFile = 1
    End Enum

    Public Enum ExportFormatType
        PortableDocFormat = 5
    End Enum

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String
    End Class

    ''' <summary>
    ''' This class has no members here, while the Crystal Reports class carries page-range settings;
    ''' Export ignores FormatOptions in any case.
    ''' </summary>
    Public Class PdfRtfWordFormatOptions
    End Class

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property DestinationOptions As Object
        Public Property FormatOptions As Object
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As Global.CrystalDecisions.[Shared].RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(30)
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class Section
    End Class

    Public Class ReportDefinition
        ''' <summary>
        ''' Sections is always an empty list here and Section has no members, whereas Crystal
        ''' Reports fills this collection with the report's designed sections.
        ''' </summary>
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    ''' <summary>
    ''' A report: SetDataSource keeps the table, Export writes the PDF that ExportOptions names
    ''' (DiskFile, DiskFileDestinationOptions.DiskFileName): the title, then one line per data row
    ''' with the definition's columns, a heading line whenever a group's value changes, and page
    ''' numbers.
    ''' </summary>
    Public Class ReportDocument
        Inherits Component
        Private datos As DataTable

        Public ReadOnly Property ExportOptions As New Global.CrystalDecisions.[Shared].ExportOptions
        Public ReadOnly Property ReportDefinition As New ReportDefinition

        ''' <summary>
        ''' Only a DataTable overload exists here; Crystal Reports also accepts a DataSet, an
        ''' IDataReader or an IEnumerable.
        ''' </summary>
        Public Sub SetDataSource(dataTable As DataTable)
            datos = dataTable
        End Sub

        Friend Overridable Function Definicion() As IEnumerable(Of String)
            Return New String() {}
        End Function

        Friend Overridable Function Nombre() As String
            Return "Reporte"
        End Function

        ''' <summary>
        ''' This Export accepts only the DiskFile destination and throws InvalidOperationException
        ''' otherwise; it ignores ExportFormatType and FormatOptions and always writes the PDF
        ''' listing. Crystal Reports instead renders the report's designed layout in the format that
        ''' ExportFormatType names.
        ''' </summary>
        Public Sub Export()
            Dim destino = TryCast(ExportOptions.DestinationOptions, Global.CrystalDecisions.[Shared].DiskFileDestinationOptions)
            If ExportOptions.ExportDestinationType <> Global.CrystalDecisions.[Shared].ExportDestinationType.DiskFile OrElse
               destino Is Nothing OrElse String.IsNullOrEmpty(destino.DiskFileName) Then Throw New InvalidOperationException("Faltan las opciones de exportación a disco.")
            If datos Is Nothing Then Throw New InvalidOperationException("El reporte no tiene origen de datos.")

            Dim titulo = ""
            Dim grupos As New List(Of String()), columnas As New List(Of String())
            For Each linea In Definicion()
                Dim l = linea.Trim()
                If l = "" OrElse l.StartsWith("#") OrElse Not l.Contains("=") Then Continue For
                Dim partes = l.Substring(l.IndexOf("="c) + 1).Split("|"c).Select(Function(p) p.Trim()).ToArray()
                Dim par = {partes(0), If(partes.Length > 1, partes(1), partes(0))}
                Select Case l.Substring(0, l.IndexOf("="c)).Trim().ToLowerInvariant()
                    Case "titulo" : titulo = partes(0)
                    Case "grupo" : grupos.Add(par)
                    Case "columna" : columnas.Add(par)
                End Select
            Next
            If titulo = "" Then titulo = Nombre()
            If columnas.Count = 0 Then columnas = datos.Columns.Cast(Of DataColumn)().Select(Function(c) {c.ColumnName, c.ColumnName}).ToList()
            Dim falta = grupos.Concat(columnas).FirstOrDefault(Function(c) Not datos.Columns.Contains(c(0)))
            If falta IsNot Nothing Then Throw New InvalidOperationException("El campo '" & falta(0) & "' no está en el origen de datos.")

            Dim filas = datos.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
            Dim textos = filas.Select(Function(r) columnas.Select(Function(c) Texto(r(c(0)))).ToArray()).ToList()
            Dim anchos = columnas.Select(Function(c, i) Math.Min(40, Math.Max(c(1).Length, textos.Select(Function(t) t(i).Length).DefaultIfEmpty(0).Max())) + 2).ToArray()
            Const Ancho = 792.0, Alto = 612.0, Margen = 36.0
            Dim escala = (Ancho - 2 * Margen) / Math.Max(1, anchos.Sum())
            Dim tam = Math.Max(5.0, Math.Min(8.0, escala / 0.6))
            Dim xs = anchos.Select(Function(a, i) Margen + escala * anchos.Take(i).Sum()).ToArray()
            Dim corta = Function(s As String, i As Integer)
                            Dim n = Math.Max(1, CInt(Math.Floor(escala * anchos(i) / (tam * 0.6))) - 1)
                            Return If(s.Length > n, s.Substring(0, n), s)
                        End Function

            Dim pdf As New DocumentoPdf(Ancho, Alto)
            Dim y = 0.0
            Dim pagina = Sub()
                             pdf.NuevaPagina()
                             y = Alto - Margen - 14
                             pdf.Texto(Margen, y, 14, True, titulo)
                             y -= 22
                             For i = 0 To columnas.Count - 1
                                 pdf.Texto(xs(i), y, tam, True, corta(columnas(i)(1), i))
                             Next
                             pdf.Linea(Margen, y - 3, Ancho - Margen, y - 3)
                             y -= tam * 1.5 + 3
                         End Sub
            Dim renglon = Function()
                              If y < Margen + 20 Then pagina()
                              y -= tam * 1.5
                              Return y + tam * 1.5
                          End Function
            pagina()
            Dim anteriores(grupos.Count - 1) As String
            For f = 0 To filas.Count - 1
                Dim cambio = False
                For g = 0 To grupos.Count - 1
                    Dim valor = Texto(filas(f)(grupos(g)(0)))
                    If cambio OrElse f = 0 OrElse valor <> anteriores(g) Then
                        cambio = True
                        anteriores(g) = valor
                        pdf.Texto(Margen + 10 * g, renglon(), tam + 1, True, grupos(g)(1) & ": " & valor)
                    End If
                Next
                Dim yf = renglon()
                For i = 0 To columnas.Count - 1
                    pdf.Texto(xs(i), yf, tam, False, corta(textos(f)(i), i))
                Next
            Next
            If filas.Count = 0 Then pdf.Texto(Margen, y, tam, False, "Sin datos")

            Dim ruta = destino.DiskFileName
            If Path.DirectorySeparatorChar = "/"c AndAlso ruta.Contains("\") AndAlso Directory.Exists(Path.GetDirectoryName(ruta.Replace("\"c, "/"c))) Then ruta = ruta.Replace("\"c, "/"c)
            pdf.Guardar(ruta)
        End Sub

        Private Shared Function Texto(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            If TypeOf v Is Date Then
                Dim d = CDate(v)
                Return d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "dd/MM/yyyy", "dd/MM/yyyy HH:mm"), CultureInfo.InvariantCulture)
            End If
            If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return Convert.ToDouble(v).ToString("0.##")
            If TypeOf v Is TimeSpan Then Return DirectCast(v, TimeSpan).ToString("hh\:mm")
            Return v.ToString().Replace(vbCr, " ").Replace(vbLf, " ")
        End Function
    End Class

    ''' <summary>
    ''' A report class of the program. Its definition is the program's manifest resource named
    ''' FullResourceName (or ending in "." &amp; ResourceName), plain UTF-8 text, one entry a line:
    ''' "Titulo=text", "Grupo=field|label" and "Columna=field|heading" (label and heading
    ''' optional), in print order; blank lines and lines starting with # are skipped. Without a
    ''' definition the title is the resource's name and every column of the data is printed.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Friend Overrides Function Definicion() As IEnumerable(Of String)
            Dim ensamblado = Me.GetType().Assembly
            Dim nombres = ensamblado.GetManifestResourceNames()
            Dim recurso = If(nombres.FirstOrDefault(Function(n) n = FullResourceName),
                             nombres.FirstOrDefault(Function(n) ResourceName IsNot Nothing AndAlso n.EndsWith("." & ResourceName)))
            If recurso Is Nothing Then Return New String() {}
            Using lector As New StreamReader(ensamblado.GetManifestResourceStream(recurso))
                Return lector.ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.None)
            End Using
        End Function

        Friend Overrides Function Nombre() As String
            Return Path.GetFileNameWithoutExtension(If(ResourceName, "Reporte"))
        End Function
    End Class
End Namespace
