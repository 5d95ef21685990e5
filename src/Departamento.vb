''' <summary>
''' Holds a department name and its employee list, which starts as Nothing until assigned.
''' </summary>
Public Class Departamento
    Public Property Departamento As String
    Public Property Empleados As List(Of Empleado)
End Class
