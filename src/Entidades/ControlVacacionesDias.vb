' Plain record carrying an id, a start and end date, and an unchecked day count.
Namespace Entidades
Public Class ControlVacacionesDias
    Public Property IdControlDia As Integer
    Public Property FechaInicial As Date
    Public Property FechaFinal As Date
    Public Property DiasVacaciones As Integer
End Class
End Namespace
