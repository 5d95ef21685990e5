' Holds one period's data for an employee id: the period label, the start, end and expiry dates, a
' year count, day counts, a status code and a list of ControlVacacionesDias entries. The class
' only stores values; nothing here calculates or checks them.
Namespace Entidades
Public Class Periodo

    Public Property Periodo As String
    Public Property IdPeriodo As Integer
    Public Property IdEmpleado As Integer
    Public Property FechaInicial As Date
    Public Property FechaFinal As Date
    Public Property FechaVence As Date
    Public Property NoAños As Integer
    Public Property DiasVacaciones As Integer
    Public Property DiasAnteriores As Integer
    Public Property DiasTotales As Integer
    Public Property DiasDisfrutados As Integer
    Public Property SaldoDias As Integer
    Public Property Estatus As Integer

    ''' <summary>
    ''' Neither constructor sets this list, so it stays Nothing until the caller assigns one.
    ''' </summary>
    Public Property Vacaciones As List(Of ControlVacacionesDias)

    ''' <summary>
    ''' Copies each argument into its property unchanged, so DiasTotales and SaldoDias must already
    ''' be computed. The year count comes fourth, before the dates, unlike the property order.
    ''' </summary>
    Public Sub New(periodo As String, idPeriodo As Integer, idEmpleado As Integer, noAnio As Integer, fechaInicial As Date, fechaFinal As Date, fechaVence As Date, diasVacaciones As Integer, diasAnteriores As Integer, diasTotales As Integer, diasDisfrutados As Integer, saldoDias As Integer, estatus As Integer)
        Me.Periodo = periodo
        Me.IdPeriodo = idPeriodo
        Me.IdEmpleado = idEmpleado
        Me.NoAños = noAnio
        Me.FechaInicial = fechaInicial
        Me.FechaFinal = fechaFinal
        Me.FechaVence = fechaVence
        Me.DiasVacaciones = diasVacaciones
        Me.DiasAnteriores = diasAnteriores
        Me.DiasTotales = diasTotales
        Me.DiasDisfrutados = diasDisfrutados
        Me.SaldoDias = saldoDias
        Me.Estatus = estatus
    End Sub

    ''' <summary>
    ''' Leaves counts at 0, dates at Date.MinValue, and Periodo and Vacaciones at Nothing, for
    ''' callers that set properties afterwards.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
End Namespace
