Imports System.Data.SqlClient
Imports System.Text

Namespace Global.DataBase_Functions

    ''' <summary>
    ''' Acceso a la base de datos AdminNET. Las consultas se envian tal como las arma quien llama;
    ''' las que se escriben aqui llevan sus valores como parametros.
    ''' </summary>
    Public Class AdminNet

        ''' <summary>
        ''' Permisos que puede tener un usuario sobre una opcion del sistema.
        ''' </summary>
        Public Enum PermisosSistema
            Ejecucion = 1
            Agregar = 2
            ModificarInfo = 3
            Administrar = 4
        End Enum

        ''' <summary>
        ''' Llave con la que se cifra Usuarios.ClaveAcceso.
        ''' </summary>
        Private Const LlaveCifrado As String = "DX_AdminRelojes"

        ''' <summary>
        ''' Cadena de conexion de la configuracion del programa.
        ''' </summary>
        Public ReadOnly Property Conexion() As String
            Get
                Return Global.DX_AdminRelojes.My.MySettings.Default.AdminNETConnectionString
            End Get
        End Property

        ''' <summary>
        ''' Primer renglon de la consulta, o Nothing si no regresa renglones.
        ''' </summary>
        Public Function Get_Data(ByVal SQL As String) As DataRow
            Dim Tabla As DataTable = Get_Data(SQL, "Data")
            If Tabla.Rows.Count = 0 Then Return Nothing
            Return Tabla.Rows(0)
        End Function

        ''' <summary>
        ''' Resultado de la consulta en una tabla con el nombre indicado; vacia si no hay renglones.
        ''' </summary>
        Public Function Get_Data(ByVal SQL As String, ByVal NombreTabla As String) As DataTable
            Dim Tabla As New DataTable(NombreTabla)
            Using Cnx As New SqlConnection(Conexion)
                Using Adaptador As New SqlDataAdapter(SQL, Cnx)
                    Adaptador.Fill(Tabla)
                End Using
            End Using
            Return Tabla
        End Function

        ''' <summary>
        ''' Primera columna del primer renglon como entero; 0 si no hay renglon o el valor es nulo.
        ''' </summary>
        Public Function Select_Int(ByVal SQL As String) As Integer
            Dim Valor As Object = Escalar(SQL)
            If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
            Return CInt(Valor)
        End Function

        ''' <summary>
        ''' Primera columna del primer renglon como texto; "" si no hay renglon o el valor es nulo.
        ''' </summary>
        Public Function Select_Str(ByVal SQL As String) As String
            Dim Valor As Object = Escalar(SQL)
            If Valor Is Nothing OrElse IsDBNull(Valor) Then Return ""
            Return Valor.ToString()
        End Function

        ''' <summary>
        ''' Primera columna del primer renglon como fecha; Date.MinValue si no hay renglon o es nula.
        ''' </summary>
        Public Function Select_Date(ByVal SQL As String) As Date
            Dim Valor As Object = Escalar(SQL)
            If Valor Is Nothing OrElse IsDBNull(Valor) Then Return Nothing
            Return CDate(Valor)
        End Function

        ''' <summary>
        ''' Ejecuta la instruccion. Regresa False si falla, sin lanzar la excepcion; el error queda
        ''' en la bitacora de sucesos.
        ''' </summary>
        Public Function Execute_SQL(ByVal SQL As String) As Boolean
            Try
                Using Cnx As New SqlConnection(Conexion)
                    Using Comando As New SqlCommand(SQL, Cnx)
                        Cnx.Open()
                        Comando.ExecuteNonQuery()
                    End Using
                End Using
                Return True
            Catch ex As Exception
                RegistraSuceso("Execute_SQL", ex.Message & " | " & SQL)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Ejecuta un INSERT y regresa la identidad del renglon nuevo, haya o no agregado quien llama
        ''' el SELECT SCOPE_IDENTITY(). Regresa 0 si falla; el error queda en la bitacora.
        ''' </summary>
        Public Function Insert_SQL(ByVal SQL As String) As Integer
            If SQL.IndexOf("SCOPE_IDENTITY", StringComparison.OrdinalIgnoreCase) < 0 Then
                SQL = SQL & " SELECT SCOPE_IDENTITY()"
            End If
            Try
                Dim Valor As Object = Escalar(SQL)
                If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
                Return CInt(Valor)
            Catch ex As Exception
                RegistraSuceso("Insert_SQL", ex.Message & " | " & SQL)
                Return 0
            End Try
        End Function

        ''' <summary>
        ''' Indica si el usuario tiene el permiso sobre la opcion del sistema (clave como
        ''' RH_LISTA_ASISTE o RH_EMPLEADOS).
        ''' </summary>
        Public Function TienePermiso(ByVal Usuario As String, ByVal Opcion As String, ByVal Permiso As PermisosSistema) As Boolean
            Using Cnx As New SqlConnection(Conexion)
                Using Comando As New SqlCommand("select count(*) from UsuariosPermisos p inner join Usuarios u on p.IdUsuario=u.IdUsuario inner join OpcionesSistema o on p.IdOpcion=o.IdOpcion where u.Usuario=@Usuario and o.Clave=@Opcion and p.Permiso=@Permiso", Cnx)
                    Comando.Parameters.AddWithValue("@Usuario", If(Usuario, ""))
                    Comando.Parameters.AddWithValue("@Opcion", If(Opcion, ""))
                    Comando.Parameters.AddWithValue("@Permiso", CInt(Permiso))
                    Cnx.Open()
                    Return CInt(Comando.ExecuteScalar()) > 0
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Cifra el texto: los bytes UTF-8 del texto combinados (XOR) con los de la llave repetida,
        ''' en Base64.
        ''' </summary>
        Public Function Encriptar(ByVal Texto As String) As String
            Return Convert.ToBase64String(CombinaConLlave(Encoding.UTF8.GetBytes(If(Texto, ""))))
        End Function

        ''' <summary>
        ''' Regresa el texto original de lo cifrado con Encriptar.
        ''' </summary>
        Public Function Desencriptar(ByVal Texto As String) As String
            Return Encoding.UTF8.GetString(CombinaConLlave(Convert.FromBase64String(If(Texto, ""))))
        End Function

        ''' <summary>
        ''' Escribe un suceso en la bitacora. Un error al escribirlo no se propaga.
        ''' </summary>
        Public Sub RegistraSuceso(ByVal Contexto As String, ByVal Detalle As String)
            Try
                Using Cnx As New SqlConnection(Conexion)
                    Using Comando As New SqlCommand("insert into BitacoraSucesos (Usuario,Contexto,Detalle) values (@Usuario,@Contexto,@Detalle)", Cnx)
                        Comando.Parameters.AddWithValue("@Usuario", If(Global.DX_AdminRelojes.Globales.UsuarioActivo, ""))
                        Comando.Parameters.AddWithValue("@Contexto", If(Contexto, ""))
                        Comando.Parameters.AddWithValue("@Detalle", If(Detalle, ""))
                        Cnx.Open()
                        Comando.ExecuteNonQuery()
                    End Using
                End Using
            Catch ex As Exception
                Console.WriteLine("No se pudo registrar el suceso " & Contexto & ": " & Detalle & " (" & ex.Message & ")")
            End Try
        End Sub

        Private Function Escalar(ByVal SQL As String) As Object
            Using Cnx As New SqlConnection(Conexion)
                Using Comando As New SqlCommand(SQL, Cnx)
                    Cnx.Open()
                    Return Comando.ExecuteScalar()
                End Using
            End Using
        End Function

        Private Shared Function CombinaConLlave(ByVal Datos As Byte()) As Byte()
            Dim Llave As Byte() = Encoding.UTF8.GetBytes(LlaveCifrado)
            Dim Resultado(Datos.Length - 1) As Byte
            For i As Integer = 0 To Datos.Length - 1
                Resultado(i) = Datos(i) Xor Llave(i Mod Llave.Length)
            Next
            Return Resultado
        End Function

    End Class

End Namespace
