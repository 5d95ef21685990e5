' SQL Server stand-in: TDS packets on the client's socket (reading whole messages, writing
' responses cut into packets of the negotiated size).
Imports System.IO
Imports System.Net.Sockets

''' <summary>Un mensaje TDS completo (uno o varios paquetes hasta el de fin de mensaje).</summary>
Public Class MensajeTds
    Public Tipo As Byte
    Public Estado As Byte
    Public Datos As Byte()
End Class

Public Module TiposPaquete
    Public Const SqlBatch As Byte = 1
    Public Const Rpc As Byte = 3
    Public Const Tabular As Byte = 4
    Public Const Atencion As Byte = 6
    Public Const Transaccion As Byte = 14
    Public Const Login7 As Byte = 16
    Public Const PreLogin As Byte = 18

    Public Const EstadoFinMensaje As Byte = &H1
    Public Const EstadoReiniciarConexion As Byte = &H8
    Public Const EstadoReiniciarSinTransaccion As Byte = &H10
End Module

Public Class CanalTds
    Private ReadOnly _flujo As Stream
    Private ReadOnly _bloqueoEscritura As New Object
    Private _numeroPaquete As Byte = 1

    ''' <summary>Tamaño de paquete negociado en LOGIN7.</summary>
    Public Property TamanoPaquete As Integer = 4096

    Public Sub New(flujo As Stream)
        _flujo = flujo
    End Sub

    Private Function LeerExacto(buffer As Byte(), desde As Integer, cuantos As Integer) As Boolean
        Dim leidos = 0
        While leidos < cuantos
            Dim n = _flujo.Read(buffer, desde + leidos, cuantos - leidos)
            If n <= 0 Then Return False
            leidos += n
        End While
        Return True
    End Function

    ''' <summary>Lee paquetes hasta el fin de mensaje. Devuelve Nothing cuando el cliente cierra.</summary>
    Public Function LeerMensaje() As MensajeTds
        Dim cuerpo As New MemoryStream()
        Dim encabezado(7) As Byte
        Dim mensaje As MensajeTds = Nothing
        Do
            If Not LeerExacto(encabezado, 0, 8) Then Return Nothing
            Dim largo = (CInt(encabezado(2)) << 8) Or encabezado(3)
            If largo < 8 Then Throw New InvalidDataException("Paquete TDS con longitud " & largo)
            Dim datos(largo - 9) As Byte
            If largo > 8 AndAlso Not LeerExacto(datos, 0, largo - 8) Then Return Nothing
            If mensaje Is Nothing Then
                mensaje = New MensajeTds With {.Tipo = encabezado(0), .Estado = encabezado(1)}
            End If
            cuerpo.Write(datos, 0, datos.Length)
            If (encabezado(1) And EstadoFinMensaje) <> 0 Then Exit Do
        Loop
        mensaje.Datos = cuerpo.ToArray()
        Return mensaje
    End Function

    ''' <summary>Envía un mensaje completo partido en paquetes.</summary>
    Public Sub EnviarMensaje(tipo As Byte, datos As Byte(), largo As Integer)
        SyncLock _bloqueoEscritura
            Dim maximo = Math.Max(512, TamanoPaquete) - 8
            Dim posicion = 0
            Do
                Dim trozo = Math.Min(maximo, largo - posicion)
                Dim ultimo = posicion + trozo >= largo
                Dim paquete(trozo + 7) As Byte
                paquete(0) = tipo
                paquete(1) = If(ultimo, EstadoFinMensaje, CByte(0))
                paquete(2) = CByte(((trozo + 8) >> 8) And &HFF)
                paquete(3) = CByte((trozo + 8) And &HFF)
                ' Bytes 4 and 5 of every outgoing packet (the session's process id) are always
                ' zero here, unlike SQL Server, which puts its server process id in each packet it
                ' sends.
                paquete(4) = 0
                paquete(5) = 0
                paquete(6) = _numeroPaquete
                paquete(7) = 0
                _numeroPaquete = CByte((_numeroPaquete + 1) And &HFF)
                Buffer.BlockCopy(datos, posicion, paquete, 8, trozo)
                _flujo.Write(paquete, 0, paquete.Length)
                posicion += trozo
                If ultimo Then Exit Do
            Loop
            _flujo.Flush()
        End SyncLock
    End Sub
End Class
