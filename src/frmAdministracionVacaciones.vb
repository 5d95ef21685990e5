Partial Public Class frmAdministracionVacaciones

    ''' <summary>
    ''' Dim at class level makes these counters private to the form.
    ''' </summary>
    Dim allDaysCount As Integer
    Dim relevantDayCount As Integer
    Dim holiday As Integer
    Public Property IdEmpleado() As Integer
    Public Property IdEmpleadoNomina() As Integer
    Public Property NombreLargo() As String
    Public Property IdPeriodo() As Integer
    ''' <summary>
    ''' This auto-property starts as Nothing, so it needs a list assigned before use.
    ''' </summary>
    Public Property Vacaciones() As List(Of Entidades.ControlVacacionesDias)
    Public Property Nomina() As Integer
    Public Property Puestoe() As String
    Public Property Antiguedad() As String
    Public Property Fingreso() As String
    Public daysRest As Integer
    Dim diasVacaciones As Integer
    Dim saturdayCount As Integer

End Class
