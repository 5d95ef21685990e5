' SQL Server stand-in: writer of TDS response tokens (LOGINACK, ENVCHANGE, COLMETADATA, ROW,
' DONE, ERROR, RETURNSTATUS, RETURNVALUE) into one response buffer.
Imports System.IO
Imports System.Numerics
Imports System.Text

Public Module Tokens
    Public Const TokColMetadata As Byte = &H81
    Public Const TokError As Byte = &HAA
    Public Const TokReturnValue As Byte = &HAC
    Public Const TokLoginAck As Byte = &HAD
    Public Const TokRow As Byte = &HD1
    Public Const TokEnvChange As Byte = &HE3
    Public Const TokDone As Byte = &HFD
    Public Const TokDoneProc As Byte = &HFE
    Public Const TokDoneInProc As Byte = &HFF
    Public Const TokReturnStatus As Byte = &H79

    Public Const DoneFinal As UShort = &H0
    Public Const DoneMas As UShort = &H1
    Public Const DoneError As UShort = &H2
    Public Const DoneCuenta As UShort = &H10
    Public Const DoneAtencion As UShort = &H20

    Public Const CmdSelect As UShort = &HC1
    Public Const CmdInsert As UShort = &HC3
    Public Const CmdDelete As UShort = &HC4
    Public Const CmdUpdate As UShort = &HC5
    Public Const CmdExecute As UShort = &HE0

    ''' <summary>Intercalación del servidor: Modern_Spanish_CI_AS (LCID 0x0C0A, página 1252).</summary>
    Public ReadOnly Intercalacion As Byte() = {&HA, &HC, &HD0, &H0, &H0}
End Module

''' <summary>Clase de dato TDS con que se describe una columna o un valor devuelto.</summary>
Public Enum ClaseTds
    Entero
    Bit
    [Decimal]
    Flotante
    Dinero
    FechaHora
    Fecha
    Hora
    Texto
    Binario
    Guid
End Enum

