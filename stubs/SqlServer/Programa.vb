' SQL Server stand-in: entry point. Listens on 127.0.0.1 (port 1433 unless told otherwise) and
' serves each TDS client on its own thread with its own PostgreSQL connection.
'   SqlServer [puerto] [cadena-postgresql]    (o --puerto=N --pg="Host=...;Database=..." --traza)
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Npgsql

Module Programa
    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Try
            Configuracion.Leer(args)
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Console.Error.WriteLine("Uso: SqlServer [puerto] [cadena-postgresql] | --puerto=N --pg=cadena [--traza]")
            Return 2
        End Try

        ' Las funciones de ayuda se aplican ya si la base existe; si no, en la primera conexión.
        Try
            Using c As New NpgsqlConnection(Configuracion.CadenaPg)
                c.Open()
                Configuracion.AsegurarAyudas(c)
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("[sqlserver] PostgreSQL aún no disponible: " & ex.Message)
        End Try

        Dim escucha As New TcpListener(IPAddress.Loopback, Configuracion.Puerto)
        escucha.Start()
        Console.WriteLine("[sqlserver] escuchando en 127.0.0.1:" & Configuracion.Puerto & " → PostgreSQL " &
                          New NpgsqlConnectionStringBuilder(Configuracion.CadenaPg).Database)
        Do
            Dim cliente = escucha.AcceptTcpClient()
            Dim hilo As New Thread(Sub() ConexionTds.Atender(cliente)) With {.IsBackground = True}
            hilo.Start()
        Loop
    End Function
End Module
