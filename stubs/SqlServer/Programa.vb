' SQL Server stand-in: entry point.
Module Programa
    Sub Main(args As String())
        Console.WriteLine("ok")
    End Sub
End Module
