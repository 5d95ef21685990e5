' Declares six integer fields on this partial form class; only daysRest is public, the others are
' private.
Partial Public Class frmAdministracionVacaciones

    Dim allDaysCount As Integer
    Dim relevantDayCount As Integer
    Dim holiday As Integer
    Public daysRest As Integer
    Dim diasVacaciones As Integer
    Dim saturdayCount As Integer

End Class
