' Stand-in for the ZKTeco clock SDK (zkemkeeper.CZKEMClass): a plain device kept in one file per clock.
Imports System.Globalization
Imports System.IO

Namespace zkemkeeper

    ''' <summary>
    ''' Each clock is the file &lt;IP&gt;.xml in the folder named by ZKEM_RELOJES (default: the
    ''' folder "Relojes" beside the program). A clock without a file does not answer. The file:
    ''' <code>
    ''' &lt;reloj puerto="4370" clave="0" encendido="1" habilitado="1" desfase="0" firmware=""&gt;
    '''   &lt;usuario id="7" nombre="ANA" clave="" privilegio="1" habilitado="1" tarjeta="7"/&gt;
    '''   &lt;huella usuario="7" dedo="0" bandera="1"&gt;plantilla&lt;/huella&gt;
    '''   &lt;registro usuario="7" fecha="2024-05-02 08:01:00" verificacion="1" estado="0" codigo="0"/&gt;
    ''' &lt;/reloj&gt;
    ''' </code>
    ''' puerto and clave, when present, must match the connection; desfase is the clock's time
    ''' less the PC's, in seconds. Error codes are the SDK's: 1 done, 0 no data, -1 not connected,
    ''' -2 file error, 4 wrong parameter, -307 no connection.
    ''' </summary>
    Public Class CZKEMClass
        Private Const FormatoFecha As String = "yyyy-MM-dd HH:mm:ss"
        Private archivo As String
        Private claveComunicacion As Integer
        Private ultimoError As Integer
        Private tarjeta As String = ""
        Private registros As Queue(Of XElement)

        Private Shared Function Carpeta() As String
            Dim c = Environment.GetEnvironmentVariable("ZKEM_RELOJES")
            Return If(String.IsNullOrEmpty(c), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Relojes"), c)
        End Function

        Private Shared Function Atr(e As XElement, nombre As String, omision As String) As String
            Dim a = e.Attribute(nombre)
            Return If(a Is Nothing, omision, a.Value)
        End Function

        Private Function Falla(codigo As Integer) As Boolean
            ultimoError = codigo
            Return False
        End Function

        ''' <summary>Runs one operation on the connected clock's file and saves it when asked.</summary>
        Private Function Operar(operacion As Func(Of XElement, Boolean), Optional guardar As Boolean = True) As Boolean
            If archivo Is Nothing Then Return Falla(-1)
            Dim doc = XDocument.Load(archivo)
            If Not operacion(doc.Root) Then Return False
            If guardar Then doc.Save(archivo)
            ultimoError = 1
            Return True
        End Function

        Private Function Quita(nombre As String, Optional cual As Func(Of XElement, Boolean) = Nothing) As Boolean
            Return Operar(Function(r)
                              r.Elements(nombre).Where(Function(e) cual Is Nothing OrElse cual(e)).Remove()
                              Return True
                          End Function)
        End Function

        Private Function PonDesfase(segundos As Double) As Boolean
            Return Operar(Function(r)
                              r.SetAttributeValue("desfase", segundos)
                              Return True
                          End Function)
        End Function

        Public Function SetCommPassword(CommKey As Integer) As Boolean
            claveComunicacion = CommKey
            Return True
        End Function

        Public Function Connect_Net(IPAdd As String, Port As Integer) As Boolean
            Disconnect()
            Dim f = Path.Combine(Carpeta(), IPAdd.Trim() & ".xml")
            If Not File.Exists(f) Then Return Falla(-307)
            Dim r = XDocument.Load(f).Root
            If Atr(r, "encendido", "1") <> "1" OrElse Atr(r, "puerto", CStr(Port)) <> CStr(Port) OrElse
               Atr(r, "clave", CStr(claveComunicacion)) <> CStr(claveComunicacion) Then Return Falla(-307)
            archivo = f
            ultimoError = 1
            Return True
        End Function

        Public Sub Disconnect()
            archivo = Nothing
            registros = Nothing
        End Sub

        Public Function GetLastError(ByRef dwErrorCode As Integer) As Boolean
            dwErrorCode = ultimoError
            Return True
        End Function

        Public Function EnableDevice(dwMachineNumber As Integer, bFlag As Boolean) As Boolean
            Return Operar(Function(r)
                              r.SetAttributeValue("habilitado", If(bFlag, "1", "0"))
                              Return True
                          End Function)
        End Function

        Public Function RefreshData(dwMachineNumber As Integer) As Boolean
            ' Only checks that a clock is connected, failing with -1 otherwise; the file is
            ' neither changed nor saved, whereas the SDK has the device reload its data after
            ' changes.
            Return Operar(Function(r) True, False)
        End Function

        ''' <summary>Status 6 is the number of attendance records.</summary>
        Public Function GetDeviceStatus(dwMachineNumber As Integer, dwStatus As Integer, ByRef dwValue As Integer) As Boolean
            Dim valor = 0
            Dim ok = Operar(Function(r)
                                ' Any status code but 6 fails here with error 4, while the SDK
                                ' also answers other codes, such as 2 for the number of users.
                                If dwStatus <> 6 Then Return Falla(4)
                                valor = r.Elements("registro").Count()
                                Return True
                            End Function, False)
            dwValue = valor
            Return ok
        End Function

        ''' <summary>Loads the attendance log; False with error 0 when the log is empty.</summary>
        Public Function ReadGeneralLogData(dwMachineNumber As Integer) As Boolean
            registros = Nothing
            Return Operar(Function(r)
                              Dim lista = r.Elements("registro").ToList()
                              If lista.Count = 0 Then Return Falla(0)
                              registros = New Queue(Of XElement)(lista)
                              Return True
                          End Function, False)
        End Function

        ''' <summary>Gives the next record loaded by ReadGeneralLogData; False after the last one.</summary>
        Public Function SSR_GetGeneralLogData(dwMachineNumber As Integer, ByRef dwEnrollNumber As String, ByRef dwVerifyMode As Integer,
                                              ByRef dwInOutMode As Integer, ByRef dwYear As Integer, ByRef dwMonth As Integer,
                                              ByRef dwDay As Integer, ByRef dwHour As Integer, ByRef dwMinute As Integer,
                                              ByRef dwSecond As Integer, ByRef dwWorkCode As Integer) As Boolean
            If registros Is Nothing OrElse registros.Count = 0 Then Return Falla(0)
            Dim e = registros.Dequeue()
            Dim f = Date.ParseExact(Atr(e, "fecha", ""), FormatoFecha, CultureInfo.InvariantCulture)
            dwEnrollNumber = Atr(e, "usuario", "")
            dwVerifyMode = CInt(Atr(e, "verificacion", "1"))
            dwInOutMode = CInt(Atr(e, "estado", "0"))
            dwWorkCode = CInt(Atr(e, "codigo", "0"))
            dwYear = f.Year : dwMonth = f.Month : dwDay = f.Day
            dwHour = f.Hour : dwMinute = f.Minute : dwSecond = f.Second
            ultimoError = 1
            Return True
        End Function

        Public Function GetDeviceTime(dwMachineNumber As Integer, ByRef dwYear As Integer, ByRef dwMonth As Integer, ByRef dwDay As Integer,
                                      ByRef dwHour As Integer, ByRef dwMinute As Integer, ByRef dwSecond As Integer) As Boolean
            Dim t As Date
            If Not Operar(Function(r)
                              t = Date.Now.AddSeconds(Double.Parse(Atr(r, "desfase", "0"), CultureInfo.InvariantCulture))
                              Return True
                          End Function, False) Then Return False
            dwYear = t.Year : dwMonth = t.Month : dwDay = t.Day
            dwHour = t.Hour : dwMinute = t.Minute : dwSecond = t.Second
            Return True
        End Function

        Public Function SetDeviceTime2(dwMachineNumber As Integer, dwYear As Integer, dwMonth As Integer, dwDay As Integer,
                                       dwHour As Integer, dwMinute As Integer, dwSecond As Integer) As Boolean
            Dim t As Date
            Try
                t = New Date(dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond)
            Catch ex As ArgumentOutOfRangeException
                Return Falla(4)
            End Try
            Return PonDesfase((t - Date.Now).TotalSeconds)
        End Function

        ''' <summary>Sets the clock to the PC's time.</summary>
        Public Function SetDeviceTime(dwMachineNumber As Integer) As Boolean
            Return PonDesfase(0)
        End Function

        ''' <summary>Removes the records from sTime1 to sTime2 (both included).</summary>
        Public Function DeleteAttlogBetweenTheDate(dwMachineNumber As Integer, sTime1 As String, sTime2 As String) As Boolean
            Dim desde, hasta As Date
            If Not Date.TryParse(sTime1, CultureInfo.InvariantCulture, DateTimeStyles.None, desde) OrElse
               Not Date.TryParse(sTime2, CultureInfo.InvariantCulture, DateTimeStyles.None, hasta) Then Return Falla(4)
            Return Quita("registro", Function(e)
                                         Dim f = Date.ParseExact(Atr(e, "fecha", ""), FormatoFecha, CultureInfo.InvariantCulture)
                                         Return f >= desde AndAlso f <= hasta
                                     End Function)
        End Function

        Public Function ClearGLog(dwMachineNumber As Integer) As Boolean
            Return Quita("registro")
        End Function

        ''' <summary>Clears users, fingerprint templates and attendance records.</summary>
        Public Function ClearKeeperData(dwMachineNumber As Integer) As Boolean
            Return Quita("registro") AndAlso Quita("huella") AndAlso Quita("usuario")
        End Function

        ''' <summary>Flag 1 attendance records, 2 fingerprint templates, 5 users.</summary>
        Public Function ClearData(dwMachineNumber As Integer, DataFlag As Integer) As Boolean
            Select Case DataFlag
                Case 1 : Return Quita("registro")
                Case 2 : Return Quita("huella")
                Case 5 : Return Quita("usuario")
                ' The SDK also takes flag 4 for operation records; here that flag and any other
                ' except 1, 2 and 5 fail with error 4 once connected, or -1 when not.
                Case Else : Return If(archivo Is Nothing, Falla(-1), Falla(4))
            End Select
        End Function

        Private Function EsHuella(e As XElement, usuario As String, dedo As Integer) As Boolean
            Return Atr(e, "usuario", "") = usuario AndAlso Atr(e, "dedo", "") = CStr(dedo)
        End Function

        ''' <summary>False with error 0 when the user has no template on that finger.</summary>
        Public Function SSR_DelUserTmpExt(dwMachineNumber As Integer, dwEnrollNumber As String, dwFingerIndex As Integer) As Boolean
            Return Operar(Function(r)
                              Dim h = r.Elements("huella").Where(Function(e) EsHuella(e, dwEnrollNumber, dwFingerIndex)).ToList()
                              If h.Count = 0 Then Return Falla(0)
                              h.Remove()
                              Return True
                          End Function)
        End Function

        Public Function SetUserTmpExStr(dwMachineNumber As Integer, dwEnrollNumber As String, dwFingerIndex As Integer, Flag As Integer, TmpData As String) As Boolean
            If String.IsNullOrEmpty(TmpData) OrElse dwFingerIndex < 0 OrElse dwFingerIndex > 9 Then Return Falla(4)
            Return Operar(Function(r)
                              r.Elements("huella").Where(Function(e) EsHuella(e, dwEnrollNumber, dwFingerIndex)).Remove()
                              r.Add(New XElement("huella", New XAttribute("usuario", dwEnrollNumber), New XAttribute("dedo", dwFingerIndex),
                                                 New XAttribute("bandera", Flag), TmpData))
                              Return True
                          End Function)
        End Function

        ''' <summary>The card number the next SSR_SetUserInfo stores.</summary>
        Public Function SetStrCardNumber(ACardNumber As String) As Boolean
            tarjeta = If(ACardNumber, "")
            Return True
        End Function

        ''' <summary>Adds the user or replaces the one with the same number.</summary>
        Public Function SSR_SetUserInfo(dwMachineNumber As Integer, dwEnrollNumber As String, Name As String, Password As String,
                                        Privilege As Integer, Enabled As Boolean) As Boolean
            If String.IsNullOrEmpty(dwEnrollNumber) Then Return Falla(4)
            Return Operar(Function(r)
                              r.Elements("usuario").Where(Function(e) Atr(e, "id", "") = dwEnrollNumber).Remove()
                              r.Add(New XElement("usuario", New XAttribute("id", dwEnrollNumber), New XAttribute("nombre", If(Name, "")),
                                                 New XAttribute("clave", If(Password, "")), New XAttribute("privilegio", Privilege),
                                                 New XAttribute("habilitado", If(Enabled, "1", "0")), New XAttribute("tarjeta", tarjeta)))
                              Return True
                          End Function)
        End Function

        ''' <summary>The clock keeps the name of the firmware file it was given.</summary>
        Public Function UpdateFirmware(FileName As String) As Boolean
            If archivo IsNot Nothing AndAlso Not File.Exists(FileName) Then Return Falla(-2)
            Return Operar(Function(r)
                              r.SetAttributeValue("firmware", Path.GetFileName(FileName))
                              Return True
                          End Function)
        End Function

        ''' <summary>The clock restarts, so the connection drops.</summary>
        Public Function RestartDevice(dwMachineNumber As Integer) As Boolean
            If Not Operar(Function(r) True, False) Then Return False
            Disconnect()
            Return True
        End Function

        ''' <summary>The clock turns off: it answers no connection until its file says encendido="1" again.</summary>
        Public Function PowerOffDevice(dwMachineNumber As Integer) As Boolean
            If Not Operar(Function(r)
                              r.SetAttributeValue("encendido", "0")
                              Return True
                          End Function) Then Return False
            Disconnect()
            Return True
        End Function
    End Class
End Namespace
