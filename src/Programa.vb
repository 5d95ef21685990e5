Imports System.Data.SqlClient

''' <summary>
''' Inicio del programa: pide usuario y contraseña y abre la ventana principal. Con el argumento
''' /nmain abre frmNMain en lugar de frmMain.
''' </summary>
Public Module Programa

    <STAThread()>
    Public Sub Main(ByVal Argumentos As String())
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        ' Como en Windows: un error en el evento de una ventana se muestra y el programa sigue.
        AddHandler Application.ThreadException, Sub(s, e) XtraMessageBox.Show(e.Exception.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Using Acceso As New frmLogin()
            If Acceso.ShowDialog() <> DialogResult.OK Then Exit Sub
        End Using

        If Argumentos.Any(Function(a) a.Equals("/nmain", StringComparison.OrdinalIgnoreCase)) Then
            Dim Principal As New frmNMain()
            Principal.IsMdiContainer = True
            Application.Run(Principal)
        Else
            IniciaSistema(UsuarioActivo)
        End If
    End Sub

    ''' <summary>
    ''' Valida el usuario contra la tabla Usuarios; si es correcto deja asignados UsuarioActivo,
    ''' IdPerfiles y Main.wuser.
    ''' </summary>
    Public Function ValidaUsuario(Usuario As String, Clave As String) As Boolean
        Using Conexion As New SqlConnection(Globales.AdminNET.Conexion)
            Dim Comando As New SqlCommand("select Usuario, Perfil, ClaveAcceso from Usuarios where Usuario = @Usuario and Estatus = 1", Conexion)
            Comando.Parameters.AddWithValue("@Usuario", Usuario.Trim())
            Conexion.Open()
            Using Lector As SqlDataReader = Comando.ExecuteReader()
                If Not Lector.Read() Then Return False
                If (Lector("ClaveAcceso") & "") <> Globales.AdminNET.Encriptar(Clave) Then Return False
                UsuarioActivo = Lector("Usuario").ToString().ToUpper()
                IdPerfiles = CInt(Lector("Perfil"))
                Global.DX_AdminRelojes.Main.wuser = UsuarioActivo
            End Using
        End Using
        Return True
    End Function

End Module
