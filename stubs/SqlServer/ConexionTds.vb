' SQL Server stand-in: one client connection: PRELOGIN (no encryption), LOGIN7, then SQL
' batches, RPC calls, transaction requests and attentions, each answered with TDS tokens.
Imports System.Collections.Concurrent
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class ConexionTds
    Private ReadOnly _cliente As TcpClient
    Private ReadOnly _canal As CanalTds
    Private _sesion As Sesion
    Private ReadOnly _cola As New BlockingCollection(Of MensajeTds)()
    Private Shared _numero As Integer

    Public Shared Sub Atender(cliente As TcpClient)
        Dim c As New ConexionTds(cliente)
        Try
            c.Ejecutar()
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
            ' el cliente cerró
        Catch ex As Exception
            Console.Error.WriteLine("[sqlserver] conexión terminada por error: " & ex.ToString())
        Finally
            c.Cerrar()
        End Try
    End Sub

    Private Sub New(cliente As TcpClient)
        _cliente = cliente
        _cliente.NoDelay = True
        _canal = New CanalTds(cliente.GetStream())
    End Sub

    Private Sub Cerrar()
        Try
            _sesion?.Dispose()
        Catch
        End Try
        Try
            _cliente.Close()
        Catch
        End Try
    End Sub

    Private Sub Ejecutar()
        Dim m = _canal.LeerMensaje()
        If m Is Nothing Then Return
        If m.Tipo = TiposPaquete.PreLogin Then
            ResponderPrelogin()
            m = _canal.LeerMensaje()
            If m Is Nothing Then Return
        End If
        If m.Tipo <> TiposPaquete.Login7 Then
            Console.Error.WriteLine("[sqlserver] se esperaba LOGIN7 y llegó el paquete " & m.Tipo)
            Return
        End If
        If Not Ingresar(m) Then Return

        ' Un hilo lee del socket (para ver las atenciones mientras se ejecuta); éste atiende en orden.
        Dim lector As New Thread(Sub() Leer()) With {.IsBackground = True}
        lector.Start()
        For Each mensaje In _cola.GetConsumingEnumerable()
            Atender(mensaje)
        Next
    End Sub

    Private Sub Leer()
        Try
            Do
                Dim m = _canal.LeerMensaje()
                If m Is Nothing Then Exit Do
                If m.Tipo = TiposPaquete.Atencion Then
                    If Configuracion.Traza Then Console.WriteLine("[sqlserver] atención (cancelación) del cliente " & DateTime.Now.ToString("HH:mm:ss.fff"))
                    _sesion.Cancelar()
                End If
                _cola.Add(m)
            Loop
        Catch
        Finally
            _cola.CompleteAdding()
        End Try
    End Sub

    Private Sub ResponderPrelogin()
        Dim w As New EscritorTds()
        ' Opciones: VERSION, ENCRYPTION, INSTOPT, THREADID, MARS y el terminador.
        Dim datos = {
            New Byte() {&HF, &H0, &H7, &HD0, &H0, &H0},
            New Byte() {&H2},
            New Byte() {&H0},
            New Byte() {},
            New Byte() {&H0}}
        Dim desplazamiento = datos.Length * 5 + 1
        For i = 0 To datos.Length - 1
            w.Byte1(i)
            w.Byte1(desplazamiento >> 8) : w.Byte1(desplazamiento)
            w.Byte1(datos(i).Length >> 8) : w.Byte1(datos(i).Length)
            desplazamiento += datos(i).Length
        Next
        w.Byte1(&HFF)
        For Each d In datos
            w.Bytes(d)
        Next
        _canal.EnviarMensaje(TiposPaquete.Tabular, w.Bytes(), w.Largo)
    End Sub

    ''' <summary>
    ''' The user name and password in LOGIN7 are never checked; login fails only when the PostgreSQL
    ''' session cannot open, whereas SQL Server rejects bad credentials itself with error 18456.
    ''' </summary>
    Private Function Ingresar(m As MensajeTds) As Boolean
        Dim login = LectorTds.Login(m.Datos)
        Dim w As New EscritorTds()
        _sesion = New Sesion(Configuracion.CadenaSesion()) With {.Traza = Configuracion.Traza}
        Try
            ' A login that names no database gets a fixed database here, where SQL Server would
            ' use the login's default database.
            _sesion.Abrir(If(String.IsNullOrEmpty(login.BaseDatos), "AdminNET", login.BaseDatos))
        Catch ex As Exception
            Console.Error.WriteLine("[sqlserver] no se pudo abrir PostgreSQL: " & ex.Message)
            w.Mensaje(TokError, 4060, 1, 11, "No se puede abrir la base de datos """ & login.BaseDatos & """ solicitada por el inicio de sesión. " & ex.Message,
                      Environment.MachineName, "", 1)
            w.Mensaje(TokError, 18456, 1, 14, "Error de inicio de sesión del usuario '" & login.Usuario & "'.", Environment.MachineName, "", 1)
            w.Done(TokDone, DoneError, 0, 0)
            _canal.EnviarMensaje(TiposPaquete.Tabular, w.Bytes(), w.Largo)
            Return False
        End Try
        Dim tamano = If(login.TamanoPaquete <= 0, 4096, Math.Max(512, Math.Min(32767, login.TamanoPaquete)))
        Dim n = Interlocked.Increment(_numero)
        If Configuracion.Traza Then Console.WriteLine("[sqlserver] conexión " & n & ": " & login.Usuario & " desde " & login.Aplicacion & " a " & _sesion.BaseDatos)
        w.EnvChangeTexto(1, _sesion.BaseDatos, "master")
        w.EnvChangeBinario(7, Intercalacion, Nothing)
        w.EnvChangeTexto(2, "Español", "us_english")
        ' LOGINACK always claims TDS 7.4 and a fixed server version, whatever version the client's
        ' LOGIN7 asked for; SQL Server answers with the version it agrees to use.
        w.LoginAck("Microsoft SQL Server", {15, 0, &H7, &HD0})
        w.EnvChangeTexto(4, tamano.ToString(), "4096")
        w.Done(TokDone, DoneFinal, 0, 0)
        _canal.EnviarMensaje(TiposPaquete.Tabular, w.Bytes(), w.Largo)
        _canal.TamanoPaquete = tamano
        Return True
    End Function

    Private Sub Atender(m As MensajeTds)
        Dim w As New EscritorTds()
        If m.Tipo = TiposPaquete.Atencion Then
            w.Done(TokDone, DoneAtencion, 0, 0)
            _canal.EnviarMensaje(TiposPaquete.Tabular, w.Bytes(), w.Largo)
            _sesion.Cancelado = False
            Return
        End If
        If (m.Estado And (EstadoReiniciarConexion Or EstadoReiniciarSinTransaccion)) <> 0 Then
            _sesion.Reiniciar((m.Estado And EstadoReiniciarSinTransaccion) <> 0)
            w.EnvChangeBinario(18, Nothing, Nothing)
        End If
        Try
            Select Case m.Tipo
                Case TiposPaquete.SqlBatch
                    Dim r As New LectorTds(m.Datos)
                    r.EncabezadosGenerales()
                    Dim texto = Encoding.Unicode.GetString(m.Datos, r.Posicion, r.Restante)
                    If Configuracion.Traza Then Console.WriteLine("[sqlserver] lote: " & texto)
                    _sesion.EjecutarLote(texto, w)
                Case TiposPaquete.Rpc
                    Dim r As New LectorTds(m.Datos)
                    r.EncabezadosGenerales()
                    Dim llamadas = r.Llamadas()
                    If Configuracion.Traza Then
                        For Each ll In llamadas
                            Console.WriteLine("[sqlserver] rpc: " & If(ll.Nombre <> "", ll.Nombre, "#" & ll.NumeroProcedimiento) & " " &
                                              String.Join(", ", ll.Parametros.Select(Function(p) p.Nombre & " " & p.TipoSql & " = " & If(TypeOf p.Valor Is DBNull, "NULL", EscritorTds.ATexto(p.Valor)))))
                        Next
                    End If
                    _sesion.EjecutarRpc(llamadas, w)
                Case TiposPaquete.Transaccion
                    _sesion.SolicitudTransaccion(m.Datos, w)
                Case Else
                    w.Mensaje(TokError, 40000, 1, 16, "Tipo de paquete TDS " & m.Tipo & " no admitido por el servidor sustituto.", Environment.MachineName, "", 1)
                    w.Done(TokDone, DoneError, 0, 0)
            End Select
        Catch ex As Exception When Not _sesion.Cancelado
            Console.Error.WriteLine("[sqlserver] error al atender la solicitud: " & ex.ToString())
            w.Limpiar()
            w.Mensaje(TokError, 40000, 1, 16, ex.Message, Environment.MachineName, "", 1)
            w.Done(TokDone, DoneError, 0, 0)
        End Try
        If _sesion.Cancelado Then Return   ' la respuesta se descarta; la atención se confirma aparte
        _canal.EnviarMensaje(TiposPaquete.Tabular, w.Bytes(), w.Largo)
    End Sub
End Class
