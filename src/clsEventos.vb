''' <summary>
''' Acts as an event hub. Each public Sub does nothing but raise its matching event with the same
''' arguments, so code holding an instance can announce a catalog update, a closed period, a
''' schedule change for an employee, a style change, status text, or a slide panel being opened with
''' a form, an action and an employee, or closed. Every handler subscribed to that instance then
''' reacts. Nothing is stored. Handlers run synchronously on the caller's thread, and a call with no
''' subscribers does nothing.
''' </summary>
Public Class clsEventos
    Public Enum AccionSolicitada
        Ninguna
        AsignarHorarios
        Programarhorarios
        RegistrarPermisos
        ProgramarDescansos
    End Enum
    Public Enum FormsToSlideSide
        Parametros = 0
        Horarios = 1
    End Enum
    Public Event eCierraSlideSide()
    Public Event eAgregaFormSlideSide(Formulario As FormsToSlideSide, AccionRealizar As AccionSolicitada, Empleado As String)
    Public Event eCambiaEstilo()
    Public Event eCambioHorario(IdEmpleado As Integer)
    Public Event eMuestraStatus(Texto As String)
    Public Event eCierraPeriodo(IdPeriodo As Integer)
    Public Event eActualizoCatalogo()

    Public Sub ActualizoCatalogo()
        RaiseEvent eActualizoCatalogo()
    End Sub

    Public Sub CierraPeriodo(IdPeriodo As Integer)
        RaiseEvent eCierraPeriodo(IdPeriodo)
    End Sub

    Public Sub MuestraStatus(Texto As String)
        RaiseEvent eMuestraStatus(Texto)
    End Sub
    Public Sub CambioHorario(IdEmpleado As Integer)
        RaiseEvent eCambioHorario(IdEmpleado)
    End Sub

    Public Sub CambiaEstilo()
        RaiseEvent eCambiaEstilo()
    End Sub
    Public Sub CierraSlideSide()
        RaiseEvent eCierraSlideSide()
    End Sub
    Public Sub AgregaFormSlideSide(Formulario As FormsToSlideSide, AccionRealizar As AccionSolicitada, Empleado As String)
        RaiseEvent eAgregaFormSlideSide(Formulario, AccionRealizar, Empleado)
    End Sub
End Class
