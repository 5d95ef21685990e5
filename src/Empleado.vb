''' <summary>
''' Holds one employee's name, position and department text, plus two integer ids.
''' </summary>
Public Class Empleado
    Public Property Nombre As String
    Public Property Puesto As String
    Public Property Departamento As String
    Public Property IdEmpleadoNominas As Integer
    Public Property IdDepartamento As Integer
End Class