Public Class ColumnaTds
    Public Nombre As String = ""
    Public Clase As ClaseTds = ClaseTds.Texto
    ''' <summary>Bytes (enteros, flotantes), caracteres (texto) o bytes (binario); -1 = (max).</summary>
    Public Largo As Integer = -1
    Public Precision As Byte = 18
    Public Escala As Byte = 0

    Public ReadOnly Property EsPlp As Boolean
        Get
            Return (Clase = ClaseTds.Texto AndAlso (Largo <= 0 OrElse Largo > 4000)) OrElse
                   (Clase = ClaseTds.Binario AndAlso (Largo <= 0 OrElse Largo > 8000))
        End Get
    End Property
End Class

Public Class EscritorTds
    Private ReadOnly _buffer As New MemoryStream()

    Public ReadOnly Property Largo As Integer
        Get
            Return CInt(_buffer.Length)
        End Get
    End Property

    Public Function Bytes() As Byte()
        Return _buffer.ToArray()
    End Function

    Public Sub Limpiar()
        _buffer.SetLength(0)
    End Sub

    ' ---- primitivas (little endian salvo indicación) ----
    Public Sub Byte1(v As Integer)
        _buffer.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub Bytes(v As Byte())
        _buffer.Write(v, 0, v.Length)
    End Sub

    Public Sub UShort2(v As Integer)
        Byte1(v)
        Byte1(v >> 8)
    End Sub

    Public Sub Int4(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub UInt4(v As UInteger)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub Int8(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub UInt8(v As ULong)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    ''' <summary>Cadena B_VARCHAR: un byte con el número de caracteres y el texto en UCS-2.</summary>
    Public Sub BVarchar(s As String)
        s = If(s, "")
        If s.Length > 255 Then s = s.Substring(0, 255)
        Byte1(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>Cadena US_VARCHAR: dos bytes con el número de caracteres y el texto en UCS-2.</summary>
    Public Sub UsVarchar(s As String)
        s = If(s, "")
        If s.Length > 32000 Then s = s.Substring(0, 32000)
        UShort2(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' ---- tokens ----
    Public Sub Done(token As Byte, estado As Integer, comando As Integer, filas As Long)
        Byte1(token)
        UShort2(estado)
        UShort2(comando)
        Int8(filas)
    End Sub

    Public Sub Mensaje(token As Byte, numero As Integer, estado As Integer, clase As Integer, texto As String,
                       servidor As String, procedimiento As String, linea As Integer)
        Dim cuerpo As New EscritorTds()
        cuerpo.Int4(numero)
        cuerpo.Byte1(estado)
        cuerpo.Byte1(clase)
        cuerpo.UsVarchar(texto)
        cuerpo.BVarchar(servidor)
        cuerpo.BVarchar(procedimiento)
        cuerpo.Int4(linea)
        Byte1(token)
        UShort2(cuerpo.Largo)
        Bytes(cuerpo.Bytes())
    End Sub

    Public Sub EnvChangeTexto(tipo As Integer, nuevo As String, anterior As String)
        Dim cuerpo As New EscritorTds()
        cuerpo.Byte1(tipo)
        cuerpo.BVarchar(nuevo)
        cuerpo.BVarchar(anterior)
        Byte1(TokEnvChange)
        UShort2(cuerpo.Largo)
        Bytes(cuerpo.Bytes())
    End Sub

    Public Sub EnvChangeBinario(tipo As Integer, nuevo As Byte(), anterior As Byte())
        Dim cuerpo As New EscritorTds()
        cuerpo.Byte1(tipo)
        cuerpo.Byte1(If(nuevo Is Nothing, 0, nuevo.Length))
        If nuevo IsNot Nothing Then cuerpo.Bytes(nuevo)
        cuerpo.Byte1(If(anterior Is Nothing, 0, anterior.Length))
        If anterior IsNot Nothing Then cuerpo.Bytes(anterior)
        Byte1(TokEnvChange)
        UShort2(cuerpo.Largo)
        Bytes(cuerpo.Bytes())
    End Sub

    Public Sub LoginAck(nombrePrograma As String, version As Byte())
        Dim cuerpo As New EscritorTds()
        cuerpo.Byte1(1)                       ' interfaz SQL_TSQL
        cuerpo.Bytes({&H74, &H0, &H0, &H4})   ' TDS 7.4, en orden de red
        cuerpo.BVarchar(nombrePrograma)
        cuerpo.Bytes(version)
        Byte1(TokLoginAck)
        UShort2(cuerpo.Largo)
        Bytes(cuerpo.Bytes())
    End Sub

    Public Sub ReturnStatus(valor As Integer)
        Byte1(TokReturnStatus)
        Int4(valor)
    End Sub

    Public Sub InfoTipo(c As ColumnaTds)
        Select Case c.Clase
            Case ClaseTds.Entero
                Byte1(&H26) : Byte1(c.Largo)
            Case ClaseTds.Bit
                Byte1(&H68) : Byte1(1)
            Case ClaseTds.Decimal
                Byte1(&H6A) : Byte1(LargoDecimal(c.Precision)) : Byte1(c.Precision) : Byte1(c.Escala)
            Case ClaseTds.Flotante
                Byte1(&H6D) : Byte1(c.Largo)
            Case ClaseTds.Dinero
                Byte1(&H6E) : Byte1(8)
            Case ClaseTds.FechaHora
                Byte1(&H6F) : Byte1(8)
            Case ClaseTds.Fecha
                Byte1(&H28)
            Case ClaseTds.Hora
                Byte1(&H29) : Byte1(7)
            Case ClaseTds.Guid
                Byte1(&H24) : Byte1(16)
            Case ClaseTds.Binario
                Byte1(&HA5) : UShort2(If(c.EsPlp, &HFFFF, c.Largo))
            Case Else
                ' Every text column and value carries the same fixed collation, unlike SQL Server,
                ' where each column reports its own collation.
                Byte1(&HE7) : UShort2(If(c.EsPlp, &HFFFF, c.Largo * 2)) : Bytes(Intercalacion)
        End Select
    End Sub

    Public Shared Function LargoDecimal(precision As Integer) As Integer
        If precision <= 9 Then Return 5
        If precision <= 19 Then Return 9
        If precision <= 28 Then Return 13
        Return 17
    End Function

    Public Sub ColMetadata(columnas As IList(Of ColumnaTds))
        Byte1(TokColMetadata)
        UShort2(columnas.Count)
        For Each c In columnas
            Int4(0)          ' UserType
            ' Every column is flagged nullable, with user type 0 and updatability unknown,
            ' whatever the source column allows; SQL Server reports each column's real
            ' nullability.
            UShort2(&H1 Or &H8) ' anulable, actualizable desconocido
            InfoTipo(c)
            BVarchar(c.Nombre)
        Next
    End Sub

    Public Sub Fila(columnas As IList(Of ColumnaTds), valores As Object())
        ' Rows always go out as plain ROW tokens with every null written in full; SQL Server may
        ' also send NBCROW, which packs null columns into a bitmap.
        Byte1(TokRow)
        For i = 0 To columnas.Count - 1
            Valor(columnas(i), valores(i))
        Next
    End Sub

    Public Sub ReturnValue(ordinal As Integer, nombre As String, c As ColumnaTds, valor As Object)
        Byte1(TokReturnValue)
        UShort2(ordinal)
        BVarchar(nombre)
        Byte1(1)      ' parámetro de salida
        Int4(0)
        UShort2(&H1)
        InfoTipo(c)
        Me.Valor(c, valor)
    End Sub

    Private Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Public Sub Valor(c As ColumnaTds, v As Object)
        Dim nulo = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Clase
            Case ClaseTds.Entero
                If nulo Then Byte1(0) : Return
                Byte1(c.Largo)
                Dim n = Convert.ToInt64(v)
                For i = 0 To c.Largo - 1
                    Byte1(CInt((n >> (8 * i)) And &HFF))
                Next
            Case ClaseTds.Bit
                If nulo Then Byte1(0) : Return
                Byte1(1) : Byte1(If(Convert.ToBoolean(v), 1, 0))
            Case ClaseTds.Decimal
                If nulo Then Byte1(0) : Return
                Dim largo = LargoDecimal(c.Precision)
                Dim escalado = DecimalEscalado(Convert.ToDecimal(v), c.Escala)
                Byte1(largo)
                Byte1(If(escalado.Sign < 0, 0, 1))
                Dim magnitud = BigInteger.Abs(escalado).ToByteArray()
                For i = 0 To largo - 2
                    Byte1(If(i < magnitud.Length, magnitud(i), 0))
                Next
            Case ClaseTds.Flotante
                If nulo Then Byte1(0) : Return
                If c.Largo = 4 Then
                    Byte1(4) : Bytes(BitConverter.GetBytes(Convert.ToSingle(v)))
                Else
                    Byte1(8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
                End If
            Case ClaseTds.Dinero
                If nulo Then Byte1(0) : Return
                Dim m = CLng(Math.Round(Convert.ToDecimal(v) * 10000D))
                Byte1(8)
                Int4(CInt(m >> 32))
                UInt4(CUInt(m And &HFFFFFFFFL))
            Case ClaseTds.FechaHora
                If nulo Then Byte1(0) : Return
                Dim f = AFecha(v)
                Dim dias = CInt(Math.Floor((f.Date - Base1900).TotalDays))
                Dim tics = CLng(Math.Round(f.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If tics >= 300L * 86400L Then dias += 1 : tics = 0
                Byte1(8) : Int4(dias) : UInt4(CUInt(tics))
            Case ClaseTds.Fecha
                If nulo Then Byte1(0) : Return
                Dim f = AFecha(v)
                Dim dias = CInt((f.Date - DateTime.MinValue).TotalDays)
                Byte1(3) : Byte1(dias) : Byte1(dias >> 8) : Byte1(dias >> 16)
            Case ClaseTds.Hora
                If nulo Then Byte1(0) : Return
                Dim t As TimeSpan
                If TypeOf v Is TimeSpan Then
                    t = DirectCast(v, TimeSpan)
                ElseIf TypeOf v Is TimeOnly Then
                    t = DirectCast(v, TimeOnly).ToTimeSpan()
                Else
                    t = AFecha(v).TimeOfDay
                End If
                Dim tics = t.Ticks
                Byte1(5)
                For i = 0 To 4
                    Byte1(CInt((tics >> (8 * i)) And &HFF))
                Next
            Case ClaseTds.Guid
                If nulo Then Byte1(0) : Return
                Byte1(16) : Bytes(DirectCast(v, Guid).ToByteArray())
            Case ClaseTds.Binario
                Dim b As Byte() = If(nulo, Nothing, If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(v.ToString())))
                If c.EsPlp Then Plp(b) Else CortoVariable(b)
            Case Else
                Dim b As Byte() = If(nulo, Nothing, Encoding.Unicode.GetBytes(ATexto(v)))
                If c.EsPlp Then Plp(b) Else CortoVariable(b)
        End Select
    End Sub

    ''' <summary>El decimal redondeado a la escala dada, como entero multiplicado por 10^escala.</summary>
    Public Shared Function DecimalEscalado(d As Decimal, escala As Integer) As BigInteger
        Dim r = Math.Round(d, Math.Min(escala, 28), MidpointRounding.AwayFromZero)
        Dim bits = Decimal.GetBits(r)
        Dim mantisa = (New BigInteger(CUInt(bits(2))) << 64) + (New BigInteger(CUInt(bits(1))) << 32) + New BigInteger(CUInt(bits(0)))
        Dim escalaActual = (bits(3) >> 16) And &HFF
        If bits(3) < 0 Then mantisa = -mantisa
        Return mantisa * BigInteger.Pow(10, escala - escalaActual)
    End Function

    Private Sub CortoVariable(b As Byte())
        If b Is Nothing Then UShort2(&HFFFF) : Return
        UShort2(b.Length)
        Bytes(b)
    End Sub

    Private Sub Plp(b As Byte())
        If b Is Nothing Then UInt8(ULong.MaxValue) : Return
        UInt8(CULng(b.Length))
        Dim pos = 0
        While pos < b.Length
            Dim trozo = Math.Min(8000, b.Length - pos)
            Int4(trozo)
            _buffer.Write(b, pos, trozo)
            pos += trozo
        End While
        Int4(0)
    End Sub

    Public Shared Function AFecha(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return DirectCast(v, DateTime)
        If TypeOf v Is DateOnly Then Return DirectCast(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        ' No datetimeoffset class exists here, so an offset value is sent as local date and time
        ' and its offset is lost, where SQL Server has a datetimeoffset type that keeps it.
        If TypeOf v Is DateTimeOffset Then Return DirectCast(v, DateTimeOffset).LocalDateTime
        Return Convert.ToDateTime(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Shared Function ATexto(v As Object) As String
        If TypeOf v Is String Then Return DirectCast(v, String)
        If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), "1", "0")
        If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture)
        Return v.ToString()
    End Function
End Class
