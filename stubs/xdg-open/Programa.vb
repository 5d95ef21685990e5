' Stand-in for the desktop's opener (xdg-open), a host program this machine lacks: instead of opening a file, folder or address in another program, appends it to abiertos.log in the folder above its own (salida/) and exits 0.
Imports System.IO

Module Programa
    Function Main(Argumentos As String()) As Integer
        File.AppendAllText(Path.Combine(AppContext.BaseDirectory, "..", "abiertos.log"), String.Join(" ", Argumentos) & Environment.NewLine)
        Return 0
    End Function
End Module
