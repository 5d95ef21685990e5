' Drives a networked attendance clock through the zkemkeeper CZKEMClass: connecting over TCP,
' pushing users and stored fingerprint templates, reading or deleting attendance logs, clearing
' device data, reading or setting its clock, updating firmware, restarting and powering off.
' Callers connect first with sta_ConnectTCP, and most other methods return False or exit at once
' when the shared connect flag is not set. Bulk reads and writes disable the device before the
' work and enable it afterwards, and most changes are followed by RefreshData. Machine number,
' connect flag and last error code are Shared, while each instance owns its own SDK object.
Imports zkemkeeper
Imports DataBase_Functions

Public Class clsInterfazRelojes
    ''' <summary>
    ''' Public and per instance, so callers can reach the SDK directly. The connect flag, however,
    ''' is shared by all instances.
    ''' </summary>
    Public axCZKEM1 As New CZKEMClass
    ''' <summary>
    ''' Passed as the machine number to every SDK call that takes one. It is never changed here.
    ''' </summary>
    Private Shared iMachineNumber As Integer = 1
    ''' <summary>
    ''' Shared, so a connect or disconnect through any instance changes what every instance's
    ''' GetConnectState returns.
    ''' </summary>
    Private Shared bIsConnected As Boolean = False '//the variable to judge whether the device is connected
    ''' <summary>
    ''' Filled by GetLastError in the clear and delete methods. sta_ConnectTCP and sta_readAttLog
    ''' declare locals with the same name, which hide this field.
    ''' </summary>
    Private Shared idwErrorCode As Integer = 0

    Public Function GetMachineNumber() As Integer
        Return iMachineNumber
    End Function

    ''' <summary>
    ''' CommKey and Port go through Convert.ToInt32, which throws FormatException for non-numeric
    ''' text. The password is set before Connect_Net is called. If the flag says a connection
    ''' exists, it is dropped first, so after a failed attempt the flag is always False.
    ''' </summary>
    Public Function sta_ConnectTCP(IP As String, Port As String, CommKey As String) As Boolean
        Dim idwErrorCode As Integer = 0
        Dim blnConectado As Boolean = False
        axCZKEM1.SetCommPassword(Convert.ToInt32(CommKey))
        If bIsConnected = True Then
            axCZKEM1.Disconnect()
            SetConnectState(False)
        End If

        If axCZKEM1.Connect_Net(IP, Convert.ToInt32(Port)) Then
            SetConnectState(True)
            blnConectado = True
        Else
            blnConectado = False
        End If

        Return blnConectado

    End Function

    Public Sub SetConnectState(state As Boolean)
        bIsConnected = state
    End Sub

    Public Function GetConnectState() As Boolean
        Return bIsConnected
    End Function

    ''' <summary>
    ''' Calls Disconnect even when no connection is open, then clears the shared flag.
    ''' </summary>
    Public Sub sta_DisConnect()
        axCZKEM1.Disconnect()

        SetConnectState(False)
    End Sub

    ''' <summary>
    ''' Returns False both when not connected and when the SDK refuses the deletion. The integer
    ''' UserId is converted implicitly to the string the SDK expects.
    ''' </summary>
    Public Function sta_DelUserTmp(UserId As Integer, FingerIndex As Integer) As Boolean
        If Not GetConnectState() Then
            Return False
        End If

        Dim vnErrorCode As Integer = 0
        Dim vsUserID As String = UserId
        Dim viJobNum As Integer = Convert.ToInt32(FingerIndex)

        ' RefreshData runs only after a successful deletion.
        If axCZKEM1.SSR_DelUserTmpExt(iMachineNumber, vsUserID, viJobNum) Then
            axCZKEM1.RefreshData(iMachineNumber)
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Uploads this clock's pending fingerprints (Estatus=0, FP not null). Each row is marked 1
    ''' after the upload and -1 on an exception, so a -1 row is not picked up again unless it is
    ''' reset to 0. A False result from SetUserTmpExStr also sets -1, and a later success for the
    ''' same user does not overwrite a -1.
    ''' </summary>
    Public Sub sta_SetAllUserFPInfo(IdReloj As Integer)
        If Not GetConnectState() Then
            Return
        End If

        ' Only rows for this clock with a stored template and Estatus 0 are read, joined to
        ' UsuariosHuellas for the device user ID, finger index, flag and template text.
        Dim dtHuellas As DataTable = AdminNET.Get_Data("select h.IdUsuario,UserID,FingerIndex,Flag,FP from UsuariosHuellas h inner join ControlHuellas c on h.IdUsuario=c.IdUsuario where fp is not null and IdReloj=" & IdReloj & " and Estatus=0 ", "Huellas")
        Dim idx As Integer = 0
        Dim FingerIndex As Integer = 0
        Dim Flag As Integer = 0
        Dim TmpData As String = ""
        Dim UserID As String = ""

        ' The device stays disabled for the whole loop and is re-enabled after it, even when the
        ' query returns no rows.
        axCZKEM1.EnableDevice(iMachineNumber, False)  'disable the device

        If dtHuellas.Rows.Count > 0 Then
            For Each dr As DataRow In dtHuellas.Rows
                Try
                    ' DirectCast requires the exact column types. A DBNull or another numeric type
                    ' raises InvalidCastException, which the Catch turns into Estatus -1 for that
                    ' user.
                    FingerIndex = DirectCast(dr("FingerIndex"), Integer)
                    Flag = DirectCast(dr("Flag"), Integer)
                    TmpData = DirectCast(dr("FP"), String)
                    UserID = DirectCast(dr("UserID"), String)
                    If axCZKEM1.SetUserTmpExStr(iMachineNumber, UserID, FingerIndex, Flag, TmpData) Then
                        AdminNET.Execute_SQL("update ControlHuellas set estatus=1 where idusuario=" & dr("IdUsuario") & " and idreloj=" & IdReloj & " and estatus=0")
                    Else
                        AdminNET.Execute_SQL("update ControlHuellas set estatus=-1 where idusuario=" & dr("IdUsuario") & " and idreloj=" & IdReloj)
                    End If
                Catch ex As Exception
                    AdminNET.Execute_SQL("update ControlHuellas set estatus=-1 where idusuario=" & dr("IdUsuario") & " and idreloj=" & IdReloj)
                End Try

                idx += 1
                ' vbCr moves the cursor to the start of the line, so the counter overwrites
                ' itself. The WriteLine after the loop ends that console line.
                Console.Write("{0}Desplegando registros : {1}", vbCr, idx)
            Next dr
        End If

        Console.WriteLine()
        axCZKEM1.RefreshData(iMachineNumber) 'the data in the device should be refreshed
        axCZKEM1.EnableDevice(iMachineNumber, True) 'enable the device

    End Sub

    ''' <summary>
    ''' The card number is set to the user ID. The user is written with privilege 1, an empty
    ''' password and enabled. SetStrCardNumber must run before SSR_SetUserInfo so the card number is
    ''' stored with the user. The result reflects only SSR_SetUserInfo.
    ''' </summary>
    Public Function sta_SetUserInfo(UserId As String, Name As String) As Boolean
        Dim vnPrivilege As Integer = 1

        Dim bResult As Boolean = False
        Dim vnErrorCode As Integer = 0

        Dim vsUserID As String = UserId
        Dim vsName As String = Name
        Dim vsCardno As String = UserId
        Dim vsPassword As String = ""
        Dim bEnable As Boolean = True

        axCZKEM1.EnableDevice(iMachineNumber, False)  'disable the device

        'Notice:changing the card number(whether it is existing or not),should call the interface(BESure to add)
        axCZKEM1.SetStrCardNumber(vsCardno)

        If axCZKEM1.SSR_SetUserInfo(iMachineNumber, vsUserID, vsName, vsPassword, vnPrivilege, bEnable) Then
            bResult = True
        End If

        axCZKEM1.RefreshData(iMachineNumber) 'the data in the device should be refreshed
        axCZKEM1.EnableDevice(iMachineNumber, True) 'enable the device

        Return bResult

    End Function

    Public Function sta_GetDeviceLogNumber() As Integer
        Dim lngValue As Integer

        ' lngValue keeps its default of 0 if the SDK does not write it.
        axCZKEM1.GetDeviceStatus(GetMachineNumber(), 6, lngValue)

        Return lngValue
    End Function

    ''' <summary>
    ''' dt_Log must already have the columns "User ID", "Verify Date", "Verify Type", "Verify State"
    ''' and "WorkCode", or the assignments throw. Records are appended after any existing rows, and
    ''' errorText is assigned only when the read fails.
    ''' </summary>
    Public Function sta_readAttLog(ByRef dt_Log As DataTable, ByRef errorText As String) As Boolean
        Dim bResult As Boolean = False

        axCZKEM1.EnableDevice(GetMachineNumber(), False) 'disable the device

        Dim sdwEnrollNumber As String = ""
        Dim idwVerifyMode As Integer = 0
        Dim idwInOutMode As Integer = 0
        Dim idwYear As Integer = 0
        Dim idwMonth As Integer = 0
        Dim idwDay As Integer = 0
        Dim idwHour As Integer = 0
        Dim idwMinute As Integer = 0
        Dim idwSecond As Integer = 0
        Dim idwWorkcode As Integer = 0

        Dim lvItem As DataRow
        Dim idwErrorCode As Integer

        If axCZKEM1.ReadGeneralLogData(GetMachineNumber()) Then
            'read all the attendance records to the memory
            While axCZKEM1.SSR_GetGeneralLogData(GetMachineNumber(), sdwEnrollNumber, idwVerifyMode, idwInOutMode, idwYear, idwMonth, idwDay, idwHour, idwMinute, idwSecond, idwWorkcode)
                lvItem = dt_Log.NewRow()
                lvItem("User ID") = sdwEnrollNumber
                ' The parts are not zero-padded. Month 3, day 5, hour 8, minute 7 and second 9
                ' give "-3-5 8:7:9" after the year, so text sorting or parsing must allow single
                ' digits.
                lvItem("Verify Date") = idwYear.ToString() + "-" + idwMonth.ToString() + "-" + idwDay.ToString() + " " + idwHour.ToString() + ":" + idwMinute.ToString() + ":" + idwSecond.ToString()
                lvItem("Verify Type") = idwVerifyMode
                lvItem("Verify State") = idwInOutMode
                lvItem("WorkCode") = idwWorkcode

                dt_Log.Rows.Add(lvItem)
            End While

            bResult = True
        Else
            ' A failed read with last error 0 is reported as an empty terminal rather than as an
            ' error number.
            axCZKEM1.GetLastError(idwErrorCode)

            If idwErrorCode <> 0 Then
                errorText = "La lectura de los registros falló. Numero de error: " & idwErrorCode.ToString()
            Else
                errorText = "No se encontraron datos en la terminal"
            End If

        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), True) 'enable the device

        Return bResult

    End Function

    ''' <summary>
    ''' Passes both time strings to the SDK unchanged and does not check the connect flag. It
    ''' returns True only when the deletion succeeds.
    ''' </summary>
    Public Function sta_DeleteAttLogByPeriod(fromTime As String, toTime As String)
        Dim bResult As Boolean = False

        axCZKEM1.EnableDevice(GetMachineNumber(), False) 'disable the device
        'Deletes attendance records during a period 

        If axCZKEM1.DeleteAttlogBetweenTheDate(GetMachineNumber(), fromTime, toTime) Then
            axCZKEM1.RefreshData(GetMachineNumber()) 'the data in the device should be refreshed
            bResult = True
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), True) 'enable the device

        Return bResult
    End Function

    Public Function sta_DeleteAttLog() As Boolean
        Dim bResult As Boolean = False
        If Not GetConnectState() Then
            Return False
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), False) 'disable the device
        'Delete attendance records
        If axCZKEM1.ClearGLog(GetMachineNumber()) Then
            axCZKEM1.RefreshData(GetMachineNumber()) 'the data in the device should be refreshed
            bResult = True
        Else
            ' A failed ClearGLog still counts as success when the last error code is 0. Only a
            ' nonzero code yields False.
            axCZKEM1.GetLastError(idwErrorCode)
            If idwErrorCode <> 0 Then
                bResult = False
            Else
                bResult = True
            End If
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), True) 'enable the device

        Return bResult

    End Function

    Public Function sta_ClearAllFPs() As Boolean
        Dim bResult As Boolean = False

        If Not GetConnectState() Then
            Return False
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), False) 'disable the device

        '2: clear all registration templates
        If axCZKEM1.ClearData(GetMachineNumber(), 2) Then
            axCZKEM1.RefreshData(GetMachineNumber()) 'the data in the device should be refreshed
            bResult = True
        Else
            ' With a nonzero error code bResult stays False. With code 0 the failed ClearData is
            ' treated as success.
            axCZKEM1.GetLastError(idwErrorCode)
            If idwErrorCode <> 0 Then
            Else
                bResult = True
            End If
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), True) 'enable the device

        Return bResult
    End Function

    Public Function sta_ClearAllUsers() As Boolean
        Dim bResult As Boolean = False

        If Not GetConnectState() Then
            Return False
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), False) 'disable the device

        '5: clear all user information,clear administrator privilege
        If axCZKEM1.ClearData(GetMachineNumber(), 5) Then
            axCZKEM1.RefreshData(GetMachineNumber()) 'the data in the device should be refreshed
            bResult = True
        Else
            ' Same rule as sta_ClearAllFPs: a zero last error turns the failed ClearData into
            ' True.
            axCZKEM1.GetLastError(idwErrorCode)
            If idwErrorCode <> 0 Then
            Else
                bResult = True
            End If
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), True) 'enable the device

        Return bResult

    End Function

    Public Function sta_ClearAllData() As Boolean
        Dim bResult As Boolean = False

        If Not GetConnectState() Then
            Return False
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), False) 'disable the device

        If axCZKEM1.ClearKeeperData(GetMachineNumber()) Then
            axCZKEM1.RefreshData(GetMachineNumber()) 'the data in the device should be refreshed
            bResult = True
        Else
            ' Same rule as the other clear methods: a zero last error turns the failed
            ' ClearKeeperData into True.
            axCZKEM1.GetLastError(idwErrorCode)
            If idwErrorCode <> 0 Then
            Else
                bResult = True
            End If
        End If

        axCZKEM1.EnableDevice(GetMachineNumber(), True) 'enable the device

        Return bResult

    End Function

    Public Function sta_GetDeviceTime(ByRef DeviceTime As String) As Boolean

        If Not GetConnectState() Then
            Return False
        End If

        Dim dwYear As Integer = 0
        Dim dwMonth As Integer = 0
        Dim dwDay As Integer = 0
        Dim dwHour As Integer = 0
        Dim dwMinute As Integer = 0
        Dim dwSecond As Integer = 0

        If axCZKEM1.GetDeviceTime(iMachineNumber, dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond) Then
            ' Built as day/month/year hour:minute:second without zero padding. Minute 7 appears as
            ' "7", not "07".
            DeviceTime = dwDay.ToString() + "/" + dwMonth.ToString() + "/" + dwYear.ToString() + " " + dwHour.ToString() + ":" + dwMinute.ToString() + ":" + dwSecond.ToString()

            Return True
        Else
            Return False
        End If

    End Function

    Public Function sta_SetDeviceTime(DeviceTime As DateTime) As Boolean
        If Not GetConnectState() Then
            Return False
        End If

        ' The DateTime is split into whole components, so milliseconds are not sent to the device.
        Dim dwYear As Integer = DeviceTime.Year
        Dim dwMonth As Integer = DeviceTime.Month
        Dim dwDay As Integer = DeviceTime.Day
        Dim dwHour As Integer = DeviceTime.Hour
        Dim dwMinute As Integer = DeviceTime.Minute
        Dim dwSecond As Integer = DeviceTime.Second

        If axCZKEM1.SetDeviceTime2(iMachineNumber, dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond) Then
            axCZKEM1.RefreshData(iMachineNumber) 'the data in the device should be refreshed
            Return True
        Else
            Return False
        End If

    End Function

    Public Function sta_SYNCTime(ByRef DeviceTime As String) As Boolean
        If Not GetConnectState() Then
            Return False
        End If

        ' Uses the single-argument SetDeviceTime, so no time value from this method reaches the
        ' device.
        If axCZKEM1.SetDeviceTime(iMachineNumber) Then
            axCZKEM1.RefreshData(iMachineNumber) 'the data in the device should be refreshed
            Return True


        Else
            Return False
        End If

    End Function


    Public Function sta_btnUpdateFirmware(LocationFirmeareFile As String) As Boolean
        If Not GetConnectState() Then

            Return False
        End If


        ' Only the file path is passed. There is no machine number and no RefreshData, and the
        ' method returns the SDK result directly.
        If axCZKEM1.UpdateFirmware(LocationFirmeareFile) Then
            Return True

        Else
            Return False
        End If

    End Function

    Public Function sta_btnRestartDevice() As Boolean
        If Not GetConnectState() Then

            Return False
        End If


        ' After a successful restart the connection is closed and the shared flag cleared, so
        ' callers must run sta_ConnectTCP again before any other method.
        If axCZKEM1.RestartDevice(iMachineNumber) Then
            sta_DisConnect()

            Return True

        Else
            Return False
        End If
    End Function

    Public Function sta_btnPowerOffDevice() As Boolean
        If Not GetConnectState() Then

            Return False
        End If

        ' As with a restart, success closes the connection and clears the flag. On failure the
        ' connection is left as it was.
        If axCZKEM1.PowerOffDevice(iMachineNumber) Then
            sta_DisConnect()
            Return True
        Else
            Return False

        End If
    End Function


End Class
