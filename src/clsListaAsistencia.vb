' Wraps SQL Server stored procedures for attendance permissions, absence permissions, clock
' synchronization and period processing behind one class. Each public method opens its own
' SqlConnection from Globales.AdminNET.Conexion, builds a stored-procedure command with typed
' parameters and no timeout, runs it with ExecuteScalar, and closes the connection in Finally. No
' connection or command is shared between calls. The only instance state is the employee id, which
' some overloads send as @IdEmpleado. Errors raised while executing are shown in a message box and
' become a False or 0 result instead of being thrown.
Imports System.Data.SqlClient
Public Class clsListaAsistencia
    Private mintIdEmpleado As Integer

    Public Enum TipoSincronizacion
        ImportarRegistros = 1
        RegistrarUsuarios = 2
    End Enum

    Property IdEmpleado As Integer
        Get
            Return mintIdEmpleado
        End Get
        Set(ByVal value As Integer)
            mintIdEmpleado = value
        End Set
    End Property

    ''' <summary>
    ''' Fixes the employee for the calls that read mintIdEmpleado, such as
    ''' AplicaPermisoAusencia(Fecha, Tipo).
    ''' </summary>
    Public Sub New(ByVal IdTrabajador As Integer)
        mintIdEmpleado = IdTrabajador
    End Sub

    ''' <summary>
    ''' Leaves the employee id at 0, so IdEmpleado must be set before calling a method that reads
    ''' the field.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Calls sp_InsertaPermiso with the date and reports only whether it ran. The procedure's
    ''' scalar result is discarded: True means no exception occurred, and False means an error has
    ''' already been shown to the user.
    ''' </summary>
    Public Function AplicaPermisoHorarios(ByVal Fecha As Date, ByVal IdEmpleado As Integer, ByVal IdGerente As Integer, ByVal sObservaciones As String, ByVal TipoMov As Integer) As Boolean
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        ' Open runs before the Try, so a failure to connect is not handled by the Catch below and
        ' reaches the caller as an exception.
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_InsertaPermiso", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        ' A timeout of 0 means no time limit, so a slow procedure blocks the calling thread until
        ' it finishes.
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@IdEmpleado", SqlDbType.Int))
        cmdComando.Parameters("@IdEmpleado").Value = mintIdEmpleado
        cmdComando.Parameters.Add(New SqlParameter("@Fecha", SqlDbType.DateTime))
        cmdComando.Parameters("@Fecha").Value = Fecha

        ' The result is preset to False so that the Catch branch leaves the failure value in
        ' place.
        AplicaPermisoHorarios = False
        Try
            cmdComando.ExecuteScalar()
            AplicaPermisoHorarios = True
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            ' The Finally block runs on both success and error, so each call closes its connection
            ' before returning.
            If mcnConexion.State = ConnectionState.Open Then

                mcnConexion.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sends every argument to sp_InsertaIncidenciaPermiso and returns the first column of the
    ''' first row, converted with CInt. If no row comes back, ExecuteScalar gives Nothing and CInt
    ''' turns that into 0. A DBNull or non-numeric value makes CInt throw, which the Catch shows
    ''' while the result stays 0, so a return of 0 cannot tell an error from a real zero.
    ''' </summary>
    Public Function AplicarPErmTransaccional(ByVal Fecha As Date, ByVal IdEmpleado As Integer, ByVal IdGerente As Integer, ByVal sObservaciones As String, ByVal TipoMov As Integer, ByVal IdPermiso As Integer) As Integer
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_InsertaIncidenciaPermiso", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@Fecha", SqlDbType.DateTime))
        cmdComando.Parameters("@Fecha").Value = Fecha
        cmdComando.Parameters.Add(New SqlParameter("@IdEmpleado", SqlDbType.Int))
        cmdComando.Parameters("@IdEmpleado").Value = IdEmpleado
        cmdComando.Parameters.Add(New SqlParameter("@IdGerente", SqlDbType.Int))
        cmdComando.Parameters("@IdGerente").Value = IdGerente
        cmdComando.Parameters.Add(New SqlParameter("@IdPermiso", SqlDbType.Int))
        cmdComando.Parameters("@IdPermiso").Value = IdPermiso
        ' With Size 100, a longer sObservaciones is cut to its first 100 characters when sent
        ' instead of causing an error.
        cmdComando.Parameters.Add(New SqlParameter("@sObservaciones", SqlDbType.VarChar, 100))
        cmdComando.Parameters("@sObservaciones").Value = sObservaciones
        cmdComando.Parameters.Add(New SqlParameter("@TipoMovimiento", SqlDbType.Int))
        cmdComando.Parameters("@TipoMovimiento").Value = TipoMov

        AplicarPErmTransaccional = 0
        Try
            AplicarPErmTransaccional = CInt(cmdComando.ExecuteScalar())
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then

                mcnConexion.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Uses the same procedure as the five-argument overload, but takes the employee from the
    ''' argument and returns the procedure's scalar as an Integer. It returns 0 on error or when no
    ''' row comes back.
    ''' </summary>
    Public Function AplicaPermisoHorarios(ByVal Fecha As Date, ByVal IdEmpleado As Integer) As Integer
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_InsertaPermiso", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@IdEmpleado", SqlDbType.Int))
        cmdComando.Parameters("@IdEmpleado").Value = IdEmpleado
        cmdComando.Parameters.Add(New SqlParameter("@Fecha", SqlDbType.DateTime))
        cmdComando.Parameters("@Fecha").Value = Fecha

        AplicaPermisoHorarios = 0
        Try
            AplicaPermisoHorarios = CInt(cmdComando.ExecuteScalar())

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then

                mcnConexion.Close()
            End If
        End Try
    End Function


    ''' <summary>
    ''' Inserts an absence permission for the employee held in mintIdEmpleado and returns the
    ''' procedure's scalar converted with CInt, or 0 after a shown error.
    ''' </summary>
    Public Function AplicaPermisoAusencia(ByVal Fecha As Date, ByVal Tipo As String) As Integer
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_InsertaPermisoAusencia", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@IdEmpleado", SqlDbType.Int))
        cmdComando.Parameters("@IdEmpleado").Value = mintIdEmpleado
        cmdComando.Parameters.Add(New SqlParameter("@Fecha", SqlDbType.DateTime))
        cmdComando.Parameters("@Fecha").Value = Fecha
        ' @Tipo is VarChar(1), so a Tipo such as "AB" is sent as "A"; callers must pass a
        ' single-character code.
        cmdComando.Parameters.Add(New SqlParameter("@Tipo", SqlDbType.VarChar, 1))
        cmdComando.Parameters("@Tipo").Value = Tipo
        AplicaPermisoAusencia = 0

        Try
            AplicaPermisoAusencia = CInt(cmdComando.ExecuteScalar())
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then

                mcnConexion.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Identical to the two-argument overload except that the employee comes from the IdEmpleado
    ''' argument, so it works without setting the instance field first.
    ''' </summary>
    Public Function AplicaPermisoAusencia(ByVal Fecha As Date, ByVal Tipo As String, ByVal IdEmpleado As Integer) As Integer
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_InsertaPermisoAusencia", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@IdEmpleado", SqlDbType.Int))
        cmdComando.Parameters("@IdEmpleado").Value = IdEmpleado
        cmdComando.Parameters.Add(New SqlParameter("@Fecha", SqlDbType.DateTime))
        cmdComando.Parameters("@Fecha").Value = Fecha
        cmdComando.Parameters.Add(New SqlParameter("@Tipo", SqlDbType.VarChar, 1))
        cmdComando.Parameters("@Tipo").Value = Tipo
        AplicaPermisoAusencia = 0

        Try
            AplicaPermisoAusencia = CInt(cmdComando.ExecuteScalar())
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then

                mcnConexion.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs sp_EliminaPermiso for the given employee and date. Like the Boolean
    ''' AplicaPermisoHorarios, it ignores any scalar result and returns True only when no exception
    ''' occurred.
    ''' </summary>
    Public Function ReviertePermiso(ByVal Fecha As Date, ByVal IdEmpleado As Integer) As Boolean
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_EliminaPermiso", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@IdEmpleado", SqlDbType.Int))
        cmdComando.Parameters("@IdEmpleado").Value = IdEmpleado
        cmdComando.Parameters.Add(New SqlParameter("@Fecha", SqlDbType.DateTime))
        ' Unlike the period methods, @Fecha is DateTime here, so any time of day in Fecha is
        ' passed through instead of being dropped.
        cmdComando.Parameters("@Fecha").Value = Fecha
        ReviertePermiso = False

        Try
            cmdComando.ExecuteScalar()
            ReviertePermiso = True
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then

                mcnConexion.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs sp_ListaAsistenciaCierra over the given range. Because it is a Sub, the caller gets no
    ''' sign of failure beyond the message box.
    ''' </summary>
    Public Sub CierraPeriodo(ByVal FechaInicial As Date, ByVal FechaFinal As Date)
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_ListaAsistenciaCierra", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        ' SqlDbType.Date sends only the date part, so 15:30 on a day and midnight of that day
        ' reach the procedure as the same value.
        cmdComando.Parameters.Add(New SqlParameter("@FechaInicial", SqlDbType.Date))
        cmdComando.Parameters("@FechaInicial").Value = FechaInicial
        cmdComando.Parameters.Add(New SqlParameter("@FechaFinal", SqlDbType.Date))
        cmdComando.Parameters("@FechaFinal").Value = FechaFinal
        Dim bndResultado As Boolean = False
        Try
            cmdComando.ExecuteScalar()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then
                mcnConexion.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Passes the chosen TipoSincronizacion to sp_ConectaRelojes; with no timeout, the call waits
    ''' as long as the procedure runs.
    ''' </summary>
    Public Sub SincronizaRegistros(ByVal Tipo As TipoSincronizacion)
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_ConectaRelojes", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@TipoConexion", SqlDbType.Int))
        ' Assigning the enum stores its underlying Integer, so RegistrarUsuarios arrives as 2.
        cmdComando.Parameters("@TipoConexion").Value = Tipo
        Try
            cmdComando.ExecuteScalar()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then
                mcnConexion.Close()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Runs sp_ListaAsistencia_Procesa over the date range with the same date-only parameters as
    ''' CierraPeriodo. This class enforces no order between processing a period and closing it.
    ''' </summary>
    Public Sub CalcularPeriodo(ByVal FechaInicial As Date, ByVal FechaFinal As Date)
        Dim mcnConexion As New SqlConnection(Globales.AdminNET.Conexion)
        mcnConexion.Open()
        Dim cmdComando As New SqlCommand("sp_ListaAsistencia_Procesa", mcnConexion)
        cmdComando.CommandType = CommandType.StoredProcedure
        cmdComando.CommandTimeout = 0
        cmdComando.Parameters.Add(New SqlParameter("@FechaInicial", SqlDbType.Date))
        cmdComando.Parameters("@FechaInicial").Value = FechaInicial
        cmdComando.Parameters.Add(New SqlParameter("@FechaFinal", SqlDbType.Date))
        cmdComando.Parameters("@FechaFinal").Value = FechaFinal
        Dim bndResultado As Boolean = False
        Try
            ' Any result set is ignored; only the procedure's side effects matter to this method.
            cmdComando.ExecuteScalar()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If mcnConexion.State = ConnectionState.Open Then
                mcnConexion.Close()
            End If
        End Try
    End Sub
End Class
