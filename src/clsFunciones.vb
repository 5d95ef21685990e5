' Validates a CURP against the wsCURP web service and copies the returned personal, fiscal and
' social-security data into a CURP_DocumentoProbatorio. It resolves state and municipality names
' from the CodigosPostales table through AdminNET.Select_Str. A second method asks the same
' service for the account balance and returns its raw Response text. Both calls follow one
' pattern: build the request, call the client, Close on success, or Abort and rethrow on failure.
Imports System.Data.SqlClient
Imports System.ServiceModel

Public Class clsFunciones
    ''' <summary>
    ''' Filled by CURP_Desarmar. ClaveEstado is numeric while ClaveMunicipio is kept as text, which
    ''' matches how each is used in the lookups below.
    ''' </summary>
    Public Structure CURP_DocumentoProbatorio
        Public Nombre As String
        Public Paterno As String
        Public Materno As String
        Public FechaNacimiento As Date
        Public ClaveEstado As Integer
        Public Estado As String
        Public ClaveMunicipio As String
        Public Municipio As String
        Public Sexo As String
        Public RFC As String
        Public NSS As String
    End Structure

    ''' <summary>
    ''' Returns True only when the service answers "correct". Any other answer leaves
    ''' DoctoProbatorio untouched and returns False, while service errors propagate to the caller.
    ''' </summary>
    Public Function CURP_Desarmar(CURP As String, ByRef DoctoProbatorio As CURP_DocumentoProbatorio) As Boolean
        Dim Totabien As Boolean = False

        Dim Parametros = New wsCURP.CurpReq

        Parametros.user = "usuario@empresa.example"
        Parametros.password = "YOUR_WS_PASSWORD"

        Parametros.Curp = CURP

        Dim Ws As New wsCURP.ValidateMexicoPortTypeClient

        Dim wsParams = New wsCURP.CurpRequest(Parametros)
        Dim SalidaParams = New wsCURP.CurpRes()

        Dim wsSalida = New wsCURP.CurpResponse()
        ' Close is used only after a successful call. On an exception the client is aborted,
        ' because closing a faulted channel can itself throw, and the original exception is
        ' rethrown unchanged.
        Try
            wsSalida = Ws.wsCURP_ValidateMexicoPortType_Curp(wsParams)
            Ws.Close()
        Catch
            Ws.Abort()
            Throw
        End Try
        SalidaParams = wsSalida.Return

        Dim ResponseRes As String = SalidaParams.Response

        If ResponseRes = "correct" Then
            ' CInt throws if the service returns a non-numeric state number, and that state number
            ' is then appended directly into both lookup queries.
            DoctoProbatorio.ClaveEstado = CInt(SalidaParams.NumEntidadReg)
            DoctoProbatorio.ClaveMunicipio = SalidaParams.CveMunicipioReg
            DoctoProbatorio.Estado = AdminNET.Select_Str("select top 1 estado from CodigosPostales where ClaveEstado=" & DoctoProbatorio.ClaveEstado)

            ' The birth date arrives as year-month-day separated by "-", so part 0 is the year,
            ' part 1 the month and part 2 the day. A different layout makes CInt or New Date
            ' throw.
            Dim FechaPartes As String() = SalidaParams.FechaNacimiento.Split("-"c)
            DoctoProbatorio.FechaNacimiento = New Date(CInt(FechaPartes(0)), CInt(FechaPartes(1)), CInt(FechaPartes(2)))
            DoctoProbatorio.Materno = SalidaParams.Materno
            ' Apostrophes in the municipality key are doubled so they stay inside the quoted SQL
            ' literal. The state key narrows the match because municipality keys repeat across
            ' states.
            DoctoProbatorio.Municipio = AdminNET.Select_Str("select top 1 municipio from codigospostales where clavemunicipio='" & Replace(DoctoProbatorio.ClaveMunicipio, "'", "''") & "' and ClaveEstado=" & DoctoProbatorio.ClaveEstado)

            DoctoProbatorio.Nombre = SalidaParams.Nombre
            DoctoProbatorio.Paterno = SalidaParams.Paterno
            ' Only "H" maps to Masculino. Any other value, including an empty one, becomes
            ' Femenino.
            If SalidaParams.Sexo = "H" Then
                DoctoProbatorio.Sexo = "Masculino"
            Else
                DoctoProbatorio.Sexo = "Femenino"

            End If
            DoctoProbatorio.RFC = SalidaParams.DatosFiscales.Rfc
            DoctoProbatorio.NSS = SalidaParams.DatosSeguroSocial.Nss
            Totabien = True
        End If
        Return Totabien
    End Function

    ''' <summary>
    ''' Returns the service's Response string as is, without checking it.
    ''' </summary>
    Public Function ConsultaSaldo() As String
        Dim Parametros = New wsCURP.ConsultaSaldoReq
        Parametros.user = "prueba"
        Parametros.password = "YOUR_WS_PASSWORD"

        Dim Ws As New wsCURP.ValidateMexicoPortTypeClient

        Dim wsParams = New wsCURP.ConsultaSaldoRequest(Parametros)
        Dim SalidaParams = New wsCURP.ConsultaSaldoRes()

        Dim wsSalida = New wsCURP.ConsultaSaldoResponse()
        Try
            wsSalida = Ws.wsCURP_ValidateMexicoPortType_ConsultaSaldo(wsParams)
            Ws.Close()
        Catch
            Ws.Abort()
            Throw
        End Try
        SalidaParams = wsSalida.Return

        Dim ResponseRes As String = SalidaParams.Response

        Return ResponseRes
    End Function
End Class
