' SQL Server stand-in: settings (listen port, PostgreSQL connection string) and the setup SQL
' (helper functions) applied to the PostgreSQL database.
Imports System.IO
Imports Npgsql

Public Module Configuracion
    Public Const CadenaPorOmision As String = "Host=127.0.0.1;Port=5432;Username=postgres;Password=postgres;Database=adminnet"

    Public Puerto As Integer = 1433
    Public CadenaPg As String = CadenaPorOmision
    Public Traza As Boolean

    Private ReadOnly _bloqueo As New Object
    Private _aplicada As Boolean

    ''' <summary>Lee los argumentos (puerto y cadena de PostgreSQL, por posición o como
    ''' --puerto=N / --pg=cadena) y las variables SQLSERVER_PUERTO / SQLSERVER_PG.</summary>
    Public Sub Leer(args As String())
        Dim v = Environment.GetEnvironmentVariable("SQLSERVER_PUERTO")
        If Not String.IsNullOrEmpty(v) Then Puerto = Integer.Parse(v)
        v = Environment.GetEnvironmentVariable("SQLSERVER_PG")
        If Not String.IsNullOrEmpty(v) Then CadenaPg = v
        v = Environment.GetEnvironmentVariable("SQLSERVER_TRAZA")
        If v = "1" Then Traza = True
        Dim posicion = 0
        For Each a In args
            If a.StartsWith("--puerto=", StringComparison.OrdinalIgnoreCase) Then
                Puerto = Integer.Parse(a.Substring(9))
            ElseIf a.StartsWith("--pg=", StringComparison.OrdinalIgnoreCase) Then
                CadenaPg = a.Substring(5)
            ElseIf a = "--traza" Then
                Traza = True
            ElseIf posicion = 0 AndAlso Integer.TryParse(a, Nothing) Then
                Puerto = Integer.Parse(a)
                posicion = 1
            ElseIf a.Contains("="c) Then
                CadenaPg = a
                posicion = 2
            Else
                Throw New ArgumentException("Argumento no reconocido: " & a)
            End If
        Next
    End Sub

    ''' <summary>Aplica setup.sql (funciones de ayuda) la primera vez en este proceso, y cada vez
    ''' que falten en la base (una base recreada mientras el sustituto corre).</summary>
    Public Sub AsegurarAyudas(conexion As NpgsqlConnection, Optional forzar As Boolean = False)
        SyncLock _bloqueo
            If _aplicada AndAlso Not forzar Then
                Using cmd As New NpgsqlCommand("SELECT to_regprocedure('tds_numero(text)') IS NOT NULL", conexion)
                    If CBool(cmd.ExecuteScalar()) Then Return
                End Using
            End If
            Dim ruta = Path.Combine(AppContext.BaseDirectory, "setup.sql")
            If Not File.Exists(ruta) Then ruta = Path.Combine(Directory.GetCurrentDirectory(), "setup.sql")
            Dim texto = File.ReadAllText(ruta)
            Using cmd As New NpgsqlCommand(texto, conexion)
                cmd.ExecuteNonQuery()
            End Using
            _aplicada = True
        End SyncLock
    End Sub

    ''' <summary>La cadena de PostgreSQL para una sesión: sin grupo de conexiones salvo que la
    ''' cadena lo pida (así la base puede borrarse y recrearse con el programa cerrado), y con el
    ''' detalle de los errores.</summary>
    Public Function CadenaSesion() As String
        Dim b As New NpgsqlConnectionStringBuilder(CadenaPg) With {.IncludeErrorDetail = True}
        If CadenaPg.IndexOf("Pooling", StringComparison.OrdinalIgnoreCase) < 0 Then b.Pooling = False
        Return b.ConnectionString
    End Function
End Module
