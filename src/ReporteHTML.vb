''' <summary>
''' Declares an empty public class that holds no state and defines no methods.
''' </summary>
Public Class ReporteHTML
End Class
