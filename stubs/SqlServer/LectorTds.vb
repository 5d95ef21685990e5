' SQL Server stand-in: reader of the client's TDS requests (LOGIN7, ALL_HEADERS, RPC parameters
' with their TYPE_INFO and values).
Imports System.IO
Imports System.Numerics
Imports System.Text

''' <summary>Un parámetro de una llamada RPC, con su valor ya convertido a un tipo .NET.</summary>
Public Class ParametroRpc
    Public Nombre As String = ""
    Public EsSalida As Boolean
    Public PorOmision As Boolean
    Public Clase As ClaseTds
    Public Largo As Integer
    Public Precision As Byte
    Public Escala As Byte
    ''' <summary>Nombre del tipo SQL Server (int, nvarchar, datetime...), para mensajes y declaraciones.</summary>
    Public TipoSql As String = ""
    Public Valor As Object = DBNull.Value
End Class

''' <summary>Una llamada RPC: procedimiento por nombre o por número, y sus parámetros.</summary>
Public Class LlamadaRpc
    Public Nombre As String = ""
    Public NumeroProcedimiento As Integer
    Public Parametros As New List(Of ParametroRpc)
End Class

Public Class LectorTds
    Private ReadOnly _datos As Byte()
    Public Posicion As Integer

    Public Sub New(datos As Byte(), Optional posicion As Integer = 0)
        _datos = datos
        Me.Posicion = posicion
    End Sub

    Public ReadOnly Property Restante As Integer
        Get
            Return _datos.Length - Posicion
        End Get
    End Property

    Public Function Byte1() As Byte
        Dim b = _datos(Posicion)
        Posicion += 1
        Return b
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(_datos, Posicion, r, 0, n)
        Posicion += n
        Return r
    End Function

    Public Function UShort2() As Integer
        Dim v = CInt(_datos(Posicion)) Or (CInt(_datos(Posicion + 1)) << 8)
        Posicion += 2
        Return v
    End Function

    Public Function Int4() As Integer
        Dim v = BitConverter.ToInt32(_datos, Posicion)
        Posicion += 4
        Return v
    End Function

    Public Function UInt4() As UInteger
        Dim v = BitConverter.ToUInt32(_datos, Posicion)
        Posicion += 4
        Return v
    End Function

    Public Function Int8() As Long
        Dim v = BitConverter.ToInt64(_datos, Posicion)
        Posicion += 8
        Return v
    End Function

    Public Function Unicode(caracteres As Integer) As String
        Dim s = Encoding.Unicode.GetString(_datos, Posicion, caracteres * 2)
        Posicion += caracteres * 2
        Return s
    End Function

    Public Function BVarchar() As String
        Return Unicode(Byte1())
    End Function

    ''' <summary>Salta ALL_HEADERS y devuelve el descriptor de transacción que trae (0 si ninguno).</summary>
    Public Function EncabezadosGenerales() As Long
        Dim descriptor As Long = 0
        If Restante < 4 Then Return 0
        Dim inicio = Posicion
        Dim total = Int4()
        If total < 4 OrElse total > _datos.Length - inicio Then
            Posicion = inicio
            Return 0
        End If
        ' Only the transaction descriptor header is kept; any query notification header is
        ' skipped, whereas SQL Server registers the notification that header requests.
        While Posicion < inicio + total
            Dim largo = Int4()
            Dim tipo = UShort2()
            If tipo = 2 AndAlso largo >= 14 Then
                descriptor = BitConverter.ToInt64(_datos, Posicion)
            End If
            Posicion += largo - 6
        End While
        Posicion = inicio + total
        Return descriptor
    End Function

    ' ---------------------------------------------------------------- LOGIN7

    Public Class DatosLogin
        Public TamanoPaquete As Integer
        Public Usuario As String = ""
        Public Aplicacion As String = ""
        Public Servidor As String = ""
        Public BaseDatos As String = ""
        Public Idioma As String = ""
        Public Equipo As String = ""
    End Class

    Public Shared Function Login(datos As Byte()) As DatosLogin
        Dim r As New LectorTds(datos)
        Dim d As New DatosLogin()
        r.Posicion = 8
        d.TamanoPaquete = r.Int4()
        Dim cadena = Function(posicionCampo As Integer) As String
                         Dim desplazamiento = BitConverter.ToUInt16(datos, posicionCampo)
                         Dim largo = BitConverter.ToUInt16(datos, posicionCampo + 2)
                         If largo = 0 OrElse desplazamiento + largo * 2 > datos.Length Then Return ""
                         Return Encoding.Unicode.GetString(datos, desplazamiento, largo * 2)
                     End Function
        ' Desplazamientos fijos de LOGIN7: HostName 36, UserName 40, Password 44, AppName 48,
        ' ServerName 52, Extension 56, CltIntName 60, Language 64, Database 68.
        d.Equipo = cadena(36)
        ' The password at offset 44 is never read, so no credentials are checked, unlike SQL
        ' Server, which authenticates the LOGIN7 request before accepting the session.
        d.Usuario = cadena(40)
        d.Aplicacion = cadena(48)
        d.Servidor = cadena(52)
        d.Idioma = cadena(64)
        d.BaseDatos = cadena(68)
        Return d
    End Function

    ' ---------------------------------------------------------------- RPC

    ''' <summary>Lee las llamadas RPC de un mensaje (varias si vienen separadas por 0xFF/0x80).</summary>
    Public Function Llamadas() As List(Of LlamadaRpc)
        Dim lista As New List(Of LlamadaRpc)
        Do
            Dim llamada As New LlamadaRpc()
            Dim largoNombre = UShort2()
            If largoNombre = &HFFFF Then
                llamada.NumeroProcedimiento = UShort2()
            Else
                llamada.Nombre = Unicode(largoNombre)
            End If
            ' The option flags are read and dropped here, so recompile and no-metadata requests
            ' have no effect, whereas SQL Server acts on these RPC option bits.
            UShort2() ' opciones
            While Restante > 0
                Dim siguiente = _datos(Posicion)
                If siguiente = &HFF OrElse siguiente = &H80 OrElse siguiente = &HFE Then Exit While
                llamada.Parametros.Add(Parametro())
            End While
            lista.Add(llamada)
            If Restante = 0 Then Exit Do
            Byte1() ' separador de lote
            If Restante = 0 Then Exit Do
        Loop
        Return lista
    End Function

    Private Function Parametro() As ParametroRpc
        Dim p As New ParametroRpc()
        p.Nombre = BVarchar()
        Dim estado = Byte1()
        p.EsSalida = (estado And 1) <> 0
        p.PorOmision = (estado And 2) <> 0
        Dim tipo = Byte1()
        Select Case tipo
            ' -------- tipos de largo fijo
            Case &H1F : p.Clase = ClaseTds.Texto : p.TipoSql = "sql_variant" : p.Valor = DBNull.Value
            Case &H30 : p.Clase = ClaseTds.Entero : p.Largo = 1 : p.TipoSql = "tinyint" : p.Valor = CInt(Byte1())
            Case &H32 : p.Clase = ClaseTds.Bit : p.TipoSql = "bit" : p.Valor = Byte1() <> 0
            Case &H34 : p.Clase = ClaseTds.Entero : p.Largo = 2 : p.TipoSql = "smallint" : p.Valor = CInt(CShort(UShort2() And &HFFFF))
            Case &H38 : p.Clase = ClaseTds.Entero : p.Largo = 4 : p.TipoSql = "int" : p.Valor = Int4()
            Case &H7F : p.Clase = ClaseTds.Entero : p.Largo = 8 : p.TipoSql = "bigint" : p.Valor = Int8()
            Case &H3B : p.Clase = ClaseTds.Flotante : p.Largo = 4 : p.TipoSql = "real" : p.Valor = CDbl(BitConverter.ToSingle(Bytes(4), 0))
            Case &H3E : p.Clase = ClaseTds.Flotante : p.Largo = 8 : p.TipoSql = "float" : p.Valor = BitConverter.ToDouble(Bytes(8), 0)
            Case &H3C : p.Clase = ClaseTds.Dinero : p.TipoSql = "money" : p.Valor = Dinero(8)
            Case &H7A : p.Clase = ClaseTds.Dinero : p.TipoSql = "smallmoney" : p.Valor = Dinero(4)
            Case &H3D : p.Clase = ClaseTds.FechaHora : p.TipoSql = "datetime" : p.Valor = FechaHora(8)
            Case &H3A : p.Clase = ClaseTds.FechaHora : p.TipoSql = "smalldatetime" : p.Valor = FechaHora(4)
            ' -------- tipos con un byte de largo
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Dim maximo = Byte1()
                Dim largo = Byte1()
                Select Case tipo
                    Case &H26
                        p.Clase = ClaseTds.Entero : p.Largo = maximo
                        p.TipoSql = If(maximo = 1, "tinyint", If(maximo = 2, "smallint", If(maximo = 8, "bigint", "int")))
                        If largo > 0 Then
                            Dim b = Bytes(largo)
                            Select Case largo
                                Case 1 : p.Valor = CInt(b(0))
                                Case 2 : p.Valor = CInt(BitConverter.ToInt16(b, 0))
                                Case 4 : p.Valor = BitConverter.ToInt32(b, 0)
                                Case Else : p.Valor = BitConverter.ToInt64(b, 0)
                            End Select
                        End If
                    Case &H68
                        p.Clase = ClaseTds.Bit : p.TipoSql = "bit"
                        If largo > 0 Then p.Valor = Bytes(largo)(0) <> 0
                    Case &H6D
                        p.Clase = ClaseTds.Flotante : p.Largo = maximo : p.TipoSql = If(maximo = 4, "real", "float")
                        If largo = 4 Then p.Valor = CDbl(BitConverter.ToSingle(Bytes(4), 0))
                        If largo = 8 Then p.Valor = BitConverter.ToDouble(Bytes(8), 0)
                    Case &H6E
                        p.Clase = ClaseTds.Dinero : p.TipoSql = If(maximo = 4, "smallmoney", "money")
                        If largo > 0 Then p.Valor = Dinero(largo)
                    Case &H6F
                        p.Clase = ClaseTds.FechaHora : p.TipoSql = If(maximo = 4, "smalldatetime", "datetime")
                        If largo > 0 Then p.Valor = FechaHora(largo)
                    Case &H24
                        p.Clase = ClaseTds.Guid : p.TipoSql = "uniqueidentifier"
                        If largo > 0 Then p.Valor = New Guid(Bytes(largo))
                End Select
            Case &H6A, &H6C, &H37, &H3F
                Byte1() ' largo máximo
                p.Clase = ClaseTds.Decimal
                p.Precision = Byte1()
                p.Escala = Byte1()
                p.TipoSql = "decimal(" & p.Precision & "," & p.Escala & ")"
                Dim largo = Byte1()
                If largo > 0 Then
                    Dim signo = Byte1()
                    Dim magnitud = Bytes(largo - 1)
                    Dim entero As New BigInteger(magnitud.Concat({CByte(0)}).ToArray())
                    If signo = 0 Then entero = -entero
                    p.Valor = CDec(entero) / CDec(BigInteger.Pow(10, p.Escala))
                End If
            Case &H28
                p.Clase = ClaseTds.Fecha : p.TipoSql = "date"
                Dim largo = Byte1()
                If largo > 0 Then p.Valor = DateTime.MinValue.AddDays(Entero3())
            Case &H29
                p.Clase = ClaseTds.Hora
                Dim escala = Byte1()
                p.TipoSql = "time"
                Dim largo = Byte1()
                If largo > 0 Then p.Valor = New TimeSpan(TiempoEscalado(largo, escala))
            Case &H2A
                p.Clase = ClaseTds.FechaHora : p.TipoSql = "datetime2"
                Dim escala = Byte1()
                Dim largo = Byte1()
                If largo > 0 Then
                    Dim tiempo = TiempoEscalado(largo - 3, escala)
                    p.Valor = DateTime.MinValue.AddDays(Entero3()).AddTicks(tiempo)
                End If
            Case &H2B
                p.Clase = ClaseTds.FechaHora : p.TipoSql = "datetimeoffset"
                Dim escala = Byte1()
                Dim largo = Byte1()
                If largo > 0 Then
                    Dim tiempo = TiempoEscalado(largo - 5, escala)
                    Dim utc = DateTime.MinValue.AddDays(Entero3()).AddTicks(tiempo)
                    ' The offset is added to the UTC time and then discarded, so the value becomes
                    ' a plain local DateTime, unlike SQL Server's datetimeoffset, which keeps the
                    ' offset with the value.
                    Dim minutos = CShort(UShort2() And &HFFFF)
                    p.Valor = utc.AddMinutes(minutos)
                End If
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim maximo = UShort2()
                Dim esTexto = tipo = &HA7 OrElse tipo = &HAF OrElse tipo = &HE7 OrElse tipo = &HEF
                Dim unicodeTexto = tipo = &HE7 OrElse tipo = &HEF
                Dim intercal As Byte() = Nothing
                If esTexto Then intercal = Bytes(5)
                Dim b As Byte()
                If maximo = &HFFFF Then
                    b = LeerPlp()
                Else
                    Dim largo = UShort2()
                    b = If(largo = &HFFFF, Nothing, Bytes(largo))
                End If
                p.Largo = If(maximo = &HFFFF, -1, If(unicodeTexto, maximo \ 2, maximo))
                If esTexto Then
                    p.Clase = ClaseTds.Texto
                    p.TipoSql = Choose(tipo, unicodeTexto, maximo, {"varchar", "char", "nvarchar", "nchar"})
                    If b IsNot Nothing Then p.Valor = If(unicodeTexto, Encoding.Unicode.GetString(b), CodificacionDe(intercal).GetString(b))
                Else
                    p.Clase = ClaseTds.Binario
                    p.TipoSql = If(tipo = &HA5, "varbinary", "binary") & "(" & If(maximo = &HFFFF, "max", maximo.ToString()) & ")"
                    If b IsNot Nothing Then p.Valor = b
                End If
            Case &H22, &H23, &H63
                ' image, text, ntext: largo máximo de 4 bytes, intercalación y nombre de tabla
                Int4()
                Dim intercal As Byte() = Nothing
                If tipo <> &H22 Then intercal = Bytes(5)
                Dim largo = Int4()
                Dim b As Byte() = If(largo = -1, Nothing, Bytes(largo))
                p.Largo = -1
                If tipo = &H22 Then
                    p.Clase = ClaseTds.Binario : p.TipoSql = "image"
                    If b IsNot Nothing Then p.Valor = b
                Else
                    p.Clase = ClaseTds.Texto : p.TipoSql = If(tipo = &H63, "ntext", "text")
                    If b IsNot Nothing Then p.Valor = If(tipo = &H63, Encoding.Unicode.GetString(b), CodificacionDe(intercal).GetString(b))
                End If
            Case &HF1
                ' xml: sin esquema
                p.Clase = ClaseTds.Texto : p.TipoSql = "xml" : p.Largo = -1
                If Byte1() <> 0 Then
                    ' The schema collection names are read and thrown away, so the value is kept
                    ' as untyped text, whereas SQL Server validates typed xml against that
                    ' collection.
                    BVarchar() : BVarchar() : Unicode(UShort2())
                End If
                Dim b = LeerPlp()
                If b IsNot Nothing Then p.Valor = Encoding.Unicode.GetString(b)
            Case Else
                Throw New NotSupportedException("Tipo de parámetro TDS 0x" & tipo.ToString("X2") & " no admitido")
        End Select
        If p.Valor Is Nothing Then p.Valor = DBNull.Value
        Return p
    End Function

    Private Shared Function Choose(tipo As Byte, unicodeTexto As Boolean, maximo As Integer, nombres As String()) As String
        Dim nombre = If(tipo = &HA7, nombres(0), If(tipo = &HAF, nombres(1), If(tipo = &HE7, nombres(2), nombres(3))))
        Dim largo = If(maximo = &HFFFF, "max", If(unicodeTexto, (maximo \ 2).ToString(), maximo.ToString()))
        Return nombre & "(" & largo & ")"
    End Function

    Private Function LeerPlp() As Byte()
        Dim total = CULng(Int8())
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim trozo = Int4()
            If trozo = 0 Then Exit Do
            ms.Write(_datos, Posicion, trozo)
            Posicion += trozo
        Loop
        Return ms.ToArray()
    End Function

    Private Function Entero3() As Integer
        Dim b = Bytes(3)
        Return CInt(b(0)) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Function TiempoEscalado(largo As Integer, escala As Integer) As Long
        Dim b = Bytes(largo)
        Dim v As Long = 0
        For i = largo - 1 To 0 Step -1
            v = (v << 8) Or b(i)
        Next
        For i = escala To 6
            v *= 10
        Next
        Return v
    End Function

    Private Function Dinero(largo As Integer) As Decimal
        If largo = 4 Then Return CDec(Int4()) / 10000D
        Dim alto = CLng(Int4())
        Dim bajo = CLng(UInt4())
        Return CDec((alto << 32) Or bajo) / 10000D
    End Function

    Private Function FechaHora(largo As Integer) As DateTime
        Dim base As New DateTime(1900, 1, 1)
        If largo = 4 Then
            Dim dias = UShort2()
            Dim minutos = UShort2()
            Return base.AddDays(dias).AddMinutes(minutos)
        End If
        Dim d = Int4()
        Dim tics = UInt4()
        Return base.AddDays(d).AddTicks(CLng(Math.Round(tics * (TimeSpan.TicksPerSecond / 300.0))))
    End Function

    ''' <summary>La página de códigos de una intercalación TDS (por su LCID), 1252 si no se conoce.</summary>
    Public Shared Function CodificacionDe(intercal As Byte()) As Encoding
        Try
            If intercal IsNot Nothing AndAlso intercal.Length >= 4 Then
                Dim lcid = CInt(intercal(0)) Or (CInt(intercal(1)) << 8) Or ((CInt(intercal(2)) And &HF) << 16)
                ' Every SQL_ collation, whatever its sort ID, is mapped to code page 1252 here,
                ' while SQL Server gives each sort ID its own code page.
                If intercal(4) <> 0 Then
                    ' Intercalaciones SQL_*: por número de orden; las más comunes son de la página 1252.
                    Return Encoding.GetEncoding(1252)
                End If
                If lcid <> 0 Then
                    Dim pagina = New Globalization.CultureInfo(lcid).TextInfo.ANSICodePage
                    If pagina > 0 Then Return Encoding.GetEncoding(pagina)
                End If
            End If
        Catch ex As Exception
        End Try
        Return Encoding.GetEncoding(1252)
    End Function
End Class
