' SQL Server stand-in: rewriting of T-SQL statements into PostgreSQL by general rules (names,
' TOP, CONVERT/CAST, date functions, ISNULL, UPDATE/DELETE with joins, Spanish date literals,
' parameters), and splitting of a batch into statements.
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>Lo que la reescritura necesita saber de la sesión en el momento de convertir.</summary>
Public Class ContextoReescritura
    ''' <summary>Base de datos con la que se abrió la sesión (sus nombres de tres partes se quitan).</summary>
    Public BaseDatos As String = "AdminNET"
    ''' <summary>Parámetros de sp_executesql por nombre en minúsculas con '@'.</summary>
    Public Parametros As New Dictionary(Of String, ParametroRpc)(StringComparer.OrdinalIgnoreCase)
    Public IdentidadAmbito As Object
    Public IdentidadSesion As Object
    Public FilasUltima As Long
    Public Transacciones As Integer
    Public PrimerDia As Integer = 1
End Class

''' <summary>Una sentencia ya convertida a PostgreSQL.</summary>
Public Class SentenciaPg
    Public Texto As String = ""
    ''' <summary>Parámetros usados, en el orden de $1, $2...</summary>
    Public Parametros As New List(Of ParametroRpc)
    ''' <summary>Tabla destino de un INSERT, tal como quedó en el texto convertido.</summary>
    Public TablaInsercion As String
    ''' <summary>Nombres de las columnas del SELECT principal ("" si la expresión no tiene nombre);
    ''' Nothing cuando no se conocen (SELECT *).</summary>
    Public NombresColumnas As List(Of String)
    Public Comando As UShort
End Class

Public Class ErrorTSql
    Inherits Exception
    Public ReadOnly Numero As Integer

    Public Sub New(numero As Integer, mensaje As String)
        MyBase.New(mensaje)
        Me.Numero = numero
    End Sub
End Class

Public Class Reescritor
    Private ReadOnly _ctx As ContextoReescritura
    Private _usados As List(Of ParametroRpc)
    Private _t As List(Of Token)

    Public Sub New(ctx As ContextoReescritura)
        _ctx = ctx
    End Sub

    ' Palabras reservadas de PostgreSQL que T-SQL admite como nombres sin comillas.
    Private Shared ReadOnly ReservadasPg As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "limit", "analyse", "analyze", "array", "asymmetric", "both", "do", "lateral", "leading",
        "localtime", "localtimestamp", "placing", "returning", "symmetric", "trailing", "verbose", "window",
        "ilike", "similar", "freeze", "concurrently", "overlaps", "tablesample", "variadic",
        "current_role", "current_catalog", "current_schema", "notnull", "isnull", "true", "false", "user",
        "order", "group", "check", "column", "default", "desc", "asc", "end", "case", "when", "table",
        "primary", "foreign", "references", "unique", "union", "where", "from", "select", "to", "as"}

    ' Palabras clave que terminan una expresión de columna o una tabla en FROM (no son alias).
    Private Shared ReadOnly ClavesNoAlias As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "from", "where", "group", "order", "having", "union", "except", "intersect", "on", "inner", "left",
        "right", "full", "cross", "join", "outer", "with", "as", "set", "into", "values", "select", "and",
        "or", "not", "end", "option", "for", "then", "else", "when", "is", "null", "like", "in", "between",
        "using", "case", "desc", "asc", "apply", "pivot", "unpivot", "collate", "escape", "output", "go"}

    ' Palabras que terminan el patrón de un LIKE.
    Private Shared ReadOnly FinPatron As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "and", "or", "escape", "then", "when", "else", "end", "order", "group", "having", "union", "except",
        "intersect", "where", "from", "on", "join", "inner", "left", "right", "full", "cross", "is", "collate"}

    ' Sugerencias de tabla que PostgreSQL no conoce.
    Private Shared ReadOnly Sugerencias As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "nolock", "readuncommitted", "readcommitted", "rowlock", "updlock", "holdlock", "tablock", "tablockx",
        "paglock", "nowait", "readpast", "xlock", "serializable", "repeatableread", "index", "forceseek",
        "forcescan", "noexpand", "readcommittedlock", "snapshot"}

    ' ============================================================ división del lote

    ''' <summary>Parte un lote en sentencias (por ';' y por las palabras que empiezan una sentencia).</summary>
    Public Shared Function Dividir(texto As String) As List(Of List(Of Token))
        Dim todos = Lexico.Tokens(texto)
        Dim lista As New List(Of List(Of Token))
        Dim actual As New List(Of Token)
        Dim nivel = 0
        Dim tipo As String = Nothing       ' primera palabra de la sentencia en curso
        Dim vioSet = False, vioValores = False, vioSelect = False, vioPrincipal = False
        Dim anterior As Token = Nothing
        Dim cerrar = Sub()
                         If actual.Any(Function(x) x.Tipo <> TipoToken.Espacio) Then lista.Add(actual)
                         actual = New List(Of Token)
                         tipo = Nothing
                         vioSet = False : vioValores = False : vioSelect = False : vioPrincipal = False
                     End Sub
        For idx = 0 To todos.Count - 1
            Dim k = todos(idx)
            If k.Tipo = TipoToken.Espacio Then actual.Add(k) : Continue For
            If k.EsSimbolo("(") Then nivel += 1
            If k.EsSimbolo(")") Then nivel = Math.Max(0, nivel - 1)
            If nivel = 0 AndAlso k.EsSimbolo(";") Then
                cerrar()
                anterior = Nothing
                Continue For
            End If
            If nivel = 0 AndAlso k.Tipo = TipoToken.Identificador AndAlso tipo IsNot Nothing Then
                Dim w = k.Valor.ToUpperInvariant()
                Dim nueva = False
                Select Case w
                    Case "SELECT"
                        Dim prev = If(anterior Is Nothing, "", anterior.Valor.ToUpperInvariant())
                        If prev = "UNION" OrElse prev = "ALL" OrElse prev = "EXCEPT" OrElse prev = "INTERSECT" OrElse (anterior IsNot Nothing AndAlso anterior.EsSimbolo("(")) Then
                            nueva = False
                        ElseIf tipo = "INSERT" Then
                            nueva = vioValores OrElse vioSelect
                        ElseIf tipo = "WITH" Then
                            nueva = vioPrincipal
                        ElseIf tipo = "SELECT" Then
                            nueva = True
                        Else
                            nueva = True
                        End If
                    Case "INSERT", "UPDATE", "DELETE"
                        nueva = Not (tipo = "WITH" AndAlso Not vioPrincipal)
                        ' "ON DELETE"/"ON UPDATE" sólo aparecen en DDL, que no se envía.
                    Case "SET"
                        nueva = Not (tipo = "UPDATE" AndAlso Not vioSet)
                    Case "EXEC", "EXECUTE", "DECLARE", "PRINT", "USE", "TRUNCATE", "IF", "WHILE", "RETURN",
                         "CREATE", "ALTER", "DROP", "GRANT", "COMMIT", "SAVE", "RAISERROR", "THROW"
                        nueva = True
                    Case "ROLLBACK"
                        nueva = True
                    Case "BEGIN"
                        nueva = Not (tipo = "BEGIN")
                    Case "WITH"
                        Dim sig = SiguienteSignificativo(todos, idx)
                        nueva = sig IsNot Nothing AndAlso Not sig.EsSimbolo("(") AndAlso tipo <> "BEGIN"
                End Select
                If nueva Then cerrar()
            End If
            If tipo Is Nothing Then
                tipo = If(k.Tipo = TipoToken.Identificador, k.Valor.ToUpperInvariant(), "")
            ElseIf nivel = 0 AndAlso k.Tipo = TipoToken.Identificador Then
                Select Case k.Valor.ToUpperInvariant()
                    Case "SET" : vioSet = True
                    Case "VALUES" : vioValores = True
                    Case "SELECT" : vioSelect = True : vioPrincipal = True
                    Case "INSERT", "UPDATE", "DELETE" : vioPrincipal = True
                End Select
            End If
            If tipo = "INSERT" AndAlso nivel = 0 AndAlso k.Es("VALUES") Then vioValores = True
            actual.Add(k)
            anterior = k
        Next
        cerrar()
        Return lista
    End Function

    Private Shared Function SiguienteSignificativo(lista As List(Of Token), i As Integer) As Token
        For j = i + 1 To lista.Count - 1
            If lista(j).Tipo <> TipoToken.Espacio Then Return lista(j)
        Next
        Return Nothing
    End Function

    ''' <summary>Grafías de los nombres del texto (minúsculas → como se escribieron), para dar a las
    ''' columnas del resultado la forma en que el lote las nombra.</summary>
    Public Shared Function Grafias(texto As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim anterior As Token = Nothing
        For Each k In Lexico.Tokens(texto)
            If k.Tipo = TipoToken.Espacio Then Continue For
            If (k.EsNombre OrElse (k.Tipo = TipoToken.Cadena AndAlso anterior IsNot Nothing AndAlso anterior.Es("AS"))) AndAlso
               Not d.ContainsKey(k.Valor) Then d(k.Valor) = k.Valor
            anterior = k
        Next
        Return d
    End Function

    ' ============================================================ conversión de una sentencia

    Public Function Convertir(tokens As List(Of Token)) As SentenciaPg
        _t = tokens.Where(Function(x) x.Tipo <> TipoToken.Espacio).ToList()
        _usados = New List(Of ParametroRpc)
        Dim r As New SentenciaPg()
        If _t.Count = 0 Then Return r
        Dim primera = _t(0).Valor.ToUpperInvariant()
        Select Case primera
            Case "SELECT", "WITH"
                r.Comando = CmdSelect
                r.NombresColumnas = ListaSeleccion()
                r.Texto = Expr(0, _t.Count)
            Case "INSERT"
                r.Comando = CmdInsert
                r.Texto = Insertar(r)
            Case "UPDATE"
                r.Comando = CmdUpdate
                r.Texto = Actualizar()
            Case "DELETE"
                r.Comando = CmdDelete
                r.Texto = Borrar()
            Case Else
                If _t(0).EsSimbolo("(") Then
                    r.Comando = CmdSelect
                    r.NombresColumnas = ListaSeleccion()
                End If
                r.Texto = Expr(0, _t.Count)
        End Select
        r.Parametros = _usados
        Return r
    End Function

    ''' <summary>Convierte una expresión suelta (argumento de EXEC, por ejemplo).</summary>
    Public Function ConvertirExpresion(tokens As List(Of Token)) As String
        _t = tokens.Where(Function(x) x.Tipo <> TipoToken.Espacio).ToList()
        If _usados Is Nothing Then _usados = New List(Of ParametroRpc)
        Return Expr(0, _t.Count)
    End Function

    Public ReadOnly Property ParametrosUsados As List(Of ParametroRpc)
        Get
            Return _usados
        End Get
    End Property

    ' ------------------------------------------------------------ utilidades de tokens

    Private Function Cierre(i As Integer) As Integer
        Dim nivel = 0
        For j = i To _t.Count - 1
            If _t(j).EsSimbolo("(") Then nivel += 1
            If _t(j).EsSimbolo(")") Then
                nivel -= 1
                If nivel = 0 Then Return j
            End If
        Next
        Return _t.Count
    End Function

    ''' <summary>Rangos [inicio, fin) separados por comas de nivel 0.</summary>
    Private Function PartirComas(a As Integer, b As Integer) As List(Of (Integer, Integer))
        Dim lista As New List(Of (Integer, Integer))
        Dim inicio = a
        Dim i = a
        While i < b
            If _t(i).EsSimbolo("(") Then
                i = Cierre(i) + 1
                Continue While
            End If
            If _t(i).EsSimbolo(",") Then
                lista.Add((inicio, i))
                inicio = i + 1
            End If
            i += 1
        End While
        If b > inicio OrElse lista.Count > 0 Then lista.Add((inicio, b))
        Return lista
    End Function

    ''' <summary>Primer índice en [a, b) de nivel 0 con alguna de las palabras dadas, o -1.</summary>
    Private Function Buscar(a As Integer, b As Integer, ParamArray palabras As String()) As Integer
        Dim i = a
        While i < b
            If _t(i).EsSimbolo("(") Then
                i = Cierre(i) + 1
                Continue While
            End If
            For Each p In palabras
                If _t(i).Es(p) Then Return i
            Next
            i += 1
        End While
        Return -1
    End Function

    ''' <summary>Lee un nombre de varias partes desde i; devuelve las partes (tokens, Nothing para una
    ''' parte vacía como en db..tabla) y el índice siguiente.</summary>
    Private Function NombreCompuesto(i As Integer, ByRef siguiente As Integer) As List(Of Token)
        Dim partes As New List(Of Token) From {_t(i)}
        Dim j = i + 1
        While j < _t.Count AndAlso _t(j).EsSimbolo(".")
            If j + 1 < _t.Count AndAlso (_t(j + 1).EsNombre OrElse _t(j + 1).EsSimbolo("*")) Then
                partes.Add(_t(j + 1))
                j += 2
            ElseIf j + 1 < _t.Count AndAlso _t(j + 1).EsSimbolo(".") Then
                partes.Add(Nothing)
                j += 1
            Else
                Exit While
            End If
        End While
        siguiente = j
        Return partes
    End Function

    Private Shared Function EsDbo(k As Token) As Boolean
        Return k Is Nothing OrElse (k.EsNombre AndAlso String.Equals(k.Valor, "dbo", StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>Nombre de varias partes en PostgreSQL: se quita el servidor y el esquema dbo; una base
    ''' de datos que no es la de la sesión queda como esquema (en minúsculas).</summary>
    Private Function NombrePg(partes As List(Of Token)) As String
        Dim p = New List(Of Token)(partes)
        Dim k = -1
        For i = 0 To p.Count - 2
            If EsDbo(p(i)) Then k = i : Exit For
        Next
        Dim salida As New List(Of String)
        If k >= 0 Then
            Dim antes = p.Take(k).ToList()
            If antes.Count >= 1 Then
                Dim bd = antes(antes.Count - 1)
                If bd IsNot Nothing AndAlso Not String.Equals(bd.Valor, _ctx.BaseDatos, StringComparison.OrdinalIgnoreCase) Then
                    salida.Add(Identificador(bd, True))
                End If
            End If
            For Each x In p.Skip(k + 1)
                salida.Add(If(x Is Nothing, "", If(x.EsSimbolo("*"), "*", Identificador(x, False))))
            Next
        Else
            For Each x In p
                salida.Add(If(x Is Nothing, "", If(x.EsSimbolo("*"), "*", Identificador(x, False))))
            Next
        End If
        Return String.Join(".", salida)
    End Function

    Private Shared ReadOnly Simple As New Regex("^[A-Za-z_][A-Za-z0-9_]*$")

    ''' <summary>Un identificador para PostgreSQL: los citados pasan a minúsculas (así se crearon las
    ''' tablas), entre comillas sólo si no son un nombre simple o son palabras reservadas.</summary>
    Private Shared Function Identificador(k As Token, Optional minusculas As Boolean = False) As String
        Dim v = k.Valor
        If k.Tipo = TipoToken.Citado OrElse minusculas Then v = v.ToLowerInvariant()
        If Simple.IsMatch(v) AndAlso Not ReservadasPg.Contains(v) Then Return v
        Return """" & v.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    Private Function EsSugerencias(a As Integer, b As Integer) As Boolean
        If b <= a Then Return False
        For i = a To b - 1
            Dim k = _t(i)
            If k.EsSimbolo(",") Then Continue For
            If k.Tipo = TipoToken.Identificador AndAlso Sugerencias.Contains(k.Valor) Then
                If k.Es("index") AndAlso i + 1 < b AndAlso (_t(i + 1).EsSimbolo("(") OrElse _t(i + 1).EsSimbolo("=")) Then Return True
                Continue For
            End If
            Return False
        Next
        Return True
    End Function

    ' ------------------------------------------------------------ expresiones

    ''' <summary>Convierte los tokens [a, b) a texto de PostgreSQL.</summary>
    Private Function Expr(a As Integer, b As Integer) As String
        Dim sb As New StringBuilder()
        Dim limite As String = Nothing
        Dim agregar = Sub(s As String)
                          If sb.Length > 0 Then sb.Append(" "c)
                          sb.Append(s)
                      End Sub
        Dim i = a
        While i < b
            Dim k = _t(i)
            Dim previo = If(i > a, _t(i - 1), Nothing)

            ' TOP n / TOP (n) → LIMIT al final de esta consulta
            If k.Es("TOP") AndAlso previo IsNot Nothing AndAlso (previo.Es("SELECT") OrElse previo.Es("DISTINCT") OrElse previo.Es("ALL")) Then
                If i + 1 < b AndAlso _t(i + 1).EsSimbolo("(") Then
                    Dim c = Cierre(i + 1)
                    limite = Expr(i + 2, c)
                    i = c + 1
                Else
                    limite = If(i + 1 < b, _t(i + 1).Texto, "1")
                    i += 2
                End If
                ' TOP n PERCENT is read here as a plain row count. TOP 10 PERCENT becomes LIMIT
                ' 10, giving at most 10 rows, unlike SQL Server, which returns that percentage of
                ' the result.
                If i < b AndAlso _t(i).Es("PERCENT") Then i += 1
                ' WITH TIES is dropped, so rows that tie with the last row on the ORDER BY are cut
                ' off at the limit. SQL Server returns those rows as well.
                If i + 1 < b AndAlso _t(i).Es("WITH") AndAlso _t(i + 1).Es("TIES") Then i += 2
                Continue While
            End If

            ' WITH (NOLOCK) y (NOLOCK)
            If k.Es("WITH") AndAlso i + 1 < b AndAlso _t(i + 1).EsSimbolo("(") Then
                ' Table hints are removed, not applied. NOLOCK, UPDLOCK, HOLDLOCK, READPAST and
                ' the like change no locking or reading behaviour here, as they would in SQL
                ' Server.
                Dim c = Cierre(i + 1)
                If EsSugerencias(i + 2, c) Then
                    i = c + 1
                    Continue While
                End If
            End If
            If k.EsSimbolo("(") Then
                Dim c = Cierre(i)
                agregar("(" & Expr(i + 1, Math.Min(c, b)) & ")")
                i = c + 1
                Continue While
            End If

            ' COLLATE nombre: las intercalaciones CI/AI pasan a las de setup.sql; las demás se quitan.
            ' (PostgreSQL no admite LIKE con intercalaciones no deterministas.)
            If k.Es("COLLATE") Then
                Dim nombreIntercal = If(i + 1 < b, _t(i + 1).Valor.ToUpperInvariant(), "")
                Dim conLike = Enumerable.Range(Math.Max(a, i - 3), i - Math.Max(a, i - 3)).Any(Function(q) _t(q).Es("LIKE"))
                ' Only names containing _CI_AI or _CI_AS keep a collation. Any other named
                ' collation, such as a case-sensitive _CS_AS one, is dropped. So is any COLLATE
                ' with a LIKE among the three tokens before it. The comparison then does not use
                ' the collation the batch names, as SQL Server would.
                If Not conLike AndAlso nombreIntercal.Contains("_CI_AI") Then
                    agregar("COLLATE tds_ci_ai")
                ElseIf Not conLike AndAlso nombreIntercal.Contains("_CI_AS") Then
                    agregar("COLLATE tds_ci_as")
                End If
                i += 2
                Continue While
            End If

            ' LIKE sin distinguir mayúsculas, como la intercalación CI del servidor. El patrón lleva la
            ' intercalación por omisión: PostgreSQL no admite LIKE en columnas no deterministas.
            If k.Es("LIKE") Then
                Dim fin = i + 1
                While fin < b
                    Dim x = _t(fin)
                    If x.EsSimbolo("(") Then fin = Cierre(fin) + 1 : Continue While
                    If x.EsSimbolo(",") OrElse x.EsSimbolo(";") OrElse FinPatron.Contains(If(x.Tipo = TipoToken.Identificador, x.Valor, "")) Then Exit While
                    fin += 1
                End While
                ' Every LIKE becomes ILIKE, so matching ignores case even where SQL Server's
                ' collation would make it case-sensitive. The pattern is passed on as written.
                ' PostgreSQL's ILIKE does not read SQL Server's [a-c] or [^a] bracket classes as
                ' character sets, and it treats backslash as its default escape character.
                agregar("ILIKE (" & Expr(i + 1, fin) & ") COLLATE ""default""")
                i = fin
                Continue While
            End If

            ' AS 'alias'
            If k.Es("AS") AndAlso i + 1 < b AndAlso _t(i + 1).Tipo = TipoToken.Cadena Then
                agregar("AS """ & _t(i + 1).Valor.ToLowerInvariant().Replace("""", """""") & """")
                i += 2
                Continue While
            End If

            Select Case k.Tipo
                Case TipoToken.Cadena
                    agregar(Literal(k.Valor))
                    i += 1
                Case TipoToken.Numero
                    If k.Texto.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
                        agregar("'\x" & k.Texto.Substring(2) & "'::bytea")
                    Else
                        agregar(k.Texto)
                    End If
                    i += 1
                Case TipoToken.Variable
                    agregar(Variable(k.Texto))
                    i += 1
                Case TipoToken.Identificador, TipoToken.Citado
                    Dim j As Integer
                    Dim partes = NombreCompuesto(i, j)
                    If j < b AndAlso _t(j).EsSimbolo("(") AndAlso EsSugerencias(j + 1, Cierre(j)) Then
                        ' tabla (NOLOCK): se quitan las sugerencias
                        agregar(If(partes.Count = 1 AndAlso k.Tipo = TipoToken.Identificador, Palabra(k, i, b), NombrePg(partes)))
                        i = Cierre(j) + 1
                    ElseIf j < b AndAlso _t(j).EsSimbolo("(") AndAlso Not (partes.Count = 1 AndAlso k.Tipo = TipoToken.Identificador AndAlso EsPalabraNoFuncion(k.Valor)) Then
                        Dim c = Cierre(j)
                        agregar(Funcion(partes, j, Math.Min(c, b)))
                        i = c + 1
                    ElseIf partes.Count = 1 AndAlso k.Tipo = TipoToken.Identificador Then
                        agregar(Palabra(k, i, b))
                        i = j
                    Else
                        agregar(NombrePg(partes))
                        i = j
                    End If
                Case Else
                    agregar(If(k.Texto = "!<", ">=", If(k.Texto = "!>", "<=", k.Texto)))
                    i += 1
            End Select
        End While
        If limite IsNot Nothing Then agregar("LIMIT " & limite)
        Return sb.ToString()
    End Function

    ''' <summary>Palabras seguidas de '(' que no son llamadas a función.</summary>
    Private Shared Function EsPalabraNoFuncion(w As String) As Boolean
        Select Case w.ToUpperInvariant()
            Case "IN", "EXISTS", "VALUES", "AS", "ON", "AND", "OR", "NOT", "FROM", "JOIN", "WHERE", "SELECT",
                 "INTO", "THEN", "ELSE", "WHEN", "SET", "BY", "UNION", "ALL", "ANY", "SOME", "OVER", "USING",
                 "TABLE", "IS", "RETURNING", "WITH", "BETWEEN", "LIKE", "CASE", "END", "DISTINCT", "HAVING", "TOP"
                Return True
        End Select
        Return False
    End Function

    ''' <summary>Un identificador suelto: palabra clave o nombre.</summary>
    Private Function Palabra(k As Token, i As Integer, b As Integer) As String
        Dim w = k.Valor.ToUpperInvariant()
        Select Case w
            Case "GETDATE", "CURRENT_TIMESTAMP"
                Return "getdate()"
            Case "SYSDATETIME"
                Return "sysdatetime()"
        End Select
        If ReservadasPg.Contains(k.Valor) Then
            ' Las palabras clave que T-SQL comparte con PostgreSQL siguen siendo palabras clave.
            Select Case w
                Case "ORDER", "GROUP", "CHECK", "DEFAULT", "DESC", "ASC", "END", "CASE", "WHEN", "TABLE", "PRIMARY",
                     "FOREIGN", "REFERENCES", "UNIQUE", "UNION", "WHERE", "FROM", "SELECT", "TO", "AS", "USER", "COLUMN"
                    Return k.Valor
            End Select
            Return """" & k.Valor.ToLowerInvariant() & """"
        End If
        Return k.Valor
    End Function

    Private Function Variable(texto As String) As String
        Dim w = texto.ToUpperInvariant()
        Select Case w
            Case "@@IDENTITY"
                Return ValorIdentidad(_ctx.IdentidadSesion)
            Case "@@ROWCOUNT"
                Return _ctx.FilasUltima.ToString()
            Case "@@TRANCOUNT"
                Return _ctx.Transacciones.ToString()
            Case "@@ERROR"
                ' @@ERROR is always 0 in this stub. SQL Server instead gives the error number
                ' raised by the previous statement.
                Return "0"
            Case "@@DATEFIRST"
                Return _ctx.PrimerDia.ToString()
            Case "@@SPID"
                Return "pg_backend_pid()"
            Case "@@VERSION"
                Return "'Microsoft SQL Server (stand-in on ' || version() || ')'"
            Case "@@SERVERNAME", "@@SERVICENAME"
                Return "'" & Environment.MachineName.Replace("'", "''") & "'"
            Case "@@LANGUAGE"
                ' @@LANGUAGE is fixed, whatever SET LANGUAGE the session ran. SQL Server reports
                ' the session's current language.
                Return "'Español'"
        End Select
        Dim p As ParametroRpc = Nothing
        If _ctx.Parametros.TryGetValue(texto, p) Then
            Dim n = _usados.IndexOf(p)
            If n < 0 Then
                _usados.Add(p)
                n = _usados.Count - 1
            End If
            Return "$" & (n + 1)
        End If
        Throw New ErrorTSql(137, "Debe declarar la variable escalar """ & texto & """.")
    End Function

    Private Shared Function ValorIdentidad(v As Object) As String
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return "CAST(NULL AS numeric(38,0))"
        Return "CAST(" & Convert.ToString(v, Globalization.CultureInfo.InvariantCulture) & " AS numeric(38,0))"
    End Function

    ''' <summary>Una cadena literal; las fechas escritas año-día-mes se ponen año-mes-día.</summary>
    Public Shared Function Literal(valor As String) As String
        Return "'" & NormalizarFecha(valor).Replace("'", "''") & "'"
    End Function

    Private Shared ReadOnly FechaGuiones As New Regex("^\s*(\d{4})-(\d{1,2})-(\d{1,2})(\s+\d{1,2}:\d{2}(:\d{2}(\.\d+)?)?\s*([AaPp][Mm])?)?\s*$")

    ''' <summary>Con DATEFORMAT dmy (sesión en español) SQL Server lee 'aaaa-xx-yy hh:mm' como año,
    ''' día, mes; la fecha sola 'aaaa-xx-yy', como año, mes, día. Un campo mayor que 12 decide.</summary>
    Public Shared Function NormalizarFecha(valor As String) As String
        ' Literal sends every string literal through here, including one used as plain text.
        ' SELECT '2024-05-06 10:00' has x=5, y=6 and a time part; y<=12 gives month 6 and day 5,
        ' so it comes back as '2024-06-05 10:00'. SQL Server returns a string literal unchanged
        ' and reorders fields only when it parses the string as a datetime.
        Dim m = FechaGuiones.Match(valor)
        If Not m.Success Then Return valor
        Dim anio = m.Groups(1).Value
        Dim x = CInt(m.Groups(2).Value)
        Dim y = CInt(m.Groups(3).Value)
        Dim conHora = m.Groups(4).Success
        Dim mes As Integer, dia As Integer
        If conHora Then
            If y <= 12 Then mes = y : dia = x Else mes = x : dia = y
        Else
            If x <= 12 Then mes = x : dia = y Else mes = y : dia = x
        End If
        Return anio & "-" & mes.ToString("00") & "-" & dia.ToString("00") & If(conHora, " " & m.Groups(4).Value.Trim(), "")
    End Function

    ' ------------------------------------------------------------ funciones

    Private Function Argumentos(abre As Integer, cierra As Integer) As List(Of (Integer, Integer))
        If cierra <= abre + 1 Then Return New List(Of (Integer, Integer))
        Return PartirComas(abre + 1, cierra)
    End Function

    Private Function ExprRango(r As (Integer, Integer)) As String
        Return Expr(r.Item1, r.Item2)
    End Function

    ''' <summary>Argumento de fecha: una cadena literal se lee como datetime de SQL Server.</summary>
    Private Function ArgFecha(r As (Integer, Integer)) As String
        If r.Item2 - r.Item1 = 1 AndAlso _t(r.Item1).Tipo = TipoToken.Cadena Then
            Return "tds_datetime(" & Literal(_t(r.Item1).Valor) & ")"
        End If
        Return ExprRango(r)
    End Function

    Private Function ParteFecha(r As (Integer, Integer)) As String
        Dim k = _t(r.Item1)
        Return "'" & k.Valor.ToLowerInvariant().Replace("'", "") & "'"
    End Function

    Private Function Funcion(partes As List(Of Token), abre As Integer, cierra As Integer) As String
        Dim args = Argumentos(abre, cierra)
        Dim integrada = partes.Count = 1 AndAlso partes(0).Tipo = TipoToken.Identificador
        Dim nombre = partes(partes.Count - 1).Valor.ToLowerInvariant()
        Dim lista = Function() String.Join(", ", args.Select(Function(r) ExprRango(r)))
        If integrada Then
            Select Case nombre
                Case "isnull"
                    ' ISNULL maps to coalesce. In SQL Server, ISNULL takes the type of its first
                    ' argument, so ISNULL(CAST(NULL AS varchar(2)), 'abc') gives 'ab'. Here the
                    ' replacement is not cut to the first argument's length.
                    Return "coalesce(" & lista() & ")"
                Case "len"
                    Return "tds_len(" & lista() & ")"
                Case "datalength"
                    Return "tds_datalength(" & lista() & ")"
                Case "charindex"
                    Return "tds_charindex(" & lista() & ")"
                Case "isnumeric"
                    Return "tds_isnumeric(" & lista() & ")"
                Case "getdate", "current_timestamp"
                    Return "getdate()"
                Case "sysdatetime", "getutcdate"
                    Return nombre & "()"
                Case "newid"
                    Return "gen_random_uuid()"
                Case "scope_identity"
                    Return ValorIdentidad(_ctx.IdentidadAmbito)
                Case "ident_current"
                    ' IDENT_CURRENT ignores its table-name argument and gives the session's last
                    ' identity. SQL Server gives the last identity generated for the named table,
                    ' in any session and any scope.
                    Return ValorIdentidad(_ctx.IdentidadSesion)
                Case "space"
                    Return "repeat(' ', " & lista() & ")"
                Case "replicate"
                    Return "repeat(" & lista() & ")"
                Case "count_big"
                    Return "count(" & lista() & ")"
                Case "count"
                    ' COUNT de SQL Server es int (COUNT_BIG es bigint)
                    If cierra + 1 < _t.Count AndAlso _t(cierra + 1).Es("OVER") Then Return "count(" & lista() & ")"
                    Return "CAST(count(" & lista() & ") AS integer)"
                Case "datepart"
                    If args.Count = 2 Then Return "tds_datepart(" & ParteFecha(args(0)) & ", " & ArgFecha(args(1)) & ")"
                Case "datename"
                    If args.Count = 2 Then Return "tds_datename(" & ParteFecha(args(0)) & ", " & ArgFecha(args(1)) & ")"
                Case "datediff"
                    If args.Count = 3 Then Return "tds_datediff(" & ParteFecha(args(0)) & ", " & ArgFecha(args(1)) & ", " & ArgFecha(args(2)) & ")"
                Case "dateadd"
                    If args.Count = 3 Then Return "tds_dateadd(" & ParteFecha(args(0)) & ", " & ExprRango(args(1)) & ", " & ArgFecha(args(2)) & ")"
                Case "year", "month", "day"
                    If args.Count = 1 Then Return "tds_datepart('" & nombre & "', " & ArgFecha(args(0)) & ")"
                Case "iif"
                    If args.Count = 3 Then Return "(CASE WHEN " & ExprRango(args(0)) & " THEN " & ExprRango(args(1)) & " ELSE " & ExprRango(args(2)) & " END)"
                Case "format"
                    ' FORMAT passes on only the value and the format string. A third culture
                    ' argument is ignored, whereas SQL Server formats by that culture.
                    If args.Count >= 2 Then Return "tds_format(" & ArgFecha(args(0)) & ", " & ExprRango(args(1)) & ")"
                Case "cast", "try_cast"
                    Dim asPos = -1
                    Dim j = abre + 1
                    While j < cierra
                        If _t(j).EsSimbolo("(") Then j = Cierre(j) + 1 : Continue While
                        If _t(j).Es("AS") Then asPos = j
                        j += 1
                    End While
                    If asPos > 0 Then Return Conversion(asPos + 1, cierra, (abre + 1, asPos), Nothing)
                Case "convert", "try_convert"
                    If args.Count >= 2 Then
                        Return Conversion(args(0).Item1, args(0).Item2, args(1), If(args.Count >= 3, ExprRango(args(2)), Nothing))
                    End If
                Case "str"
                    ' STR keeps only its first argument; the length and decimal arguments are
                    ' ignored. In SQL Server, STR(3.14159, 6, 2) gives '  3.14', right-justified
                    ' to six characters with two decimals.
                    Return "tds_str(" & ExprRango(args(0)) & ", 0)"
                Case "square"
                    Return "power(" & ExprRango(args(0)) & ", 2)"
                Case "ceiling"
                    Return "ceiling(" & lista() & ")"
                Case "object_id"
                    ' OBJECT_ID here gives a PostgreSQL regclass value, or NULL when the name does
                    ' not resolve. SQL Server returns an integer object id.
                    Return "to_regclass(" & lista() & ")"
                Case "db_name"
                    ' DB_NAME ignores any database id argument and always names the session's
                    ' database. In SQL Server, DB_NAME(id) names the database with that id.
                    Return "'" & _ctx.BaseDatos.Replace("'", "''") & "'"
                Case "user_name", "suser_name", "suser_sname", "system_user"
                    ' These functions ignore any argument and give the current PostgreSQL role. In
                    ' SQL Server, USER_NAME(id) and SUSER_SNAME(sid) name the principal given.
                    Return "current_user"
                Case "host_name"
                    Return "'" & Environment.MachineName.Replace("'", "''") & "'"
            End Select
        End If
        ' Funciones del usuario o de PostgreSQL: dbo.fn_X(...) → fn_x(...)
        Return NombrePg(partes) & "(" & lista() & ")"
    End Function

    ''' <summary>CAST/CONVERT a un tipo de T-SQL dado por los tokens [ta, tb).</summary>
    Private Function Conversion(ta As Integer, tb As Integer, expr As (Integer, Integer), estilo As String) As String
        Dim nombreTipo = New StringBuilder()
        Dim argsTipo As New List(Of String)
        Dim j = ta
        While j < tb
            If _t(j).EsSimbolo("(") Then
                Dim c = Cierre(j)
                For Each r In PartirComas(j + 1, c)
                    argsTipo.Add(String.Join("", Enumerable.Range(r.Item1, r.Item2 - r.Item1).Select(Function(q) _t(q).Texto)))
                Next
                j = c + 1
                Continue While
            End If
            If _t(j).EsNombre Then
                If EsDbo(_t(j)) AndAlso j + 1 < tb AndAlso _t(j + 1).EsSimbolo(".") Then j += 2 : Continue While
                If nombreTipo.Length > 0 Then nombreTipo.Append(" ")
                nombreTipo.Append(_t(j).Valor.ToLowerInvariant())
            End If
            j += 1
        End While
        Dim tipo = nombreTipo.ToString()
        Dim x = ExprRango(expr)
        Dim esLiteral = expr.Item2 - expr.Item1 = 1 AndAlso _t(expr.Item1).Tipo = TipoToken.Cadena
        Dim largo = If(argsTipo.Count > 0, argsTipo(0).ToLowerInvariant(), Nothing)
        Select Case tipo
            Case "varchar", "nvarchar", "char", "nchar", "character", "character varying", "sysname", "text", "ntext"
                Dim texto = "tds_str(" & x & ", " & If(estilo, "0") & ")"
                If tipo = "text" OrElse tipo = "ntext" OrElse largo = "max" Then Return "CAST(" & texto & " AS text)"
                ' With no length given, CAST and CONVERT to char, nchar or character get length 1
                ' here. SQL Server uses 30 for fixed-length char types in CAST and CONVERT, just
                ' as it does for varchar.
                Dim n = If(largo, If(tipo = "sysname", "128", If(tipo.Contains("char") AndAlso Not tipo.Contains("var") AndAlso tipo <> "character varying", "1", "30")))
                If tipo = "char" OrElse tipo = "nchar" OrElse tipo = "character" Then Return "CAST(" & texto & " AS char(" & n & "))"
                Return "CAST(" & texto & " AS varchar(" & n & "))"
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset"
                If estilo IsNot Nothing Then Return "tds_datetime(" & x & ", " & estilo & ")"
                Return "tds_datetime(" & x & ")"
            Case "date"
                If estilo IsNot Nothing OrElse esLiteral Then Return "CAST(tds_datetime(" & x & If(estilo IsNot Nothing, ", " & estilo, "") & ") AS date)"
                Return "CAST(" & x & " AS date)"
            Case "time"
                If esLiteral Then Return "CAST(" & x & " AS time)"
                Return "CAST(" & x & " AS time)"
            Case "int", "integer"
                Return "CAST(tds_int(" & x & ") AS integer)"
            Case "bigint"
                Return "tds_int(" & x & ")"
            Case "smallint", "tinyint"
                Return "CAST(tds_int(" & x & ") AS smallint)"
            Case "bit"
                Return "CAST(" & x & " AS boolean)"
            Case "decimal", "numeric", "dec"
                Dim p = If(largo, "18")
                Dim s = If(argsTipo.Count > 1, argsTipo(1), "0")
                Return "CAST(" & x & " AS numeric(" & p & "," & s & "))"
            Case "money", "smallmoney"
                Return "CAST(" & x & " AS numeric(19,4))"
            Case "float", "double precision"
                Return "CAST(" & x & " AS double precision)"
            Case "real"
                Return "CAST(" & x & " AS real)"
            Case "varbinary", "binary", "image"
                Dim n = If(largo Is Nothing OrElse largo = "max" OrElse tipo = "image", "0", largo)
                Return "tds_bin(" & x & ", " & If(estilo, "0") & ", " & n & ")"
            Case "uniqueidentifier"
                Return "CAST(" & x & " AS uuid)"
            Case "xml", "sql_variant"
                Return "CAST(" & x & " AS text)"
        End Select
        Return "CAST(" & x & " AS " & tipo & If(argsTipo.Count > 0, "(" & String.Join(",", argsTipo) & ")", "") & ")"
    End Function

    ' ------------------------------------------------------------ SELECT

    ''' <summary>Nombres de las columnas del SELECT principal; también vuelve 'alias = expr' en
    ''' 'expr AS alias'. Nothing si hay '*'.</summary>
    Private Function ListaSeleccion() As List(Of String)
        Dim s = Buscar(0, _t.Count, "SELECT")
        If s < 0 Then Return Nothing
        Dim p = s + 1
        If p < _t.Count AndAlso (_t(p).Es("DISTINCT") OrElse _t(p).Es("ALL")) Then p += 1
        If p < _t.Count AndAlso _t(p).Es("TOP") Then
            If p + 1 < _t.Count AndAlso _t(p + 1).EsSimbolo("(") Then p = Cierre(p + 1) + 1 Else p += 2
            If p < _t.Count AndAlso _t(p).Es("PERCENT") Then p += 1
            If p + 1 < _t.Count AndAlso _t(p).Es("WITH") AndAlso _t(p + 1).Es("TIES") Then p += 2
        End If
        Dim fin = Buscar(p, _t.Count, "FROM", "INTO", "WHERE", "GROUP", "HAVING", "ORDER", "UNION", "EXCEPT", "INTERSECT", "OPTION", "FOR")
        If fin < 0 Then fin = _t.Count
        Dim items = PartirComas(p, fin)
        Dim nombres As New List(Of String)
        Dim hayEstrella = False
        ' Se recorren de atrás adelante para poder reordenar tokens sin mover los rangos pendientes.
        Dim resultado(items.Count - 1) As String
        For n = items.Count - 1 To 0 Step -1
            Dim a = items(n).Item1, b = items(n).Item2
            If b <= a Then resultado(n) = "" : Continue For
            If _t(b - 1).EsSimbolo("*") Then hayEstrella = True
            ' alias = expresión
            If b - a >= 3 AndAlso (_t(a).EsNombre OrElse _t(a).Tipo = TipoToken.Cadena) AndAlso _t(a + 1).EsSimbolo("=") Then
                Dim aliasTok = _t(a)
                Dim expresion = _t.GetRange(a + 2, b - a - 2)
                Dim nuevos As New List(Of Token)(expresion)
                nuevos.Add(New Token(TipoToken.Identificador, "AS"))
                nuevos.Add(If(aliasTok.Tipo = TipoToken.Cadena, New Token(TipoToken.Citado, """" & aliasTok.Valor & """", aliasTok.Valor), aliasTok))
                _t.RemoveRange(a, b - a)
                _t.InsertRange(a, nuevos)
                resultado(n) = aliasTok.Valor
                Continue For
            End If
            Dim ultimo = _t(b - 1)
            If b - a >= 2 AndAlso _t(b - 2).Es("AS") Then
                resultado(n) = ultimo.Valor
            ElseIf b - a >= 2 AndAlso ultimo.EsNombre AndAlso Not (ultimo.Tipo = TipoToken.Identificador AndAlso ClavesNoAlias.Contains(ultimo.Valor)) AndAlso
                   Not _t(b - 2).EsSimbolo(".") AndAlso (_t(b - 2).EsSimbolo(")") OrElse _t(b - 2).EsNombre OrElse
                   _t(b - 2).Tipo = TipoToken.Cadena OrElse _t(b - 2).Tipo = TipoToken.Numero) Then
                resultado(n) = ultimo.Valor
            ElseIf EsNombreSimple(a, b) Then
                resultado(n) = ultimo.Valor
            ElseIf b - a >= 3 AndAlso _t(a).EsSimbolo("(") AndAlso Cierre(a) = b - 1 AndAlso EsNombreSimple(a + 1, b - 1) Then
                resultado(n) = _t(b - 2).Valor
            Else
                resultado(n) = ""
            End If
        Next
        If hayEstrella Then Return Nothing
        Return resultado.ToList()
    End Function

    Private Function EsNombreSimple(a As Integer, b As Integer) As Boolean
        If b <= a OrElse Not _t(a).EsNombre Then Return False
        Dim j As Integer
        NombreCompuesto(a, j)
        Return j = b AndAlso Not (_t(a).Tipo = TipoToken.Identificador AndAlso ClavesNoAlias.Contains(_t(a).Valor) AndAlso b - a = 1 AndAlso Not _t(a).Es("user"))
    End Function

    ' ------------------------------------------------------------ INSERT

    Private Function Insertar(r As SentenciaPg) As String
        Dim i = 1
        Dim sb As New StringBuilder("INSERT INTO ")
        If i < _t.Count AndAlso _t(i).Es("INTO") Then i += 1
        If i >= _t.Count OrElse Not _t(i).EsNombre Then Return Expr(0, _t.Count)
        Dim j As Integer
        Dim partes = NombreCompuesto(i, j)
        r.TablaInsercion = NombrePg(partes)
        sb.Append(r.TablaInsercion)
        ' WITH (hints) tras la tabla
        If j + 1 < _t.Count AndAlso _t(j).Es("WITH") AndAlso _t(j + 1).EsSimbolo("(") AndAlso EsSugerencias(j + 2, Cierre(j + 1)) Then j = Cierre(j + 1) + 1
        Dim resto = Expr(j, _t.Count)
        If resto.Length > 0 Then sb.Append(" ").Append(resto)
        Return sb.ToString()
    End Function

    ' ------------------------------------------------------------ UPDATE / DELETE con FROM

    Private Class Referencia
        Public Union As String = ""       ' "", ",", "INNER", "LEFT", "RIGHT", "FULL", "CROSS"
        Public TablaIni As Integer
        Public TablaFin As Integer
        Public NombreAlias As String = ""
        Public AliasToken As Token
        Public NombreTabla As String = "" ' última parte del nombre, para comparar
        Public CondIni As Integer = -1
        Public CondFin As Integer = -1
    End Class

    Private Shared Function EsInicioUnion(k As Token) As Boolean
        Return k.EsSimbolo(",") OrElse k.Es("JOIN") OrElse k.Es("INNER") OrElse k.Es("LEFT") OrElse k.Es("RIGHT") OrElse
               k.Es("FULL") OrElse k.Es("CROSS") OrElse k.Es("OUTER")
    End Function

    Private Function LeerFrom(a As Integer, b As Integer) As List(Of Referencia)
        Dim lista As New List(Of Referencia)
        Dim i = a
        Dim union = ""
        While i < b
            Dim r As New Referencia With {.Union = union, .TablaIni = i}
            If _t(i).EsSimbolo("(") Then
                i = Cierre(i) + 1
            ElseIf _t(i).EsNombre Then
                Dim j As Integer
                Dim partes = NombreCompuesto(i, j)
                r.NombreTabla = partes(partes.Count - 1).Valor
                i = j
                If i < b AndAlso _t(i).EsSimbolo("(") AndAlso Not EsSugerencias(i + 1, Cierre(i)) Then i = Cierre(i) + 1
            Else
                i += 1
            End If
            r.TablaFin = i
            ' sugerencias
            If i + 1 < b AndAlso _t(i).Es("WITH") AndAlso _t(i + 1).EsSimbolo("(") Then i = Cierre(i + 1) + 1
            If i < b AndAlso _t(i).EsSimbolo("(") AndAlso EsSugerencias(i + 1, Cierre(i)) Then i = Cierre(i) + 1
            ' alias
            If i < b AndAlso _t(i).Es("AS") Then i += 1
            If i < b AndAlso _t(i).EsNombre AndAlso Not (_t(i).Tipo = TipoToken.Identificador AndAlso ClavesNoAlias.Contains(_t(i).Valor)) Then
                r.NombreAlias = _t(i).Valor
                r.AliasToken = _t(i)
                i += 1
            End If
            If i + 1 < b AndAlso _t(i).Es("WITH") AndAlso _t(i + 1).EsSimbolo("(") Then i = Cierre(i + 1) + 1
            If i < b AndAlso _t(i).EsSimbolo("(") AndAlso EsSugerencias(i + 1, Cierre(i)) Then i = Cierre(i) + 1
            ' ON condición
            If i < b AndAlso _t(i).Es("ON") Then
                r.CondIni = i + 1
                Dim j = i + 1
                While j < b
                    If _t(j).EsSimbolo("(") Then j = Cierre(j) + 1 : Continue While
                    If EsInicioUnion(_t(j)) Then Exit While
                    j += 1
                End While
                r.CondFin = j
                i = j
            End If
            lista.Add(r)
            ' siguiente unión
            If i >= b Then Exit While
            If _t(i).EsSimbolo(",") Then
                union = "," : i += 1
            Else
                union = "INNER"
                While i < b AndAlso Not _t(i).Es("JOIN")
                    If _t(i).Es("LEFT") Then union = "LEFT"
                    If _t(i).Es("RIGHT") Then union = "RIGHT"
                    If _t(i).Es("FULL") Then union = "FULL"
                    If _t(i).Es("CROSS") Then union = "CROSS"
                    i += 1
                End While
                i += 1
            End If
        End While
        Return lista
    End Function

    Private Function TextoReferencia(r As Referencia) As String
        Dim s = Expr(r.TablaIni, r.TablaFin)
        If r.AliasToken IsNot Nothing Then s &= " " & Identificador(r.AliasToken)
        Return s
    End Function

    ''' <summary>Las demás tablas del FROM, con las uniones internas pasadas a condiciones.</summary>
    Private Function RestoFrom(refs As List(Of Referencia), objetivo As Referencia, condiciones As List(Of String)) As String
        Dim sb As New StringBuilder()
        Dim primero = True
        For Each r In refs
            If r Is objetivo Then
                If r.CondIni >= 0 Then condiciones.Add("(" & Expr(r.CondIni, r.CondFin) & ")")
                Continue For
            End If
            Dim externa = r.Union = "LEFT" OrElse r.Union = "RIGHT" OrElse r.Union = "FULL"
            If primero Then
                sb.Append(TextoReferencia(r))
                If r.CondIni >= 0 Then condiciones.Add("(" & Expr(r.CondIni, r.CondFin) & ")")
                primero = False
            ElseIf externa Then
                sb.Append(" " & r.Union & " JOIN " & TextoReferencia(r))
                If r.CondIni >= 0 Then sb.Append(" ON " & Expr(r.CondIni, r.CondFin))
            Else
                sb.Append(", " & TextoReferencia(r))
                If r.CondIni >= 0 Then condiciones.Add("(" & Expr(r.CondIni, r.CondFin) & ")")
            End If
        Next
        Return sb.ToString()
    End Function

    Private Function BuscarObjetivo(refs As List(Of Referencia), nombre As String) As Referencia
        Dim r = refs.FirstOrDefault(Function(x) String.Equals(x.NombreAlias, nombre, StringComparison.OrdinalIgnoreCase))
        If r Is Nothing Then r = refs.FirstOrDefault(Function(x) x.NombreAlias = "" AndAlso String.Equals(x.NombreTabla, nombre, StringComparison.OrdinalIgnoreCase))
        Return r
    End Function

    ''' <summary>Quita el prefijo de tabla en las columnas asignadas (SET C.col = ...).</summary>
    Private Function Asignaciones(a As Integer, b As Integer) As String
        Dim partes As New List(Of String)
        For Each r In PartirComas(a, b)
            Dim x = r.Item1
            Dim j As Integer
            If x < r.Item2 AndAlso _t(x).EsNombre Then
                Dim nombre = NombreCompuesto(x, j)
                If nombre.Count > 1 AndAlso j < r.Item2 AndAlso (_t(j).EsSimbolo("=") OrElse _t(j).EsSimbolo("+=") OrElse _t(j).EsSimbolo("-=")) Then
                    Dim col = Identificador(nombre(nombre.Count - 1))
                    If _t(j).EsSimbolo("=") Then
                        partes.Add(col & " = " & Expr(j + 1, r.Item2))
                    Else
                        partes.Add(col & " = " & col & " " & _t(j).Texto.Substring(0, 1) & " (" & Expr(j + 1, r.Item2) & ")")
                    End If
                    Continue For
                End If
                If nombre.Count = 1 AndAlso j < r.Item2 AndAlso (_t(j).EsSimbolo("+=") OrElse _t(j).EsSimbolo("-=")) Then
                    Dim col = Identificador(nombre(0))
                    partes.Add(col & " = " & col & " " & _t(j).Texto.Substring(0, 1) & " (" & Expr(j + 1, r.Item2) & ")")
                    Continue For
                End If
            End If
            partes.Add(Expr(r.Item1, r.Item2))
        Next
        Return String.Join(", ", partes)
    End Function

    Private Function Actualizar() As String
        Dim iSet = Buscar(1, _t.Count, "SET")
        If iSet < 0 Then Return Expr(0, _t.Count)
        Dim iFrom = Buscar(iSet + 1, _t.Count, "FROM")
        Dim iWhere = Buscar(If(iFrom >= 0, iFrom + 1, iSet + 1), _t.Count, "WHERE")
        Dim iOption = Buscar(iSet + 1, _t.Count, "OPTION")
        ' Everything from OPTION onward is left out of the rewritten UPDATE, so query hints in an
        ' OPTION clause have no effect here.
        Dim fin = If(iOption >= 0, iOption, _t.Count)
        Dim finSet = If(iFrom >= 0, iFrom, If(iWhere >= 0, iWhere, fin))
        ' destino, sin TOP ni sugerencias
        Dim a = 1
        ' TOP is stepped over and not carried into the result. UPDATE TOP (5) therefore changes
        ' every matching row, whereas SQL Server stops after five rows.
        If _t(a).Es("TOP") Then a = If(_t(a + 1).EsSimbolo("("), Cierre(a + 1) + 1, a + 2)
        Dim j As Integer
        Dim partes = NombreCompuesto(a, j)
        Dim destino = NombrePg(partes)
        Dim nombreDestino = partes(partes.Count - 1).Valor
        Dim asignaciones = Me.Asignaciones(iSet + 1, finSet)
        Dim whereTexto = If(iWhere >= 0, Expr(iWhere + 1, fin), Nothing)
        If iFrom < 0 Then
            Return "UPDATE " & destino & " SET " & asignaciones & If(whereTexto IsNot Nothing, " WHERE " & whereTexto, "")
        End If
        Dim refs = LeerFrom(iFrom + 1, If(iWhere >= 0, iWhere, fin))
        Dim objetivo = If(partes.Count = 1, BuscarObjetivo(refs, nombreDestino), Nothing)
        If objetivo Is Nothing Then
            Return "UPDATE " & destino & " SET " & asignaciones & " FROM " & Expr(iFrom + 1, If(iWhere >= 0, iWhere, fin)) &
                   If(whereTexto IsNot Nothing, " WHERE " & whereTexto, "")
        End If
        Dim condiciones As New List(Of String)
        Dim resto = RestoFrom(refs, objetivo, condiciones)
        If whereTexto IsNot Nothing Then condiciones.Add("(" & whereTexto & ")")
        Return "UPDATE " & TextoReferencia(objetivo) & " SET " & asignaciones &
               If(resto.Length > 0, " FROM " & resto, "") &
               If(condiciones.Count > 0, " WHERE " & String.Join(" AND ", condiciones), "")
    End Function

    Private Function Borrar() As String
        Dim a = 1
        ' As in the UPDATE above, DELETE TOP (n) loses its TOP and removes every matching row,
        ' unlike SQL Server, which removes at most n rows.
        If a < _t.Count AndAlso _t(a).Es("TOP") Then a = If(_t(a + 1).EsSimbolo("("), Cierre(a + 1) + 1, a + 2)
        If a < _t.Count AndAlso _t(a).Es("FROM") Then a += 1
        If a >= _t.Count OrElse Not _t(a).EsNombre Then Return Expr(0, _t.Count)
        Dim j As Integer
        Dim partes = NombreCompuesto(a, j)
        If j + 1 < _t.Count AndAlso _t(j).Es("WITH") AndAlso _t(j + 1).EsSimbolo("(") Then j = Cierre(j + 1) + 1
        Dim iWhere = Buscar(j, _t.Count, "WHERE")
        Dim iOption = Buscar(j, _t.Count, "OPTION")
        ' As in the UPDATE above, the text from OPTION onward is not emitted, so its query hints
        ' are not applied.
        Dim fin = If(iOption >= 0, iOption, _t.Count)
        Dim whereTexto = If(iWhere >= 0, Expr(iWhere + 1, fin), Nothing)
        If j < _t.Count AndAlso _t(j).Es("FROM") Then
            Dim refs = LeerFrom(j + 1, If(iWhere >= 0, iWhere, fin))
            Dim objetivo = If(partes.Count = 1, BuscarObjetivo(refs, partes(0).Valor), Nothing)
            If objetivo IsNot Nothing Then
                Dim condiciones As New List(Of String)
                Dim resto = RestoFrom(refs, objetivo, condiciones)
                If whereTexto IsNot Nothing Then condiciones.Add("(" & whereTexto & ")")
                Return "DELETE FROM " & TextoReferencia(objetivo) &
                       If(resto.Length > 0, " USING " & resto, "") &
                       If(condiciones.Count > 0, " WHERE " & String.Join(" AND ", condiciones), "")
            End If
        End If
        Return "DELETE FROM " & NombrePg(partes) & If(j < _t.Count AndAlso Not _t(j).Es("WHERE"), " " & Expr(j, If(iWhere >= 0, iWhere, fin)), "") &
               If(whereTexto IsNot Nothing, " WHERE " & whereTexto, "")
    End Function
End Class
