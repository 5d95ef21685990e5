' SQL Server stand-in: one client session on PostgreSQL (its own Npgsql connection): runs
' batches, stored procedure calls, sp_executesql and transactions, and writes their results
' as TDS tokens.
Imports System.Globalization
Imports System.Text
Imports Npgsql
Imports NpgsqlTypes

''' <summary>Filas leídas de PostgreSQL para una sentencia.</summary>
Public Class ResultadoPg
    Public Nombres As New List(Of String)
    Public TiposPg As New List(Of String)
    Public Filas As New List(Of Object())
    Public Afectadas As Long = -1
    Public TieneColumnas As Boolean
End Class

''' <summary>Un argumento de procedimiento: nombre (sin @, Nothing si va por posición), expresión
''' ya en PostgreSQL y, para RPC, el parámetro original (tipo y dirección).</summary>
Public Class ArgumentoProc
    Public Nombre As String
    Public Texto As String
    Public Parametro As ParametroRpc
    Public EsSalida As Boolean
End Class

Public Class Sesion
    Implements IDisposable

    Private ReadOnly _cadenaPg As String
    Private _pg As NpgsqlConnection
    Private _tx As NpgsqlTransaction
    Private _descriptor As Long
    Private Shared _ultimoDescriptor As Long
    Private ReadOnly _ctx As New ContextoReescritura()
    Private _comando As NpgsqlCommand
    Private ReadOnly _bloqueoComando As New Object
    Private ReadOnly _identidades As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private _sinCuenta As Boolean
    Private _formatoFecha As String = "dmy"
    Private _punto As Integer
    Private _baseInicial As String = "AdminNET"

    ''' <summary>Lo marca el hilo lector cuando llega una atención (cancelación) del cliente.</summary>
    Public Cancelado As Boolean
    Public Property BaseDatos As String = "AdminNET"
    Public Property Traza As Boolean

    Public Sub New(cadenaPg As String)
        _cadenaPg = cadenaPg
    End Sub

    Public Sub Abrir(baseDatos As String)
        If Not String.IsNullOrEmpty(baseDatos) Then Me.BaseDatos = baseDatos
        _ctx.BaseDatos = Me.BaseDatos
        _baseInicial = Me.BaseDatos
        Conectar()
    End Sub

    Private Sub Conectar()
        _pg?.Dispose()
        _pg = New NpgsqlConnection(_cadenaPg)
        _pg.Open()
        Configuracion.AsegurarAyudas(_pg)
        PrepararSesionPg()
    End Sub

    Private Sub PrepararSesionPg()
        Dim zona = TimeZoneInfo.Local.Id
        Using cmd As New NpgsqlCommand("SELECT set_config('DateStyle', $1, false), set_config('IntervalStyle', 'postgres', false), " &
                                       "set_config('tds.datefirst', $2, false)", _pg)
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = "ISO, " & _formatoFecha.ToUpperInvariant()})
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = _ctx.PrimerDia.ToString()})
            cmd.ExecuteNonQuery()
        End Using
        ' La hora local del programa: la zona de este equipo, si PostgreSQL la conoce.
        Using cmd As New NpgsqlCommand("SELECT set_config('TimeZone', name, false) FROM pg_timezone_names WHERE name = $1", _pg)
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = zona})
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Reinicio de la conexión pedido por el grupo de conexiones del cliente.</summary>
    Public Sub Reiniciar(conservarTransaccion As Boolean)
        If Not conservarTransaccion AndAlso _tx IsNot Nothing Then
            Try
                _tx.Rollback()
            Catch
            End Try
            _tx = Nothing
            _descriptor = 0
            _ctx.Transacciones = 0
        End If
        _sinCuenta = False
        _ctx.IdentidadSesion = Nothing
        BaseDatos = _baseInicial
        _ctx.BaseDatos = _baseInicial
        If _ctx.PrimerDia <> 1 OrElse _formatoFecha <> "dmy" Then
            _ctx.PrimerDia = 1
            _formatoFecha = "dmy"
            Try
                PrepararSesionPg()
            Catch
            End Try
        End If
    End Sub

    Public Sub Cancelar()
        Cancelado = True
        SyncLock _bloqueoComando
            Try
                _comando?.Cancel()
            Catch
            End Try
        End SyncLock
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            _tx?.Dispose()
        Catch
        End Try
        Try
            _pg?.Dispose()
        Catch
        End Try
    End Sub

    ' ============================================================ lotes de texto

    Public Sub EjecutarLote(texto As String, w As EscritorTds)
        _ctx.IdentidadAmbito = Nothing
        _ctx.Parametros.Clear()
        EjecutarSentencias(texto, w, False, True)
    End Sub

    ''' <summary>Ejecuta las sentencias del texto. Devuelve False si una falló (el error ya se
    ''' escribió). En un procedimiento (sp_executesql) los DONE son DONEINPROC.</summary>
    Private Function EjecutarSentencias(texto As String, w As EscritorTds, enProc As Boolean, cierraRespuesta As Boolean) As Boolean
        Dim sentencias As List(Of List(Of Token))
        Try
            sentencias = Reescritor.Dividir(texto)
        Catch ex As Exception
            EscribirError(w, 102, "Sintaxis incorrecta: " & ex.Message, enProc, cierraRespuesta)
            Return False
        End Try
        Dim grafias = Reescritor.Grafias(texto)
        If sentencias.Count = 0 Then
            If Not enProc Then w.Done(TokDone, If(cierraRespuesta, DoneFinal, DoneMas), 0, 0)
            Return True
        End If
        For i = 0 To sentencias.Count - 1
            Dim ultima = cierraRespuesta AndAlso i = sentencias.Count - 1 AndAlso Not enProc
            ' Returning at the first failed statement skips the rest of the batch. SQL Server
            ' keeps running a batch after statement-level errors such as a duplicate key (2627) or
            ' a NULL in a NOT NULL column (515).
            If Not Sentencia(sentencias(i), grafias, w, enProc, ultima, cierraRespuesta) Then Return False
            If Cancelado Then Return False
        Next
        Return True
    End Function

    Private Function TokenDone(enProc As Boolean) As Byte
        Return If(enProc, TokDoneInProc, TokDone)
    End Function

    Private Sub EscribirDone(w As EscritorTds, enProc As Boolean, ultima As Boolean, comando As UShort, filas As Long, conCuenta As Boolean)
        Dim estado As Integer = If(ultima, DoneFinal, DoneMas)
        If conCuenta AndAlso Not _sinCuenta AndAlso filas >= 0 Then estado = estado Or DoneCuenta
        w.Done(TokenDone(enProc), estado, comando, Math.Max(filas, 0))
    End Sub

    Private Sub EscribirError(w As EscritorTds, numero As Integer, mensaje As String, enProc As Boolean, final As Boolean,
                              Optional clase As Integer = 16, Optional procedimiento As String = "")
        ' The line number and the state are always 1 here. SQL Server reports the batch line where
        ' the error happened and a state that depends on the error.
        w.Mensaje(TokError, numero, 1, clase, mensaje, Environment.MachineName, procedimiento, 1)
        If Not enProc Then w.Done(TokDone, DoneError Or If(final, DoneFinal, DoneMas), 0, 0)
    End Sub

    ''' <summary>Una sentencia del lote: las que la sesión atiende por sí (SET, transacciones, EXEC)
    ''' o la conversión a PostgreSQL.</summary>
    Private Function Sentencia(tokens As List(Of Token), grafias As Dictionary(Of String, String), w As EscritorTds,
                               enProc As Boolean, ultima As Boolean, cierraRespuesta As Boolean) As Boolean
        Dim t = tokens.Where(Function(x) x.Tipo <> TipoToken.Espacio).ToList()
        Dim primera = t(0).Valor.ToUpperInvariant()
        Try
            Select Case primera
                Case "SET"
                    If Opcion(t) Then
                        EscribirDone(w, enProc, ultima, 0, 0, False)
                        Return True
                    End If
                Case "BEGIN"
                    If t.Count >= 2 AndAlso (t(1).Es("TRAN") OrElse t(1).Es("TRANSACTION")) Then
                        Comenzar(0, w)
                        EscribirDone(w, enProc, ultima, 0, 0, False)
                        Return True
                    End If
                    If t.Count = 1 Then
                        EscribirDone(w, enProc, ultima, 0, 0, False)
                        Return True
                    End If
                Case "END"
                    EscribirDone(w, enProc, ultima, 0, 0, False)
                    Return True
                Case "COMMIT"
                    Confirmar(w)
                    EscribirDone(w, enProc, ultima, 0, 0, False)
                    Return True
                Case "ROLLBACK"
                    Dim nombre = If(t.Count >= 3, t(2).Valor, If(t.Count = 2 AndAlso Not (t(1).Es("TRAN") OrElse t(1).Es("TRANSACTION") OrElse t(1).Es("WORK")), t(1).Valor, ""))
                    Deshacer(nombre, w)
                    EscribirDone(w, enProc, ultima, 0, 0, False)
                    Return True
                Case "SAVE"
                    GuardarPunto(If(t.Count >= 3, t(2).Valor, "punto"))
                    EscribirDone(w, enProc, ultima, 0, 0, False)
                    Return True
                Case "USE"
                    If t.Count >= 2 Then
                        Dim anterior = BaseDatos
                        BaseDatos = t(1).Valor
                        _ctx.BaseDatos = BaseDatos
                        ' Only the name kept by the session and sent in the ENVCHANGE changes, and
                        ' the PostgreSQL connection stays on its own database. Any name is
                        ' accepted, whereas SQL Server fails with error 911 for a database that
                        ' does not exist.
                        w.EnvChangeTexto(1, BaseDatos, anterior)
                    End If
                    EscribirDone(w, enProc, ultima, 0, 0, False)
                    Return True
                Case "PRINT"
                    ' PRINT ends with a DONE token only. SQL Server also sends the printed text to
                    ' the client as an informational message, which is never written here.
                    EscribirDone(w, enProc, ultima, 0, 0, False)
                    Return True
                Case "EXEC", "EXECUTE"
                    Return ProcedimientoDeTexto(t, 1, w, enProc, ultima)
                Case "DECLARE", "IF", "WHILE", "RETURN", "RAISERROR", "THROW", "GOTO", "WAITFOR"
                    ' Procedural T-SQL such as variables, control flow, RAISERROR, THROW and
                    ' WAITFOR is refused with error 40000. SQL Server would run these statements.
                    Throw New ErrorTSql(40000, "El servidor sustituto no ejecuta la instrucción " & primera & " de T-SQL.")
            End Select
            ' SQL Server accepts a procedure name without EXEC only as the first statement of a
            ' batch. Here any statement is called this way if it starts with an identifier that is
            ' not a listed statement keyword and has no parenthesis.
            If t(0).Tipo = TipoToken.Identificador AndAlso Not EsPalabraSentencia(primera) AndAlso Not t.Exists(Function(x) x.EsSimbolo("(")) Then
                ' Un lote que empieza por el nombre de un procedimiento lo ejecuta.
                Return ProcedimientoDeTexto(t, 0, w, enProc, ultima)
            End If

            Dim conv As New Reescritor(_ctx)
            Dim sp = conv.Convertir(tokens)
            Dim texto = sp.Texto
            Dim columnaIdentidad As String = Nothing
            If sp.Comando = CmdInsert AndAlso sp.TablaInsercion IsNot Nothing AndAlso
               texto.IndexOf(" RETURNING ", StringComparison.OrdinalIgnoreCase) < 0 Then
                columnaIdentidad = Identidad(sp.TablaInsercion)
                If columnaIdentidad <> "" Then texto &= " RETURNING " & CitarPg(columnaIdentidad)
            End If
            Dim r = Correr(texto, sp.Parametros)
            If Cancelado Then Return False
            If columnaIdentidad IsNot Nothing AndAlso columnaIdentidad <> "" Then
                If r.Filas.Count > 0 Then
                    _ctx.IdentidadAmbito = r.Filas(r.Filas.Count - 1)(0)
                    _ctx.IdentidadSesion = _ctx.IdentidadAmbito
                End If
                r.Afectadas = r.Filas.Count
                r.TieneColumnas = False
            End If
            If r.TieneColumnas Then
                EscribirFilas(w, r, sp.NombresColumnas, grafias)
                _ctx.FilasUltima = r.Filas.Count
                EscribirDone(w, enProc, ultima, CmdSelect, r.Filas.Count, True)
            Else
                _ctx.FilasUltima = Math.Max(0, r.Afectadas)
                Dim comando = sp.Comando
                EscribirDone(w, enProc, ultima, comando, r.Afectadas, comando = CmdInsert OrElse comando = CmdUpdate OrElse comando = CmdDelete)
            End If
            Return True
        Catch ex As Exception
            If Cancelado Then Return False
            Dim numero As Integer, clase As Integer
            Dim mensaje = DescribirError(ex, numero, clase)
            If Traza Then Console.Error.WriteLine("[sqlserver] error " & numero & " (" & ex.GetType().Name & " " & If(TryCast(ex, PostgresException)?.SqlState, "") & "): " & mensaje & vbLf & "  en: " & String.Join(" ", t.Select(Function(x) x.Texto)))
            EscribirError(w, numero, mensaje, enProc, cierraRespuesta, clase)
            Return False
        End Try
    End Function

    Private Shared Function EsPalabraSentencia(w As String) As Boolean
        Select Case w
            Case "SELECT", "INSERT", "UPDATE", "DELETE", "WITH", "TRUNCATE", "CREATE", "ALTER", "DROP", "GRANT", "REVOKE",
                 "MERGE", "VALUES", "CALL", "ANALYZE", "VACUUM", "LOCK", "COPY", "EXPLAIN", "SHOW", "REFRESH", "COMMENT", "DO"
                Return True
        End Select
        Return False
    End Function

    Public Shared Function CitarPg(nombre As String) As String
        Return """" & nombre.Replace("""", """""") & """"
    End Function

    ''' <summary>Opciones SET de T-SQL. Devuelve False si no es una opción conocida.</summary>
    Private Function Opcion(t As List(Of Token)) As Boolean
        If t.Count < 2 Then Return False
        If t(1).Tipo = TipoToken.Variable Then
            Throw New ErrorTSql(40000, "El servidor sustituto no admite variables locales de T-SQL.")
        End If
        Dim nombre = t(1).Valor.ToUpperInvariant()
        Dim valor = If(t.Count >= 3, t(2).Valor, "")
        Select Case nombre
            Case "NOCOUNT"
                _sinCuenta = valor.Equals("ON", StringComparison.OrdinalIgnoreCase)
            Case "DATEFIRST"
                _ctx.PrimerDia = Integer.Parse(valor, CultureInfo.InvariantCulture)
                Using cmd As New NpgsqlCommand("SELECT set_config('tds.datefirst', $1, false)", _pg)
                    cmd.Parameters.Add(New NpgsqlParameter With {.Value = _ctx.PrimerDia.ToString()})
                    cmd.ExecuteNonQuery()
                End Using
            Case "DATEFORMAT"
                Dim f = valor.ToLowerInvariant()
                If f = "dmy" OrElse f = "mdy" OrElse f = "ymd" OrElse f = "ydm" OrElse f = "myd" OrElse f = "dym" Then
                    ' Only three orders reach PostgreSQL: ydm and dym fall back to dmy, and myd
                    ' falls back to mdy. SQL Server honours each of the six DATEFORMAT orders.
                    _formatoFecha = If(f = "mdy" OrElse f = "myd", "mdy", If(f = "ymd", "ymd", "dmy"))
                    PrepararSesionPg()
                End If
            Case "TRANSACTION"
                ' SET TRANSACTION ISOLATION LEVEL ...: se aplica a las transacciones siguientes
                Dim nivel = String.Join(" ", t.Skip(4).Select(Function(x) x.Valor.ToUpperInvariant()))
                Dim pg = NivelPg(nivel)
                If pg IsNot Nothing Then
                    Using cmd As New NpgsqlCommand("SET SESSION CHARACTERISTICS AS TRANSACTION ISOLATION LEVEL " & pg, _pg)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            ' These options are accepted and ignored. For example, SET ROWCOUNT does not limit
            ' rows, SET XACT_ABORT ON does not abort the transaction on error, and SET
            ' IMPLICIT_TRANSACTIONS ON does not open a transaction, all unlike SQL Server.
            Case "LANGUAGE", "ANSI_NULLS", "ANSI_PADDING", "ANSI_WARNINGS", "ARITHABORT", "CONCAT_NULL_YIELDS_NULL",
                 "QUOTED_IDENTIFIER", "NUMERIC_ROUNDABORT", "XACT_ABORT", "TEXTSIZE", "LOCK_TIMEOUT", "IMPLICIT_TRANSACTIONS",
                 "CURSOR_CLOSE_ON_COMMIT", "ANSI_NULL_DFLT_ON", "ANSI_NULL_DFLT_OFF", "ANSI_DEFAULTS", "DEADLOCK_PRIORITY",
                 "ROWCOUNT", "STATISTICS", "SHOWPLAN_ALL", "SHOWPLAN_TEXT", "SHOWPLAN_XML", "FMTONLY", "NO_BROWSETABLE",
                 "ARITHIGNORE", "FORCEPLAN", "QUERY_GOVERNOR_COST_LIMIT", "CONTEXT_INFO", "IDENTITY_INSERT"
                ' sin efecto aquí
            Case Else
                Return False
        End Select
        Return True
    End Function

    Private Shared Function NivelPg(nivel As String) As String
        ' READ UNCOMMITTED maps to READ COMMITTED, so the dirty reads that SQL Server allows at
        ' that level never occur here.
        If nivel.StartsWith("READ UNCOMMITTED") OrElse nivel.StartsWith("READ COMMITTED") Then Return "READ COMMITTED"
        If nivel.StartsWith("REPEATABLE READ") OrElse nivel.StartsWith("SNAPSHOT") Then Return "REPEATABLE READ"
        If nivel.StartsWith("SERIALIZABLE") Then Return "SERIALIZABLE"
        Return Nothing
    End Function

    ' ============================================================ PostgreSQL

    ''' <summary>Ejecuta una sentencia y lee todas sus filas. Dentro de una transacción la sentencia
    ''' va en un punto de guardado, para que un error no anule la transacción (como en SQL Server).
    ''' Los parámetros van sin tipo (PostgreSQL lo deduce del contexto); si no puede, se repite con tipo.</summary>
    Public Function Correr(texto As String, parametros As IList(Of ParametroRpc)) As ResultadoPg
        If _tx Is Nothing AndAlso ((_pg.FullState And Data.ConnectionState.Broken) <> 0 OrElse _pg.State = Data.ConnectionState.Closed) Then
            ' PostgreSQL se reinició: fuera de una transacción la sesión se abre de nuevo.
            Conectar()
        End If
        If Traza Then Console.WriteLine("[sqlserver] pg " & DateTime.Now.ToString("HH:mm:ss.fff") & ": " & texto)
        Try
            Return CorrerUnaVez(texto, parametros, False)
        Catch ex As PostgresException When parametros IsNot Nothing AndAlso parametros.Count > 0 AndAlso
                                          (ex.SqlState = "42P18" OrElse ex.SqlState = "42P08" OrElse ex.SqlState = "42725" OrElse ex.SqlState = "42883" OrElse ex.SqlState = "42804")
            If Traza Then Console.WriteLine("[sqlserver] " & ex.SqlState & ": se repite con parámetros con tipo")
            Return CorrerUnaVez(texto, parametros, True)
        Catch ex As PostgresException When (ex.SqlState = "42883" OrElse ex.SqlState = "42704") AndAlso _tx Is Nothing AndAlso FaltanAyudas()
            ' Las funciones de ayuda desaparecieron (base recargada): se vuelven a crear.
            Configuracion.AsegurarAyudas(_pg, True)
            Return CorrerUnaVez(texto, parametros, False)
        End Try
    End Function

    Private Function FaltanAyudas() As Boolean
        Using cmd As New NpgsqlCommand("SELECT to_regprocedure('tds_numero(text)') IS NULL", _pg)
            Return CBool(cmd.ExecuteScalar())
        End Using
    End Function

    Private Function CorrerUnaVez(texto As String, parametros As IList(Of ParametroRpc), tipados As Boolean) As ResultadoPg
        Dim punto As String = Nothing
        If _tx IsNot Nothing Then
            _punto += 1
            punto = "tds_p" & _punto
            _tx.Save(punto)
        End If
        Try
            Dim r As New ResultadoPg()
            Using cmd As New NpgsqlCommand(texto, _pg)
                cmd.CommandTimeout = 0
                If parametros IsNot Nothing Then
                    For Each p In parametros
                        cmd.Parameters.Add(ParametroPg(p, tipados))
                    Next
                End If
                SyncLock _bloqueoComando
                    _comando = cmd
                End SyncLock
                Try
                    Using lector = cmd.ExecuteReader()
                        If lector.FieldCount > 0 Then
                            r.TieneColumnas = True
                            For i = 0 To lector.FieldCount - 1
                                r.Nombres.Add(lector.GetName(i))
                                r.TiposPg.Add(lector.GetDataTypeName(i))
                            Next
                            While lector.Read()
                                Dim fila(lector.FieldCount - 1) As Object
                                For i = 0 To lector.FieldCount - 1
                                    fila(i) = ValorLeido(lector, i)
                                Next
                                r.Filas.Add(fila)
                            End While
                        End If
                        While lector.NextResult()
                        End While
                        r.Afectadas = lector.RecordsAffected
                    End Using
                Finally
                    SyncLock _bloqueoComando
                        _comando = Nothing
                    End SyncLock
                End Try
            End Using
            If punto IsNot Nothing Then _tx.Release(punto)
            Return r
        Catch
            If punto IsNot Nothing AndAlso _tx IsNot Nothing Then
                Try
                    _tx.Rollback(punto)
                Catch
                End Try
            End If
            Throw
        End Try
    End Function

    Private Shared Function ValorLeido(lector As NpgsqlDataReader, i As Integer) As Object
        If lector.IsDBNull(i) Then Return DBNull.Value
        Try
            Dim v = lector.GetValue(i)
            If TypeOf v Is DateTime AndAlso DirectCast(v, DateTime).Kind = DateTimeKind.Utc Then Return DirectCast(v, DateTime).ToLocalTime()
            Return v
        Catch ex As Exception When TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
            ' numeric que no cabe en Decimal
            Return CDec(lector.GetDouble(i))
        End Try
    End Function

    ''' <summary>El valor de un parámetro TDS para Npgsql: sin tipo, como texto en la forma que
    ''' PostgreSQL lee; o con su tipo.</summary>
    Private Shared Function ParametroPg(p As ParametroRpc, tipado As Boolean) As NpgsqlParameter
        Dim v = p.Valor
        Dim nulo = v Is Nothing OrElse TypeOf v Is DBNull
        If Not tipado Then
            Dim np As New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Unknown}
            np.Value = If(nulo, DBNull.Value, CType(TextoPg(p), Object))
            Return np
        End If
        Dim tp As NpgsqlParameter
        Select Case p.Clase
            Case ClaseTds.Entero
                tp = New NpgsqlParameter With {.NpgsqlDbType = If(p.Largo = 8, NpgsqlDbType.Bigint, NpgsqlDbType.Integer)}
                If Not nulo Then tp.Value = If(p.Largo = 8, CObj(Convert.ToInt64(v)), CObj(Convert.ToInt32(v)))
            Case ClaseTds.Bit
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Boolean}
                If Not nulo Then tp.Value = Convert.ToBoolean(v)
            Case ClaseTds.Decimal, ClaseTds.Dinero
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Numeric}
                If Not nulo Then tp.Value = Convert.ToDecimal(v)
            Case ClaseTds.Flotante
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Double}
                If Not nulo Then tp.Value = Convert.ToDouble(v)
            Case ClaseTds.FechaHora
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Timestamp}
                If Not nulo Then tp.Value = DateTime.SpecifyKind(DirectCast(v, DateTime), DateTimeKind.Unspecified)
            Case ClaseTds.Fecha
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Date}
                If Not nulo Then tp.Value = DateOnly.FromDateTime(DirectCast(v, DateTime))
            Case ClaseTds.Hora
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Time}
                If Not nulo Then tp.Value = DirectCast(v, TimeSpan)
            Case ClaseTds.Binario
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Bytea}
                If Not nulo Then tp.Value = DirectCast(v, Byte())
            Case ClaseTds.Guid
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Uuid}
                If Not nulo Then tp.Value = DirectCast(v, Guid)
            Case Else
                tp = New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Text}
                If Not nulo Then tp.Value = Reescritor.NormalizarFecha(v.ToString())
        End Select
        If nulo Then tp.Value = DBNull.Value
        Return tp
    End Function

    Public Shared Function TextoPg(p As ParametroRpc) As String
        Dim v = p.Valor
        Select Case p.Clase
            Case ClaseTds.Bit
                Return If(Convert.ToBoolean(v), "1", "0")
            Case ClaseTds.FechaHora
                Return DirectCast(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture)
            Case ClaseTds.Fecha
                Return DirectCast(v, DateTime).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
            Case ClaseTds.Hora
                Return DirectCast(v, TimeSpan).ToString("hh\:mm\:ss\.fffffff", CultureInfo.InvariantCulture)
            Case ClaseTds.Binario
                Return "\x" & Convert.ToHexString(DirectCast(v, Byte()))
            Case ClaseTds.Flotante
                Return Convert.ToDouble(v).ToString("R", CultureInfo.InvariantCulture)
            Case ClaseTds.Texto
                Return Reescritor.NormalizarFecha(v.ToString())
        End Select
        Return EscritorTds.ATexto(v)
    End Function

    ''' <summary>Columna de identidad (serial o identity) de una tabla, "" si no tiene.</summary>
    Private Function Identidad(tabla As String) As String
        Dim col As String = Nothing
        If _identidades.TryGetValue(tabla, col) Then Return col
        col = ""
        Using cmd As New NpgsqlCommand(
            "SELECT a.attname::text FROM pg_attribute a LEFT JOIN pg_attrdef d ON d.adrelid = a.attrelid AND d.adnum = a.attnum " &
            "WHERE a.attrelid = to_regclass($1) AND a.attnum > 0 AND NOT a.attisdropped " &
            "AND (a.attidentity <> '' OR pg_get_expr(d.adbin, d.adrelid) LIKE 'nextval(%') ORDER BY a.attnum LIMIT 1", _pg)
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = tabla})
            Dim punto As String = Nothing
            If _tx IsNot Nothing Then
                _punto += 1 : punto = "tds_p" & _punto : _tx.Save(punto)
            End If
            Try
                Dim v = cmd.ExecuteScalar()
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then col = v.ToString()
                If punto IsNot Nothing Then _tx.Release(punto)
            Catch ex As PostgresException
                If punto IsNot Nothing Then _tx.Rollback(punto)
                Return ""
            End Try
        End Using
        _identidades(tabla) = col
        Return col
    End Function

    ' ============================================================ resultados

    Private Sub EscribirFilas(w As EscritorTds, r As ResultadoPg, nombres As List(Of String), grafias As Dictionary(Of String, String))
        Dim lista = Columnas(r, nombres, grafias)
        w.ColMetadata(lista)
        For Each fila In r.Filas
            w.Fila(lista, fila)
        Next
    End Sub

    Public Shared Function Columnas(r As ResultadoPg, nombres As List(Of String), grafias As Dictionary(Of String, String)) As List(Of ColumnaTds)
        Dim lista As New List(Of ColumnaTds)
        Dim usarLista = nombres IsNot Nothing AndAlso nombres.Count = r.Nombres.Count
        For i = 0 To r.Nombres.Count - 1
            Dim indice = i
            Dim c = ColumnaDe(r.TiposPg(i), r.Filas.Select(Function(f) f(indice)))
            If usarLista Then
                c.Nombre = nombres(i)
            Else
                Dim g As String = Nothing
                c.Nombre = If(grafias IsNot Nothing AndAlso grafias.TryGetValue(r.Nombres(i), g), g, r.Nombres(i))
            End If
            ' Los valores se ajustan al tipo elegido.
            lista.Add(c)
        Next
        For Each fila In r.Filas
            For i = 0 To lista.Count - 1
                fila(i) = Ajustar(lista(i), fila(i))
            Next
        Next
        Return lista
    End Function

    Private Shared Function Ajustar(c As ColumnaTds, v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return v
        Select Case c.Clase
            Case ClaseTds.Texto
                If TypeOf v Is String Then Return v
                If TypeOf v Is Array Then
                    Return "{" & String.Join(",", DirectCast(v, Array).Cast(Of Object)().Select(Function(x) If(x Is Nothing, "NULL", EscritorTds.ATexto(x)))) & "}"
                End If
                If TypeOf v Is TimeSpan Then Return DirectCast(v, TimeSpan).ToString()
                Return EscritorTds.ATexto(v)
            Case ClaseTds.Hora
                If TypeOf v Is TimeOnly Then Return DirectCast(v, TimeOnly).ToTimeSpan()
        End Select
        Return v
    End Function

    ''' <summary>Tipo TDS de una columna según su tipo en PostgreSQL (con sus modificadores).</summary>
    Public Shared Function ColumnaDe(tipoPg As String, valores As IEnumerable(Of Object)) As ColumnaTds
        Dim c As New ColumnaTds()
        Dim baseTipo = tipoPg
        Dim mods As String = Nothing
        Dim p = tipoPg.IndexOf("("c)
        If p >= 0 Then
            baseTipo = tipoPg.Substring(0, p).Trim()
            mods = tipoPg.Substring(p + 1).TrimEnd(")"c)
            ' "timestamp(3) without time zone"
            Dim resto = tipoPg.Substring(tipoPg.IndexOf(")"c) + 1).Trim()
            If resto.Length > 0 Then baseTipo &= " " & resto
        End If
        Select Case baseTipo
            Case "smallint"
                c.Clase = ClaseTds.Entero : c.Largo = 2
            Case "integer"
                c.Clase = ClaseTds.Entero : c.Largo = 4
            Case "bigint", "oid"
                c.Clase = ClaseTds.Entero : c.Largo = 8
            Case "boolean"
                c.Clase = ClaseTds.Bit
            Case "numeric"
                c.Clase = ClaseTds.Decimal
                If mods IsNot Nothing AndAlso mods.Contains(","c) Then
                    Dim partes = mods.Split(","c)
                    c.Precision = CByte(Math.Min(38, Integer.Parse(partes(0).Trim(), CultureInfo.InvariantCulture)))
                    c.Escala = CByte(Math.Min(c.Precision, Integer.Parse(partes(1).Trim(), CultureInfo.InvariantCulture)))
                ElseIf mods IsNot Nothing Then
                    c.Precision = CByte(Math.Min(38, Integer.Parse(mods.Trim(), CultureInfo.InvariantCulture)))
                    c.Escala = 0
                Else
                    Dim escala = 0
                    For Each v In valores
                        If TypeOf v Is Decimal Then escala = Math.Max(escala, (Decimal.GetBits(DirectCast(v, Decimal))(3) >> 16) And &HFF)
                    Next
                    c.Precision = 38
                    c.Escala = CByte(Math.Min(escala, 28))
                End If
            Case "real"
                c.Clase = ClaseTds.Flotante : c.Largo = 4
            Case "double precision"
                c.Clase = ClaseTds.Flotante : c.Largo = 8
            Case "money"
                c.Clase = ClaseTds.Dinero
            Case "timestamp without time zone", "timestamp with time zone", "timestamp"
                c.Clase = ClaseTds.FechaHora
            Case "date"
                c.Clase = ClaseTds.Fecha
            Case "time without time zone", "time with time zone", "time"
                c.Clase = ClaseTds.Hora
            Case "interval"
                Dim cabe = valores.All(Function(v) v Is Nothing OrElse TypeOf v Is DBNull OrElse
                                          (TypeOf v Is TimeSpan AndAlso DirectCast(v, TimeSpan) >= TimeSpan.Zero AndAlso DirectCast(v, TimeSpan) < TimeSpan.FromDays(1)))
                c.Clase = If(cabe, ClaseTds.Hora, ClaseTds.Texto)
            Case "bytea"
                c.Clase = ClaseTds.Binario : c.Largo = -1
            Case "uuid"
                c.Clase = ClaseTds.Guid
            Case "character varying", "character", "varchar", "char", "bpchar"
                c.Clase = ClaseTds.Texto
                Dim n As Integer
                c.Largo = If(mods IsNot Nothing AndAlso Integer.TryParse(mods.Trim(), n) AndAlso n <= 4000, n, -1)
            Case Else
                c.Clase = ClaseTds.Texto : c.Largo = -1
        End Select
        Return c
    End Function

    ''' <summary>Número y texto del error para el cliente.</summary>
    Public Shared Function DescribirError(ex As Exception, ByRef numero As Integer, ByRef clase As Integer) As String
        clase = 16
        If TypeOf ex Is ErrorTSql Then
            numero = DirectCast(ex, ErrorTSql).Numero
            Return ex.Message
        End If
        Dim pg = TryCast(ex, PostgresException)
        If pg Is Nothing Then pg = TryCast(ex.InnerException, PostgresException)
        If pg IsNot Nothing Then
            Select Case pg.SqlState
                Case "23505" : numero = 2627
                Case "23503" : numero = 547
                Case "23502" : numero = 515
                Case "23514" : numero = 547
                Case "42P01" : numero = 208
                Case "42703" : numero = 207
                Case "42883" : numero = 195
                Case "42601" : numero = 102
                Case "22012" : numero = 8134
                Case "22007", "22008" : numero = 242
                Case "22001" : numero = 8152
                Case "22003" : numero = 8115
                Case "22P02" : numero = 245
                Case "40P01" : numero = 1205 : clase = 13
                Case "57014" : numero = 3617
                Case "P0001" : numero = 50000
                Case Else : numero = 50000
            End Select
            Dim texto = pg.MessageText
            If Not String.IsNullOrEmpty(pg.Detail) Then texto &= " (" & pg.Detail & ")"
            Return texto
        End If
        numero = 50000
        Return ex.Message
    End Function

    ' ============================================================ procedimientos

    Private Class FuncionPg
        Public Nombre As String
        Public Esquema As String
        Public EsProcedimiento As Boolean
        Public EsConjunto As Boolean
        Public Retorno As String
        Public NombresArgs As String()
    End Class

    ''' <summary>Busca la función que hace de procedimiento: sp_X → sp_x en el esquema de búsqueda,
    ''' o en el esquema de la base dada (db.dbo.sp_X).</summary>
    Private Function BuscarFuncion(nombre As String) As FuncionPg
        Dim partes = nombre.Split("."c).Select(Function(x) x.Trim().Trim("["c, "]"c)).ToList()
        Dim proc = partes(partes.Count - 1).ToLowerInvariant()
        Dim esquema As String = Nothing
        If partes.Count >= 3 Then
            Dim bd = partes(partes.Count - 3)
            If Not String.Equals(bd, BaseDatos, StringComparison.OrdinalIgnoreCase) Then esquema = bd.ToLowerInvariant()
        ElseIf partes.Count = 2 AndAlso Not partes(0).Equals("dbo", StringComparison.OrdinalIgnoreCase) Then
            esquema = partes(0).ToLowerInvariant()
        End If
        Using cmd As New NpgsqlCommand(
            "SELECT p.proname::text, n.nspname::text, p.prokind::text, p.proretset, format_type(p.prorettype, NULL), " &
            "coalesce(p.proargnames, '{}'::text[]) FROM pg_proc p JOIN pg_namespace n ON n.oid = p.pronamespace " &
            "WHERE p.proname = $1 AND (($2::text IS NULL AND n.nspname = ANY (current_schemas(false))) OR n.nspname = $2::text) " &
            "ORDER BY array_position(current_schemas(false), n.nspname), p.pronargs DESC LIMIT 1", _pg)
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = proc})
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = If(esquema, CObj(DBNull.Value)), .NpgsqlDbType = NpgsqlDbType.Text})
            Dim punto As String = Nothing
            If _tx IsNot Nothing Then
                _punto += 1 : punto = "tds_p" & _punto : _tx.Save(punto)
            End If
            Using lector = cmd.ExecuteReader()
                If Not lector.Read() Then
                    lector.Close()
                    If punto IsNot Nothing Then _tx.Release(punto)
                    Throw New ErrorTSql(2812, "No se encontró el procedimiento almacenado '" & nombre & "'.")
                End If
                Dim f As New FuncionPg With {
                    .Nombre = lector.GetString(0), .Esquema = lector.GetString(1),
                    .EsProcedimiento = lector.GetString(2) = "p", .EsConjunto = lector.GetBoolean(3),
                    .Retorno = lector.GetString(4), .NombresArgs = DirectCast(lector.GetValue(5), String())}
                lector.Close()
                If punto IsNot Nothing Then _tx.Release(punto)
                Return f
            End Using
        End Using
    End Function

    ''' <summary>EXEC nombre @a = v, ... (o el nombre solo) dentro de un lote de texto.</summary>
    Private Function ProcedimientoDeTexto(t As List(Of Token), desde As Integer, w As EscritorTds, enProc As Boolean, ultima As Boolean) As Boolean
        Dim i = desde
        ' EXEC @ret = nombre
        If i + 1 < t.Count AndAlso t(i).Tipo = TipoToken.Variable AndAlso t(i + 1).EsSimbolo("=") Then i += 2
        If i >= t.Count Then Throw New ErrorTSql(102, "Sintaxis incorrecta cerca de EXEC.")
        If t(i).EsSimbolo("(") OrElse t(i).Tipo = TipoToken.Cadena Then
            ' EXEC('...') and EXEC of a string literal are refused with error 40000. SQL Server
            ' runs the string as a batch.
            Throw New ErrorTSql(40000, "El servidor sustituto no ejecuta SQL dinámico con EXEC.")
        End If
        Dim nombre As New StringBuilder(t(i).Valor)
        i += 1
        While i + 1 < t.Count AndAlso t(i).EsSimbolo(".")
            nombre.Append(".").Append(t(i + 1).Valor)
            i += 2
        End While
        Dim args As New List(Of ArgumentoProc)
        Dim conv As New Reescritor(_ctx)
        Dim actual As New List(Of Token)
        Dim cerrarArg = Sub()
                            If actual.Count = 0 Then Return
                            Dim a As New ArgumentoProc()
                            Dim toks = actual
                            If toks.Count >= 2 AndAlso toks(0).Tipo = TipoToken.Variable AndAlso toks(1).EsSimbolo("=") Then
                                a.Nombre = toks(0).Texto.Substring(1)
                                toks = toks.Skip(2).ToList()
                            End If
                            If toks.Count > 0 AndAlso (toks(toks.Count - 1).Es("OUTPUT") OrElse toks(toks.Count - 1).Es("OUT")) Then
                                a.EsSalida = True
                                toks = toks.Take(toks.Count - 1).ToList()
                            End If
                            If toks.Count = 1 AndAlso toks(0).Es("DEFAULT") Then
                                actual = New List(Of Token)
                                Return
                            End If
                            If toks.Count = 1 AndAlso toks(0).Tipo = TipoToken.Variable Then
                                Dim p As ParametroRpc = Nothing
                                If _ctx.Parametros.TryGetValue(toks(0).Texto, p) Then a.Parametro = p
                            End If
                            a.Texto = conv.ConvertirExpresion(toks)
                            args.Add(a)
                            actual = New List(Of Token)
                        End Sub
        Dim nivel = 0
        While i < t.Count
            If t(i).EsSimbolo("(") Then nivel += 1
            If t(i).EsSimbolo(")") Then nivel -= 1
            If nivel = 0 AndAlso t(i).EsSimbolo(",") Then
                cerrarArg()
            Else
                actual.Add(t(i))
            End If
            i += 1
        End While
        cerrarArg()
        Dim parametrosPg = conv.ParametrosUsados
        Dim resultado = LlamarFuncion(nombre.ToString(), args, parametrosPg)
        EscribirResultadoProc(w, resultado, args, True, ultima, nombre.ToString())
        Return True
    End Function

    Private Class ResultadoProc
        Public Filas As ResultadoPg
        Public Salidas As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    End Class

    Private Function LlamarFuncion(nombre As String, args As List(Of ArgumentoProc), parametrosPg As List(Of ParametroRpc)) As ResultadoProc
        Dim f = BuscarFuncion(nombre)
        Dim lista As New List(Of String)
        ' Primero los posicionales, luego los nombrados.
        For Each a In args.Where(Function(x) x.Nombre Is Nothing)
            lista.Add(a.Texto)
        Next
        For Each a In args.Where(Function(x) x.Nombre IsNot Nothing)
            lista.Add(CitarPg(a.Nombre.ToLowerInvariant()) & " => " & a.Texto)
        Next
        Dim llamada = CitarPg(f.Esquema) & "." & CitarPg(f.Nombre) & "(" & String.Join(", ", lista) & ")"
        Dim texto As String
        If f.EsProcedimiento Then
            texto = "CALL " & llamada
        ElseIf f.Retorno = "void" Then
            texto = "SELECT " & llamada
        Else
            texto = "SELECT * FROM " & llamada
        End If
        Dim r = Correr(texto, parametrosPg)
        Dim res As New ResultadoProc With {.Filas = r}
        If f.Retorno = "void" AndAlso Not f.EsProcedimiento Then
            r.TieneColumnas = False
            r.Filas.Clear()
        End If
        If r.TieneColumnas AndAlso r.Filas.Count > 0 Then
            For Each a In args.Where(Function(x) x.EsSalida)
                Dim nombreSalida = If(a.Nombre, If(a.Parametro IsNot Nothing, a.Parametro.Nombre.TrimStart("@"c), ""))
                Dim idx = r.Nombres.FindIndex(Function(x) String.Equals(x, nombreSalida, StringComparison.OrdinalIgnoreCase))
                If idx >= 0 Then res.Salidas(nombreSalida) = r.Filas(0)(idx)
            Next
        End If
        Return res
    End Function

    Private Sub EscribirResultadoProc(w As EscritorTds, res As ResultadoProc, args As List(Of ArgumentoProc), deTexto As Boolean, ultima As Boolean, nombre As String)
        Dim haySalidas = args.Any(Function(a) a.EsSalida)
        Dim r = res.Filas
        If r.TieneColumnas AndAlso Not haySalidas Then
            EscribirFilas(w, r, Nothing, Nothing)
            ' When any argument is OUTPUT, the returned rows serve only to fill the output values
            ' and no result set is sent. SQL Server sends both the procedure's result sets and its
            ' output parameters.
            w.Done(TokDoneInProc, DoneMas Or If(_sinCuenta, 0, DoneCuenta), CmdSelect, r.Filas.Count)
        End If
        ' The return status is always 0. SQL Server sends the value given by the procedure's
        ' RETURN statement, so EXEC @ret = proc never receives a real value here.
        w.ReturnStatus(0)
        Dim ordinal = 0
        For Each a In args
            If a.EsSalida AndAlso a.Parametro IsNot Nothing Then
                Dim nombreSalida = If(a.Nombre, a.Parametro.Nombre.TrimStart("@"c))
                Dim v As Object = Nothing
                If Not res.Salidas.TryGetValue(nombreSalida, v) Then v = a.Parametro.Valor
                Dim c As New ColumnaTds With {.Clase = a.Parametro.Clase, .Largo = a.Parametro.Largo,
                                              .Precision = a.Parametro.Precision, .Escala = a.Parametro.Escala}
                If c.Clase = ClaseTds.Entero AndAlso c.Largo = 0 Then c.Largo = 4
                If c.Clase = ClaseTds.Decimal AndAlso c.Precision = 0 Then c.Precision = 18
                If c.Clase = ClaseTds.Flotante AndAlso c.Largo = 0 Then c.Largo = 8
                w.ReturnValue(ordinal, a.Parametro.Nombre, c, AValorTds(c, v))
            End If
            ordinal += 1
        Next
        w.Done(TokDoneProc, If(ultima, DoneFinal, DoneMas), CmdExecute, 0)
    End Sub

    Private Shared Function AValorTds(c As ColumnaTds, v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Select Case c.Clase
            Case ClaseTds.Texto : Return EscritorTds.ATexto(v)
            Case ClaseTds.Hora
                If TypeOf v Is TimeOnly Then Return DirectCast(v, TimeOnly).ToTimeSpan()
                Return v
            Case ClaseTds.Binario
                If TypeOf v Is Byte() Then Return v
                Return Encoding.UTF8.GetBytes(v.ToString())
        End Select
        Return v
    End Function

    ' ============================================================ RPC

    Public Sub EjecutarRpc(llamadas As List(Of LlamadaRpc), w As EscritorTds)
        For i = 0 To llamadas.Count - 1
            Dim ultima = i = llamadas.Count - 1
            Dim ll = llamadas(i)
            _ctx.IdentidadAmbito = Nothing
            _ctx.Parametros.Clear()
            Dim nombre = If(ll.NumeroProcedimiento <> 0, NombreProcedimientoNumero(ll.NumeroProcedimiento), ll.Nombre)
            Dim corto = nombre.Split("."c).Last().Trim("["c, "]"c).ToLowerInvariant()
            Try
                If corto = "sp_executesql" Then
                    If ll.Parametros.Count = 0 Then Throw New ErrorTSql(201, "sp_executesql espera el parámetro '@statement'.")
                    Dim texto = Convert.ToString(ll.Parametros(0).Valor)
                    For Each p In ll.Parametros.Skip(2)
                        _ctx.Parametros(If(p.Nombre.StartsWith("@"), p.Nombre, "@" & p.Nombre)) = p
                    Next
                    Dim ok = EjecutarSentencias(texto, w, True, ultima)
                    If Cancelado Then Return
                    If Not ok Then
                        w.Done(TokDoneProc, DoneError Or If(ultima, DoneFinal, DoneMas), CmdExecute, 0)
                        Continue For
                    End If
                    w.ReturnStatus(0)
                    w.Done(TokDoneProc, If(ultima, DoneFinal, DoneMas), CmdExecute, 0)
                ElseIf ll.NumeroProcedimiento <> 0 AndAlso corto <> "sp_executesql" Then
                    ' Calls by procedure number other than sp_executesql, such as sp_prepare,
                    ' sp_execute or sp_cursoropen, are refused with error 40000. SQL Server runs
                    ' them.
                    Throw New ErrorTSql(40000, "El servidor sustituto no admite el procedimiento del sistema " & nombre & ".")
                Else
                    Dim args As New List(Of ArgumentoProc)
                    Dim usados As New List(Of ParametroRpc)
                    For Each p In ll.Parametros
                        If p.PorOmision Then Continue For
                        usados.Add(p)
                        args.Add(New ArgumentoProc With {
                            .Nombre = If(String.IsNullOrEmpty(p.Nombre), Nothing, p.Nombre.TrimStart("@"c)),
                            .Texto = "$" & usados.Count, .Parametro = p, .EsSalida = p.EsSalida})
                    Next
                    Dim res = LlamarFuncion(nombre, args, usados)
                    If Cancelado Then Return
                    EscribirResultadoProc(w, res, args, False, ultima, nombre)
                End If
            Catch ex As Exception
                If Cancelado Then Return
                Dim numero As Integer, clase As Integer
                Dim mensaje = DescribirError(ex, numero, clase)
                If Traza Then Console.Error.WriteLine("[sqlserver] error en " & nombre & ": " & mensaje)
                w.Mensaje(TokError, numero, 1, clase, mensaje, Environment.MachineName, corto, 1)
                w.Done(TokDoneProc, DoneError Or If(ultima, DoneFinal, DoneMas), CmdExecute, 0)
            End Try
        Next
    End Sub

    Private Shared Function NombreProcedimientoNumero(n As Integer) As String
        Select Case n
            Case 1 : Return "sp_cursor"
            Case 2 : Return "sp_cursoropen"
            Case 10 : Return "sp_executesql"
            Case 11 : Return "sp_prepare"
            Case 12 : Return "sp_execute"
            Case 13 : Return "sp_prepexec"
            Case 15 : Return "sp_unprepare"
        End Select
        Return "sp_" & n
    End Function

    ' ============================================================ transacciones

    Private Function Descriptor(valor As Long) As Byte()
        Return BitConverter.GetBytes(valor)
    End Function

    Private Sub Comenzar(nivel As Integer, w As EscritorTds)
        If _tx IsNot Nothing Then
            ' Transacción anidada: SQL Server sólo sube @@TRANCOUNT.
            _ctx.Transacciones += 1
            Return
        End If
        Dim iso = Data.IsolationLevel.ReadCommitted
        Select Case nivel
            Case 3 : iso = Data.IsolationLevel.RepeatableRead
            Case 4 : iso = Data.IsolationLevel.Serializable
            Case 5 : iso = Data.IsolationLevel.Snapshot
        End Select
        _tx = _pg.BeginTransaction(iso)
        _descriptor = Threading.Interlocked.Increment(_ultimoDescriptor)
        _ctx.Transacciones = 1
        w.EnvChangeBinario(8, Descriptor(_descriptor), Nothing)
    End Sub

    Private Sub Confirmar(w As EscritorTds)
        If _tx Is Nothing Then
            Throw New ErrorTSql(3902, "La solicitud COMMIT TRANSACTION no tiene la correspondiente BEGIN TRANSACTION.")
        End If
        If _ctx.Transacciones > 1 Then
            _ctx.Transacciones -= 1
            Return
        End If
        Dim anterior = _descriptor
        Try
            _tx.Commit()
        Finally
            _tx.Dispose()
            _tx = Nothing
            _descriptor = 0
            _ctx.Transacciones = 0
            w.EnvChangeBinario(9, Nothing, Descriptor(anterior))
        End Try
    End Sub

    Private Sub Deshacer(nombre As String, w As EscritorTds)
        If _tx Is Nothing Then
            Throw New ErrorTSql(3903, "La solicitud ROLLBACK TRANSACTION no tiene la correspondiente BEGIN TRANSACTION.")
        End If
        If Not String.IsNullOrEmpty(nombre) AndAlso _puntos.Contains(nombre) Then
            _tx.Rollback(CitarPunto(nombre))
            Return
        End If
        Dim anterior = _descriptor
        Try
            _tx.Rollback()
        Finally
            _tx.Dispose()
            _tx = Nothing
            _descriptor = 0
            _ctx.Transacciones = 0
            _puntos.Clear()
            w.EnvChangeBinario(10, Nothing, Descriptor(anterior))
        End Try
    End Sub

    Private ReadOnly _puntos As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Private Shared Function CitarPunto(nombre As String) As String
        Return "tds_u_" & New String(nombre.Where(Function(c) Char.IsLetterOrDigit(c) OrElse c = "_"c).ToArray()).ToLowerInvariant()
    End Function

    Private Sub GuardarPunto(nombre As String)
        If _tx Is Nothing Then
            Throw New ErrorTSql(628, "No se puede emitir SAVE TRANSACTION si no hay una transacción activa.")
        End If
        _tx.Save(CitarPunto(nombre))
        _puntos.Add(nombre)
    End Sub

    ''' <summary>Solicitud del administrador de transacciones (SqlTransaction).</summary>
    Public Sub SolicitudTransaccion(datos As Byte(), w As EscritorTds)
        Dim r As New LectorTds(datos)
        r.EncabezadosGenerales()
        Dim tipo = r.UShort2()
        Try
            Select Case tipo
                Case 5 ' TM_BEGIN_XACT
                    Dim nivel = r.Byte1()
                    Comenzar(nivel, w)
                Case 7 ' TM_COMMIT_XACT
                    r.BVarchar()
                    Dim banderas = If(r.Restante > 0, r.Byte1(), CByte(0))
                    Confirmar(w)
                    If (banderas And 1) <> 0 AndAlso r.Restante > 0 Then
                        Comenzar(r.Byte1(), w)
                    End If
                Case 8 ' TM_ROLLBACK_XACT
                    Dim nombre = r.BVarchar()
                    Dim banderas = If(r.Restante > 0, r.Byte1(), CByte(0))
                    Deshacer(nombre, w)
                    If (banderas And 1) <> 0 AndAlso r.Restante > 0 Then
                        Comenzar(r.Byte1(), w)
                    End If
                Case 9 ' TM_SAVE_XACT
                    GuardarPunto(r.BVarchar())
                Case Else
                    ' Transaction manager requests other than begin, commit, rollback and save end
                    ' here in error 40000. This includes those for distributed transactions, which
                    ' SQL Server serves.
                    Throw New ErrorTSql(40000, "El servidor sustituto no admite transacciones distribuidas.")
            End Select
            w.Done(TokDone, DoneFinal, 0, 0)
        Catch ex As Exception
            Dim numero As Integer, clase As Integer
            Dim mensaje = DescribirError(ex, numero, clase)
            EscribirError(w, numero, mensaje, False, True, clase)
        End Try
    End Sub
End Class
